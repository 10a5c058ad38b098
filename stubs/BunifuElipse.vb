' Stand-in for the Bunifu controls library's BunifuElipse: rounds the corners of its target control.
Namespace Bunifu.Framework.UI
    Public Class BunifuElipse
        Inherits Component

        Private _radius As Integer
        Private _target As Control

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ElipseRadius As Integer
            Get
                Return _radius
            End Get
            Set(value As Integer)
                _radius = value
                Apply(Nothing, EventArgs.Empty)
            End Set
        End Property

        Public Property TargetControl As Control
            Get
                Return _target
            End Get
            Set(value As Control)
                If _target IsNot Nothing Then RemoveHandler _target.SizeChanged, AddressOf Apply
                _target = value
                If _target IsNot Nothing Then AddHandler _target.SizeChanged, AddressOf Apply
                Apply(Nothing, EventArgs.Empty)
            End Set
        End Property

        ' Cuts the target's region to a rectangle whose corners are arcs of ElipseRadius.
        Private Sub Apply(sender As Object, e As EventArgs)
            If _target Is Nothing OrElse _radius <= 0 Then Return
            Dim d As Integer = _radius * 2
            Dim w As Integer = _target.Width
            Dim h As Integer = _target.Height
            Dim path As New GraphicsPath()
            path.AddArc(0, 0, d, d, 180, 90)
            path.AddArc(w - d, 0, d, d, 270, 90)
            path.AddArc(w - d, h - d, d, d, 0, 90)
            path.AddArc(0, h - d, d, d, 90, 90)
            path.CloseFigure()
            _target.Region = New Region(path)
        End Sub
    End Class
End Namespace
