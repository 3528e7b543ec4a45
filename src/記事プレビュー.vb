Public Class 記事プレビュー

    Private Sub 記事プレビュー_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim wa = Screen.PrimaryScreen.WorkingArea
        Me.StartPosition = FormStartPosition.Manual
        ' Right edge meets the work area's right edge, e.g. 1920 − 465 = 1455.
        Me.Left = wa.Right - Me.Width
        Me.Top = wa.Top
    End Sub
End Class
