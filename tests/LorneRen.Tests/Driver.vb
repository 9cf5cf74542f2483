Imports System.IO

''' <summary>
''' Each test gets the program's main window, shown, and closed after it as a user closes it.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly form As New LorneRen.Form1()

    Protected Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        form.Dispose()
    End Sub
End Class

''' <summary>
''' What the tests share: the stand-in's Msc.cfg, a wait that pumps the form's messages and the
''' files beside LorneRen.exe.
''' </summary>
Module Driver

    ReadOnly Property ExeFolder As String
        Get
            Return Path.GetDirectoryName(GetType(LorneRen.Form1).Assembly.Location)
        End Get
    End Property

    ''' <summary>
    ''' Writes Msc.cfg beside LorneRen.exe, where the stand-in reads it; Nothing removes it.
    ''' </summary>
    Sub WriteConfig(ByVal text As String)
        Dim path As String = IO.Path.Combine(ExeFolder, "Msc.cfg")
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

    ''' <summary>
    ''' Clicks "Store to DynValues.csv", closes the message box that it ends with, and returns
    ''' the lines of the file.
    ''' </summary>
    Function StoreDynValues(ByVal form As LorneRen.Form1) As String()
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick, Sub()
                                        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToArray()
                                            box.Close()
                                        Next
                                    End Sub
            closer.Start()
            form.btnDynValuesStore.PerformClick()
        End Using
        Return File.ReadAllLines(Path.Combine(ExeFolder, "DynValues.csv"))
    End Function
End Module
