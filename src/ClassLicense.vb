''' <summary>
''' Licence check: the file Form1.FileSerialNo (relative to the working directory) holds the
''' product ID in four parts, one a line.
''' </summary>
Public Class ClassLicense

    Public L1 As String = ""
    Public L2 As String = ""
    Public L3 As String = ""
    Public L4 As String = ""

    ''' <summary>
    ''' True only when the file is there, holds four non-empty parts and L1 begins with
    ''' Form1.FileSerialNoDigits.
    ''' </summary>
    Public Function CheckLicenseFile() As Boolean
        If Not IO.File.Exists(Form1.FileSerialNo) Then Return False

        Dim Teile() As String = IO.File.ReadAllLines(Form1.FileSerialNo)
        If Teile.Length < 4 Then Return False

        L1 = Teile(0)
        L2 = Teile(1)
        L3 = Teile(2)
        L4 = Teile(3)

        If L1 = "" Or L2 = "" Or L3 = "" Or L4 = "" Then Return False
        Return L1.StartsWith(Form1.FileSerialNoDigits)
    End Function

End Class
