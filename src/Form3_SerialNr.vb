Public Class Form3_SerialNr

    Private Sub ButtonSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpeichern.Click
        ' Die vier Teile der Produkt ID werden als Lizenzdatei gespeichert und gleich geprüft.
        IO.File.WriteAllLines(Form1.FileSerialNo, New String() {TBS1.Text, TBS2.Text, TBS3.Text, TBS4.Text})

        Dim License As New ClassLicense
        If License.CheckLicenseFile = True Then
            MessageBox.Show("Vielen Dank! Die Vollversion ist ab dem nächsten Programmstart aktiv.", "Vollversion", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Close()
        Else
            ' Eine ungültige Produkt ID bleibt nicht als Lizenzdatei liegen.
            IO.File.Delete(Form1.FileSerialNo)
            MessageBox.Show("Die Produkt ID ist nicht gültig.", "Ungültige Produkt ID", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub ButtonDemo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDemo.Click
        ' Weiter mit der Demoversion
        Close()
    End Sub

End Class
