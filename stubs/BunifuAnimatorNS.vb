' Stand-in for the Bunifu controls library's animator: it keeps the settings and decorations that the
' form gives it; the form never starts an animation.
Namespace BunifuAnimatorNS
    ''' <summary>
    ''' Only HorizSlide exists here, while the library's AnimationType also offers effects such as
    ''' VertSlide, Scale and Rotate.
    ''' </summary>
    Public Enum AnimationType
        HorizSlide
    End Enum

    Public Enum DecorationType
        None
    End Enum

    Public Class Animation
        Public Property AnimateOnlyDifferences As Boolean
        Public Property BlindCoeff As PointF
        Public Property LeafCoeff As Single
        Public Property MaxTime As Single
        Public Property MinTime As Single
        Public Property MosaicCoeff As PointF
        Public Property MosaicShift As PointF
        Public Property MosaicSize As Integer
        Public Property Padding As Padding
        Public Property RotateCoeff As Single
        Public Property RotateLimit As Single
        Public Property ScaleCoeff As PointF
        Public Property SlideCoeff As PointF
        Public Property TimeCoeff As Single
        Public Property TransparencyCoeff As Single
    End Class

    Public Class Animator
        Inherits Component

        Private ReadOnly _decorations As New Dictionary(Of Control, DecorationType)

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property AnimationType As AnimationType
        Public Property Cursor As Cursor
        Public Property DefaultAnimation As Animation

        Public Sub SetDecoration(control As Control, decoration As DecorationType)
            _decorations(control) = decoration
        End Sub
    End Class
End Namespace
