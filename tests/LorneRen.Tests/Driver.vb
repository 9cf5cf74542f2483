Imports System.IO

''' <summary>
''' What the tests share: the stand-in's Msc.cfg and a wait that pumps the form's messages.
''' </summary>
Module Driver

    ''' <summary>
    ''' Writes Msc.cfg beside LorneRen.exe, where the stand-in reads it; Nothing removes it.
    ''' </summary>
    Sub WriteConfig(ByVal text As String)
        Dim path As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(LorneRen.Form1).Assembly.Location), "Msc.cfg")
        If text Is Nothing Then File.Delete(path) Else File.WriteAllText(path, text)
    End Sub

    ''' <summary>
    ''' Pumps messages until the condition holds or five seconds pass; returns the condition.
    ''' </summary>
    Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim timeout As DateTime = DateTime.Now.AddSeconds(5)
        While Not condition() AndAlso DateTime.Now < timeout
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return condition()
    End Function

    Function History(ByVal form As LorneRen.Form1) As String()
        Return form.lbHistory.Items.Cast(Of String)().ToArray()
    End Function
End Module
