''' <summary>
''' A plain text editor. Button1 and Button2 only show the open and save dialogs, and the file work
''' happens in the dialogs' FileOk handlers, which read the whole chosen file into TextBox1 or write
''' TextBox1 over it. The background follows ThemeMD at load.
''' </summary>
Public Class notepad

    Private Sub notepad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.ThemeMD = "LightMD" Then
            Me.BackColor = Color.Silver
        ElseIf My.Settings.ThemeMD = "DarkMD" Then
            Me.BackColor = Color.DimGray
        End If
    End Sub

    ' The dialogs raise FileOk only when a file is chosen, so Cancel changes nothing.
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ' The whole file is read as one string and replaces whatever the box held.
        TextBox1.Text = IO.File.ReadAllText(OpenFileDialog1.FileName)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub SaveFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        ' WriteAllText replaces the contents of an existing file rather than appending to it.
        IO.File.WriteAllText(SaveFileDialog1.FileName, TextBox1.Text)
    End Sub

    Private Sub BunifuImageButton27_Click(sender As Object, e As EventArgs) Handles BunifuImageButton27.Click
        Me.Close()
    End Sub

    Private Sub BunifuImageButton29_Click(sender As Object, e As EventArgs) Handles BunifuImageButton29.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
End Class
