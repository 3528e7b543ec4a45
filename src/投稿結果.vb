' Loads IQ_1000_投稿結果 into the dataset when the form opens, and the delete button removes every row
' of IT_1000_投稿ログ and then reloads those results.
Imports System.Data.OleDb

Public Class 投稿結果

  Private Sub 投稿結果_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Me.IQ_1000_投稿結果TableAdapter.Fill(Me.deeps_dataDataSet.IQ_1000_投稿結果)

  End Sub

  Private Sub cmd_del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_del.Click
    Dim objCommand As OleDbCommand
    Dim objConnection As OleDbConnection

    objConnection = New OleDbConnection
    objConnection.ConnectionString = My.Settings.deeps_dataConnectionString
    objConnection.Open()

    objCommand = New OleDbCommand
    objCommand.Connection = objConnection

    記事作成.strSQL = "DELETE * From IT_1000_投稿ログ"

    ' Overwrites 記事作成.strSQL, so that field no longer holds any earlier SQL.
    objCommand.CommandText = 記事作成.strSQL
    Try
      objCommand.ExecuteNonQuery() 'SQL実行
    Finally
      ' Runs even when the delete fails, but the error still propagates and the reload below is
      ' skipped.
      objConnection.Close()
    End Try

    Me.IQ_1000_投稿結果TableAdapter.Fill(Me.deeps_dataDataSet.IQ_1000_投稿結果)
  End Sub
End Class
