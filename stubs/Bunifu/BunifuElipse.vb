' Stand-in for the Bunifu component of this name: Bunifu's library can't be had here.
Namespace Bunifu.Framework.UI

    ''' <summary>
    ''' Rounds the corners of TargetControl with ElipseRadius and keeps them round when it is resized.
    ''' </summary>
    Public Class BunifuElipse
        Inherits System.ComponentModel.Component

        Private radius As Integer
        Private target As Control

        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property ElipseRadius As Integer
            Get
                Return radius
            End Get
            Set(value As Integer)
                radius = value
                Apply(Nothing, EventArgs.Empty)
            End Set
        End Property

        Public Property TargetControl As Control
            Get
                Return target
            End Get
            Set(value As Control)
                If target IsNot Nothing Then RemoveHandler target.SizeChanged, AddressOf Apply
                target = value
                If target IsNot Nothing Then AddHandler target.SizeChanged, AddressOf Apply
                Apply(Nothing, EventArgs.Empty)
            End Set
        End Property

        Private Sub Apply(sender As Object, e As EventArgs)
            If target Is Nothing OrElse radius <= 0 OrElse target.Width <= 0 OrElse target.Height <= 0 Then Return
            Dim d As Integer = radius * 2
            Dim w As Integer = target.Width
            Dim h As Integer = target.Height
            Dim path As New GraphicsPath()
            path.AddArc(0, 0, d, d, 180, 90)
            path.AddArc(w - d, 0, d, d, 270, 90)
            path.AddArc(w - d, h - d, d, d, 0, 90)
            path.AddArc(0, h - d, d, d, 90, 90)
            path.CloseFigure()
            target.Region = New Region(path)
        End Sub
    End Class
End Namespace
