''' <summary>
''' Two checkboxes each start or stop their own timer, and each timer tick fills its progress bar by
''' one step. A shared trackbar sets both timer intervals. A shared label appears when either bar
''' reaches its maximum, and a button hides it again.
''' </summary>
Public Class Iets

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged

        If CheckBox1.Checked = True Then
            Timer1.Start()
        Else
            Timer1.Stop()
            ' Emptying the bar means checking the box again starts filling from zero.
            ProgressBar1.Value = 0
        End If

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ProgressBar1.Value += 1
        ' Stopping here keeps the next tick from pushing Value past the bar's maximum.
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            Label2.Show()
            Timer1.Stop()
        End If

    End Sub

    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll

        ' A higher trackbar value gives a faster tick, and the +1 keeps the interval above zero.
        ' For example, with Maximum 10, Value 10 gives 1 ms and Value 0 gives 101 ms.
        Timer1.Interval = (TrackBar1.Maximum - TrackBar1.Value) * 10 + 1
        Timer2.Interval = (TrackBar1.Maximum - TrackBar1.Value) * 10 + 1

    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged

        If CheckBox2.Checked = True Then
            Timer2.Start()
        Else
            Timer2.Stop()
            ProgressBar2.Value = 0
        End If

    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick

        ProgressBar2.Value += 1
        ' This uses the same stop-at-maximum rule as Timer1, so a full bar stays full.
        If ProgressBar2.Value = ProgressBar2.Maximum Then
            Label2.Show()
            Timer2.Stop()
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Label2.Hide()

    End Sub

    Private Sub IetsToolStripMenuItem11_Click(sender As Object, e As EventArgs) Handles IetsToolStripMenuItem11.Click

    End Sub

    Private Sub IetsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IetsToolStripMenuItem.Click

    End Sub
End Class
