Imports System.Data.OleDb

Public Class main

    ''' <summary>
    ''' Options come from the first row of IT_0500_オプション; when there is no row, AV_editor and
    ''' AV_browser keep the values they had.
    ''' </summary>
    Private Sub main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim opt As DataTable = FC_Select("Select * From IT_0500_オプション")
        If opt.Rows.Count > 0 Then
            AV_editor = ntos(opt.Rows(0)("エディタ"))
            AV_browser = ntos(opt.Rows(0)("ブラウザ"))
        End If
        ' FC_MakeLKubun fills the group list and then the blog list, which filters on the group
        ' chosen there.
        FC_MakeLKubun()
        FC_MakeLLinkKubun()
        記事テンプレート更新()
        '自動投稿(10分ごと)
        MC_timerON()
    End Sub

    Private Sub main_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MC_timerOFF()
    End Sub

    ''' <summary>
    ''' Rows of a query whose "?" markers take values in order.
    ''' </summary>
    Private Function FC_Select(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        ' A new connection is made for each call; Fill opens and closes it itself, and the
        ' returned DataTable holds its rows without it, so both objects can be disposed here.
        Dim cn As New OleDbConnection(My.Settings.deeps_dataConnectionString)
        Dim da As New OleDbDataAdapter(sql, cn)
        For Each value As Object In values
            ' OleDb matches parameters by position, not by name, so values must follow the order
            ' of the ? markers in sql.
            da.SelectCommand.Parameters.AddWithValue("?", value)
        Next
        Dim dt As New DataTable
        da.Fill(dt)
        da.Dispose()
        cn.Dispose()
        Return dt
    End Function

    Private Sub FC_FillList(ByVal cmb As ComboBox, ByVal sql As String)
        Dim current As String = cmb.Text
        cmb.Items.Clear()
        For Each row As DataRow In FC_Select(sql).Rows
            cmb.Items.Add(ntos(row(0)))
        Next
        ' The choice made before the refill stays where it still exists.
        cmb.SelectedIndex = cmb.Items.IndexOf(current)
        ' IndexOf gives -1 when the old text is gone, and then the first item is chosen: an old
        ' "B" against the new items A and C gives A. An empty list stays at -1.
        If cmb.SelectedIndex < 0 AndAlso cmb.Items.Count > 0 Then
            cmb.SelectedIndex = 0
        End If
    End Sub

    '投稿先の区分リスト
    Public Sub FC_MakeLKubun()
        FC_FillList(cmb_kubun, "Select 区分 From IT_0600_投稿先 GROUP BY 区分 ORDER BY 区分")
        FC_MakeLBlog()
    End Sub

    '区分のブログリスト
    Private Sub FC_MakeLBlog()
        ' The blog list follows cmb_kubun.Text, so the group list must be filled first; the ID
        ' column is the value and 名称 is the text shown.
        cmb_blog.DataSource = FC_Select("Select ID, 名称 From IT_0600_投稿先 Where 区分=? ORDER BY ID", cmb_kubun.Text)
        cmb_blog.DisplayMember = "名称"
        cmb_blog.ValueMember = "ID"
    End Sub

    'リンクサイトの区分リスト
    Public Sub FC_MakeLLinkKubun()
        FC_FillList(cmb_linkkubun, "Select 区分 From IT_2000_サイト GROUP BY 区分 ORDER BY 区分")
    End Sub

    '記事テンプレートリスト
    Public Sub 記事テンプレート更新()
        ' 記事設定 is read into the list so that the handler below can copy a template's text without
        ' another query.
        cmb_template.DataSource = FC_Select("Select ID, 名称, 記事設定 From IT_0700_記事テンプレート ORDER BY ID")
        cmb_template.DisplayMember = "名称"
        cmb_template.ValueMember = "ID"
    End Sub

    Private Sub cmb_kubun_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_kubun.SelectionChangeCommitted
        FC_MakeLBlog()
    End Sub

    Private Sub cmb_template_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_template.SelectionChangeCommitted
        ' SelectedItem is a DataRowView because the list is bound to a DataTable.
        Dim drv As DataRowView = cmb_template.SelectedItem
        If Not IsNothing(drv) Then
            txt_kiji.Text = ntos(drv("記事設定"))
        End If
    End Sub

    Private Sub cmd_link_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_link.Click
        ' HC_MakeLink's result is read back from AV_rndlink, so that order is needed; the result
        ' replaces the selection in txt_kiji or goes in at the caret.
        HC_MakeLink(cmb_linkkubun.Text, num_link.Value)
        txt_kiji.SelectedText = AV_rndlink
    End Sub

    Private Sub cmd_preview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_preview.Click
        HC_KijiSet()
        記事プレビュー.Show()
        記事プレビュー.WebBrowser1.Navigate(IO.Path.Combine(stCurrentDir, "kiji.htm"))
    End Sub

    Private Sub cmd_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_edit.Click
        HC_KijiSet()
        ' With no editor set in the options, kiji.htm opens with the program the system links to
        ' its file type; otherwise the editor path and the file path are each quoted so that
        ' spaces in them survive.
        If AV_editor = "" Then
            Process.Start(IO.Path.Combine(stCurrentDir, "kiji.htm"))
        Else
            Shell(Chr(34) & AV_editor & Chr(34) & " " & Chr(34) & IO.Path.Combine(stCurrentDir, "kiji.htm") & Chr(34), AppWinStyle.NormalFocus)
        End If
    End Sub

    Private Sub cmd_post_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_post.Click
        HC_BlogPost()
    End Sub

    Private Sub mnu_投稿先_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_投稿先.Click
        投稿先.Show()
    End Sub

    Private Sub mnu_投稿先一覧_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_投稿先一覧.Click
        投稿先一覧.Show()
    End Sub

    Private Sub mnu_リンクサイト_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_リンクサイト.Click
        リンクサイト.Show()
    End Sub

    Private Sub mnu_記事テンプレート_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_記事テンプレート.Click
        記事テンプレート.Show()
    End Sub

    Private Sub mnu_自動作成タイトル_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_自動作成タイトル.Click
        自動作成タイトル.Show()
    End Sub

    Private Sub mnu_自動挿入文章_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_自動挿入文章.Click
        自動挿入文章.Show()
    End Sub

    Private Sub mnu_オプション_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_オプション.Click
        オプション.Show()
    End Sub

    ''' <summary>
    ''' This window is shown modally, unlike the other menu windows, so main waits until it closes.
    ''' </summary>
    Private Sub mnu_ユーザー認証_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_ユーザー認証.Click
        ユーザー認証.ShowDialog()
    End Sub

    Private Sub mnu_投稿結果_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_投稿結果.Click
        投稿結果.Show()
    End Sub
End Class
