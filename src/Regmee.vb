''' <summary>
''' Keeps the form open until a timer has stepped the progress bar to its maximum, then enables the
''' close button and allows closing; the link opens its address with Process.Start.
''' </summary>
Public Class Regmee

    Private odchod As Boolean = False

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'spočet času
        ProgressBar1.Value += 1
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            ' The timer must stop here, because raising Value past Maximum on the next tick would
            ' throw.
            Timer1.Enabled = False
            Button1.Enabled = True
            odchod = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Regmee_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Until the bar fills, this cancels every close request, including the title-bar button.
        If odchod = False Then e.Cancel = True
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://activation-site.example")
    End Sub
End Class
