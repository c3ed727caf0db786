''' <summary>
''' A stopwatch form in which Button1 starts Timer1 and Button2 stops it, each tick advancing four
''' shared counters that carry upward into the next one and rewriting Label1 with them. Button3
''' zeroes the counters and the label. Menu items and the saved ThemeMD setting choose colours, and
''' image buttons close or minimise the window.
''' </summary>
Public Class crntimer

    Dim h As Integer = 0
    Dim m As Integer = 0
    Dim s As Integer = 0
    ''' <summary>
    ''' Counts timer ticks, so how long one unit lasts depends on Timer1's Interval.
    ''' </summary>
    Dim ms As Integer = 0

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Timer1.Start()

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ms += 1
        Label1.Text = h & " : " & m & " : " & s & " : " & ms

        ' Checks run in order within one tick, so carries cascade: ms 59, s 59 becomes ms 0, s 60,
        ' then s 0 and m+1.
        If ms = 60 Then
            ms = 0
            s += 1
            Label1.Text = h & " : " & m & " : " & s & " : " & ms
        End If
        If s = 60 Then
            s = 0
            m += 1
            Label1.Text = h & " : " & m & " : " & s & " : " & ms
        End If
        If m = 60 Then
            m = 0
            h += 1
            Label1.Text = h & " : " & m & " : " & s & " : " & ms
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Timer1.Stop()

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Does not stop Timer1, so a running stopwatch keeps counting up from zero.
        h = 0
        m = 0
        s = 0
        ms = 0
        Label1.Text = "0 : 0 : 0 : 0"

    End Sub

    Private Sub LightToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LightToolStripMenuItem.Click
        Panel1.BackColor = Color.LightGray
    End Sub

    Private Sub DarkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DarkToolStripMenuItem.Click
        Panel1.BackColor = Color.DimGray
    End Sub


    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub BunifuImageButton27_Click(sender As Object, e As EventArgs) Handles BunifuImageButton27.Click
        Close()

    End Sub

    Private Sub BunifuImageButton28_Click(sender As Object, e As EventArgs)
        WindowState = FormWindowState.Maximized
    End Sub

    Private Sub BunifuImageButton29_Click(sender As Object, e As EventArgs) Handles BunifuImageButton29.Click
        WindowState = FormWindowState.Minimized

    End Sub

    Private Sub crntimer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any other setting value leaves the form's existing BackColor.
        If My.Settings.ThemeMD = "LightMD" Then
            Me.BackColor = Color.Silver
        ElseIf My.Settings.ThemeMD = "DarkMD" Then
            Me.BackColor = Color.DimGray
        End If

    End Sub
End Class
