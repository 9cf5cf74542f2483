''' <summary>
''' Checks what the window shows after start: the readme, the load message of the driver library,
''' and its version in the title.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub StartShowsReadmeAndDriverVersion()
        Application.DoEvents()
        Assert.StartsWith("This is a demo for the Irinos MscDll.", form.tbReadme.Text)
        Assert.Contains("MscDll loaded successfully: DLL-Api V1.0, DLL V0.1", History(form))
        Assert.EndsWith("# DLL-Api V1.0, DLL V0.1", form.Text)
    End Sub
End Class
