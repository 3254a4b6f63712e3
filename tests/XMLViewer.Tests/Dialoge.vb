' Helpers that answer the program's dialogs as a user would, inside their own message loops.

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Dialoge

    ''' <summary>
    ''' Once a window titled titel is open, antwort acts on it. Disposing the returned timer
    ''' withdraws the answer.
    ''' </summary>
    Public Function Antworten(ByVal titel As String, ByVal antwort As Action(Of Form)) As Timer
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim f As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Text = titel AndAlso x.Visible)
                               If f Is Nothing Then Exit Sub
                               t.Dispose()
                               antwort(f)
                           End Sub
        t.Start()
        Return t
    End Function

    ''' <summary>Presses the button with this text, e.g. "OK" or "No" in a message box.</summary>
    Public Function Knopf(ByVal text As String) As Action(Of Form)
        Return Sub(f) f.Controls.OfType(Of Button).First(Function(b) b.Text = text).PerformClick()
    End Function

    ''' <summary>Types pfad into a file dialog's name box and presses Open or Save.</summary>
    Public Function DateiWaehlen(ByVal pfad As String) As Action(Of Form)
        Return Sub(f)
                   f.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = pfad
                   CType(f.AcceptButton, Button).PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' After 10 s, stops and closes every window still open, so that a dialog that no test
    ''' answers ends the test instead of hanging it.
    ''' </summary>
    Public Function Notbremse() As Timer
        Dim t As New Timer With {.Interval = 10000}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                   f.Close()
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    Public Sub Warten(ByVal fertig As Func(Of Boolean))
        Dim bis As Date = Now.AddSeconds(20)
        Do Until fertig()
            If Now > bis Then Throw New TimeoutException()
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

End Module

''' <summary>
''' A fresh working directory, so no licence file. It stays: Mono's file dialogs remember the
''' last folder and hang when it is gone.
''' </summary>
Public MustInherit Class ImNeuenOrdner

    Protected ReadOnly Ordner As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Protected Sub New()
        IO.Directory.CreateDirectory(Ordner)
        Environment.CurrentDirectory = Ordner
    End Sub

End Class

''' <summary>
''' Starts the main window as the program does, with no licence file, and goes on with the demo
''' when the serial number dialog opens.
''' </summary>
Public MustInherit Class MitForm1
    Inherits ImNeuenOrdner
    Implements IDisposable

    Protected ReadOnly Form As Form1
    Protected SerialDialogOffen As Boolean
    Private ReadOnly Bremse As Timer = Notbremse()

    Protected Sub New()
        Form = Global.XML_Viewer.My.MyProject.Forms.Form1
        Antworten("Produkt ID", Sub(f)
                                    SerialDialogOffen = True
                                    Knopf("Weiter mit Demo")(f)
                                End Sub)
        Form.Show()
        Warten(Function() Form.DemoVersion AndAlso Not Application.OpenForms.OfType(Of Form3_SerialNr).Any())
    End Sub

    ''' <summary>Writes a small XML file with the rows A/B = 1/2, 3/4, 5/6.</summary>
    Protected Function Beispiel(ByVal name As String) As String
        Dim pfad As String = IO.Path.Combine(Ordner, name)
        IO.File.WriteAllText(pfad, "<Daten><Zeile><A>1</A><B>2</B></Zeile><Zeile><A>3</A><B>4</B></Zeile><Zeile><A>5</A><B>6</B></Zeile></Daten>")
        Return pfad
    End Function

    ''' <summary>Datei > XML Datei öffnen, answered with pfad.</summary>
    Protected Sub Oeffnen(ByVal pfad As String)
        Antworten("XML Datei auswählen", DateiWaehlen(pfad))
        Form.XMLDateiÖffnenToolStripMenuItem.PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dim gebremst As Boolean = Not Bremse.Enabled
        Bremse.Dispose()
        Form.Dispose()
        Assert.False(gebremst, "A dialog stayed open until the emergency brake closed it.")
    End Sub

End Class
