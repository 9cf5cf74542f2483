<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub StartShowsReadmeAndReportsMissingDriver()
        Using form As New LorneRen.Form1()
            form.Show()
            Application.DoEvents()
            Assert.StartsWith("This is a demo for the Irinos MscDll.", form.tbReadme.Text)
            Assert.Contains("Failed to load the MscDll. In same directory as the exe?", form.lbHistory.Items.Cast(Of String)())
            Assert.EndsWith("# ", form.Text)
        End Using
    End Sub
End Class
