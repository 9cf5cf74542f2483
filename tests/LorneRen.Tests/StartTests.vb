Public Class StartTests

    <Fact>
    Public Sub StartShowsReadmeAndDriverVersion()
        Using form As New LorneRen.Form1()
            form.Show()
            Application.DoEvents()
            Assert.StartsWith("This is a demo for the Irinos MscDll.", form.tbReadme.Text)
            Assert.Contains("MscDll loaded successfully: DLL-Api V1.0, DLL V0.1", History(form))
            Assert.EndsWith("# DLL-Api V1.0, DLL V0.1", form.Text)
            form.Close()
        End Using
    End Sub
End Class
