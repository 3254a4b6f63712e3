' Writes the first table of Form1's data set to a delimited text file whose name and extension the
' user picks. Loading proposes a target path from Form1's current file name, and the Shown handler
' closes the form at once in demo mode. The export button calls Csv_speichern, which writes a
' header line of column names followed by one line per row, and then closes the form. Each field
' passes through Feld and is followed by the chosen separator.
Imports System.Windows.Forms

Public Class Form_XLSExport

    Private Sub Form_XLSExport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ComboBoxEndung.Items.AddRange(New String() {".xls", ".csv"})
        Me.ComboBoxEndung.SelectedIndex = 0
        ' Everything up to the last dot is kept, so "data.txt" becomes "data.xls" with the first
        ' extension preselected.
        Dim DotPos As Integer = Form1.AktFileName.LastIndexOf("."c)
        TBFile.Text = Form1.AktFileName.Substring(0, DotPos) & Me.ComboBoxEndung.Text
    End Sub

    Private Sub Form_XLSExport_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        If Form1.DemoVersion Then
            MessageBox.Show("Diese Funktion wird in der Demoversion nicht supported! Bitte erwerben Sie die Vollversion.", "Sorry!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            Exit Sub
        End If


    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    Private Sub BTExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTExport.Click
        ' The form closes whether or not the export succeeded or was declined.
        Call Csv_speichern()
        Me.Close()
    End Sub


    Private Sub Csv_speichern()
        Dim zielfile As String = Me.TBFile.Text
        ' With no option checked, the separator stays empty, so Feld quotes every field, since any
        ' string contains the empty string.
        Dim trennzeichen As String = ""
        If Me.RadioButtonKomma.Checked Then
            trennzeichen = ","
        ElseIf Me.RadioButtonSemikolon.Checked Then
            trennzeichen = ";"
        ElseIf Me.RadioButtonTab.Checked Then
            trennzeichen = vbTab
        End If

        Dim mytable As DataTable
        ' If the data set has no table, nothing is written and no message is shown.
        Try : mytable = Form1.ds.Tables(0) : Catch ex As Exception : Exit Sub : End Try

        If IO.File.Exists(zielfile) Then
            Dim result As DialogResult = MessageBox.Show("Zieldatei existiert. Überschreiben?" & vbNewLine & zielfile, _
                                                         "als CSV / XLS speichern:", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            ' Answering No leaves the existing file untouched.
            If result = Windows.Forms.DialogResult.No Then Exit Sub
        End If

        Dim sw As IO.StreamWriter
        Try : sw = New IO.StreamWriter(zielfile) : Catch ex As Exception
            MessageBox.Show("Schreibfehler: Kann Datei nicht schreiben!", _
                            "als CSV / XLS speichern:", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        'auch die Kopfzeile zählt !!!:
        Dim Zeilenzahl As Integer = mytable.Rows.Count
        Dim spaltenzahl As Integer = mytable.Columns.Count
        Dim spalte As DataColumn
        Dim value As String
        Dim i, j As Integer

        Dim inhalt As String = ""
        For i = 0 To spaltenzahl - 1
            spalte = mytable.Columns(i)
            value = spalte.ToString
            ' A separator also follows the last field, so columns a, b, c with ";" give the line
            ' "a;b;c;".
            inhalt = inhalt & Feld(value, trennzeichen) & trennzeichen
        Next
        sw.WriteLine(inhalt)

        For i = 0 To Zeilenzahl - 1
            inhalt = ""
            Dim Zeile As DataRow = mytable.Rows(i)
            For j = 0 To spaltenzahl - 1
                ' A DBNull cell converts to an empty field.
                inhalt = inhalt & Feld(Zeile(j).ToString, trennzeichen) & trennzeichen
            Next
            sw.WriteLine(inhalt)
        Next
        sw.Close()
        MessageBox.Show("XLS CSV Datei gespeichert: " & vbNewLine & zielfile, "OK. Erledigt!", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ' A field holding the separator, a quote or a line break goes in quotes, its quotes doubled.
    Private Function Feld(ByVal value As String, ByVal trennzeichen As String) As String
        If value.Contains(trennzeichen) OrElse value.Contains("""") OrElse value.Contains(vbCr) OrElse value.Contains(vbLf) Then
            ' With ";" as separator, the value He said "hi" becomes "He said ""hi""", wrapped in
            ' quotes.
            Return """" & value.Replace("""", """""") & """"
        End If
        Return value
    End Function


    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim sd As New SaveFileDialog()
        With sd
            .AddExtension = True
            .CheckFileExists = False
            ' The "xls" extension is added only when the user types a name without one.
            .DefaultExt = "xls"
        End With
        If sd.ShowDialog = Windows.Forms.DialogResult.OK Then Me.TBFile.Text = sd.FileName
    End Sub

End Class
