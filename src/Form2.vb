''' <summary>
''' Fills an information dialog when it loads. It shows a German program description, adds a
''' purchase note when Form1's DemoVersion flag is set, and copies the version text from Form1's
''' LabelVersion. It also shows four license fields read through ClassLicense. The two link labels
''' pass a web address and a mail address to the shell, and the exit button closes the dialog.
''' </summary>
Public Class Form2
    Private Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        TextBox1.Text = "Universeller XML Viewer ohne Datenbindung. " + _
                        "Zeigt den Inhalt von XML Dateien in Tabellenform an. " + _
                        "Ab. Vers. 1.0.6 mit integrierten XLS / CSV Konverter: " + _
                        "Wandelt XML Dateien zur Bearbeitung mit Office um, Datenformat XLS / CSV. " + _
                        "Siehe readme.TXT Datei, die zum Lieferumfang gehört."

        ' The demo note is appended after a line break, so the base description always comes
        ' first.
        If Form1.DemoVersion = True Then
            TextBox1.Text += vbNewLine + "Demoversion mit eingeschränktem Funktionsumfang. " + _
                             "Bitte erwerben Sie doch unsere Vollversion, wenn Sie das Programm uneingeschränkt verwenden wollen! " + _
                             "Mit Ihrem Beitrag geben Sie uns die Möglichkeit, diese Softwaretools weiter zu entwickeln und zu pflegen."
        End If

        ' In demo mode the label text gets " DEMO Version" appended; otherwise it is copied
        ' unchanged.
        If Form1.DemoVersion = True Then
            TBVersion.Text = Form1.LabelVersion.Text + " DEMO Version"
        Else
            TBVersion.Text = Form1.LabelVersion.Text
        End If

        ' Wir sehen nach, ob es ein LicenseFile gibt und lesen es ein, falls es da ist.

        Dim License As New ClassLicense

        ' The four boxes are filled only when CheckLicenseFile returns True; otherwise they keep
        ' their designer contents.
        If License.CheckLicenseFile = True Then
            TBS1.Text = License.L1
            TBS2.Text = License.L2
            TBS3.Text = License.L3
            TBS4.Text = License.L4
        End If

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, _
                                       ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
                                       Handles LinkLabel1.LinkClicked
        ' Process.Start hands the URL to the shell, which opens the default browser.
        System.Diagnostics.Process.Start("http://www.vendor.example/xml1.htm")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, _
                                       ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
                                       Handles LinkLabel2.LinkClicked
        ' The mailto scheme makes the shell open the default mail client.
        System.Diagnostics.Process.Start("mailto:info@vendor.example")
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Close()
    End Sub
End Class
