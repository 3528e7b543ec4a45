Option Explicit On
Public Class ユーザー認証

    ''' <summary>
    ''' Validates the form, then commits the pending row edit to the binding source before saving
    ''' every dataset change through the table adapter manager, so the current edit is included in
    ''' the save.
    ''' </summary>
    Private Sub USYS_T01_パスワードBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.USYS_T01_パスワードBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.deeps_dataDataSet)

    End Sub

    Private Sub ユーザー認証_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the dataset's password table when the form loads.
        Me.USYS_T01_パスワードTableAdapter.Fill(Me.deeps_dataDataSet.USYS_T01_パスワード)

    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Dim cmd As System.Data.OleDb.OleDbCommand

        Dim con As New System.Data.OleDb.OleDbConnection()
        con.ConnectionString = My.Settings.deeps_dataConnectionString

        ' With no WHERE clause, this update writes the same user name and password to every row of
        ' the table.
        strSQL = "UPDATE USYS_T01_パスワード "
        strSQL = strSQL & "SET ユーザー名=?, "
        strSQL = strSQL & "パスワード=? "

        cmd = New System.Data.OleDb.OleDbCommand()
        cmd.Connection = con
        cmd.CommandText = strSQL
        ' OleDb binds the ? placeholders by position, so the user name must be added before the
        ' password.
        cmd.Parameters.AddWithValue("@ユーザー名", Me.ユーザー名.Text)
        cmd.Parameters.AddWithValue("@パスワード", Me.パスワード.Text)
        con.Open()
        Try
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            ' On failure, the form stays open after the error message; it closes only after a
            ' successful update.
            con.Close()
            MsgBox("エラー:" & ex.Message, MsgBoxStyle.Information)
            Exit Sub
        End Try
        con.Close()


        Me.Close()
    End Sub

    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        ' Closes the form without writing anything.
        Me.Close()
    End Sub
End Class
