''' <summary>
''' Fills the form's dataset table on load and, on save, commits pending edits and writes all
''' dataset changes back through the table adapter manager.
''' </summary>
Public Class 自動挿入文章

    Private Sub IT_0900_自動挿入文章BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles IT_0900_自動挿入文章BindingNavigatorSaveItem.Click
        ' Errors don't stop the later steps; the check below reports the last one raised.
        On Error Resume Next
        Me.Validate()
        ' Committing the current edit first lets UpdateAll include that row.
        Me.IT_0900_自動挿入文章BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.deeps_dataDataSet)
        ' Any error shows its description.
        If Err.Number <> 0 Then
            MsgBox(Err.Description)
        End If
        focus1.Focus()
    End Sub

    Private Sub 自動挿入文章_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        focus1.Focus()
    End Sub

    Private Sub 自動挿入文章_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.IT_0900_自動挿入文章TableAdapter.Fill(Me.deeps_dataDataSet.IT_0900_自動挿入文章)

    End Sub
End Class
