<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ' instance of the cl_Irinos class. 
    ' This is where all the functionality of the MscDll library used to access the Irinos
    ' can be found.
    Private cIrinos As cl_Irinos
    ' Here we declare the maximum number of channels to show for the static measurements.
    Private Const N_STATIC_CHANNELS As UInteger = 24
    ' maximum number of dynamic channels
    Private Const N_DYN_CHANNELS_MAX As UInteger = 32
    ' MAximum number of inputs and output bits for Irinos units (4*32 bit)
    Private Const INOUT_BITS As UInteger = 128
    ' Array of labels used to display the measurement values.
    ' Array of labels used to display the hard status.
    ' Array of check boxes used to show/set the digital output states.
    ' Array of Check boxes used to show the usage of the dynamic probes.
    ' Array to store used probes for dynamic measurements.

    ' Variable to keep track of the number of static measurement updates.
    ' This will give statistical information of the actual number of updates
    ' divided by the number of updates requested.
    ' The variable will be increased with every new measurement value read
    ' and will be checked and cleared by the "tmrUpdateStatic_Tick()" function.

    ' Variable to keep track of the number of bit io updates.
    ' This will give statistical information of the actual number of updates
    ' divided by the number of updates requested.
    ' The variable will be increased with every new measurement value read
    ' and will be checked and cleared by the "tmrUpdateStatic_Tick()" function.
    ' Variable to keep track of the number of hard status updates requested.
    ' Because the hard status request does not tell more than the status has to be
    ' updated the timer update will try to keep up with the timing. To check, the
    ' status updates will be requested and using this variable the actual number of
    ' updates will be tracked. This will only be visible in the label textbox for 
    ' hard status updates. In the live update it gives a good visibility of the hardware
    ' update.

    ' Boolean to store that the communication timed out.

    ' Variable to keep track of the number of variables 
    ' the user wants the dynamic measurement to collect.

    'Wird vom Windows Form-Designer benötigt.

    ' vb-array of labels displaying static measurement values
    Private albStaticValues(N_STATIC_CHANNELS) As Label

    ' vb-array of labels displaying the Haedware status when static measurement values are shown
    Private albHardStat(N_STATIC_CHANNELS) As Label

    ' vb-array of CheckBoxes to show/control the state of the 128 Outputs of the MSC-system
    Private acbOutputs(INOUT_BITS) As CheckBox

    ' vb-array of CheckBoxes to reflect wether the appropriate dynamic-probe (i.e. AP or IM) is parallel connected to the corresponding Channel
    Private acbDynProbeUsed(N_DYN_CHANNELS_MAX) As CheckBox

    ' vb-array of bools flagging the Channels which the user has selected for dynamic operation
    Private abDynChannelsUsed(N_DYN_CHANNELS_MAX) As Boolean

    ' Flag to tell the GUI that updates of measurement values are available is required
    Private bNewStaticMeasurementValuesAvailable As Boolean = False

    ' Flag to tell the GUI that bIOBitValueUpdates are available
    Private bNewBitIOValuesAvailable As Boolean = False

    ' Flag to tell the GUI that updates of stat values are available (i.e. for measurement and other values)
    Private bNewHardStatAvailable As Boolean = False

    ' Usefull info: how often has the GUI been updated? This counter may be reset from time to time...
    Private ulNStaticMeasurementValueUpdates As UInt32 = 0

    ' Usefull info: how often has the GUI been updated? This counter may be reset from time to time...
    Private ulNBitIOValueUpdates As UInt32 = 0

    ' Usefull info: how often has the GUI been updated? This counter may be reset from time to time...
    Private ulNHardStatUpdates As UInt32 = 0

    Private bTimedOut As Boolean = False

    ' Ulong to work with the uiNDynChannels specified by the user
    Private ulDynChannels As UInt32 = 0

    ''' <summary>
    ''' InitializeComponent creates the designer's controls, so any code that touches them must come
    ''' after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose, not from the finalizer,
            ' where they may already be finalized. The list stays Nothing when the designer added
            ' no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Running the base Dispose in Finally releases the window handle even if disposing the
            ' component list throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
