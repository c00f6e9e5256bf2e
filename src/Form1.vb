''' <summary>
''' Four unconnected button, timer and progress bar sets each fill their bar by one step per tick,
''' then stop their timer and show a message once the bar is full; the shown code does nothing
''' beyond this counting.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Increment never pushes Value past Maximum, so the equality test is reached: with Minimum
        ' 0 and Maximum 100, the message shows on the 100th tick.
        ProgressBar1.Increment(1)
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            ' Stopping first keeps later ticks from repeating the message; clicking again on a
            ' full bar shows it after one tick.
            Timer1.Stop()
            MsgBox("Votre carte Graphique as été ajouter au coeur du programme.")
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Timer2.Start()
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' The same pattern applies to the second, third and fourth sets.
        ProgressBar2.Increment(1)
        If ProgressBar2.Value = ProgressBar2.Maximum Then
            Timer2.Stop()
            MsgBox("Votre Processeur as été ajouter au coeur du programme.")
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Timer3.Start()
    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        ProgressBar3.Increment(1)
        If ProgressBar3.Value = ProgressBar3.Maximum Then
            Timer3.Stop()
            MsgBox("Les composants parasites sont prets as étre refroidis.")
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Timer4.Start()
    End Sub
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        ProgressBar4.Increment(1)
        If ProgressBar4.Value = ProgressBar4.Maximum Then
            Timer4.Stop()
            MsgBox("Vous devez redémarrer votre machine afin de tout enregistrer et de modifier les performances pour eviter toutes surchauffes.")
        End If
    End Sub
End Class
