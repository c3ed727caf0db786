Public Class loading

    Private Sub loading_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.ThemeMD = "LightMD" Then
            Me.BackColor = Color.Silver
        ElseIf My.Settings.ThemeMD = "DarkMD" Then
            Me.BackColor = Color.DimGray
        End If

        Timer1.Start()
    End Sub

    ''' <summary>
    ''' The splash is the main form: once Form1 is shown it closes, and the program goes on until the
    ''' last window closes.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Form1.Show()
        Me.Close()
    End Sub
End Class
