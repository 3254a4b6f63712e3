''' <summary>
''' Shows a chosen file's raw bytes as text, decoded with the encoding named in the combo box.
''' Choosing a file stores its path in DateiName and decodes it. Changing the combo box decodes that
''' same stored file again, so both events meet in Datei_lesen.
''' </summary>
Public Class Form3Encoding

    ' Die angezeigte Datei; ein anderes Encoding liest sie neu ein.
    Dim DateiName As String = ""

    Private Sub Form3Encoding_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ComboBoxEncoding.Items.AddRange(New String() {"UTF-8", "ISO-8859-1", "Windows-1252", "UTF-16"})
        ' Setting SelectedIndex raises SelectedIndexChanged, which calls Datei_lesen. At that
        ' point DateiName is still empty, so that first call returns without reading anything.
        Me.ComboBoxEncoding.SelectedIndex = 0
    End Sub

    Private Sub ButtonDatei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDatei.Click
        Dim oFileDI As New OpenFileDialog ' Dialog to choose File to open
        With oFileDI
            .Filter = "XML Dateien (*.xml)|*.xml|Alle Dateien (*.*)|*.*"
            .Title = "XML Datei auswählen"
        End With

        If oFileDI.ShowDialog() = Windows.Forms.DialogResult.OK Then
            DateiName = oFileDI.FileName
            Call Datei_lesen()
        End If
    End Sub

    ''' <summary>
    ''' The combo box text is used directly as the encoding name. Each entry added in Load must
    ''' therefore be a name that Encoding.GetEncoding accepts.
    ''' </summary>
    Private Sub ComboBoxEncoding_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEncoding.SelectedIndexChanged
        Call Datei_lesen()
    End Sub

    Private Sub Datei_lesen()
        If DateiName = "" Then Exit Sub
        ' Die Bytes werden mit dem gewählten Encoding gelesen, ohne Erkennung einer BOM.
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(Me.ComboBoxEncoding.Text)
        Me.TextBoxInhalt.Text = enc.GetString(IO.File.ReadAllBytes(DateiName))
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

End Class
