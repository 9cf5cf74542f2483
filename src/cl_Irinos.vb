' Wraps the native measurement DLL for a single device. ConnectIrinos enumerates devices, then
' opens, initializes and starts the last one, recording the outcome in eConnStat. The setup, read,
' refresh and WriteCommand methods act only while eConnStat is cscCommStarted, so ConnectIrinos
' must succeed before they do anything, and StopAndClose ends the session. Static channels (read
' static, bit I/O, hardware status) are registered once with unmanaged send buffers and then
' polled through the ReadStatic calls. Dynamic channels get one unmanaged buffer of 32-bit values
' per sub-channel, which is attached to the driver and read back by value index.
Imports System.Runtime.InteropServices

''' <summary>
''' Inherits cl_MscDll so its Declare functions and status constants can be called without
''' qualification.
''' </summary>
Public Class cl_Irinos
    Inherits cl_MscDll

    ''' <summary>
    ''' Holds the outcome of the last ConnectIrinos or StopAndClose call; ConnectIrinos stops at the
    ''' first failing stage, so the value shows how far connecting got.
    ''' </summary>
    Public Enum E_CONNECT_STATUS
        cscUndefined = 0
        cscTryConnect
        cscNoDevices ' keine Geräte gefunden
        cscNoDeviceInfo ' Kann die Geräteinfo nicht bekommen
        cscConnected ' Device geöffnet
        cscConnectionClosed ' Alle Kanäle gestoppt und Device geschlossen
        cscNoDeviceOpen ' Kann Device auf dem Bus nicht öffnen
        cscInitDone ' Initialisierung abgeschlossen
        cscInitFailed ' Kann Device nicht initialisieren
        cscCommStarted ' Kommunikation gestartet
        cscCommFailed ' Kann Kommunikation nicht starten
    End Enum

    '---------------------------------------------------------
    '
    '               Message Codes
    '
    '---------------------------------------------------------
    ' Command                                   Type    Method              Opcode      get/set value   Response

    Public Enum E_MSC_OPCODES As Byte
        ''' <summary>
        ''' The values are Bytes because most driver calls take the opcode as a Byte.
        ''' </summary>
        opcRIV = &H1            ' read information value
        opcRMI = &H3            ' read module information
        opcRSS = &H5            ' read system string
        opcWCC = &H9            ' write current configuration 
        opcRCA = &H10           ' read channel availability
        opcWCA = &H11           ' write channel availability
        opcWCP = &H1E           ' write channel period
        opcWCL = &H22           ' write channel list
        opcRCL = &H23           ' read channel list
        opcAL = &H24            ' add channel
        opcDT = &H30            ' define trigger
        opcAT = &H31            ' activate trigger
        opcIT = &H32            ' inactivate trigger
        opcSP = &H35            ' set passive
        opcRHS = &H38           ' read hardware status
        opcREv = &H39           ' read events
        opcSAbsT = &H3A         ' set absolute time
        opcREvCfg = &H3C        ' Read Events configuration     
        opcWEvCfg = &H3D        ' Write Events configuration
        opcRS = &H40            ' read static
        opcBIO = &H42           ' bit i/o
        opcRSW = &H44           ' read software status
        opcDDM1 = &H50          ' define dynamic measurement 1  get max response values, set # of buffers, get response length
        opcDDM2 = &H51          ' define dynamic measurement 2  get max response values, set # of buffers, get response length
        ''' <summary>
        ''' SetupDynamicChannel and GetDynValue map opcRDM2 to buffer slot 1 and every other opcode
        ''' to slot 0.
        ''' </summary>
        opcRDM1 = &H60          ' read dynamic measurement 1
        opcRDM2 = &H61          ' read dynamic measurement 2
        opcRst = &H7E           ' software reset
    End Enum

    ''' <summary>
    ''' Receive size given to the driver for the read-static channel.
    ''' </summary>
    Public Const MSC_BUF_SIZE_STATIC As UInteger = 1500
    ''' <summary>
    ''' Size of the bit I/O send buffer; it also caps the bytes sent by SetupStaticChannel and
    ''' RefreshOutputs, so 100 requested bytes become 64.
    ''' </summary>
    Public Const MSC_BUF_SIZE_BITIO As UInteger = 64
    Public Const MSC_BUF_SIZE_HARDSTAT As UInteger = 256
    ''' <summary>
    ''' Capacity of both command buffers, the cap on bytes sent and the receive size passed to
    ''' WriteCommand.
    ''' </summary>
    Public Const MSC_BUF_SIZE_WRITECMD As UInteger = 1000
    ''' <summary>
    ''' One slot for each dynamic measurement opcode, opcRDM1 and opcRDM2.
    ''' </summary>
    Public Const MAX_DYNAMIC_MEASUREMENT As UInteger = 2
    Public Const MAX_DYN_CHANNELS As UInteger = 32
    ''' <summary>
    ''' Standard Windows WM_USER base; every notification uses this message code and is told apart
    ''' by its wParam/lParam pair.
    ''' </summary>
    Public Const WM_USER As UInteger = 1024

    ''' <summary>
    ''' Gate checked by most methods; only ConnectIrinos and StopAndClose write it.
    ''' </summary>
    Public eConnStat As E_CONNECT_STATUS = E_CONNECT_STATUS.cscUndefined
    ''' <summary>
    ''' Driver handle set by OpenDevice; StopAndClose treats 0 as no open device.
    ''' </summary>
    Private pDevice As UInteger = 0
    ''' <summary>
    ''' These send buffers are handed to the driver at channel setup, and RefreshOutputs rewrites
    ''' the bit I/O buffer in place, so their addresses must not change after setup.
    ''' </summary>
    Private pucSndBufferStatic As IntPtr = Marshal.AllocHGlobal(1)
    Private pucSndBufferBitIO As IntPtr = Marshal.AllocHGlobal(CInt(MSC_BUF_SIZE_BITIO))
    Private pucSndBufferHardStat As IntPtr = Marshal.AllocHGlobal(1)
    Private pucRcvBufferCmd As IntPtr = Marshal.AllocHGlobal(CInt(MSC_BUF_SIZE_WRITECMD))
    Private pucSndBufferCmd As IntPtr = Marshal.AllocHGlobal(CInt(MSC_BUF_SIZE_WRITECMD))
    ''' <summary>
    ''' One-byte send buffer for SetupExtendedDynamicChannel, which is called with send size 1.
    ''' </summary>
    Private pucDummy As IntPtr = Marshal.AllocHGlobal(1)
    ''' <summary>
    ''' Array bounds in VB are upper indices, so these arrays have one extra element that the loops
    ''' never touch; aucCmd0 holds only zeros and is used to clear the command buffers.
    ''' </summary>
    Private aucCmd0(MSC_BUF_SIZE_WRITECMD) As Byte
    Private aulDynBytesPerChannel(MAX_DYNAMIC_MEASUREMENT) As UInteger
    ''' <summary>
    ''' Sub-channel value buffers indexed by slot and channel; IntPtr.Zero marks a buffer that is
    ''' not allocated.
    ''' </summary>
    Private apucValBufDyn(MAX_DYNAMIC_MEASUREMENT, MAX_DYN_CHANNELS) As IntPtr

    ''' <summary>
    ''' Returns cscCommStarted only when every stage succeeds; otherwise it returns the status of
    ''' the first stage that failed.
    ''' </summary>
    Public Function ConnectIrinos() As E_CONNECT_STATUS
        Dim aucUniqueID() As Byte
        Dim eStatus As E_CONNECT_STATUS = E_CONNECT_STATUS.cscTryConnect
        Dim ulBusType As UInteger
        Dim ulDeviceNumber As UInteger = 0
        ulBusType = 0
        ' Gives MSC_MAX_UNIQUEID_SIZE + 1 bytes; the first element is passed by reference so the
        ' driver writes the ID into this array.
        ReDim aucUniqueID(MSC_MAX_UNIQUEID_SIZE)
        Dim ulResult As UInteger = 0

        ' Reset per-connection state: zero command template, no dynamic buffer sizes, and the
        ' dynamic buffers of an earlier connection freed.
        For i As Long = 0 To MSC_BUF_SIZE_WRITECMD - 1
            aucCmd0(i) = 0
        Next
        For i As Long = 0 To MAX_DYNAMIC_MEASUREMENT - 1
            aulDynBytesPerChannel(i) = 0
            For j As Long = 0 To MAX_DYN_CHANNELS - 1
                If apucValBufDyn(i, j) <> IntPtr.Zero Then Marshal.FreeHGlobal(apucValBufDyn(i, j))
                apucValBufDyn(i, j) = IntPtr.Zero
            Next
        Next

        ' Driver calls return 0 on success. Each later stage runs only while the previous one
        ' succeeded. An enumeration that succeeds with no device also means no devices.
        ulResult = F_MSC_EnumerateDevices(ulDeviceNumber)
        If ulResult <> 0 Or ulDeviceNumber = 0 Then eStatus = E_CONNECT_STATUS.cscNoDevices

        If eStatus = E_CONNECT_STATUS.cscTryConnect Then
            ulBusType = 0
            ' ulDeviceNumber is treated as a count, so the last device is used: 3 devices give
            ' index 2.
            If F_MSC_GetDeviceInfo(CUInt(ulDeviceNumber - 1), ulBusType, aucUniqueID(0)) <> 0 Then eStatus = E_CONNECT_STATUS.cscNoDeviceInfo
        End If

        If eStatus = E_CONNECT_STATUS.cscTryConnect Then
            pDevice = 0
            If F_MSC_OpenDevice(CUInt(ulDeviceNumber - 1), pDevice) = 0 Then
                eStatus = E_CONNECT_STATUS.cscConnected
            Else
                eStatus = E_CONNECT_STATUS.cscNoDeviceOpen
            End If
        End If

        If eStatus = E_CONNECT_STATUS.cscConnected Then
            If F_MSC_InitDevice(pDevice) = 0 Then
                eStatus = E_CONNECT_STATUS.cscInitDone
            Else
                eStatus = E_CONNECT_STATUS.cscInitFailed
            End If
        End If

        If eStatus = E_CONNECT_STATUS.cscInitDone Then
            ' By parameter name: SndPeriod 1, DisconnectTimeout 500, RetryCount 10,
            ' RespondsTimeout 75.
            If F_MSC_Start(pDevice, 1, 500, 10, 75) = 0 Then
                eStatus = E_CONNECT_STATUS.cscCommStarted
            Else
                eStatus = E_CONNECT_STATUS.cscCommFailed
            End If
        End If

        ' Stored even on failure, so a failed reconnect switches off all the gated methods.
        eConnStat = eStatus
        Return eStatus
    End Function

    ''' <summary>
    ''' True means a handle existed and both Stop and CloseDevice were called; their return codes
    ''' are not examined.
    ''' </summary>
    Public Function StopAndClose() As Boolean
        Dim bResult As Boolean
        If pDevice <> 0 Then
            F_MSC_Stop(pDevice)
            F_MSC_CloseDevice(pDevice)
            eConnStat = E_CONNECT_STATUS.cscConnectionClosed
            bResult = True
        Else
            bResult = False
        End If
        Return bResult
    End Function

    ''' <summary>
    ''' Registers one static channel and its notifications, stopping at the first failing driver
    ''' call; returns False when not connected or for an opcode other than opcRS, opcBIO or opcRHS.
    ''' ulSendSize is used only for opcBIO.
    ''' </summary>
    Public Function SetupStaticChannel(ByVal eOpcode As E_MSC_OPCODES, ByVal ulSendSize As UInteger, ByVal pWindowsHandle As IntPtr) As Boolean
        Dim bResult As Boolean = False
        Dim aucBuffer() As Byte

        If eConnStat = E_CONNECT_STATUS.cscCommStarted Then
            bResult = True
            Select Case eOpcode
                Case E_MSC_OPCODES.opcRS
                    ' The read-static request is the single byte 0.
                    Marshal.WriteByte(pucSndBufferStatic, 0)
                    If F_MSC_SetupStaticChannel(pDevice, E_MSC_OPCODES.opcRS, 1, pucSndBufferStatic, MSC_BUF_SIZE_STATIC) <> 0 Then
                        bResult = False
                    Else
                        If F_MSC_SetNotificationMessage(pDevice, E_MSC_OPCODES.opcRS, pWindowsHandle, WM_USER, 10, 10) <> 0 Then
                            bResult = False
                        Else
                            ' A second notification with opcode -1 is tagged 20/20, separate from
                            ' the read-static tag 10/10, so the window can tell the two apart.
                            If F_MSC_SetNotificationMessage(pDevice, -1, pWindowsHandle, WM_USER, 20, 20) <> 0 Then bResult = False
                        End If
                    End If

                Case E_MSC_OPCODES.opcBIO
                    If ulSendSize > MSC_BUF_SIZE_BITIO Then ulSendSize = MSC_BUF_SIZE_BITIO
                    ' Bit I/O outputs start as zero bytes; ReDim gives 65 elements, but only the
                    ' first 64 are copied to the unmanaged buffer.
                    ReDim aucBuffer(MSC_BUF_SIZE_BITIO)
                    For i As Long = 0 To MSC_BUF_SIZE_BITIO - 1
                        aucBuffer(i) = 0
                    Next
                    Marshal.Copy(aucBuffer, 0, pucSndBufferBitIO, MSC_BUF_SIZE_BITIO)
                    If F_MSC_SetupStaticChannel(pDevice, E_MSC_OPCODES.opcBIO, ulSendSize, pucSndBufferBitIO, MSC_BUF_SIZE_BITIO) <> 0 Then
                        bResult = False
                    Else
                        If F_MSC_SetNotificationMessage(pDevice, E_MSC_OPCODES.opcBIO, pWindowsHandle, WM_USER, 30, 30) <> 0 Then bResult = False
                    End If

                Case E_MSC_OPCODES.opcRHS
                    ' The hardware status request is the single byte 2.
                    Marshal.WriteByte(pucSndBufferHardStat, 2)
                    If F_MSC_SetupStaticChannel(pDevice, E_MSC_OPCODES.opcRHS, 1, pucSndBufferHardStat, MSC_BUF_SIZE_HARDSTAT) <> 0 Then
                        bResult = False
                    Else
                        If F_MSC_SetNotificationMessage(pDevice, E_MSC_OPCODES.opcRHS, pWindowsHandle, WM_USER, 40, 40) <> 0 Then bResult = False
                    End If

                Case Else
                    bResult = False
            End Select
        End If
        Return bResult
    End Function

    ''' <summary>
    ''' Buffer size is passed in bytes, so a 100-element array gives 400; the array needs at least
    ''' one element because its first element is the buffer start. The returned data count is
    ''' discarded.
    ''' </summary>
    Public Sub GetStaticMeasurementValues(ByRef aslValueBuffer() As Integer)
        Dim ulDataCount As UInteger = 0
        If eConnStat = E_CONNECT_STATUS.cscCommStarted Then F_MSC_ReadStatic32(pDevice, E_MSC_OPCODES.opcRS, CUInt(aslValueBuffer.Length * 4), aslValueBuffer(0), ulDataCount)
    End Sub

    ''' <summary>
    ''' Fills the caller's byte array from the hardware status channel; its length is the buffer
    ''' size, and it must not be empty.
    ''' </summary>
    Public Sub GetHardStat(ByRef aucHardStat() As Byte)
        Dim ulDataCount As UInteger = 0
        If eConnStat = E_CONNECT_STATUS.cscCommStarted Then F_MSC_ReadStatic(pDevice, E_MSC_OPCODES.opcRHS, CUInt(aucHardStat.Length), aucHardStat(0), ulDataCount)
    End Sub

    Public Sub GetBitIO(ByRef aucBitData() As Byte)
        Dim ulDataCount As UInteger = 0
        If eConnStat = E_CONNECT_STATUS.cscCommStarted Then F_MSC_ReadStatic(pDevice, E_MSC_OPCODES.opcBIO, CUInt(aucBitData.Length), aucBitData(0), ulDataCount)
    End Sub

    ''' <summary>
    ''' Overwrites the start of the bit I/O send buffer and asks the driver to refresh the channel;
    ''' bytes past 64 are dropped, and shorter data leaves the rest of the buffer unchanged.
    ''' </summary>
    Public Sub RefreshOutputs(ByVal aucOutputData() As Byte)
        Dim ulSize As UInteger = 0
        If eConnStat = E_CONNECT_STATUS.cscCommStarted Then
            ulSize = CUInt(aucOutputData.Length)
            If ulSize > MSC_BUF_SIZE_BITIO Then ulSize = MSC_BUF_SIZE_BITIO
            Marshal.Copy(aucOutputData, 0, pucSndBufferBitIO, CInt(ulSize))
            F_MSC_RefreshChannel(pDevice, E_MSC_OPCODES.opcBIO)
        End If
    End Sub

    ''' <summary>
    ''' Returns True on success. Sends at most 1000 bytes with timeout 500. On success
    ''' pulReceiveSize is clipped to the caller's array length before copying, e.g. 120 received
    ''' into a 100-element array gives 100.
    ''' </summary>
    Public Function WriteCommand(ByVal eOpcode As E_MSC_OPCODES, ByRef aucSendData() As Byte, ByRef aucReceiveData() As Byte, ByRef pulReceiveSize As UInteger) As Boolean
        Dim bResult As Boolean = False
        Dim ulSendSize As UInteger = 0
        If eConnStat = E_CONNECT_STATUS.cscCommStarted Then
            ' Clearing both buffers from aucCmd0 keeps bytes from an earlier, longer command or
            ' response out of this one.
            Marshal.Copy(aucCmd0, 0, pucRcvBufferCmd, MSC_BUF_SIZE_WRITECMD)
            Marshal.Copy(aucCmd0, 0, pucSndBufferCmd, MSC_BUF_SIZE_WRITECMD)
            ulSendSize = CUInt(aucSendData.Length)
            If ulSendSize > MSC_BUF_SIZE_WRITECMD Then ulSendSize = MSC_BUF_SIZE_WRITECMD
            Marshal.Copy(aucSendData, 0, pucSndBufferCmd, CInt(ulSendSize))
            If F_MSC_WriteCommand(pDevice, eOpcode, ulSendSize, pucSndBufferCmd, MSC_BUF_SIZE_WRITECMD, pucRcvBufferCmd, pulReceiveSize, 500) = 0 Then
                bResult = True
                If pulReceiveSize > aucReceiveData.Length Then pulReceiveSize = CUInt(aucReceiveData.Length)
                Marshal.Copy(pucRcvBufferCmd, aucReceiveData, 0, CInt(pulReceiveSize))
            End If
        End If
        Return bResult
    End Function

    ''' <summary>
    ''' Sends str as ASCII and, on success, replaces str with the response decoded as ASCII. Unlike
    ''' WriteCommand it does not check eConnStat; its receive array has 1001 elements, more than the
    ''' 1000-byte receive buffer.
    ''' </summary>
    Public Function WriteCommandStr(ByVal eOpcode As E_MSC_OPCODES, ByRef str As String) As Boolean
        Dim aucSendData() As Byte
        Dim aucReceiveData() As Byte
        Dim bResult As Boolean = False
        Dim ulReceiveSize As UInteger = 0
        Dim ulSendSize As UInteger = 0
        ReDim aucReceiveData(MSC_BUF_SIZE_WRITECMD)
        Marshal.Copy(aucCmd0, 0, pucRcvBufferCmd, MSC_BUF_SIZE_WRITECMD)
        Marshal.Copy(aucCmd0, 0, pucSndBufferCmd, MSC_BUF_SIZE_WRITECMD)
        ' Encoding.ASCII turns any non-ASCII character into '?'.
        aucSendData = System.Text.Encoding.ASCII.GetBytes(str)
        ulSendSize = CUInt(aucSendData.Length)
        If ulSendSize > MSC_BUF_SIZE_WRITECMD Then ulSendSize = MSC_BUF_SIZE_WRITECMD
        Marshal.Copy(aucSendData, 0, pucSndBufferCmd, CInt(ulSendSize))
        If F_MSC_WriteCommand(pDevice, eOpcode, ulSendSize, pucSndBufferCmd, MSC_BUF_SIZE_WRITECMD, pucRcvBufferCmd, ulReceiveSize, 500) = 0 Then
            bResult = True
            Marshal.Copy(pucRcvBufferCmd, aucReceiveData, 0, CInt(ulReceiveSize))
            str = System.Text.Encoding.ASCII.GetString(aucReceiveData, 0, CInt(ulReceiveSize))
        End If
        Return bResult
    End Function

    ''' <summary>
    ''' Sets up ulNChannels sub-channels (capped at 32) and allocates all 32 buffers of the slot,
    ''' then attaches the first ulNChannels. Example: 1000 values and 8 channels give 4000-byte
    ''' buffers, 32 allocated and 8 attached. Returns True only if the setup call and every
    ''' attachment succeed.
    ''' </summary>
    Public Function SetupDynamicChannel(ByVal eOpcode As E_MSC_OPCODES, ByVal ulMaxMeasValues As UInteger, ByVal ulNChannels As UInteger) As Boolean
        Dim bResult As Boolean = False
        Dim ulIndex As UInteger = 0

        If eConnStat = E_CONNECT_STATUS.cscCommStarted Then
            If eOpcode = E_MSC_OPCODES.opcRDM2 Then ulIndex = 1
            If ulNChannels > MAX_DYN_CHANNELS Then ulNChannels = MAX_DYN_CHANNELS
            aulDynBytesPerChannel(ulIndex) = CUInt(ulMaxMeasValues * 4)
            If F_MSC_SetupExtendedDynamicChannel(pDevice, eOpcode, CByte(ulNChannels), 1, pucDummy) = 0 Then
                bResult = True
                For i As Long = 0 To MAX_DYN_CHANNELS - 1
                    ' Frees the buffers from an earlier setup of the same slot before new ones are
                    ' allocated.
                    If apucValBufDyn(ulIndex, i) <> IntPtr.Zero Then Marshal.FreeHGlobal(apucValBufDyn(ulIndex, i))
                Next
                For i As Long = 0 To MAX_DYN_CHANNELS - 1
                    ' With default overflow checking, ulMaxMeasValues above 536870911 makes CInt
                    ' throw OverflowException.
                    apucValBufDyn(ulIndex, i) = Marshal.AllocHGlobal(CInt(ulMaxMeasValues * 4))
                Next
                aulDynBytesPerChannel(ulIndex) = CUInt(ulMaxMeasValues * 4)
                For ucChannel As Byte = 0 To CByte(ulNChannels - 1)
                    ' After the first failed attachment, the remaining channels are skipped.
                    If bResult Then
                        If F_MSC_AttachSubChannelBuffer(pDevice, eOpcode, ucChannel, aulDynBytesPerChannel(ulIndex), apucValBufDyn(ulIndex, ucChannel)) <> 0 Then bResult = False
                    End If
                Next
            End If
        End If
        Return bResult
    End Function

    ''' <summary>
    ''' Returns the driver position through pulPosition; it is set to 0 on driver failure and left
    ''' unchanged when not connected.
    ''' </summary>
    Public Function GetDynBytesReceived(ByVal eOpcode As E_MSC_OPCODES, ByRef pulPosition As UInteger) As Boolean
        Dim bResult As Boolean = False
        If eConnStat = E_CONNECT_STATUS.cscCommStarted Then
            If F_MSC_GetPosition(pDevice, eOpcode, pulPosition) = 0 Then
                bResult = True
            Else
                pulPosition = 0
            End If
        End If
        Return bResult
    End Function

    ''' <summary>
    ''' Reads value number ulPosition as a 32-bit integer, so position 5 reads byte offset 20. It
    ''' does not check eConnStat; an exception, such as an out-of-range ulChannel, is caught and
    ''' gives False.
    ''' </summary>
    Public Function GetDynValue(ByVal eOpcode As E_MSC_OPCODES, ByVal ulPosition As UInteger, ByVal ulChannel As UInteger, ByRef pslValue As Integer) As Boolean
        Dim bResult As Boolean = False
        Dim ulIndex As UInteger = 0
        Dim ulOffset As UInteger = CUInt(ulPosition * 4)
        If eOpcode = E_MSC_OPCODES.opcRDM2 Then ulIndex = 1
        Try
            pslValue = Marshal.ReadInt32(apucValBufDyn(ulIndex, ulChannel), CInt(ulOffset))
            bResult = True
        Catch ex As Exception
            bResult = False
        End Try
        Return bResult
    End Function
End Class
