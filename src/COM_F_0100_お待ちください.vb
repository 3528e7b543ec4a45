Public Class COM_F_0100_お待ちください

    ''' <summary>
    ''' The posting loop reads AV_cancel between blogs and stops there.
    ''' </summary>
    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        AV_cancel = True
    End Sub
End Class
