' Writes the dynamic measurement readouts held by cIrinos to DynValues.csv in the executing
' assembly's folder, then reports the result in the history and a message box. The header line
' names each channel flagged in abDynChannelsUsed, while each data row holds ulDynChannels values
' for one readout.
Imports System.Text
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub btnDynValuesStore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDynValuesStore.Click

        ' save dynamic measurement data to file DynValues.csv
        ' -> structure of file: single line each readout, separated by ';',
        '    first line: channel IDs,
        '    second line and following: data for each channel associated with the channel ID

        Dim sMessage As String
        Dim sFilePath As String
        Dim sbChannels As New StringBuilder
        Dim sbData As New StringBuilder
        Dim ulUsedChs As UInteger
        Dim ulNoReadouts As UInteger
        Dim nData As Integer
        Dim ioWriteFile As StreamWriter = Nothing

        sFilePath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)


        sbChannels.Clear()

        ulUsedChs = 0
        ulNoReadouts = 0

        nData = 0

        Try

            ' --- open file

            sFilePath += "\DynValues.csv"
            ioWriteFile = File.CreateText(sFilePath)
            sbChannels.Clear()

            ' --- build and write channel ID line

            Dim channel As Long
            ' Channel indexes are zero-based but labels are one-based, so index 0 is written as
            ' "T1"; the separator goes only before the second and later labels.
            For channel = 0 To N_DYN_CHANNELS_MAX - 1

                If (abDynChannelsUsed(channel)) Then

                    If (ulUsedChs > 0) Then sbChannels.Append(";")

                    sbChannels.AppendFormat("T{0}", channel + 1)

                    ulUsedChs = ulUsedChs + 1

                End If

            Next channel

            ioWriteFile.WriteLine(sbChannels.ToString)

            ' --- write data

            ' get total readouts
            If Not cIrinos.GetDynBytesReceived(cl_Irinos.E_MSC_OPCODES.opcRDM1, ulNoReadouts) Then Throw New IOException("no dynamic measurement values could be read")
            ' The byte count is turned into a readout count by dividing by 4, so 400 bytes give
            ' 100 readouts.
            ulNoReadouts = ulNoReadouts / 4

            For readout = 0 To ulNoReadouts - 1

                sbData.Clear()

                For channel = 0 To ulDynChannels - 1

                    If (channel > 0) Then sbData.Append(";")

                    ' init variable (doesn't work with format string)
                    nData = -Integer.MaxValue
                    cIrinos.GetDynValue(cl_Irinos.E_MSC_OPCODES.opcRDM1, readout, channel, nData)

                    sbData.AppendFormat("{0}", nData)

                Next channel

                ioWriteFile.WriteLine(sbData.ToString)

            Next readout

            ' --- close file

            ioWriteFile.Close()

            sMessage = "Dynamic measurement values successfully written to " & sFilePath & "."
            AddHistoryEntry(sMessage, False)


        Catch ex As Exception

            ' Closing here releases the file handle on failure; any lines already written stay in
            ' the file.
            If ioWriteFile IsNot Nothing Then ioWriteFile.Close()
            sMessage = "Dynamic measurement: cannot write DynValues.csv (" & ex.Message & ")."
            AddHistoryEntry(sMessage, True)

        End Try

        ' Both branches set sMessage, so the box shows either the success text or the error text.
        MessageBox.Show(sMessage, "Store dynamic measurement values")

    End Sub


End Class
