Public Class feedback

    Private Sub feedback_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.ThemeMD = "LightMD" Then
            Me.BackColor = Color.Silver
        ElseIf My.Settings.ThemeMD = "DarkMD" Then
            Me.BackColor = Color.DimGray
        End If
    End Sub

    ''' <summary>
    ''' There is no server for feedback: each message is appended, with the date and time, to
    ''' feedback.txt in the user's application data folder.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            MsgBox("Write your feedback first!")
            Exit Sub
        End If
        Dim file As String = IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData, "feedback.txt")
        IO.File.AppendAllText(file, Now & " " & TextBox1.Text & vbNewLine)
        MsgBox("Thank you for your feedback!")
        TextBox1.Text = ""
    End Sub

    Private Sub BunifuImageButton27_Click(sender As Object, e As EventArgs) Handles BunifuImageButton27.Click
        Me.Close()
    End Sub

    Private Sub BunifuImageButton29_Click(sender As Object, e As EventArgs) Handles BunifuImageButton29.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
End Class
