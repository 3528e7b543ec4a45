' Runs a background loop that calls HC_BlogPost2 every ten minutes while AV_sfg is False, and
' MC_timerOFF aborts that loop.
Imports System.Threading

Module スレッドタイマ

    Public threadA

    Sub MC_timerON()
        threadA = New Thread(New ThreadStart(AddressOf MyClock))
        threadA.Start()
    End Sub
    Sub MC_timerOFF()
        ' Errors are ignored, for example when MC_timerON was never called and threadA is Nothing.
        On Error Resume Next
        threadA.Abort()
    End Sub
    '============================================================================================
    '
    Sub MyClock()
        Do
            '条件を満たしたらスレッドに仕事をさせて
            'スレッドを起こしたままにしとく
            If AV_sfg = False Then
                HC_BlogPost2()
            End If
            Thread.Sleep(1000 * 60 * 10)    '10分
        Loop
    End Sub

End Module
