''' <summary>
''' Preferences, opened modally from Options - Preferences. The main form and the modules read its
''' controls directly. OK keeps the changes, for this run and, under HKEY_CURRENT_USER, for the next
''' ones; Cancel, Esc or closing the window puts back the values the dialog opened with.
''' </summary>
Public Class frmpreferences

    Private SavedValues As New Dictionary(Of Control, Object)

    Public Sub New()
        InitializeComponent()
        ' What OK kept at an earlier run is back before the main window's start reads the controls.
        KeepOrReadValues(Me, False)
    End Sub

    ''' <summary>
    ''' True when the box whose text is the given tab name is checked in "Populate Tabs on
    ''' Application Startup".
    ''' </summary>
    Public Function IsAutoPopulateOnStartUpChecked(ByVal strTabName As String) As Boolean
        For Each chkTab As CheckBox In grpAutoPopulateOnStartUp.Controls
            If chkTab.Text = strTabName Then Return chkTab.Checked
        Next
        Return False
    End Function

    Private Sub frmpreferences_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible = True Then SaveOrRestoreValues(Me, True)
    End Sub

    Private Sub frmpreferences_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Me.DialogResult <> DialogResult.OK Then SaveOrRestoreValues(Me, False) Else KeepOrReadValues(Me, True)
    End Sub

    Private Sub SaveOrRestoreValues(ByVal ctlParent As Control, ByVal blnSave As Boolean)
        For Each ctlChild As Control In ctlParent.Controls
            If TypeOf ctlChild Is CheckBox Then
                If blnSave Then SavedValues(ctlChild) = CType(ctlChild, CheckBox).Checked Else CType(ctlChild, CheckBox).Checked = SavedValues(ctlChild)
            ElseIf TypeOf ctlChild Is NumericUpDown Then
                If blnSave Then SavedValues(ctlChild) = CType(ctlChild, NumericUpDown).Value Else CType(ctlChild, NumericUpDown).Value = SavedValues(ctlChild)
            End If
            SaveOrRestoreValues(ctlChild, blnSave)
        Next
    End Sub

    ''' <summary>
    ''' Keeps every checkbox and number for the user (Visual Basic's program settings, under the
    ''' program's title), or reads back what was kept. A control with nothing kept keeps its value.
    ''' </summary>
    Private Sub KeepOrReadValues(ByVal ctlParent As Control, ByVal blnKeep As Boolean)
        For Each ctlChild As Control In ctlParent.Controls
            If TypeOf ctlChild Is CheckBox Then
                Dim chkBox As CheckBox = CType(ctlChild, CheckBox)
                If blnKeep Then SaveSetting(My.Application.Info.Title, Me.Name, chkBox.Name, chkBox.Checked.ToString) Else chkBox.Checked = CBool(GetSetting(My.Application.Info.Title, Me.Name, chkBox.Name, chkBox.Checked.ToString))
            ElseIf TypeOf ctlChild Is NumericUpDown Then
                Dim nudNumber As NumericUpDown = CType(ctlChild, NumericUpDown)
                If blnKeep Then SaveSetting(My.Application.Info.Title, Me.Name, nudNumber.Name, nudNumber.Value.ToString) Else nudNumber.Value = CDec(GetSetting(My.Application.Info.Title, Me.Name, nudNumber.Name, nudNumber.Value.ToString))
            End If
            KeepOrReadValues(ctlChild, blnKeep)
        Next
    End Sub

End Class
