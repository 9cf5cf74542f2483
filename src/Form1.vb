<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
   Inherits System.Windows.Forms.Form

   'Required by the Windows Form Designer
   Private components As System.ComponentModel.IContainer

   ' instance of the cl_Irinos class. 
   ' This is where all the functionality of the msc_l_Dll library used to access the Irinos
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
   ' and will be checked and cleared by the "tmrUpdate1_Tick()" function.

   ' Variable to keep track of the number of bit io updates.
   ' This will give statistical information of the actual number of updates
   ' divided by the number of updates requested.
   ' The variable will be increased with every new measurement value read
   ' and will be checked and cleared by the "tmrUpdate1_Tick()" function.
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

End Class
