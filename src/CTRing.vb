''' <summary>
''' Plays the bb sound resource and uses Timer_Ring to stop it. Each SetRing stops and restarts both
''' the sound and the timer, so alerts close together extend one ring instead of overlapping.
''' </summary>
Public Class CTRing
    Dim Player As System.Media.SoundPlayer

    ''' <summary> 異常警示鈴聲，播放 3 秒後停止 </summary>
    Public Sub SetRing()
        Try
            If Player Is Nothing Then Player = New System.Media.SoundPlayer(My.Resources.bb)
            Player.Stop()
            Player.Play()
            Timer_Ring.Stop()
            Timer_Ring.Start()
        Catch ex As Exception
            ' 無音效裝置時不處理；不寫入【異常】日誌，以免每筆異常日誌再觸發鈴聲
        End Try
    End Sub

    ''' <summary> 停止鈴聲 (Mono 無音效裝置時 Play 不會自行結束) </summary>
    Private Sub Timer_Ring_Tick(sender As Object, e As EventArgs) Handles Timer_Ring.Tick
        Timer_Ring.Stop()
        Try
            Player.Stop()
        Catch ex As Exception
        End Try
    End Sub
End Class
