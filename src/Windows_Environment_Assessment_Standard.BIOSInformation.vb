' Reads the primary BIOS record through the WMI class Win32_BIOS and shows it in a tab of the
' form. GetBiosInfo stores the results in fields of the form (strBios* and blnBiosSmBiosPresent).
' GetBIOSInformationToLog then calls GetBiosInfo, copies those fields into labels, and builds a
' grouped ListView of BIOS features. If asked, it writes the labels and list rows to the log.
' GetBiosInfo must finish before any label reads the fields, which is why it is called first.
Imports System.Management

Partial Public Class Windows_Environment_Assessment_Standard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loops over every Win32_BIOS instance returned. Only an instance whose PrimaryBIOS is true
    ''' sets the name, version, date and feature fields. The SMBIOS fields are set for any instance
    ''' that has the PrimaryBIOS property, so a later instance can overwrite them.
    ''' </summary>
    Private Sub GetBiosInfo()
        Const QUERY_STRING As String = "Win32_BIOS"
        Dim query As New SelectQuery(QUERY_STRING)
        Dim search As ManagementObjectSearcher = New ManagementObjectSearcher(query)
        Dim info_object As ManagementBaseObject
        Dim info_collection As ManagementObjectCollection = search.Get()

        For Each info_object In info_collection
            Dim i As Integer 'Counter - Keep getting tripped up on 1st = 0 or 1.

            Try
                If info_object("PrimaryBios") IsNot Nothing Then
                    If CBool(info_object("PrimaryBIOS")) Then
                        ' Each property has its own Try, so a missing value only turns that one
                        ' field into "Unknown" and the rest still fill.
                        Try
                            strBiosManufacturer = info_object("Manufacturer").ToString
                        Catch
                            strBiosManufacturer = "Unknown"
                        End Try

                        Try
                            strBiosName = info_object("Name").ToString
                        Catch
                            strBiosName = "Unknown"
                        End Try

                        Try
                            strBiosVersion = info_object("Version").ToString
                        Catch
                            strBiosVersion = "Unknown"
                        End Try

                        Try
                            ' WMI returns a DMTF datetime such as "YYYYMMDDhhmmss.ffffff+zzz". The
                            ' first 8 characters become "YYYYMMDD", then "YYYY-MMDD", then
                            ' "YYYY-MM-DD". The second Insert is at index 7 because the first dash
                            ' has already shifted the text by one.
                            strBiosReleaseDate = info_object("ReleaseDate").ToString.Substring(0, 8).Insert(4, "-").Insert(7, "-")
                        Catch
                            strBiosReleaseDate = "Unknown"
                        End Try

                        Try
                            Dim temp As Short() = CType(info_object("BiosCharacteristics"), Short())
                            For i = 0 To UBound(temp)
                                ' Codes that ReturnBiosFeature maps to an empty or null text are
                                ' left out of the list.
                                If Not String.IsNullOrEmpty(ReturnBiosFeature(temp(i))) Then
                                    strBiosFeatures.Add(ReturnBiosFeature(temp(i)))
                                End If
                            Next
                        Catch
                            ' If the characteristics array cannot be read, one empty entry is
                            ' added instead of leaving the list untouched.
                            strBiosFeatures.Add("")
                        End Try
                    End If

                    'SMBios Information
                    Try
                        blnBiosSmBiosPresent = CBool(info_object("SMBIOSPresent"))
                        If blnBiosSmBiosPresent Then
                            ' Joins the two version parts, for example major 2 and minor 7 give
                            ' "2.7".
                            strBiosSmBiosVersion = info_object("SMBIOSMajorVersion").ToString & "." & info_object("SMBIOSMinorVersion").ToString 'Combine both Major and Minor version to create a combined general version.
                        Else
                            strBiosSmBiosVersion = ""
                        End If
                    Catch
                        blnBiosSmBiosPresent = False
                        strBiosSmBiosVersion = ""
                    End Try
                End If
            Catch
                ' Any other failure on this instance resets every field. strBiosFeatures is set to
                ' Nothing, which the list code later shows as "Not Available".
                strBiosManufacturer = ""
                strBiosName = ""
                strBiosVersion = ""
                strBiosReleaseDate = ""
                strBiosFeatures = Nothing
                blnBiosSmBiosPresent = False
                strBiosSmBiosVersion = ""
            End Try
        Next
        search.Dispose()

    End Sub

    Private Sub GetBIOSInformationToLog(ToLog As Boolean)
        'Information comes from here https://docs.microsoft.com/en-us/windows/win32/cimwin32prov/win32-bios
        'and here: https://docs.microsoft.com/en-us/windows/win32/cimwin32prov/win32-operatingsystem
        btnPopulateBIOSInformation.Enabled = False
        ' Clears the panel before it is filled again, so values from an earlier run do not stay on
        ' screen.
        btnClearInfoBiosInformation_Click(Nothing, Nothing)
        Try
            Dim iMaxWidth As Integer = 200
            GetBiosInfo()
            lblBIOSManufacturer.Text = "Manufacturer: " & strBiosManufacturer
            lblBIOSModel.Text = "Model: " & strBiosName
            lblBIOSReleaseDate.Text = "Release Date: " & strBiosReleaseDate
            lblBIOSSMBIOSPresent.Text = "SMBIOS Present: " & blnBiosSmBiosPresent
            lblBIOSSMBIOSVersion.Text = "SMBIOS Version: " & strBiosSmBiosVersion
            lblBIOSVersionBIOS.Text = "Version: " & strBiosVersion

            With lstBIOSInformation
                .Items.Clear()
                .Columns.Clear()
                .Columns.Add("Item", iMaxWidth)
                ' The list stays hidden and its layout suspended while rows are added. Visibility
                ' and layout are restored after the Try, so this happens even when an error is
                ' shown.
                .Visible = False
                .Items.Clear()
                .Visible = False
                .SuspendLayout()

                'Add Features
                Dim grp As ListViewGroup = lstBIOSInformation.Groups.Add("Features", "Features")

                ' If strBiosFeatures is Nothing, only one "Not Available" row is added.
                If Not strBiosFeatures Is Nothing Then
                    Dim itm2 As ListViewItem
                    For Each iItem As Object In strBiosFeatures
                        itm2 = New ListViewItem(grp)
                        ' Items.Count is read before the row is added. Row 0 sees 0 (even) and is
                        ' LightBlue, row 1 sees 1 (odd) and is White, and so on.
                        If lstBIOSInformation.Items.Count Mod 2 <> 0 Then
                            itm2.BackColor = Color.White
                        Else
                            itm2.BackColor = Color.LightBlue
                        End If
                        itm2.Text = iItem.ToString
                        lstBIOSInformation.Items.Add(itm2)
                    Next
                Else
                    lstBIOSInformation.Items.Add(New ListViewItem("Not Available", grp))
                End If
            End With

        Catch ex As Exception
            ' Errors are shown to the user instead of being raised, so the code after the Try
            ' still runs and the button is turned back on.
            MsgBox("An error has occurred in the BIOS panel." & vbCrLf & "The system returned the following information:" & vbCrLf & "Source : " & ex.Source & vbCrLf &
                    "Description: " & ex.Message, CType(vbObjectError, MsgBoxStyle), Application.ProductName)
        End Try

        'Finished coding listview, remove suspension, set to visible, and resume control.
        With lstBIOSInformation
            ResizeListViewColumns(lstBIOSInformation, ColumnHeaderAutoResizeStyle.HeaderSize)
            .Visible = True
            .ResumeLayout()
        End With

        If ToLog Then
            Dim strGroup As String = ""
            Dim logString As String = ""
            logString = logString + "----------------------------------------" & vbCrLf
            logString = logString + lblBIOSManufacturer.Text & vbCrLf
            logString = logString + lblBIOSModel.Text & vbCrLf
            logString = logString + lblBIOSReleaseDate.Text & vbCrLf
            logString = logString + lblBIOSSMBIOSPresent.Text & vbCrLf
            logString = logString + lblBIOSSMBIOSVersion.Text & vbCrLf
            logString = logString + lblBIOSVersionBIOS.Text & vbCrLf
            logString = logString + "----------------------------------------" & vbCrLf
            ' Walks the rows in order and writes a "-----name-----" header each time the group
            ' changes. ListViewGroup.ToString returns the group header text. Here every row is in
            ' "Features", so that header is written once.
            For i As Integer = 0 To lstBIOSInformation.Items.Count - 1 Step 1
                'Dealing with and splitting groups for the output panel.
                If strGroup <> lstBIOSInformation.Items(i).Group.ToString Then
                    strGroup = lstBIOSInformation.Items(i).Group.ToString
                    logString = logString & vbCrLf & "-----" & strGroup & "-----" & vbCrLf
                End If

                logString = logString & lstBIOSInformation.Items(i).Text & vbCrLf
                ' Lets the form handle pending messages while a long list is turned into log text.
                Application.DoEvents()
            Next i
            ' The log block is written in this order: blank line, header, divider, the built text,
            ' then a closing header.
            WriteLogBlankLine()
            WriteLogSectionHeader("BIOS Information")
            WriteLogDivider()
            WriteToLog(logString, "")
            WriteLogBlankLine()
            WriteLogSectionHeader("End Of BIOS Information")
            WriteLogBlankLine()
        End If
        ' Turned back on at the end, so the button cannot start a second run while one is in
        ' progress.
        btnPopulateBIOSInformation.Enabled = True
    End Sub

End Class
