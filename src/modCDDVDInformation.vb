' Fills the CD/DVD drive list on the assessment form from the Win32_CDROMDrive management class
' and, when ToLog is set, copies the rows into the log between "CD / DVD Information" headers. The
' populate and cancel buttons are swapped while it runs and restored afterwards. The module-level
' cancel flag is reset both before the fill and when leaving.
Option Strict Off
Option Explicit On

Module modCDDVDInformation
	Public Sub GetCDDVDInformationToLog(ByVal ToLog As Boolean)
		' On an error the handler resumes at the next statement, so later steps, including
		' restoring the buttons, still run.
		On Error GoTo GetCDDVDInformation_Error

		blnCDDVDInformationCancelFlag = False
		With Windows_Environment_Assessment_Standard
			.btnCancelCDDVDInformation.Enabled = True
			.btnPopulateCDDVDInformation.Enabled = False
			.lblCDDVDInformationCount.Text = "0"
			.lblCDDVDInformationStatus.Text = "Populating..."
		End With
		
        ManagementInfoToListView("Win32_CDROMDrive", Windows_Environment_Assessment_Standard.lstCDDVDInformation, True, 200, 2000, blnCDDVDInformationCancelFlag, Windows_Environment_Assessment_Standard.lblCDDVDInformationCount)
		
        ResizeListViewColumns(Windows_Environment_Assessment_Standard.lstCDDVDInformation, ColumnHeaderAutoResizeStyle.HeaderSize)
		
		' The count is taken from the list's groups after the fill, replacing the running value in
		' the label.
		Windows_Environment_Assessment_Standard.lblCDDVDInformationCount.Text = CStr(Windows_Environment_Assessment_Standard.lstCDDVDInformation.Groups.Count)
		If ToLog Then
			Dim strText As String = ""
			Dim strGroup As String = ""
			For intIndex As Integer = 0 To Windows_Environment_Assessment_Standard.lstCDDVDInformation.Items.Count - 1
				' Rows are assumed to come grouped. A new "-----group-----" heading starts only
				' when a row's group differs from the previous row's group.
				If strGroup <> Windows_Environment_Assessment_Standard.lstCDDVDInformation.Items(intIndex).Group.ToString Then
					strGroup = Windows_Environment_Assessment_Standard.lstCDDVDInformation.Items(intIndex).Group.ToString
					strText = strText & vbNewLine & "-----" & strGroup & "-----" & vbNewLine
				End If
				' Reading SubItems(1) needs every row to have at least one subitem beyond its
				' text.
				strText = strText & Windows_Environment_Assessment_Standard.lstCDDVDInformation.Items(intIndex).Text & ": " & Windows_Environment_Assessment_Standard.lstCDDVDInformation.Items(intIndex).SubItems(1).Text & vbNewLine
				System.Windows.Forms.Application.DoEvents()
			Next 
			WriteLogBlankLine()
			WriteLogSectionHeader("CD / DVD Information")
			WriteLogDivider()
			WriteToLog(strText)
			WriteLogBlankLine()
			WriteLogSectionHeader("End of CD / DVD Information")
			WriteLogBlankLine()
		End If
		With Windows_Environment_Assessment_Standard
			.lblCDDVDInformationStatus.Text = ""
			.btnCancelCDDVDInformation.Enabled = False
			.btnPopulateCDDVDInformation.Enabled = True
		End With

		' Reset so the next call starts uncancelled.
		blnCDDVDInformationCancelFlag = False
		Exit Sub

GetCDDVDInformation_Error: 
		Resume Next
	End Sub
End Module
