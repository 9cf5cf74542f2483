''' <summary>
''' Tests the Connect button: a first click connects and logs a system string naming the channels in
''' Msc.cfg, a second click closes, a third reconnects, and connecting fails when there is no
''' Msc.cfg.
''' </summary>
Public Class ConnectTests
    Inherits FormTest

    <Fact>
    Public Sub ConnectShowsSystemStringThenClosesAndConnectsAgain()
        WriteConfig("T1 5" & vbLf & "T4 7 1 100" & vbLf)
        form.btnConnect.PerformClick()
        Assert.Contains("Connection established successfully.", History(form))
        Assert.True(form.tbSystemString.Visible)
        Assert.Contains(";T1;T4#", form.tbSystemString.Text)
        Assert.Contains("System string: #0;SIM;T1;T4#", History(form))

        form.btnConnect.PerformClick()
        Assert.Equal("Connection closed", History(form).Last())

        form.btnConnect.PerformClick()
        ' Other entries, such as the system string, are logged after the connect message, so only
        ' history lines starting with "Connection " are searched.
        Assert.Equal("Connection established successfully.", History(form).Where(Function(s) s.StartsWith("Connection ")).Last())
    End Sub

    <Fact>
    Public Sub ConnectWithoutConfigFindsNoDevice()
        WriteConfig(Nothing)
        form.btnConnect.PerformClick()
        Assert.Equal("Failed to establish connection (cscNoDevices).", History(form).Last())
    End Sub
End Class
