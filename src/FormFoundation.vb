''' <summary>
''' Windows Forms class that binds the Click events of eight buttons to handler methods through
''' Handles clauses, so each method runs when its button is clicked.
''' </summary>
Public Class FormFoundation


    ''' <summary>
    ''' A Handles clause requires each named control, such as btnPopulate here, to be a WithEvents
    ''' field of this class.
    ''' </summary>
    Private Sub btnPopulate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPopulate.Click


    End Sub

    Private Sub btnClearInfo_Click(sender As Object, e As EventArgs) Handles btnClearInfo.Click

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

    End Sub

    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click

    End Sub

    Private Sub btnDeSelectAll_Click(sender As Object, e As EventArgs) Handles btnDeSelectAll.Click

    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click

    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click

    End Sub

    Private Sub btnPreference_Click(sender As Object, e As EventArgs) Handles btnPreference.Click

    End Sub
End Class
