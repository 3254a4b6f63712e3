' Loads an XML file into the shared DataSet `ds` with ReadXml and shows the first table it
' contains in a read-only DataGrid, which a checked menu item switches between read-only and
' editable. The Shown handler checks the license file, and if the check fails it turns on demo
' mode and opens a serial-number dialog. In demo mode, the open menu is disabled after the first
' successful load. Saving writes all of `ds`. Closing clears `ds` and `AktFileName`, and an empty
' `AktFileName` blocks the export dialog.
Imports System.Data.OleDb
Imports System.Xml

Public Class Form1

    ''' <summary>
    ''' Shared, so there is one DataSet for every instance, and every handler here reads or replaces
    ''' its contents.
    ''' </summary>
    Public Shared ds As New DataSet
    ''' <summary>
    ''' Set only in Form1_Shown from the license check.
    ''' </summary>
    Public DemoVersion As Boolean = False
    Dim dsDummy As New DataSet

    ''' <summary>
    ''' Holds the path of the loaded file, and is emptied after a failed open or a close.
    ''' </summary>
    Public Shared AktFileName As String
    Public Shared FileSerialNo As String = "AESZ95847.dat"

    Public Shared FileSerialNoDigits As String = "Z9"

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The checkmark means read-only, matching the grid's starting state, and the toggle
        ' handler keeps the two in step.
        SchreibschutzToolStripMenuItem.Checked = True
        DebugToolStripMenuItem.Enabled = False
    End Sub

    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Dim lic As New XML_Viewer.ClassLicense()
        Dim LicOK As Boolean

        ' Shown fires after the window is displayed, so the demo label and the serial dialog
        ' appear over the visible main form.
        LicOK = lic.CheckLicenseFile()
        If LicOK = True Then
            DemoVersion = False
        Else
            DemoVersion = True
            LabelDemo1.Visible = True

            ' ShowDialog does not dispose the form it shows, so Dispose follows once the dialog
            ' closes.
            With New XML_Viewer.Form3_SerialNr
                .ShowDialog()
                .Dispose()
            End With
        End If
    End Sub


    Private Sub XMLDateiÖffnenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XMLDateiÖffnenToolStripMenuItem.Click


        Dim oFileDI As New OpenFileDialog ' Dialog to choose File to open
        With oFileDI
            .Filter = "XML Dateien (*.xml)|*.xml|Alle Dateien (*.*)|*.*"
            .InitialDirectory = Environment.CurrentDirectory
            .Title = "XML Datei auswählen"
        End With

        If oFileDI.ShowDialog() = Windows.Forms.DialogResult.OK Then
        Else
            Exit Sub
        End If

        ' Reset drops the old tables and schema, so ReadXml infers a fresh structure. This runs
        ' after the dialog, so cancelling keeps the loaded file.
        ds.Clear()
        ds.Reset()

        Try
            ' `ds` was already reset before this Try, so if this call or ReadXml throws, the
            ' previously loaded data is gone.
            oFileDI.OpenFile().Close()  ' Datei öffnen
            AktFileName = oFileDI.FileName  ' to show all data in one datagrid!

            ds.ReadXml(AktFileName)

            ' If ReadXml infers several tables from nested elements, only Tables(0) is shown, and
            ' a file that yields no table throws here and goes to the Catch.
            DataGrid1.DataSource = ds.Tables.Item(0)

            DataGrid1.CaptionText = AktFileName
            DataGrid1.ReadOnly = True

            ' Re-checked because the line above forces the grid back to read-only.
            SchreibschutzToolStripMenuItem.Checked = True

            oFileDI.Reset()

            Dim myTable As DataTable = ds.Tables.Item(0)

            ' Counts only the rows of the first table, not of the whole DataSet.
            LabelZeilen.Text = myTable.Rows.Count.ToString


            If DemoVersion Then
                ' In demo mode, only one file can be opened per session.
                XMLDateiÖffnenToolStripMenuItem.Enabled = False
            End If

        Catch ex As Exception
            MessageBox.Show(AktFileName & vbCrLf & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Tipp: Versuchen Sie unter SPECIALS den XML RAW Content zu öffnen, gffs. das Encoding ändern", "Ups. Tut mir leid. Ich konnte die Datei nicht öffnen...", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Emptied so the export handler refuses to run on a file that failed to load.
            AktFileName = ""
        End Try

    End Sub

    Private Sub XMLDateiSpeichernUnterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XMLDateiSpeichernUnterToolStripMenuItem.Click
        ' Speichert aktuelle XML unter neuem Namen
        Dim oFileDI As New SaveFileDialog
        With oFileDI
            .Filter = "XML Datei (*.xml)|*.xml"
        End With


        If oFileDI.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Writes every table in `ds`, including edits made while read-only was off.
            ds.WriteXml(oFileDI.FileName)
            MessageBox.Show("Datei gespeichert.", "Datei speichern", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Exit Sub
        End If

    End Sub

    Private Sub DateiSchliessenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateiSchliessenToolStripMenuItem.Click
        ' Schließt Datei
        ds.Clear()
        DataGrid1.CaptionText = ""
        DataGrid1.DataSource = Nothing
        ' "00" is the placeholder shown when no file is loaded.
        LabelZeilen.Text = "00"
        ' No file is open now, so the export menu does nothing.
        AktFileName = ""

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Anwendung beenden
        Me.Close()
    End Sub


    Private Sub SchreibschutzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchreibschutzToolStripMenuItem.Click
        ' SET/RESET Readonly mode
        If SchreibschutzToolStripMenuItem.Checked Then
            DataGrid1.ReadOnly = False
            SchreibschutzToolStripMenuItem.Checked = False
        Else
            DataGrid1.ReadOnly = True
            SchreibschutzToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub DebugToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DebugToolStripMenuItem.Click

        ' Needs at least one table with six rows and three columns, otherwise indexing throws,
        ' since this handler has no Try.
        Dim table As DataTable = ds.Tables.Item(0)  ' get data table
        Dim row As DataRow = table.Rows(5)         ' get row 6
        MsgBox(row(2))

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' About Form öffnen
        With New XML_Viewer.Form2
            .ShowDialog()
            .Dispose()
        End With

    End Sub

    Private Sub XMLRohdatenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XMLRohdatenToolStripMenuItem.Click
        ' raw XML content öffnen, man kann die encoding einstellen
        With New Form3Encoding
            .ShowDialog()
            .Dispose()
        End With
    End Sub

    Private Sub XLSCSVExportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XLSCSVExportToolStripMenuItem.Click
        ' An empty name means nothing is loaded, either after a close or after a failed open.
        If String.IsNullOrEmpty(AktFileName) Then
            Exit Sub
        End If

        With New XML_Viewer.Form_XLSExport
            .ShowDialog()
            .Dispose()
        End With


    End Sub
End Class
