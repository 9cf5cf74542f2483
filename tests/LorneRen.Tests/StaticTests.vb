''' <summary>
''' Checks the static tab after connecting: readings and hardware status follow Msc.cfg, the update
''' counter rises, and ticked outputs return as checked input cells.
''' </summary>
Public Class StaticTests
    Inherits FormTest

    <Fact>
    Public Sub StaticTabShowsProbeValuesHardwareStatusAndUpdateCounts()
        WriteConfig("T1 1234" & vbLf & "T3 -56" & vbLf)
        form.btnConnect.PerformClick()
        ' Readings arrive through repeated updates, so the test waits until T1, its status and a
        ' nonzero update count have all been shown.
        Assert.True(WaitFor(Function() form.lbStaticT1.Text = "1234" AndAlso form.lbHardStat1.Text = "1" AndAlso form.lbStaticUpdates.Text <> "0 Updates"))
        Assert.Equal("0", form.lbStaticT2.Text)
        Assert.Equal("-56", form.lbStaticT3.Text)
        ' Status 1 marks the channels listed in Msc.cfg (T1, T3), while unlisted T2 shows 0.
        Assert.Equal({"1", "0", "1"}, {form.lbHardStat1.Text, form.lbHardStat2.Text, form.lbHardStat3.Text})
        Assert.Matches("^[1-9][0-9]* Updates$", form.lbStaticUpdates.Text)
        Assert.Equal("Connection status: cscCommStarted", form.toolStripStatusLabelConnection.Text)
    End Sub

    <Fact>
    Public Sub TickedOutputsComeBackAsInputs()
        WriteConfig("T1 1" & vbLf)
        form.btnConnect.PerformClick()
        form.cbOutput1.Checked = True
        form.cbOutput70.Checked = True
        Dim grid As DataGridView = form.dataGridViewInputs
        ' True.Equals compares without casting, so cells whose value is Nothing count as
        ' unchecked. The two awaited cells correspond to outputs 1 and 70.
        Assert.True(WaitFor(Function() True.Equals(grid.Rows(0).Cells(0).Value) AndAlso True.Equals(grid.Rows(5).Cells(4).Value)))
        ' Counting every True cell across the whole grid shows that no input came back apart from
        ' those two.
        Dim checkedInputs As Integer = grid.Rows.Cast(Of DataGridViewRow)().SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)()).Count(Function(c) True.Equals(c.Value))
        Assert.Equal(2, checkedInputs)
    End Sub
End Class
