' Stand-in for the Bunifu component of this name: Bunifu's library can't be had here.
Namespace Bunifu.Framework.UI

    ''' <summary>
    ''' Dragging TargetControl with the left mouse button moves its form when Fixed is True, else the
    ''' control itself, along the axes that Horizontal and Vertical allow.
    ''' </summary>
    Public Class BunifuDragControl
        Inherits System.ComponentModel.Component

        Public Property Fixed As Boolean
        Public Property Horizontal As Boolean
        Public Property Vertical As Boolean

        Private target As Control
        Private dragging As Boolean
        Private lastMouse As Point

        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property TargetControl As Control
            Get
                Return target
            End Get
            Set(value As Control)
                If target IsNot Nothing Then
                    RemoveHandler target.MouseDown, AddressOf Target_MouseDown
                    RemoveHandler target.MouseMove, AddressOf Target_MouseMove
                    RemoveHandler target.MouseUp, AddressOf Target_MouseUp
                End If
                target = value
                If target IsNot Nothing Then
                    AddHandler target.MouseDown, AddressOf Target_MouseDown
                    AddHandler target.MouseMove, AddressOf Target_MouseMove
                    AddHandler target.MouseUp, AddressOf Target_MouseUp
                End If
            End Set
        End Property

        Private Sub Target_MouseDown(sender As Object, e As MouseEventArgs)
            If e.Button <> MouseButtons.Left Then Return
            dragging = True
            lastMouse = Control.MousePosition
        End Sub

        Private Sub Target_MouseMove(sender As Object, e As MouseEventArgs)
            If Not dragging Then Return
            Dim mouse As Point = Control.MousePosition
            Dim moved As Control = If(Fixed, target.FindForm(), target)
            If moved Is Nothing Then Return
            Dim dx As Integer = If(Horizontal, mouse.X - lastMouse.X, 0)
            Dim dy As Integer = If(Vertical, mouse.Y - lastMouse.Y, 0)
            moved.Location = New Point(moved.Left + dx, moved.Top + dy)
            lastMouse = mouse
        End Sub

        Private Sub Target_MouseUp(sender As Object, e As MouseEventArgs)
            dragging = False
        End Sub
    End Class
End Namespace
