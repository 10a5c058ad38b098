' Stand-in for the Bunifu controls library's text box and thin button.
Namespace WindowsFormsControlLibrary1
    Public Class BunifuCustomTextbox
        Inherits TextBox

        Public Property BorderColor As Color
    End Class

    ' A clickable control that draws ButtonText centred over its BackColor and background image,
    ' in ForeColorHoverState while the mouse is over it and in ForeColor otherwise.
    Public Class BunifuThinButton
        Inherits Control

        Private _buttonText As String = ""
        Private _hover As Boolean

        Public Property ButtonText As String
            Get
                Return _buttonText
            End Get
            Set(value As String)
                _buttonText = value
                Invalidate()
            End Set
        End Property

        Public Property ForeColorHoverState As Color
        Public Property Iconimage As Image
        Public Property IconVisible As Boolean
        Public Property IconZoom As Double
        Public Property ImageIconOverlay As Boolean

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            _hover = True
            Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            _hover = False
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, _buttonText, Font, ClientRectangle, If(_hover, ForeColorHoverState, ForeColor),
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
        End Sub
    End Class
End Namespace
