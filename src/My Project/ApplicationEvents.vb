Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The trial check runs before the main window: the program ends when HC_ReadIni returns
        ''' anything but 0. HC_ReadIni itself tells of a missing file; an ended trial is told here.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            記事作成.stCurrentDir = System.Windows.Forms.Application.StartupPath
            Dim ret As Long = 有効期限.HC_ReadIni()
            If ret = 1 Then
                MsgBox("試用期間が終了しました。", MsgBoxStyle.Information)
            End If
            e.Cancel = (ret <> 0)
        End Sub

    End Class

End Namespace
