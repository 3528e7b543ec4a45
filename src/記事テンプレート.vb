''' <summary>
''' Edits article templates held in the IT_0700_記事テンプレート table of deeps_dataDataSet. Load fills the
''' table, and the save button writes it back and then calls main.記事テンプレート更新. Three buttons insert a
''' marker into txt_kiji in the same way: the text before the selection, then the marker, then the
''' text after it, so any selected text is replaced. The caret is left just after the marker with
''' nothing selected.
''' </summary>
Public Class 記事テンプレート

    Private Sub IT_0700_記事テンプレートBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IT_0700_記事テンプレートBindingNavigatorSaveItem.Click
        On Error Resume Next
        Me.Validate()
        ' Validate and EndEdit push pending control edits into the dataset row first; without them
        ' UpdateAll could miss the last change.
        Me.IT_0700_記事テンプレートBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.deeps_dataDataSet)
        ' Any error is shown, and the refresh below still runs even if UpdateAll failed.
        If Err.Number <> 0 Then MsgBox(Err.Description)
        main.記事テンプレート更新()
    End Sub

    Private Sub 記事テンプレート_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.IT_0700_記事テンプレートTableAdapter.Fill(Me.deeps_dataDataSet.IT_0700_記事テンプレート)

    End Sub

    Private Sub cmd_free_Click(sender As Object, e As EventArgs) Handles cmd_free.Click
        Dim moji, moji0 As String
        Dim i0, i1 As Integer
        moji0 = txt_kiji.Text
        moji = "＜自動挿入文章＞"
        i0 = txt_kiji.SelectionStart
        i1 = txt_kiji.SelectionStart + txt_kiji.SelectionLength + 1
        If i1 < 0 Then Exit Sub
        ' Mid is 1-based: with "abcdef" and "cd" selected (start 2, length 2), this keeps "ab" and
        ' i1 = 5 takes "ef", giving "ab＜自動挿入文章＞ef".
        txt_kiji.Text = Mid(moji0, 1, txt_kiji.SelectionStart)
        txt_kiji.Text &= moji
        txt_kiji.Text &= Mid(moji0, i1)
        txt_kiji.Focus()
        txt_kiji.SelectionStart = i0 + Len(moji)
        txt_kiji.SelectionLength = 0
    End Sub

    Private Sub cmd_link_Click(sender As Object, e As EventArgs) Handles cmd_link.Click
        Dim moji, moji0 As String
        Dim i0, i1 As Integer
        moji0 = txt_kiji.Text
        moji = "＜リンク＞"
        i0 = txt_kiji.SelectionStart
        i1 = txt_kiji.SelectionStart + txt_kiji.SelectionLength + 1
        If i1 < 0 Then Exit Sub
        txt_kiji.Text = Mid(moji0, 1, txt_kiji.SelectionStart)
        txt_kiji.Text &= moji
        txt_kiji.Text &= Mid(moji0, i1)
        txt_kiji.Focus()
        txt_kiji.SelectionStart = i0 + Len(moji)
        txt_kiji.SelectionLength = 0
    End Sub

    Private Sub cmd_dmm_Click(sender As Object, e As EventArgs) Handles cmd_dmm.Click
        Dim moji, moji0 As String
        Dim i0, i1 As Integer
        moji0 = txt_kiji.Text
        ' The spin value goes between the percent signs, so a value of 3 gives "＜DMM%3%＞".
        moji = "＜DMM%" & dmm_num.Value & "%＞"
        i0 = txt_kiji.SelectionStart
        i1 = txt_kiji.SelectionStart + txt_kiji.SelectionLength + 1
        If i1 < 0 Then Exit Sub
        txt_kiji.Text = Mid(moji0, 1, txt_kiji.SelectionStart)
        txt_kiji.Text &= moji
        txt_kiji.Text &= Mid(moji0, i1)
        txt_kiji.Focus()
        txt_kiji.SelectionStart = i0 + Len(moji)
        txt_kiji.SelectionLength = 0
    End Sub
End Class
