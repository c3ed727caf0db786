''' <summary>
''' A two-number calculator window. Each of the four buttons passes its operator symbol to
''' Calculate, which checks both text boxes, converts them to Double and writes the result into
''' Label1. The background colour is set once at load from the ThemeMD setting, and two image
''' buttons close or minimise the window.
''' </summary>
Public Class calc

    Private Sub calc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any ThemeMD value other than these two leaves the background the designer set.
        If My.Settings.ThemeMD = "LightMD" Then
            Me.BackColor = Color.Silver
        ElseIf My.Settings.ThemeMD = "DarkMD" Then
            Me.BackColor = Color.DimGray
        End If
    End Sub

    ''' <summary>
    ''' Shows the first number with the second by the operator; a box without a number gets a
    ''' message and no result.
    ''' </summary>
    Private Sub Calculate(op As String)
        ' Both boxes are checked before either is converted, so CDbl only sees text that IsNumeric
        ' accepts. The label is cleared so that no earlier result stays beside the message.
        If Not IsNumeric(TextBox1.Text) OrElse Not IsNumeric(TextBox2.Text) Then
            Label1.Text = ""
            MsgBox("Write a number in both boxes!")
            Exit Sub
        End If
        Dim a As Double = CDbl(TextBox1.Text)
        Dim b As Double = CDbl(TextBox2.Text)
        Select Case op
            Case "+"
                ' The Double is turned into text by the current culture. With 7.5 and 2, the four
                ' buttons give 9.5, 5.5, 15 and 3.75.
                Label1.Text = a + b
            Case "-"
                Label1.Text = a - b
            Case "x"
                Label1.Text = a * b
            Case "/"
                ' Double division does not throw: a zero divisor gives Infinity, or NaN when both
                ' numbers are zero.
                Label1.Text = a / b
        End Select
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Calculate("+")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Calculate("-")
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Calculate("x")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Calculate("/")
    End Sub

    Private Sub BunifuImageButton27_Click(sender As Object, e As EventArgs) Handles BunifuImageButton27.Click
        Me.Close()
    End Sub

    Private Sub BunifuImageButton29_Click(sender As Object, e As EventArgs) Handles BunifuImageButton29.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
End Class
