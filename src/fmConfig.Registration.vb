' Binds handlers through Handles clauses to the TextChanged events of the form's registration text
' boxes and to the Click events of several labels, including the trial-days label; each handler
' body is empty, so raising these events runs no code here.
Partial Public Class fmConfig
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each handler matches the standard EventHandler signature, so sender is the control that
    ''' raised the event and e carries no event data.
    ''' </summary>
    Private Sub TBEmail_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBEmail.TextChanged

    End Sub
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click

    End Sub
    Private Sub TBRegCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBRegCode.TextChanged

    End Sub
    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click

    End Sub
    Private Sub TBMI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBMI.TextChanged

    End Sub
    Private Sub lblTrialDaysLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTrialDaysLeft.Click

    End Sub
    Private Sub Label23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label23.Click

    End Sub
    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click

    End Sub
    Private Sub Label26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label26.Click

    End Sub
    Private Sub TBFname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBFname.TextChanged

    End Sub
    Private Sub TBLName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBLName.TextChanged

    End Sub
End Class
