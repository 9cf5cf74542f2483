' Drives the demo form for a measurement device reached through cl_MscDll. On load, the form
' gathers its designer labels and check boxes into indexed arrays, creates the shared cIrinos
' object, logs the DLL version and starts the static update timer. btnConnect_Click opens or
' closes the connection and registers the static channels. WndProc turns the WM_USER notifications
' into flags and counters, and tmrUpdateStatic_Tick reads the data behind each set flag on the GUI
' thread and refreshes the controls. The two dynamic start buttons send the same command sequence
' with either a time or a position trigger, after which tmrUpdateDynMeas_Tick shows the received
' amounts and decodes the status word.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once before the form is shown and builds all the state the timers and buttons depend
    ''' on. The control arrays and cIrinos must exist before tmrUpdateStatic is enabled at the end,
    ''' because the first tick already reads cIrinos.eConnStat.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Initializations
        Dim ulVersionApi As UInt32 = 0
        Dim ulVersionDll As UInt32 = 0
        Dim strRdMscDll As String
        Dim strActVersion As String
        Dim mscexception As Exception


        ' Static help text that is only displayed in tbReadme; nothing else reads it.
        Dim str As String = "This is a demo for the Irinos MscDll. Please note:" & Environment.NewLine & Environment.NewLine & _
            "The purpose of this demo is helping software developers to integrate the Irinos-System into their software." & Environment.NewLine & _
            "Focus has been put on demonstrating how to use the MscDll.dll. User interface design an error handling are very basic. Integration into your own software probably requires a more sophisticated user interface and extended error handling." & Environment.NewLine & Environment.NewLine & _
            "THIS DEMO COMES WITHOUT ANY WARRANTY OR LIABILITY." & Environment.NewLine & Environment.NewLine & _
            "We strongly recomment to separate the GUI-update and the DLL into different Windows-threads. One way to do this is using Windows messages in combination with a timer, that runs in the GUI thread. In this example this is demonstrated by the combination of T_MSC_SetNotificationMessage, WndProc, and tmrUpdateStatic_Tick." & Environment.NewLine & _
            "(The MscDll also supports notification by callback or by event. However, we do not recommend these techniques. Therefore they are not documented. If you need to use them, please contact us.)" & Environment.NewLine & Environment.NewLine & _
            "In this demo the MscDll.dll file must be placed in the same directory as the Exe. Further the Msc.cfg file is required in the same directory. The IP-settings in the Msc.cfg file must fit to the IP-Settings of the Irinos-System." & Environment.NewLine & Environment.NewLine & _
            "Example Instruments Ltd." & Environment.NewLine & "www.example-instruments.example" & Environment.NewLine & "Phone: +00 000 0000000"

        tbReadme.Text = str

        'generate static channel array from controls
        albStaticValues(0) = lbStaticT1
        ' Index i holds the label for channel T(i+1). tmrUpdateStatic_Tick writes value i of each
        ' static read into it for i up to N_STATIC_CHANNELS - 1, so every index that loop reaches
        ' must be filled here.
        albStaticValues(1) = lbStaticT2
        albStaticValues(2) = lbStaticT3
        albStaticValues(3) = lbStaticT4
        albStaticValues(4) = lbStaticT5
        albStaticValues(5) = lbStaticT6
        albStaticValues(6) = lbStaticT7
        albStaticValues(7) = lbStaticT8
        albStaticValues(8) = lbStaticT9
        albStaticValues(9) = lbStaticT10
        albStaticValues(10) = lbStaticT11
        albStaticValues(11) = lbStaticT12
        albStaticValues(12) = lbStaticT13
        albStaticValues(13) = lbStaticT14
        albStaticValues(14) = lbStaticT15
        albStaticValues(15) = lbStaticT16
        albStaticValues(16) = lbStaticT17
        albStaticValues(17) = lbStaticT18
        albStaticValues(18) = lbStaticT19
        albStaticValues(19) = lbStaticT20
        albStaticValues(20) = lbStaticT21
        albStaticValues(21) = lbStaticT22
        albStaticValues(22) = lbStaticT23
        albStaticValues(23) = lbStaticT24

        'generate hardware status array from controls
        albHardStat(0) = lbHardStat1
        ' Same layout as albStaticValues: entry i shows byte i of the hardware status that
        ' cIrinos.GetHardStat returns.
        albHardStat(1) = lbHardStat2
        albHardStat(2) = lbHardStat3
        albHardStat(3) = lbHardStat4
        albHardStat(4) = lbHardStat5
        albHardStat(5) = lbHardStat6
        albHardStat(6) = lbHardStat7
        albHardStat(7) = lbHardStat8
        albHardStat(8) = lbHardStat9
        albHardStat(9) = lbHardStat10
        albHardStat(10) = lbHardStat11
        albHardStat(11) = lbHardStat12
        albHardStat(12) = lbHardStat13
        albHardStat(13) = lbHardStat14
        albHardStat(14) = lbHardStat15
        albHardStat(15) = lbHardStat16
        albHardStat(16) = lbHardStat17
        albHardStat(17) = lbHardStat18
        albHardStat(18) = lbHardStat19
        albHardStat(19) = lbHardStat20
        albHardStat(20) = lbHardStat21
        albHardStat(21) = lbHardStat22
        albHardStat(22) = lbHardStat23
        albHardStat(23) = lbHardStat24

        'adding rows to datagridview1 for bitIo-Inputs
        For i As Integer = 0 To 15
            ' The grid needs its 16 rows before the first bit I/O update, because
            ' tmrUpdateStatic_Tick addresses cells by row n Mod 16 and never adds rows itself.
            dataGridViewInputs.Rows.Add()
        Next

        'generate output checkbox array from controls
        acbOutputs(0) = cbOutput1
        ' Entry n is the check box for output n + 1. Each bit I/O update reads it to set bit n Mod
        ' 8 of output byte n \ 8, so cbOutput11 (n = 10) drives bit 2 of byte 1.
        acbOutputs(1) = cbOutput2
        acbOutputs(2) = cbOutput3
        acbOutputs(3) = cbOutput4
        acbOutputs(4) = cbOutput5
        acbOutputs(5) = cbOutput6
        acbOutputs(6) = cbOutput7
        acbOutputs(7) = cbOutput8
        acbOutputs(8) = cbOutput9
        acbOutputs(9) = cbOutput10
        acbOutputs(10) = cbOutput11
        acbOutputs(11) = cbOutput12
        acbOutputs(12) = cbOutput13
        acbOutputs(13) = cbOutput14
        acbOutputs(14) = cbOutput15
        acbOutputs(15) = cbOutput16
        acbOutputs(16) = cbOutput17
        acbOutputs(17) = cbOutput18
        acbOutputs(18) = cbOutput19
        acbOutputs(19) = cbOutput20
        acbOutputs(20) = cbOutput21
        acbOutputs(21) = cbOutput22
        acbOutputs(22) = cbOutput23
        acbOutputs(23) = cbOutput24
        acbOutputs(24) = cbOutput25
        acbOutputs(25) = cbOutput26
        acbOutputs(26) = cbOutput27
        acbOutputs(27) = cbOutput28
        acbOutputs(28) = cbOutput29
        acbOutputs(29) = cbOutput30
        acbOutputs(30) = cbOutput31
        acbOutputs(31) = cbOutput32
        acbOutputs(32) = cbOutput33
        acbOutputs(33) = cbOutput34
        acbOutputs(34) = cbOutput35
        acbOutputs(35) = cbOutput36
        acbOutputs(36) = cbOutput37
        acbOutputs(37) = cbOutput38
        acbOutputs(38) = cbOutput39
        acbOutputs(39) = cbOutput40
        acbOutputs(40) = cbOutput41
        acbOutputs(41) = cbOutput42
        acbOutputs(42) = cbOutput43
        acbOutputs(43) = cbOutput44
        acbOutputs(44) = cbOutput45
        acbOutputs(45) = cbOutput46
        acbOutputs(46) = cbOutput47
        acbOutputs(47) = cbOutput48
        acbOutputs(48) = cbOutput49
        acbOutputs(49) = cbOutput50
        acbOutputs(50) = cbOutput51
        acbOutputs(51) = cbOutput52
        acbOutputs(52) = cbOutput53
        acbOutputs(53) = cbOutput54
        acbOutputs(54) = cbOutput55
        acbOutputs(55) = cbOutput56
        acbOutputs(56) = cbOutput57
        acbOutputs(57) = cbOutput58
        acbOutputs(58) = cbOutput59
        acbOutputs(59) = cbOutput60
        acbOutputs(60) = cbOutput61
        acbOutputs(61) = cbOutput62
        acbOutputs(62) = cbOutput63
        acbOutputs(63) = cbOutput64
        acbOutputs(64) = cbOutput65
        acbOutputs(65) = cbOutput66
        acbOutputs(66) = cbOutput67
        acbOutputs(67) = cbOutput68
        acbOutputs(68) = cbOutput69
        acbOutputs(69) = cbOutput70
        acbOutputs(70) = cbOutput71
        acbOutputs(71) = cbOutput72
        acbOutputs(72) = cbOutput73
        acbOutputs(73) = cbOutput74
        acbOutputs(74) = cbOutput75
        acbOutputs(75) = cbOutput76
        acbOutputs(76) = cbOutput77
        acbOutputs(77) = cbOutput78
        acbOutputs(78) = cbOutput79
        acbOutputs(79) = cbOutput80
        acbOutputs(80) = cbOutput81
        acbOutputs(81) = cbOutput82
        acbOutputs(82) = cbOutput83
        acbOutputs(83) = cbOutput84
        acbOutputs(84) = cbOutput85
        acbOutputs(85) = cbOutput86
        acbOutputs(86) = cbOutput87
        acbOutputs(87) = cbOutput88
        acbOutputs(88) = cbOutput89
        acbOutputs(89) = cbOutput90
        acbOutputs(90) = cbOutput91
        acbOutputs(91) = cbOutput92
        acbOutputs(92) = cbOutput93
        acbOutputs(93) = cbOutput94
        acbOutputs(94) = cbOutput95
        acbOutputs(95) = cbOutput96
        acbOutputs(96) = cbOutput97
        acbOutputs(97) = cbOutput98
        acbOutputs(98) = cbOutput99
        acbOutputs(99) = cbOutput100
        acbOutputs(100) = cbOutput101
        acbOutputs(101) = cbOutput102
        acbOutputs(102) = cbOutput103
        acbOutputs(103) = cbOutput104
        acbOutputs(104) = cbOutput105
        acbOutputs(105) = cbOutput106
        acbOutputs(106) = cbOutput107
        acbOutputs(107) = cbOutput108
        acbOutputs(108) = cbOutput109
        acbOutputs(109) = cbOutput110
        acbOutputs(110) = cbOutput111
        acbOutputs(111) = cbOutput112
        acbOutputs(112) = cbOutput113
        acbOutputs(113) = cbOutput114
        acbOutputs(114) = cbOutput115
        acbOutputs(115) = cbOutput116
        acbOutputs(116) = cbOutput117
        acbOutputs(117) = cbOutput118
        acbOutputs(118) = cbOutput119
        acbOutputs(119) = cbOutput120
        acbOutputs(120) = cbOutput121
        acbOutputs(121) = cbOutput122
        acbOutputs(122) = cbOutput123
        acbOutputs(123) = cbOutput124
        acbOutputs(124) = cbOutput125
        acbOutputs(125) = cbOutput126
        acbOutputs(126) = cbOutput127
        acbOutputs(127) = cbOutput128

        'generate input checkbox array from controls
        acbDynProbeUsed(0) = cbDynProbeUsedT1
        ' Entry iCh selects channel "T(iCh+1)" in the channel list that both dynamic start buttons
        ' build. Both loops run to N_DYN_CHANNELS_MAX - 1, so this array must be at least that
        ' long.
        acbDynProbeUsed(1) = cbDynProbeUsedT2
        acbDynProbeUsed(2) = cbDynProbeUsedT3
        acbDynProbeUsed(3) = cbDynProbeUsedT4
        acbDynProbeUsed(4) = cbDynProbeUsedT5
        acbDynProbeUsed(5) = cbDynProbeUsedT6
        acbDynProbeUsed(6) = cbDynProbeUsedT7
        acbDynProbeUsed(7) = cbDynProbeUsedT8
        acbDynProbeUsed(8) = cbDynProbeUsedT9
        acbDynProbeUsed(9) = cbDynProbeUsedT10
        acbDynProbeUsed(10) = cbDynProbeUsedT11
        acbDynProbeUsed(11) = cbDynProbeUsedT12
        acbDynProbeUsed(12) = cbDynProbeUsedT13
        acbDynProbeUsed(13) = cbDynProbeUsedT14
        acbDynProbeUsed(14) = cbDynProbeUsedT15
        acbDynProbeUsed(15) = cbDynProbeUsedT16
        acbDynProbeUsed(16) = cbDynProbeUsedT17
        acbDynProbeUsed(17) = cbDynProbeUsedT18
        acbDynProbeUsed(18) = cbDynProbeUsedT19
        acbDynProbeUsed(19) = cbDynProbeUsedT20
        acbDynProbeUsed(20) = cbDynProbeUsedT21
        acbDynProbeUsed(21) = cbDynProbeUsedT22
        acbDynProbeUsed(22) = cbDynProbeUsedT23
        acbDynProbeUsed(23) = cbDynProbeUsedT24
        acbDynProbeUsed(24) = cbDynProbeUsedT25
        acbDynProbeUsed(25) = cbDynProbeUsedT26
        acbDynProbeUsed(26) = cbDynProbeUsedT27
        acbDynProbeUsed(27) = cbDynProbeUsedT28
        acbDynProbeUsed(28) = cbDynProbeUsedT29
        acbDynProbeUsed(29) = cbDynProbeUsedT30
        acbDynProbeUsed(30) = cbDynProbeUsedT31
        acbDynProbeUsed(31) = cbDynProbeUsedT32

        'enter channel names in combo box
        For iCh As Long = 0 To N_DYN_CHANNELS_MAX - 1
            ' Item text is the channel name itself, for example "T1" at index 0.
            ' btnDynPosStart_Click sends cbDynPositionTrgChannel.Text unchanged inside the
            ' position trigger command.
            Me.cbDynPositionTrgChannel.Items.Add(String.Format("T{0}", iCh + 1))
            ' No channel counts as used until a dynamic measurement is started, which overwrites
            ' these flags from the check boxes.
            abDynChannelsUsed(iCh) = False
        Next
        ' Selecting the first entry guarantees the trigger channel text is never empty, even if
        ' the user never touches the combo box.
        cbDynPositionTrgChannel.SelectedIndex = 0


        'generieren des Irinos Objekts
        cIrinos = New cl_Irinos

        'Get MscDll version
        Try
            ' Each version is a 32-bit value with the major number in the upper 16 bits and the
            ' minor number in the lower 16. For example, 131077 (&H00020005) formats as "V2.5"
            ' through \ 65536 and Mod 65536.
            cl_MscDll.F_MSC_GetVersion(ulVersionApi, ulVersionDll)
            strRdMscDll = String.Format("MscDll loaded successfully: DLL-Api V{0}.{1}, DLL V{2}.{3}", _
                                          ulVersionApi \ 65536, ulVersionApi Mod 65536, _
                                          ulVersionDll \ 65536, ulVersionDll Mod 65536)
            strActVersion = String.Format("DLL-Api V{0}.{1}, DLL V{2}.{3}", _
                                          ulVersionApi \ 65536, ulVersionApi Mod 65536, _
                                          ulVersionDll \ 65536, ulVersionDll Mod 65536)
            AddHistoryEntry(strRdMscDll)
        Catch mscexception
            ' An exception here, for example when the DLL cannot be loaded, leaves an empty
            ' version, so the title ends right after "# ".
            strActVersion = ""
            AddHistoryEntry("Failed to load the MscDll. In same directory as the exe?", True)
        End Try


        ' The window title shows the version string only if the version query succeeded.
        Me.Text = "MscDll Demo V1.0.0 # " & strActVersion

        'start timer for updating static values
        tmrUpdateStatic.Enabled = True

    End Sub

    ''' <summary>
    ''' Toggles the connection. A closed or undefined status opens it and performs the first-time
    ''' setup; any other status closes it through StopAndClose.
    ''' </summary>
    Private Sub btnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnect.Click
        Dim now As DateTime = DateTime.Now
        Dim str As String

        'Establish connection to Irinos-System
        If cIrinos.eConnStat = cl_Irinos.E_CONNECT_STATUS.cscConnectionClosed _
                Or cIrinos.eConnStat = cl_Irinos.E_CONNECT_STATUS.cscUndefined Then

            'Connection is closed -> open it

            AddHistoryEntry("Trying to establish connection.")
            ' Pumps pending window messages so the history entry just added is painted before the
            ' connection attempt starts.
            Application.DoEvents()

            ' ConnectIrinos returns the resulting status. Only cscCommStarted counts as success,
            ' and any other status is logged together with cIrinos.eConnStat.
            If cIrinos.ConnectIrinos <> cl_Irinos.E_CONNECT_STATUS.cscCommStarted Then
                'Failed to establish connection 
                str = "Failed to establish connection (" & cIrinos.eConnStat.ToString & ")."
                AddHistoryEntry(str, True)
                Exit Sub
            Else
                AddHistoryEntry("Connection established successfully.")

                'set date and time
                str = "#1;" & now.Year.ToString & ";" _
                    & now.Month.ToString & ";" _
                    & now.Day.ToString & ";" _
                    & now.Hour.ToString & ";" _
                    & now.Minute.ToString & ";" _
                    & now.Second.ToString & ";" _
                    & now.Millisecond.ToString & "#"

                ' Sends the PC clock as "#1;year;month;day;hour;minute;second;millisecond#". The
                ' fields are unpadded, so minute 5 is written as "5" and not "05".
                cIrinos.WriteCommandStr(cl_Irinos.E_MSC_OPCODES.opcSAbsT, str)

                'read system string
                str = "#1#"
                ' The same string variable carries the request "#1#" and comes back holding the
                ' system string, which is then logged and shown.
                cIrinos.WriteCommandStr(cl_Irinos.E_MSC_OPCODES.opcRSS, str)
                AddHistoryEntry("System string: " & str)
                tbSystemString.Text = str
                lbSystemString.Visible = True
                tbSystemString.Visible = True


                'Einrichten statischer Kanal RS (Hardware Status lesen)
                cIrinos.SetupStaticChannel(cl_Irinos.E_MSC_OPCODES.opcRS, 1, Me.Handle)
                'Einrichten statischer Kanal BIO (BIT I/O lesen)
                cIrinos.SetupStaticChannel(cl_Irinos.E_MSC_OPCODES.opcBIO, 16, Me.Handle)


                'Einrichten statischer Kanal RHS (erweiterte Hardware Status lesen)
                cIrinos.SetupStaticChannel(cl_Irinos.E_MSC_OPCODES.opcRHS, 1, Me.Handle)

            End If
        Else
            'Connection is open -> close it
            If cIrinos.StopAndClose Then
                ' Nothing is logged when StopAndClose returns False, and the status bar keeps
                ' showing whatever eConnStat reports.
                AddHistoryEntry("Connection closed")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs on the GUI thread, so the flags and counters it sets are read by tmrUpdateStatic_Tick
    ''' without any locking. The handler only marks that data is ready; the actual reads happen in
    ''' the timer tick.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef recWinMessage As System.Windows.Forms.Message)
        Select Case recWinMessage.Msg
            ' WM_USER is consumed here and never reaches MyBase.WndProc.
            Case cl_Irinos.WM_USER 'is only sent, if notification by windows message is enabled

                ' WParam 10 also clears bTimedOut, and WParam 20 sets it. Any other WParam with
                ' WM_USER is ignored and is not passed on to the base class.
                If recWinMessage.WParam = New IntPtr(10) Then
                    ' A static value notification also proves the link is alive again, which is
                    ' why it clears the timeout shown in the status bar.
                    bNewStaticMeasurementValuesAvailable = True
                    ulNStaticMeasurementValueUpdates += 1
                    bTimedOut = False
                ElseIf recWinMessage.WParam = New IntPtr(20) Then
                    bTimedOut = True
                ElseIf recWinMessage.WParam = New IntPtr(30) Then
                    ' The flag makes the next tick read the inputs and write the outputs. The
                    ' counter feeds the once-a-second "Updates" label.
                    bNewBitIOValuesAvailable = True
                    ulNBitIOValueUpdates += 1
                ElseIf recWinMessage.WParam = New IntPtr(40) Then
                    ' Hardware status notifications are counted separately, so each of the three
                    ' update labels reflects its own notification type.
                    bNewHardStatAvailable = True
                    ulNHardStatUpdates += 1
                End If

            Case Else
                MyBase.WndProc(recWinMessage)
        End Select

    End Sub

    ''' <summary>
    ''' Appends one line to lbHistory; every status and error message of the form goes through here.
    ''' </summary>
    Private Sub AddHistoryEntry(ByVal str As String, Optional ByVal bError As Boolean = False)
        lbHistory.Items.Add(str)
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stops communication whenever the form closes, whatever the current connection status.
        cIrinos.StopAndClose()
    End Sub


    ''' <summary>
    ''' Configures and starts dynamic measurement 1 with a time trigger. The steps are: write the
    ''' channel list, inactivate trigger 1, define the trigger, define the measurement, allocate the
    ''' receive buffer, activate the trigger and start the timer. bOk gates each step, so the first
    ''' failure skips all later ones and leaves tmrUpdateDynMeas stopped.
    ''' </summary>
    Private Sub btnDynTimeStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDynTimeStart.Click
        Dim str As String
        Dim strChannelList As String
        Dim bOk As Boolean = True

        ' ulDynChannels is shared with tmrUpdateDynMeas_Tick, which multiplies received
        ' per-channel amounts by it, so it is recounted on every start.
        ulDynChannels = 0

        btnDynValuesStore.Enabled = False
        ' The polling timer and the store button stay off while the measurement is being
        ' redefined. They come back on only after every step succeeds or data arrives.
        tmrUpdateDynMeas.Enabled = False


        'Generate channel list and read number of selected channels
        strChannelList = "#1"
        ' Builds "#1" plus ";Tn" for each checked box, then "#". With T1 and T3 checked the list
        ' becomes "#1;T1;T3#" and ulDynChannels becomes 2.
        For iCh As Long = 0 To N_DYN_CHANNELS_MAX - 1
            abDynChannelsUsed(iCh) = acbDynProbeUsed(iCh).Checked
            If abDynChannelsUsed(iCh) Then
                strChannelList &= String.Format(";T{0}", iCh + 1)
                ulDynChannels += 1
            End If
        Next
        strChannelList &= "#"

        ' An empty selection is rejected before anything is sent to the device.
        If ulDynChannels = 0 Then
            AddHistoryEntry("Dynamic measurement: no measurement channel selected", True)
            bOk = False
        Else
            'Write channel list
            cIrinos.WriteCommandStr(cl_Irinos.E_MSC_OPCODES.opcWCL, strChannelList)

            'check if no error occurred
            If String.Compare("#0#", strChannelList, False) = 0 Then
                ' The reply replaces the sent list in strChannelList, and only an exact,
                ' case-sensitive "#0#" counts as success.
                AddHistoryEntry("Dynamic measurement: channel list 1 written successfully.")
            Else
                bOk = False
                AddHistoryEntry("Dynamic measurement: failed to write channel list 1: " & strChannelList, True)
            End If
        End If


        ' Trigger 1 is inactivated before it is redefined. A failure here stops the sequence just
        ' like a failed definition.
        If bOk Then
            strChannelList = "#1#"
            cIrinos.WriteCommandStr(cl_Irinos.E_MSC_OPCODES.opcIT, strChannelList) 'inactivate trigger
            If String.Compare("#0#", strChannelList) <> 0 Then
                bOk = False
                AddHistoryEntry("Dynamic measurement: failed to inactivate trigger 1: " & strChannelList, True)
            End If
        End If


        'Define trigger 1 (Time)
        If bOk Then
            ' The radio buttons only change the fifth field to 0.1, 1 or 10. The 10 variant is
            ' also used whenever neither of the first two buttons is checked.
            If rbDynTime100us.Checked Then
                str = "#1;T;*;1;0.1;*;*#"
            ElseIf rbDynTime1ms.Checked Then
                str = "#1;T;*;1;1;*;*#"
            Else
                str = "#1;T;*;1;10;*;*#"
            End If

            ' As with every command here, str holds the reply afterwards, which is why the error
            ' entry logs it.
            cIrinos.WriteCommandStr(cl_Irinos.E_MSC_OPCODES.opcDT, str)

            If String.Compare("#0#", str) = 0 Then
                AddHistoryEntry("Dynamic measurement: Trigger 1 defined successfully")
            Else
                bOk = False
                AddHistoryEntry("Dynamic measurement: Failed to define Trigger 1: " & str, True)
            End If
        End If

        'Define dynamic measurement 1
        If bOk Then
            'define dynamic measurement 1
            str = "#1;1;1;" & nudDynTimeNValues.Value.ToString & "#"

            ' The value count from nudDynTimeNValues goes into the last field. The same control
            ' later sizes the receive buffer, so both always use the same count.
            cIrinos.WriteCommandStr(cl_Irinos.E_MSC_OPCODES.opcDDM1, str)

            If String.Compare("#0#", str) = 0 Then
                AddHistoryEntry("Dynamic measurement 1 defined successfully.")
            Else
                bOk = False
                AddHistoryEntry("Dynamic measurement 1: Failed to define dynamic measurement: " & str, True)
            End If
        End If

        'setup channel buffer for dynamic measurement 1
        If bOk Then
            ' The buffer is sized from the requested number of values and the number of selected
            ' channels, for example 1000 values times 2 channels.
            bOk = cIrinos.SetupDynamicChannel(cl_Irinos.E_MSC_OPCODES.opcRDM1, nudDynTimeNValues.Value, ulDynChannels)
            If Not bOk Then
                AddHistoryEntry("Dynamic measurement: Failed to create receive buffer", True)
            End If
        End If


        'activate trigger 1
        If bOk Then
            strChannelList = "#1#"
            ' Activating the trigger is the last device command; measurement starts only after the
            ' buffer exists.
            cIrinos.WriteCommandStr(cl_Irinos.E_MSC_OPCODES.opcAT, strChannelList)
            If String.Compare("#0#", strChannelList) = 0 Then
                AddHistoryEntry("Dynamic measurement: Trigger 1 activeted successfully")
            Else
                bOk = False
                AddHistoryEntry("Dynamic measurement: Failed to activate trigger 1: " & strChannelList, True)
            End If
        End If

        'start timer which generate keep-alive-bursts and read dynamic measurement data
        If bOk Then
            ' The timer both polls the received data and sends the periodic status request, so it
            ' runs only for a fully set-up measurement.
            tmrUpdateDynMeas.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Performs the same sequence as btnDynTimeStart_Click, but defines trigger 1 as a position
    ''' trigger. A failed step likewise skips the rest and leaves the polling timer off.
    ''' </summary>
    Private Sub btnDynPosStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDynPosStart.Click
        Dim str As String = ""


        Dim strChannelList As String
        Dim bOk As Boolean = True

        ulDynChannels = 0

        btnDynValuesStore.Enabled = False

        tmrUpdateDynMeas.Enabled = False


        'Generate channel list and read number of selected channels
        strChannelList = "#1"
        For iCh As Long = 0 To N_DYN_CHANNELS_MAX - 1
            abDynChannelsUsed(iCh) = acbDynProbeUsed(iCh).Checked
            If abDynChannelsUsed(iCh) Then
                strChannelList &= String.Format(";T{0}", iCh + 1)
                ulDynChannels += 1
            End If
        Next
        strChannelList &= "#"

        If ulDynChannels = 0 Then
            AddHistoryEntry("Dynamic measurement: no measurement channel selected", True)
            bOk = False
        Else
            'Write channel list
            cIrinos.WriteCommandStr(cl_Irinos.E_MSC_OPCODES.opcWCL, strChannelList)

            'check if no error occurred
            If String.Compare("#0#", strChannelList, False) = 0 Then
                AddHistoryEntry("Dynamic measurement: channel list 1 written successfully.")
            Else
                bOk = False
                AddHistoryEntry("Dynamic measurement: failed to write channel list 1: " & strChannelList, True)
            End If
        End If

        If bOk Then
            strChannelList = "#1#"
            cIrinos.WriteCommandStr(cl_Irinos.E_MSC_OPCODES.opcIT, strChannelList) 'inactivate trigger
            If String.Compare("#0#", strChannelList) <> 0 Then
                bOk = False
                AddHistoryEntry("Dynamic measurement: failed to inactivate trigger 1: " & strChannelList, True)
            End If
        End If


        'define trigger 1 (P=Position)
        If bOk Then
            ' Fields after "P" are the trigger channel name, then divisor, distance, start and
            ' stop taken from the numeric controls, for example "#1;P;T1;1;10;0;100#".
            str = "#1;P;" & _
                cbDynPositionTrgChannel.Text & ";" & _
                nudDynPosDivisor.Value.ToString & ";" & _
                nuDynPosTriggerDistance.Value.ToString & ";" & _
                nuDynPosTriggerStart.Value.ToString & ";" & _
                nuDynPosTriggerStop.Value.ToString & "#"

            cIrinos.WriteCommandStr(cl_Irinos.E_MSC_OPCODES.opcDT, str)

            If String.Compare("#0#", str) = 0 Then
                AddHistoryEntry("Dynamic measurement: Trigger 1 defined successfully")
            Else
                bOk = False
                AddHistoryEntry("Dynamic measurement: Failed to define Trigger 1: " & str, True)
            End If
        End If


        'Define dynamic measurement 1
        If bOk Then
            'define dynamic measurement 1
            str = "#1;1;1;" & nudDynPositionNValues.Value.ToString & "#"
            cIrinos.WriteCommandStr(cl_Irinos.E_MSC_OPCODES.opcDDM1, str)
            If String.Compare("#0#", str) = 0 Then
                AddHistoryEntry("Dynamic measurement 1 defined successfully.")
            Else
                bOk = False
                AddHistoryEntry("Dynamic measurement 1: Failed to define dynamic measurement: " & str, True)
            End If
        End If

        'setup channel buffer for dynamic measurement 1
        If bOk Then
            ' Uses nudDynPositionNValues, the same control as in the DDM1 command above, so the
            ' buffer matches the defined value count.
            bOk = cIrinos.SetupDynamicChannel(cl_Irinos.E_MSC_OPCODES.opcRDM1, nudDynPositionNValues.Value, ulDynChannels)
            If Not bOk Then
                AddHistoryEntry("Dynamic measurement: Failed to create receive buffer", True)
            End If
        End If


        'activate trigger 1
        If bOk Then
            strChannelList = "#1#"
            cIrinos.WriteCommandStr(cl_Irinos.E_MSC_OPCODES.opcAT, strChannelList)
            If String.Compare("#0#", strChannelList) = 0 Then
                AddHistoryEntry("Dynamic measurement: Trigger 1 activeted successfully")
            Else
                bOk = False
                AddHistoryEntry("Dynamic measurement: Failed to activate trigger 1: " & strChannelList, True)
            End If
        End If

        'start timer which generate keep-alive-bursts and read dynamic measurement data
        If bOk Then
            tmrUpdateDynMeas.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' Runs on the GUI thread and does the actual data transfer for each flag that WndProc set.
    ''' Each flag is cleared before its read, so a notification arriving during the read triggers
    ''' another read on the next tick.
    ''' </summary>
    Private Sub tmrUpdateStatic_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrUpdateStatic.Tick
        ' Start of the second whose updates are being counted.
        Static dtCountStart As DateTime = DateTime.Now
        ' Fresh local buffers are allocated on every tick. aucOutputs therefore starts all zero,
        ' and only checked outputs get their bit set.
        Dim aslValues(N_STATIC_CHANNELS - 1) As Integer
        Dim aucHardStat(N_STATIC_CHANNELS - 1) As Byte
        ' One bit per input or output packed into bytes; if INOUT_BITS were 128, each buffer would
        ' be 16 bytes.
        Dim aucInputs(INOUT_BITS \ 8 - 1) As Byte
        Dim aucOutputs(INOUT_BITS \ 8 - 1) As Byte
        Dim str As String

        'show static measurement values
        If bNewStaticMeasurementValuesAvailable Then
            ' Clearing the flag here means that several notifications between two ticks lead to
            ' only one read, while the counters still record each one.
            bNewStaticMeasurementValuesAvailable = False
            cIrinos.GetStaticMeasurementValues(aslValues)
            For i As Integer = 0 To N_STATIC_CHANNELS - 1
                albStaticValues(i).Text = aslValues(i).ToString
            Next
        End If

        'show hardware status, one byte per channel
        If bNewHardStatAvailable Then
            bNewHardStatAvailable = False
            cIrinos.GetHardStat(aucHardStat)
            For i As Integer = 0 To N_STATIC_CHANNELS - 1
                albHardStat(i).Text = aucHardStat(i).ToString
            Next
        End If

        'show inputs and send outputs
        If bNewBitIOValuesAvailable Then
            ' Outputs are sent only when new input data arrives, so a checkbox change reaches the
            ' device with the next bit I/O update.
            bNewBitIOValuesAvailable = False
            cIrinos.GetBitIO(aucInputs)
            ' Bit n lies in byte n \ 8 at bit n Mod 8. The grid shows 16 inputs per column, so
            ' input n + 1 is in column n \ 16, row n Mod 16.
            For n As Integer = 0 To INOUT_BITS - 1
                dataGridViewInputs.Rows(n Mod 16).Cells(n \ 16).Value = ((aucInputs(n \ 8) >> (n Mod 8)) And 1) = 1
                ' Bit n of the outputs follows check box acbOutputs(n), using the same byte and
                ' bit arithmetic as the inputs.
                If acbOutputs(n).Checked Then aucOutputs(n \ 8) = aucOutputs(n \ 8) Or CByte(1 << (n Mod 8))
            Next
            ' The whole output byte array is written every time, so unchecked outputs are sent as
            ' 0 rather than left unchanged.
            cIrinos.RefreshOutputs(aucOutputs)
        End If

        'once a second: show and clear the update counters
        If DateTime.Now >= dtCountStart.AddSeconds(1) Then
            ' The window is restarted from the current time rather than advanced by exactly one
            ' second, so each shown count covers at least one second.
            dtCountStart = DateTime.Now
            lbStaticUpdates.Text = String.Format("{0} Updates", ulNStaticMeasurementValueUpdates)
            lbHardStatUpdates.Text = String.Format("{0} Updates", ulNHardStatUpdates)
            lbBitIOUpdates.Text = String.Format("{0} Updates", ulNBitIOValueUpdates)
            ulNStaticMeasurementValueUpdates = 0
            ulNHardStatUpdates = 0
            ulNBitIOValueUpdates = 0
        End If

        'show connection status
        str = "Connection status: " & cIrinos.eConnStat.ToString
        ' bTimedOut is set by a WParam 20 notification and cleared by the next static value
        ' notification.
        If bTimedOut Then str &= " - communication timed out"
        toolStripStatusLabelConnection.Text = str

    End Sub

    ''' <summary>
    ''' Polls the running dynamic measurement. It shows how much data has arrived and enables
    ''' storing once any data exists. It also sends the status request that keeps the connection
    ''' alive and reports the trigger and measurement state.
    ''' </summary>
    Private Sub tmrUpdateDynMeas_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrUpdateDynMeas.Tick
        Dim ulBytesPerChReceived As UInt32 = 0
        Dim ulValuesPerChReceived As UInt32 = 0
        Dim ulValuesReceived As UInt32 = 0
        Dim ulBytesReceived As UInt32 = 0
        Dim ulHardStat As UInt32 = 0
        Dim ulNBytesFromMsc As UInt32
        Dim abStr(0) As Byte
        Dim abData(3) As Byte

        'read amount of received data
        If cIrinos.GetDynBytesReceived(cl_Irinos.E_MSC_OPCODES.opcRDM1, ulBytesPerChReceived) Then
            ' Each value takes 4 bytes per channel. For example, 400 bytes per channel with 3
            ' channels shows 100 values per channel, 300 values and 1200 bytes in total.
            ulValuesPerChReceived = ulBytesPerChReceived / 4
            ulValuesReceived = ulBytesPerChReceived / 4 * ulDynChannels
            ulBytesReceived = ulBytesPerChReceived * ulDynChannels

            lbDynValuesPerChannelReceived.Text = String.Format("{0} values per channel received", ulValuesPerChReceived)
            lbDynBytesPerChannelReceived.Text = String.Format("{0} bytes per channel received", ulBytesPerChReceived)
            lbDynValuesReceived.Text = String.Format("{0} values received", ulValuesReceived)
            lbDynBytesReceived.Text = String.Format("{0} bytes received", ulBytesReceived)


            ' Storing is possible only after at least one byte per channel has arrived.
            If ulBytesPerChReceived > 0 Then
                btnDynValuesStore.Enabled = True
            Else
                btnDynValuesStore.Enabled = False
            End If
        End If

        'Read Hardware Status (send a broadcast to keep connection to Msc alive and check state of trigger and dynamic measurements)
        If cIrinos.WriteCommand(cl_Irinos.E_MSC_OPCODES.opcRSW, abStr, abData, ulNBytesFromMsc) = True Then
            ' The four reply bytes form a 32-bit status word with abData(0) as the least
            ' significant byte. For example, bytes 41 00 00 00 give &H41, which sets the
            ' trigger-active and value-stored boxes.
            ulHardStat = abData(0) And &HFF
            ulHardStat = ulHardStat Or (CUInt(abData(1)) << 8 And &HFF00)
            ulHardStat = ulHardStat Or (CUInt(abData(2)) << 16 And &HFF0000)
            ulHardStat = ulHardStat Or (CUInt(abData(3)) << 24 And &HFF000000)

            ' Bits 0 to 2 describe trigger 1 and bits 4 to 8 describe dynamic measurement 1; each
            ' check box mirrors one bit.
            cbDynTrg1Active.Checked = ((ulHardStat And &H1) = &H1)
            cbDynTrg1WasActive.Checked = ((ulHardStat And &H2) = &H2)
            cbDynTrg1EventOccured.Checked = ((ulHardStat And &H4) = &H4)
            cbDyn1Active.Checked = ((ulHardStat And &H10) = &H10)
            cbDyn1WasActive.Checked = ((ulHardStat And &H20) = &H20)
            cbDyn1ValueStored.Checked = ((ulHardStat And &H40) = &H40)
            cbDyn1ReadActive.Checked = ((ulHardStat And &H80) = &H80)
            cbDyn1BufferFull.Checked = ((ulHardStat And &H100) = &H100)


        End If

    End Sub

End Class
