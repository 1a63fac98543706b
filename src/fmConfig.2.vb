Partial Public Class fmConfig
    Inherits System.Windows.Forms.Form

    Private Sub FieldMappingsTableAdapter_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldMappingsTableAdapter.Disposed

    End Sub

    ''' <summary>
    ''' Order matters: Validate commits the value still being typed in the focused control, EndEdit
    ''' pushes the current row into the dataset, and only then does Update write the changed rows.
    ''' Skipping either of the first two steps can drop the last edit.
    ''' </summary>
    Private Sub FieldMappingsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The numeric labels 2, 3 and 4 on the steps are what Erl() reports, so the log shows
        ' which step failed. Without labels Erl() gives 0.
        Try
2:          Me.Validate()
3:          Me.FieldMappingsBindingSource1.EndEdit()
4:          Me.FieldMappingsTableAdapter.Update(Me.WebMail2ContactDataSet.FieldMappings)

        Catch ex As Exception
            ' Errors are only logged and not rethrown, so the user sees no message and the window
            ' stays open. GetCurrentMethod().Name puts this handler's name in the log line.
            WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Erl(), True)
        End Try
    End Sub
End Class
