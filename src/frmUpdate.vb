Public Class frmUpdate
    Inherits AddinExpress.MSO.ADXAddinForm


    ''' <summary>
    ''' Category work starts on every load, off the UI thread.
    ''' </summary>
    Private Sub frmUpdate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'start background worker that will import data
        bgwCat.RunWorkerAsync()
    End Sub

    Private Sub frmUpdate_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        'used to hide form when closed as nice behavior
        If Me.Visible = False Then
            ' Hiding disposes the form, so each showing needs a new instance.
            Me.Dispose()
        End If
    End Sub

End Class
