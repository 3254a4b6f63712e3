''' <summary>
''' Checks the licence rules in a fresh folder with no licence file. A missing file fails, and so
''' does a first part that lacks the required digits. The serial number dialog removes any file it
''' rejects.
''' </summary>
Public Class LicenseTests
    Inherits ImNeuenOrdner

    <Fact>
    Public Sub CheckRefusesWithoutFile()
        Assert.False(New ClassLicense().CheckLicenseFile())
    End Sub

    <Fact>
    Public Sub CheckRefusesWrongFirstPart()
        IO.File.WriteAllLines(Form1.FileSerialNo, New String() {"A1", "B2", "C3", "D4"})
        Assert.False(New ClassLicense().CheckLicenseFile())
    End Sub

    <Fact>
    Public Sub SerialDialogDeletesInvalidProductId()
        Dim dialog As New Form3_SerialNr
        dialog.Show()
        ' TBS4 stays empty, so the check fails even though the first part begins with the required
        ' digits.
        dialog.TBS1.Text = Form1.FileSerialNoDigits & "1"
        dialog.TBS2.Text = "B2"
        dialog.TBS3.Text = "C3"
        Dim abgelehnt As Boolean = False
        Antworten("Ungültige Produkt ID", Sub(f)
                                              abgelehnt = True
                                              Knopf("OK")(f)
                                          End Sub)
        Using Notbremse()
            dialog.ButtonSpeichern.PerformClick()
        End Using

        Assert.True(abgelehnt)
        Assert.False(IO.File.Exists(Form1.FileSerialNo))
        dialog.Dispose()
    End Sub

End Class
