Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.

    ' vb-array of labels displaying static measurement values
    Private albStaticValues(24) As Label

    ' vb-array of labels displaying the Haedware status when static measurement values are shown
    Private albHardStat(24) As Label

    ' vb-array of CheckBoxes to show/control the state of the 128 Outputs of the MSC-system
    Private acbOutputs(128) As CheckBox

    ' vb-array of CheckBoxes to reflect wether the appropriate dynamic-probe (i.e. AP or IM) is parallel connected to the corresponding Channel
    Private acbDynProbeUsed(32) As CheckBox

    ' vb-array of bools flagging the Channels which the user has selected for dynamic operation
    Private abDynChannelsUsed(32) As Boolean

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
