''' <summary>
''' Drives the main window through its menus, starting from MitForm1's demo start in a fresh folder.
''' Each test registers answers for the dialogs a menu item will open, then clicks that item. It
''' then checks the grid, the labels and the shared Form1.ds and Form1.AktFileName.
''' </summary>
Public Class Form1Tests
    Inherits MitForm1

    <Fact>
    Public Sub StartWithoutLicenceIsDemo()
        Assert.True(SerialDialogOffen)
        Assert.True(Form.LabelDemo1.Visible)
        Assert.True(Form.SchreibschutzToolStripMenuItem.Checked)
        Assert.False(Form.DebugToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub OpenFillsGridAndRowCount()
        Dim pfad As String = Beispiel("daten.xml")
        Oeffnen(pfad)

        Assert.Equal(3, CType(Form.DataGrid1.DataSource, DataTable).Rows.Count)
        Assert.Equal("3", Form.LabelZeilen.Text)
        Assert.Equal(pfad, Form.DataGrid1.CaptionText)
        Assert.True(Form.DataGrid1.ReadOnly)
        ' Demo: only one file per run.
        Assert.False(Form.XMLDateiÖffnenToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub OpenCancelledKeepsLoadedFile()
        ' In demo mode only one file can be opened per run, so demo is switched off to let the
        ' second open reach its file dialog.
        Form.DemoVersion = False
        Dim pfad As String = Beispiel("daten.xml")
        Oeffnen(pfad)
        ' Cancelling must leave the first load untouched: the same table stays bound and
        ' AktFileName keeps the first path.
        Antworten("XML Datei auswählen", Sub(f) CType(f.CancelButton, Button).PerformClick())
        Form.XMLDateiÖffnenToolStripMenuItem.PerformClick()

        Assert.Equal(3, Form1.ds.Tables(0).Rows.Count)
        Assert.Same(Form1.ds.Tables(0), Form.DataGrid1.DataSource)
        Assert.Equal(pfad, Form1.AktFileName)
    End Sub

    <Fact>
    Public Sub OpenMalformedShowsErrorAndEmptiesFileName()
        Dim pfad As String = IO.Path.Combine(Ordner, "kaputt.xml")
        ' An unclosed element cannot be read. The test expects an error box with this title and
        ' AktFileName reset to empty.
        IO.File.WriteAllText(pfad, "<Daten><Zeile>")
        Dim Fehler As Boolean = False
        Antworten("Ups. Tut mir leid. Ich konnte die Datei nicht öffnen...", Sub(f)
                                                                                  Fehler = True
                                                                                  Knopf("OK")(f)
                                                                              End Sub)
        Oeffnen(pfad)

        Assert.True(Fehler)
        Assert.Equal("", Form1.AktFileName)
    End Sub

    <Fact>
    Public Sub SaveAsWritesSameRows()
        Oeffnen(Beispiel("daten.xml"))
        Dim ziel As String = IO.Path.Combine(Ordner, "kopie.xml")
        Antworten("Save As", DateiWaehlen(ziel))
        ' Both answers are registered before the click. The Save As dialog and the confirmation
        ' box then run their own message loops inside PerformClick.
        Antworten("Datei speichern", Knopf("OK"))
        Form.XMLDateiSpeichernUnterToolStripMenuItem.PerformClick()

        Dim ds As New DataSet
        ds.ReadXml(ziel)
        Assert.Equal(3, ds.Tables(0).Rows.Count)
        ' DataSet.ReadXml without a schema reads every value as a string, so row 2 of Beispiel's
        ' data compares as "5".
        Assert.Equal("5", ds.Tables(0).Rows(2)("A"))
    End Sub

    <Fact>
    Public Sub CloseEmptiesGrid()
        Oeffnen(Beispiel("daten.xml"))
        Form.DateiSchliessenToolStripMenuItem.PerformClick()

        ' Closing unbinds the grid but keeps the table, which is left with zero rows.
        Assert.Null(Form.DataGrid1.DataSource)
        Assert.Equal(0, Form1.ds.Tables(0).Rows.Count)
    End Sub

    <Fact>
    Public Sub SchreibschutzFlipsReadOnly()
        Oeffnen(Beispiel("daten.xml"))
        ' After an open the grid starts read-only with the item checked, so each click flips both
        ' together.
        Form.SchreibschutzToolStripMenuItem.PerformClick()
        Assert.False(Form.DataGrid1.ReadOnly)
        Assert.False(Form.SchreibschutzToolStripMenuItem.Checked)

        Form.SchreibschutzToolStripMenuItem.PerformClick()
        Assert.True(Form.DataGrid1.ReadOnly)
        Assert.True(Form.SchreibschutzToolStripMenuItem.Checked)
    End Sub

    <Fact>
    Public Sub ExitClosesMainWindow()
        Form.ExitToolStripMenuItem.PerformClick()
        Assert.True(Form.IsDisposed)
    End Sub

End Class
