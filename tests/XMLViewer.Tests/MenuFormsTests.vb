' The forms that Form1's menus open: Info, XLS CSV Export and XML Raw Content.
Public Class MenuFormsTests
    Inherits MitForm1

    <Fact>
    Public Sub InfoShowsDemoVersionAndNoProductId()
        Dim version As String = Nothing
        Dim produktId As String = Nothing
        ' The values are read inside the answer, while the window is still open and before its
        ' exit button closes it.
        Antworten("Info", Sub(f)
                              Dim info As Form2 = CType(f, Form2)
                              version = info.TBVersion.Text
                              produktId = info.TBS1.Text & info.TBS2.Text & info.TBS3.Text & info.TBS4.Text
                              info.ButtonExit.PerformClick()
                          End Sub)
        ' The test expects this item to open the window titled Info.
        Form.ToolStripMenuItem1.PerformClick()

        ' In demo mode the version box holds the main window's version label followed by " DEMO
        ' Version", and all four product ID boxes stay empty.
        Assert.Equal(Form.LabelVersion.Text & " DEMO Version", version)
        Assert.Equal("", produktId)
    End Sub

    ''' <summary>Daten > XLS CSV Export with ";" into ziel.</summary>
    Private Sub Exportieren(ByVal ziel As String)
        ' The answer fills in the export form and presses export. Callers register answers
        ' beforehand for any box the export itself shows, such as the confirmation or the
        ' overwrite question.
        Antworten("XLS CSV Export", Sub(f)
                                        Dim export As Form_XLSExport = CType(f, Form_XLSExport)
                                        export.RadioButtonSemikolon.Checked = True
                                        export.TBFile.Text = ziel
                                        export.BTExport.PerformClick()
                                    End Sub)
        Form.XLSCSVExportToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub ExportWritesHeaderAndRowsWithSeparator()
        Oeffnen(Beispiel("daten.xml"))
        ' Export is refused in demo mode, so demo is switched off after the file has been opened.
        Form.DemoVersion = False
        ' As typed into the grid: a separator and quotes inside a field.
        Form1.ds.Tables(0).Rows(1)("A") = "3;""x"""
        Dim ziel As String = IO.Path.Combine(Ordner, "daten.csv")
        Antworten("OK. Erledigt!", Knopf("OK"))
        Exportieren(ziel)

        ' Every field is followed by ";", the last one included, so the header reads A;B;. The
        ' field 3;"x" is wrapped in quotes with its inner quotes doubled, becoming "3;""x""";4; on
        ' its line.
        Assert.Equal(New String() {"A;B;", "1;2;", """3;""""x"""""";4;", "5;6;"}, IO.File.ReadAllLines(ziel))
    End Sub

    <Fact>
    Public Sub ExportLeavesExistingFileWhenAnsweredNo()
        Oeffnen(Beispiel("daten.xml"))
        Form.DemoVersion = False
        Dim ziel As String = IO.Path.Combine(Ordner, "alt.csv")
        IO.File.WriteAllText(ziel, "alt")
        ' An existing target brings up an overwrite question. Answering No must leave the old
        ' content "alt" in place.
        Antworten("als CSV / XLS speichern:", Knopf("No"))
        Exportieren(ziel)

        Assert.Equal("alt", IO.File.ReadAllText(ziel))
    End Sub

    <Fact>
    Public Sub ExportRefusedInDemo()
        Oeffnen(Beispiel("daten.xml"))
        Dim abgelehnt As Boolean = False
        ' In demo mode the export menu shows a "Sorry!" box instead of the export window, and no
        ' daten.xls is written.
        Antworten("Sorry!", Sub(f)
                                abgelehnt = True
                                Knopf("OK")(f)
                            End Sub)
        Form.XLSCSVExportToolStripMenuItem.PerformClick()

        Assert.True(abgelehnt)
        Assert.False(IO.File.Exists(IO.Path.Combine(Ordner, "daten.xls")))
    End Sub

    <Fact>
    Public Sub ExportAfterCloseOpensNothing()
        Oeffnen(Beispiel("daten.xml"))
        Form.DateiSchliessenToolStripMenuItem.PerformClick()
        Dim geoeffnet As Boolean = False
        ' Using disposes the timer once the click returns, so an answer that never fired cannot
        ' act on a later window. If geoeffnet stays false, no export window opened after the file
        ' was closed.
        Using Antworten("XLS CSV Export", Sub(f)
                                              geoeffnet = True
                                              f.Close()
                                          End Sub)
            Form.XLSCSVExportToolStripMenuItem.PerformClick()
        End Using

        Assert.False(geoeffnet)
    End Sub

    <Fact>
    Public Sub RawContentDecodesWithChosenEncoding()
        Dim pfad As String = IO.Path.Combine(Ordner, "latin1.xml")
        ' The umlauts are written as single ISO-8859-1 bytes, which do not form valid UTF-8
        ' sequences.
        IO.File.WriteAllText(pfad, "<a>Größe Übung</a>", System.Text.Encoding.GetEncoding("ISO-8859-1"))
        Dim utf8 As String = Nothing
        Dim latin1 As String = Nothing
        Antworten("XML Raw Content", Sub(f)
                                         Dim raw As Form3Encoding = CType(f, Form3Encoding)
                                         ' The file dialog opens inside ButtonDatei's click, so
                                         ' its answer has to be registered here, before that
                                         ' click.
                                         Antworten("XML Datei auswählen", DateiWaehlen(pfad))
                                         raw.ButtonDatei.PerformClick()
                                         ' The combo box starts at UTF-8, so this first read
                                         ' decodes the Latin-1 bytes as UTF-8 and the umlauts are
                                         ' lost.
                                         utf8 = raw.TextBoxInhalt.Text
                                         ' Setting SelectedItem raises SelectedIndexChanged, which
                                         ' decodes the same file again as ISO-8859-1.
                                         raw.ComboBoxEncoding.SelectedItem = "ISO-8859-1"
                                         latin1 = raw.TextBoxInhalt.Text
                                         raw.ButtonExit.PerformClick()
                                     End Sub)
        Form.XMLRohdatenToolStripMenuItem.PerformClick()

        Assert.Equal("<a>Größe Übung</a>", latin1)
        Assert.DoesNotContain("Größe", utf8)
    End Sub

End Class
