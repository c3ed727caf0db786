' Stand-in for the Bunifu control of this name: Bunifu's library can't be had here.
Namespace Bunifu.Framework.UI

    ''' <summary>
    ''' A borderless text box with a line under it. The line is LineIdleColor, LineMouseHoverColor
    ''' while the mouse is over it and LineFocusedColor while it has the focus. HintText shows in
    ''' HintForeColor while the box is empty and unfocused. Every key typed raises KeyPress.
    ''' </summary>
    Public Class BunifuMaterialTextbox
        Inherits Control

        Public Property LineIdleColor As Color = Color.Gray
        Public Property LineMouseHoverColor As Color = Color.Blue
        Public Property LineFocusedColor As Color = Color.Blue

        Private ReadOnly box As New TextBox()
        Private thickness As Integer = 3
        Private hint As String = ""
        Private hintColor As Color = Color.Empty
        Private showingHint As Boolean
        Private hovered As Boolean

        Public Sub New()
            box.BorderStyle = BorderStyle.None
            box.Dock = DockStyle.Top
            Controls.Add(box)
            AddHandler box.KeyPress, Sub(sender, e) OnKeyPress(e)
            AddHandler box.GotFocus, Sub(sender, e) UpdateHint()
            AddHandler box.LostFocus, Sub(sender, e) UpdateHint()
            AddHandler box.MouseEnter, Sub(sender, e) SetHovered(True)
            AddHandler box.MouseLeave, Sub(sender, e) SetHovered(ClientRectangle.Contains(PointToClient(MousePosition)))
        End Sub

        Public Overrides Property Text As String
            Get
                If box Is Nothing OrElse showingHint Then Return ""
                Return box.Text
            End Get
            Set(value As String)
                If box Is Nothing Then Return
                showingHint = False
                box.ForeColor = ForeColor
                box.Text = value
                UpdateHint()
            End Set
        End Property

        Public Property TextAlign As HorizontalAlignment
            Get
                Return box.TextAlign
            End Get
            Set(value As HorizontalAlignment)
                box.TextAlign = value
            End Set
        End Property

        Public Property isPassword As Boolean
            Get
                Return box.UseSystemPasswordChar
            End Get
            Set(value As Boolean)
                box.UseSystemPasswordChar = value
            End Set
        End Property

        Public Property HintText As String
            Get
                Return hint
            End Get
            Set(value As String)
                hint = If(value, "")
                UpdateHint()
            End Set
        End Property

        Public Property HintForeColor As Color
            Get
                Return hintColor
            End Get
            Set(value As Color)
                hintColor = value
                UpdateHint()
            End Set
        End Property

        Public Property LineThickness As Integer
            Get
                Return thickness
            End Get
            Set(value As Integer)
                thickness = value
                Invalidate()
            End Set
        End Property

        ' The hint stands in the box itself while it is empty and unfocused; Text reads it as empty.
        Private Sub UpdateHint()
            Dim empty As Boolean = showingHint OrElse box.Text = ""
            Dim wanted As Boolean = empty AndAlso hint <> "" AndAlso Not box.Focused
            If wanted Then
                box.Text = hint
                box.ForeColor = hintColor
            ElseIf showingHint Then
                box.Text = ""
                box.ForeColor = ForeColor
            End If
            showingHint = wanted
            Invalidate()
        End Sub

        Private Sub SetHovered(value As Boolean)
            hovered = value
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            SetHovered(True)
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            SetHovered(box.ClientRectangle.Contains(box.PointToClient(MousePosition)))
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            box.Focus()
            MyBase.OnGotFocus(e)
        End Sub

        Protected Overrides Sub OnForeColorChanged(e As EventArgs)
            If Not showingHint Then box.ForeColor = ForeColor
            MyBase.OnForeColorChanged(e)
        End Sub

        Protected Overrides Sub OnBackColorChanged(e As EventArgs)
            box.BackColor = BackColor
            MyBase.OnBackColorChanged(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim lineColor As Color = LineIdleColor
            If box.Focused Then
                lineColor = LineFocusedColor
            ElseIf hovered Then
                lineColor = LineMouseHoverColor
            End If
            Using brush As New SolidBrush(lineColor)
                e.Graphics.FillRectangle(brush, 0, Height - thickness, Width, thickness)
            End Using
        End Sub
    End Class
End Namespace
