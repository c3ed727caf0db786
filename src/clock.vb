' Tints the form by the saved theme, then shows the current date and time, refreshed on each timer
' tick.
Imports Bunifu

Public Class clock

    Private Sub clock_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Any ThemeMD value other than these two keeps the designer's back color.
        If My.Settings.ThemeMD = "LightMD" Then
            Me.BackColor = Color.Silver
        ElseIf My.Settings.ThemeMD = "DarkMD" Then
            Me.BackColor = Color.DimGray
        End If


        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Now becomes text through implicit conversion, formatted by the current culture.
        Label1.Text = Now
    End Sub

    Private Sub BunifuImageButton27_Click(sender As Object, e As EventArgs) Handles BunifuImageButton27.Click
        Me.Close()
    End Sub

    Private Sub BunifuImageButton29_Click(sender As Object, e As EventArgs) Handles BunifuImageButton29.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
End Class
