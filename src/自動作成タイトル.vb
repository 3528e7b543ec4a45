''' <summary>
''' Lets the user edit the IT_0800 title-text table on a data-bound form. Load fills the dataset
''' table, and the save button commits pending edits and writes every dataset change back through
''' the table adapter manager. Focus moves to focus1 after saving and on closing.
''' </summary>
Public Class 自動作成タイトル

    Private Sub IT_0800_自動作成タイトル文字BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IT_0800_自動作成タイトル文字BindingNavigatorSaveItem.Click
        On Error Resume Next
        Me.Validate()
        ' Validate and EndEdit run before UpdateAll so that an edit still in progress reaches the
        ' dataset; otherwise that last edit would not be saved.
        Me.IT_0800_自動作成タイトル文字BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.deeps_dataDataSet)
        ' Success shows no message; any error is shown, and the remaining steps still run.
        If Err.Number <> 0 Then MsgBox(Err.Description)
        focus1.Focus()
    End Sub

    Private Sub 自動作成タイトル_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        focus1.Focus()
    End Sub

    Private Sub 自動作成タイトル_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.IT_0800_自動作成タイトル文字TableAdapter.Fill(Me.deeps_dataDataSet.IT_0800_自動作成タイトル文字)

    End Sub

End Class
