''' <summary>
''' Edits two stored settings. At load it fills the text box with Link and checks the radio button
''' that matches ThemeMD. Save writes both back, persists them and closes the window. The window's
''' own colour follows ThemeMD only at load.
''' </summary>
Public Class settings

    Private Sub settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.ThemeMD = "LightMD" Then
            Me.BackColor = Color.Silver
        ElseIf My.Settings.ThemeMD = "DarkMD" Then
            Me.BackColor = Color.DimGray
        End If

        BunifuMaterialTextbox1.Text = My.Settings.Link
        ' If ThemeMD is neither value, neither button is checked, and saving then stores LightMD.
        RadioButton1.Checked = (My.Settings.ThemeMD = "LightMD")
        RadioButton2.Checked = (My.Settings.ThemeMD = "DarkMD")
    End Sub

    ''' <summary>
    ''' Link is stored as typed: Form1 opens new tabs on it and picks the search engine by it.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        My.Settings.Link = BunifuMaterialTextbox1.Text
        If RadioButton2.Checked Then
            My.Settings.ThemeMD = "DarkMD"
        Else
            My.Settings.ThemeMD = "LightMD"
        End If
        ' Save persists the values at once, before the window closes.
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub BunifuImageButton27_Click(sender As Object, e As EventArgs) Handles BunifuImageButton27.Click
        Me.Close()
    End Sub

    Private Sub BunifuImageButton29_Click(sender As Object, e As EventArgs) Handles BunifuImageButton29.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
End Class
