' Fills the audio-device list on the assessment form from the win32_sounddevice management class
' and, when asked, writes that list into the log as its own section. On entry the populate button
' is disabled and the cancel button enabled. Both buttons are restored at the end. The shared
' cancel flag is cleared before the fill and again on exit.
Option Strict Off
Option Explicit On

Module modAudioDevices
	Public Sub GetAudioDevicesToLog(ByVal ToLog As Boolean)
		' Any runtime error jumps to the handler, which resumes at the statement after the failing
		' one, so the routine carries on to the end.
		On Error GoTo GetAudioDevices_Error

		' Clearing the flag first keeps a cancel left over from an earlier run from being handed
		' to the fill below.
		blnAudioDevicesCancelFlag = False
		With Windows_Environment_Assessment_Standard
			.btnCancelAudioDevices.Enabled = True
			.btnPopulateAudioDevices.Enabled = False
			.lblAudioDevicesCount.Text = "0"
			.lblAudioDevicesStatus.Text = "Populating..."
		End With
		
        ManagementInfoToListView("win32_sounddevice", Windows_Environment_Assessment_Standard.lstAudioDevices, True, 200, 2000, blnAudioDevicesCancelFlag, Windows_Environment_Assessment_Standard.lblAudioDevicesCount)
		
        ResizeListViewColumns(Windows_Environment_Assessment_Standard.lstAudioDevices, ColumnHeaderAutoResizeStyle.HeaderSize)
		
		' The label shows the number of groups, not the number of rows.
		Windows_Environment_Assessment_Standard.lblAudioDevicesCount.Text = CStr(Windows_Environment_Assessment_Standard.lstAudioDevices.Groups.Count)
		If ToLog Then
			Dim strText As String = ""
			Dim strGroup As String = ""
			For intIndex As Integer = 0 To Windows_Environment_Assessment_Standard.lstAudioDevices.Items.Count - 1
				' A divider header is written whenever the group changes. If one group's rows are
				' not next to each other, that group's header appears more than once.
				If strGroup <> Windows_Environment_Assessment_Standard.lstAudioDevices.Items(intIndex).Group.ToString Then
					strGroup = Windows_Environment_Assessment_Standard.lstAudioDevices.Items(intIndex).Group.ToString
					strText = strText & vbNewLine & "-----" & strGroup & "-----" & vbNewLine
				End If
				' Each row becomes "Text: first subitem", for example "Name: Speakers".
				strText = strText & Windows_Environment_Assessment_Standard.lstAudioDevices.Items(intIndex).Text & ": " & Windows_Environment_Assessment_Standard.lstAudioDevices.Items(intIndex).SubItems(1).Text & vbNewLine
				' Processing window messages inside the loop keeps the form responsive.
				System.Windows.Forms.Application.DoEvents()
			Next 
			WriteLogBlankLine()
			WriteLogSectionHeader("Audio Devices")
			WriteLogDivider()
			WriteToLog(strText)
			WriteLogBlankLine()
			WriteLogSectionHeader("End Audio Devices")
			WriteLogBlankLine()
		End If
		With Windows_Environment_Assessment_Standard
			.lblAudioDevicesStatus.Text = ""
			.btnCancelAudioDevices.Enabled = False
			.btnPopulateAudioDevices.Enabled = True
		End With

		blnAudioDevicesCancelFlag = False
		Exit Sub

GetAudioDevices_Error: 
		Resume Next
	End Sub
End Module
