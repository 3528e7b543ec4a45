''' <summary>
''' Edits an options table through a data-bound form. On load, the table adapter fills the dataset,
''' and the save button writes edits back through the table adapter manager. Two buttons put a file
''' path chosen in an open-file dialog into the editor or browser field. A preview button wraps the
''' style text in a minimal HTML page and shows it in the embedded browser.
''' </summary>
Public Class オプション
    ''' <summary>
    ''' Rebuilt from scratch on each preview click.
    ''' </summary>
    Private strHTML As String

    Private Sub IT_0500_オプションBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IT_0500_オプションBindingNavigatorSaveItem.Click
        On Error Resume Next
        ' Validate and EndEdit push the focused control's pending value into the bound row, so
        ' UpdateAll also saves that last edit.
        Me.Validate()
        Me.IT_0500_オプションBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.deeps_dataDataSet)
        ' Every step above runs even if an earlier one fails; any error is shown.
        If Not Err.Number = 0 Then
            MsgBox(Err.Description)
        End If
    End Sub
    Private Sub オプション_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '☆☆☆オプション
        Me.IT_0500_オプションTableAdapter.Fill(Me.deeps_dataDataSet.IT_0500_オプション)
    End Sub

    Private Sub cmd_file1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_file1.Click
        Dim cdlg As New OpenFileDialog()
        cdlg.InitialDirectory = "C:\Program Files"
        cdlg.Filter = "exe files (*.exe)|*.exe|All files (*.*)|*.*"
        ' FilterIndex is one-based, so 2 opens the dialog with "All files" selected.
        cdlg.FilterIndex = 2
        cdlg.Title = "ファイルを選択してください"
        cdlg.RestoreDirectory = True

        If cdlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            エディタ.Text = cdlg.FileName
        End If
    End Sub
    ''' <summary>
    ''' Uses the same dialog as cmd_file1, but the chosen path goes to the browser field.
    ''' </summary>
    Private Sub cmd_file2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_file2.Click
        Dim cdlg As New OpenFileDialog()
        cdlg.InitialDirectory = "C:\Program Files"
        cdlg.Filter = "exe files (*.exe)|*.exe|All files (*.*)|*.*"
        cdlg.FilterIndex = 2
        cdlg.Title = "ファイルを選択してください"
        cdlg.RestoreDirectory = True

        If cdlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ブラウザ.Text = cdlg.FileName
        End If
    End Sub
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DMMスタイルTextBox.Focus()
        DMMスタイルTextBox.SelectAll()
    End Sub
    ''' <summary>
    ''' The text is inserted as raw markup, so "&lt;b&gt;x&lt;/b&gt;" previews as a bold x.
    ''' </summary>
    Private Sub cmd_prev1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_prev1.Click
        strHTML = "<html><head></head><body>"
        strHTML = strHTML & DMMスタイルTextBox.Text
        strHTML = strHTML & "</body></html>"
        WebBrowser1.DocumentText = strHTML
    End Sub

    Private Sub Label39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        エディタ.Focus()
        エディタ.SelectAll()
    End Sub
    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ブラウザ.Focus()
        ブラウザ.SelectAll()
    End Sub
End Class
