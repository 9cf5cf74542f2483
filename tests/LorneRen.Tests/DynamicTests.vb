Imports System.Globalization
Imports System.Threading

Public Class DynamicTests
    Inherits FormTest

    ' The buttons of the Dynamic Measurement tab can be clicked only while it is shown.
    Public Sub New()
        form.tbControlMain.SelectedTab = form.tabPageDynamic
    End Sub

    ' Ticks the probes of these channels only (the designer ticks T1 to T3).
    Private Sub UseProbes(ByVal ParamArray channels As Integer())
        For ch As Integer = 1 To 32
            ' Find searches nested containers too, and all 32 checkboxes are set, so every channel
            ' not passed in ends up unticked.
            CType(form.Controls.Find("cbDynProbeUsedT" & ch, True)(0), CheckBox).Checked = channels.Contains(ch)
        Next
    End Sub

    <Fact>
    Public Sub TimeControlledRecordingFillsBufferAndIsStored()
        WriteConfig("T2 222" & vbLf & "T5 -55" & vbLf)
        form.btnConnect.PerformClick()
        UseProbes(2, 5)
        form.rbDynTime1ms.Checked = True
        form.nudDynTimeNValues.Value = 50
        form.btnDynTimeStart.PerformClick()
        ' The run proceeds while WaitFor pumps messages; its end is taken as the buffer-full flag
        ' together with an enabled store button.
        Assert.True(WaitFor(Function() form.cbDyn1BufferFull.Checked AndAlso form.btnDynValuesStore.Enabled))
        Assert.Equal("50 values per channel received", form.lbDynValuesPerChannelReceived.Text)
        Assert.True(form.cbDyn1ValueStored.Checked)
        Assert.False(form.cbDyn1Active.Checked)

        Dim lines As String() = StoreDynValues(form)
        Assert.Equal("T2;T5", lines(0))
        ' The file starts with a header of the ticked channel names, then one ;-separated row per
        ' sample holding each channel's configured value, so 50 rows of 222;-55.
        Assert.Equal(Enumerable.Repeat("222;-55", 50), lines.Skip(1))

        ' After disconnecting, the values can no longer be read, and storing says so.
        form.btnConnect.PerformClick()
        ' The returned lines may come from an earlier file, so only the history message is
        ' checked.
        StoreDynValues(form)
        Assert.StartsWith("Dynamic measurement: cannot write DynValues.csv", History(form).Last())
    End Sub

    <Fact>
    Public Sub PositionControlledRecordingEndsAtStopInAnyCulture()
        Dim culture As CultureInfo = Thread.CurrentThread.CurrentCulture
        ' The form writes the trigger's numbers as "0,5" here.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        Try
            WriteConfig("T5 0 1 1000" & vbLf)
            form.btnConnect.PerformClick()
            UseProbes(5)
            ' SelectedIndex is zero-based, so 4 is the fifth entry of the trigger channel list.
            form.cbDynPositionTrgChannel.SelectedIndex = 4
            form.nudDynPosDivisor.Value = 0.5D
            form.nuDynPosTriggerStart.Value = 100
            form.nuDynPosTriggerDistance.Value = 20
            form.nuDynPosTriggerStop.Value = 300
            form.nudDynPositionNValues.Value = 100
            form.btnDynPosStart.PerformClick()
            Assert.True(WaitFor(Function() form.cbDynTrg1WasActive.Checked AndAlso Not form.cbDynTrg1Active.Checked AndAlso form.btnDynValuesStore.Enabled))
            ' From 100 to 300 in steps of 20 gives (300-100)/20+1 = 11 positions, and scaling them
            ' by the divisor 0.5 gives the stored values 50 to 150.
            Assert.Equal("11 values per channel received", form.lbDynValuesPerChannelReceived.Text)
            ' Eleven values are fewer than the 100 requested, so the stop position ended the run,
            ' not a full buffer.
            Assert.False(form.cbDyn1BufferFull.Checked)
            Assert.Equal({"T5", "50", "60", "70", "80", "90", "100", "110", "120", "130", "140", "150"}, StoreDynValues(form))
        Finally
            ' Restoring the culture in Finally means a failed assertion cannot leave later tests
            ' on this thread running in de-DE.
            Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub StartWithoutChannelsIsRefused()
        ' With no arguments, every probe checkbox is unticked.
        UseProbes()
        form.btnDynTimeStart.PerformClick()
        Assert.Equal("Dynamic measurement: no measurement channel selected", History(form).Last())
        ' Because the start is refused, the update timer is never switched on.
        Assert.False(form.tmrUpdateDynMeas.Enabled)
    End Sub
End Class
