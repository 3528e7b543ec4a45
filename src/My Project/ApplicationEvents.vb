Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The trial check runs before the main window: the program ends when HC_ReadIni returns
        ''' anything but 0.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            記事作成.stCurrentDir = System.Windows.Forms.Application.StartupPath
            Select Case 有効期限.HC_ReadIni()
                Case 0
                Case 1
                    MsgBox("試用期間が終了しました。", MsgBoxStyle.Information)
                    e.Cancel = True
                Case Else
                    e.Cancel = True
            End Select
        End Sub

    End Class

End Namespace
