' Declares the native driver entry points and status codes that cl_Irinos inherits. Each Declare
' binds an F_MSC_ name to the exported function named in its Alias. ByRef scalars pass an address
' the driver writes through. A ByRef array element passes the address of that element, so giving
' the first element lets the driver fill the whole array.
Imports System.Runtime.InteropServices.Marshal

''' <summary>
''' Declarations for MSCDLL.DLL. Functions return 0 (MSC_STATUS_SUCCESS) on success. Device handles
''' are passed as UInt32 and buffer addresses as IntPtr.
''' </summary>
Public Class cl_MscDll

    ''' <summary>
    ''' ConnectIrinos uses this size in ReDim, which gives 41 bytes.
    ''' </summary>
    Public Const MSC_MAX_UNIQUEID_SIZE As Integer = 40
    Public Const MSC_STATUS_SUCCESS As Integer = 0
    ''' <summary>
    ''' Hex literals above &amp;H7FFFFFFF become negative Integers in VB, while the functions return
    ''' UInt32, so a result must be converted before it is compared with these codes.
    ''' </summary>
    Public Const MSC_STATUS_FAILED As Integer = &HF0000001
    Public Const MSC_STATUS_INVALID_HANDLE As Integer = &HF0000002
    Public Const MSC_STATUS_INVALID_PARAMS As Integer = &HF0000003
    Public Const MSC_STATUS_NO_RESOURCES As Integer = &HF0000004
    Public Const MSC_STATUS_NO_DEVICES As Integer = &HF0000005
    Public Const MSC_STATUS_NOT_INITIALIZED As Integer = &HF0000006
    Public Const MSC_STATUS_ALREADY_INITIALIZED As Integer = &HF0000007
    Public Const MSC_STATUS_INVALID_OBJECT_TYPE As Integer = &HF0000008
    Public Const MSC_STATUS_INVALID_CHANNEL_TYPE As Integer = &HF0000009
    Public Const MSC_STATUS_DEVICE_DISCONNECTED As Integer = &HF0000010
    Public Const MSC_STATUS_FUNCTION_NOT_ALLOWED As Integer = &HF0000100
    Public Const MSC_STATUS_NO_DATA_AVAILABLE As Integer = &HF0000200
    Public Const MSC_STATUS_NO_MORE_DATA As Integer = &HF0000400
    Public Const MSC_STATUS_BUFFER_TO_SHORT As Integer = &HF0000401
    Public Const MSC_STATUS_INVALID_ENDPOINT As Integer = &HF0000800
    Public Const MSC_STATUS_NOT_CONFIGERED As Integer = &HF0000801
    Public Const MSC_STATUS_ALREADY_RUNNING As Integer = &HF0000802
    Public Const MSC_STATUS_THREAD_NOT_STARTED As Integer = &HF0000803
    Public Const MSC_STATUS_NOT_COMPLETED As Integer = &HF000FFFE
    Public Const MSC_STATUS_NOT_IMPLEMENTED As Integer = &HF000FFFF

    Public Declare Sub F_MSC_GetVersion Lib "MSCDLL.DLL" Alias "MSC_GetVersion" (ByRef ApiVersion As UInt32, ByRef DllVersion As UInt32)
    ''' <summary>
    ''' The driver writes DeviceNumber; ConnectIrinos treats it as the number of devices found.
    ''' </summary>
    Public Declare Function F_MSC_EnumerateDevices Lib "MSCDLL.DLL" Alias "MSC_EnumerateDevices" (ByRef DeviceNumber As UInt32) As UInt32
    ''' <summary>
    ''' UniqueID is the first byte of the caller's array, which receives the ID.
    ''' </summary>
    Public Declare Function F_MSC_GetDeviceInfo Lib "MSCDLL.DLL" Alias "MSC_GetDeviceInfo" (ByVal Index As UInt32, ByRef BusType As UInt32, ByRef UniqueID As Byte) As UInt32
    Public Declare Function F_MSC_OpenDevice Lib "MSCDLL.DLL" Alias "MSC_OpenDevice" (ByVal Index As UInt32, ByRef Handle As UInt32) As UInt32
    Public Declare Function F_MSC_InitDevice Lib "MSCDLL.DLL" Alias "MSC_InitDevice" (ByVal Handle As UInt32) As UInt32
    Public Declare Function F_MSC_CloseDevice Lib "MSCDLL.DLL" Alias "MSC_CloseDevice" (ByVal Handle As UInt32) As UInt32
    ''' <summary>
    ''' OpCode is Int32 here, unlike the Byte opcodes elsewhere, which allows the -1 that
    ''' SetupStaticChannel passes.
    ''' </summary>
    Public Declare Function F_MSC_SetNotificationMessage Lib "MSCDLL.DLL" Alias "MSC_SetNotificationMessage" (ByVal Handle As UInt32, ByVal OpCode As Int32, ByVal hWnd As IntPtr, ByVal MsgCode As UInt32, ByVal wParam As UInt32, ByVal lParam As UInt32) As UInt32
    Public Declare Function F_MSC_Start Lib "MSCDLL.DLL" Alias "MSC_Start" (ByVal Handle As UInt32, ByVal SndPeriod As UInt32, ByVal DisconnectTimeout As UInt32, ByVal RetryCount As UInt32, ByVal RespondsTimeout As UInt32) As UInt32
    Public Declare Function F_MSC_Stop Lib "MSCDLL.DLL" Alias "MSC_Stop" (ByVal Handle As UInt32) As UInt32
    ''' <summary>
    ''' SndBufferSize and RcvBufferSize are byte counts for the two unmanaged buffers; the driver
    ''' writes the received count into BytesReceived.
    ''' </summary>
    Public Declare Function F_MSC_WriteCommand Lib "MSCDLL.DLL" Alias "MSC_WriteCommand" (ByVal Handle As UInt32, ByVal OpCode As Byte, ByVal SndBufferSize As UInt32, ByVal pucBuffer As IntPtr, ByVal RcvBufferSize As UInt32, ByVal pucRcvBuffer As IntPtr, ByRef BytesReceived As UInt32, ByVal Timeout As UInt32) As UInt32
    Public Declare Function F_MSC_SetupStaticChannel Lib "MSCDLL.DLL" Alias "MSC_SetupStaticChannel" (ByVal Handle As UInt32, ByVal OpCode As Byte, ByVal SndBufferSize As UInt32, ByVal pucSndBuffer As IntPtr, ByVal RcvBufferSize As UInt32) As UInt32
    ''' <summary>
    ''' SetupDynamicChannel calls this with SndBufferSize 1 and a one-byte buffer.
    ''' </summary>
    Public Declare Function F_MSC_SetupExtendedDynamicChannel Lib "MSCDLL.DLL" Alias "MSC_SetupExtendedDynamicChannel" (ByVal Handle As UInt32, ByVal OpCode As Byte, ByVal NumberOfSubChannels As Byte, ByVal SndBufferSize As UInt32, ByVal pucSndBuffer As IntPtr) As UInt32
    ''' <summary>
    ''' BufferSize is the byte size of the unmanaged buffer at pucBuffer, which must stay allocated
    ''' while it is attached.
    ''' </summary>
    Public Declare Function F_MSC_AttachSubChannelBuffer Lib "MSCDLL.DLL" Alias "MSC_AttachSubChannelBuffer" (ByVal Handle As UInt32, ByVal OpCode As Byte, ByVal SubChannel As Byte, ByVal BufferSize As UInt32, ByVal pucBuffer As IntPtr) As UInt32
    Public Declare Function F_MSC_DetachSubChannelBuffers Lib "MSCDLL.DLL" Alias "MSC_DetachSubChannelBuffers" (ByVal Handle As UInt32, ByVal OpCode As Byte) As UInt32
    Public Declare Function F_MSC_RefreshChannel Lib "MSCDLL.DLL" Alias "MSC_RefreshChannel" (ByVal Handle As UInt32, ByVal OpCode As Byte) As UInt32
    Public Declare Function F_MSC_GetPosition Lib "MSCDLL.DLL" Alias "MSC_GetPosition" (ByVal Handle As UInt32, ByVal OpCode As Byte, ByRef Position As UInt32) As UInt32
    Public Declare Function F_MSC_GetDeviceState Lib "MSCDLL.DLL" Alias "MSC_GetDeviceState" (ByVal Handle As UInt32, ByRef LastMsgReceived As UInt32, ByRef SndErrorCounter As UInt32, ByRef RcvErrorCounter As UInt32, ByRef CmdDiscarded As UInt32, ByRef CmdDiscardedArray As UInt32, ByVal Flags As UInt32) As UInt32
    ''' <summary>
    ''' Byte variant of MSC_ReadStatic; BufferSize is the byte length of the array that starts at
    ''' Buffer.
    ''' </summary>
    Public Declare Function F_MSC_ReadStatic Lib "MSCDLL.DLL" Alias "MSC_ReadStatic" (ByVal Handle As UInt32, ByVal OpCode As Byte, ByVal BufferSize As UInt32, ByRef Buffer As Byte, ByRef DataCount As UInt32) As UInt32
    ''' <summary>
    ''' Binds the same MSC_ReadStatic export and differs only in passing the first Integer of an
    ''' array, so BufferSize must still be given in bytes, four per element.
    ''' </summary>
    Public Declare Function F_MSC_ReadStatic32 Lib "MSCDLL.DLL" Alias "MSC_ReadStatic" (ByVal Handle As UInt32, ByVal OpCode As Byte, ByVal BufferSize As UInt32, ByRef Buffer As Integer, ByRef DataCount As UInt32) As UInt32

End Class
