''' <summary>
''' Edits posting destinations in a data-bound form. On load it fills the blog-service and
''' destination tables and builds the category list. Choosing a blog service pulls that service's
''' endpoint and description from the master table. Saving commits the edits, writes every table
''' through the table adapter manager, then calls main.FC_MakeLKubun. The other buttons send a fixed
''' test post through xmlrpc or open the destination URL.
''' </summary>
Public Class 投稿先

    Private Sub IT_0600_投稿先BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IT_0600_投稿先BindingNavigatorSaveItem.Click
        ' A failing step is shown, and the next one still runs.
        On Error Resume Next
        Me.Validate()
        ' EndEdit commits the current row's pending edits into the dataset, so UpdateAll sees
        ' them.
        Me.IT_0600_投稿先BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.deeps_dataDataSet)
        If Err.Number <> 0 Then MsgBox(Err.Description)
        ' Runs even when the update failed, because errors do not stop this handler.
        main.FC_MakeLKubun()

    End Sub

    Private Sub 投稿先_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.IT_0200_ブログサービスTableAdapter.Fill(Me.deeps_dataDataSet.IT_0200_ブログサービス)
        Me.IT_0600_投稿先TableAdapter.Fill(Me.deeps_dataDataSet.IT_0600_投稿先)

        ' GROUP BY returns one row per distinct category, sorted, so each existing category
        ' appears once in the combo.
        strSQL = "Select 区分 From IT_0600_投稿先 GROUP BY 区分 ORDER BY 区分"
        Dim cnFrom As New OleDb.OleDbConnection
        cnFrom.ConnectionString = My.Settings.deeps_dataConnectionString
        Dim adapter As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(strSQL, cnFrom)
        Dim DS As New DataSet
        Dim myDataTable As DataTable
        adapter.Fill(DS, "IT_0600_投稿先")
        Dim i As Long
        Dim iCount As Long = 0
        myDataTable = DS.Tables("IT_0600_投稿先")
        iCount = myDataTable.Rows.Count

        区分ComboBox.Items.Clear()
        ' With no rows, iCount is 0 and the combo stays empty.
        For i = 0 To iCount - 1
            区分ComboBox.Items.Add(myDataTable.Rows(i).Item("区分"))
        Next
        cnFrom.Close()


    End Sub

    Private Sub ブログサービスComboBox_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ブログサービスComboBox.SelectedValueChanged

        If ntos(ブログサービスComboBox.Text) = "" Then Exit Sub

        ' ブログサービスのマスタデータを呼び出し

        strSQL = "Select * From IT_0200_ブログサービス WHERE ID=?"

        Dim cnFrom As New OleDb.OleDbConnection
        cnFrom.ConnectionString = My.Settings.deeps_dataConnectionString
        Dim adapter As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(strSQL, cnFrom)
        ' OleDb matches ? placeholders by position, not by the name @ID.
        adapter.SelectCommand.Parameters.AddWithValue("@ID", ブログサービスComboBox.SelectedValue)
        Dim DS As New DataSet
        adapter.Fill(DS, "IT_0200_ブログサービス")
        ' Keeps an endpoint the user already entered; the description below is replaced on every
        ' selection.
        If Len(Me.エンドポイントTextBox.Text) = 0 Then
            Me.エンドポイントTextBox.Text = ntos(DS.Tables("IT_0200_ブログサービス").Rows(0).Item("エンドポイント"))
        End If
        Me.txt_desc.Text = ntos(DS.Tables("IT_0200_ブログサービス").Rows(0).Item("説明"))


    End Sub

    Private Sub cmd_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_test.Click
        If MsgBox("テスト投稿を行います。よろしいですか？", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question) = MsgBoxResult.Cancel Then
            Exit Sub
        End If


        ' These shared fields supply the body and title that HC_BlogPost3 posts for the current
        ' record's ID.
        xmlrpc.AV_autoKiji = "これはテストです。"
        xmlrpc.AV_autoTitle = "テスト投稿"
        xmlrpc.HC_BlogPost3(Me.ID.Text)
    End Sub

    Private Sub cmd_preview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_preview.Click
        On Error Resume Next
        If URLTextBox.Text = "" Then Exit Sub

        If AV_browser = "" Then
            System.Diagnostics.Process.Start(URLTextBox.Text)
        Else
            ' Quote characters in the URL become %22, so the URL stays one quoted argument.
            Shell(Chr(34) & AV_browser & Chr(34) & " " & Chr(34) & Replace(URLTextBox.Text, Chr(34), "%22") & Chr(34), AppWinStyle.NormalFocus)
        End If
    End Sub
End Class
