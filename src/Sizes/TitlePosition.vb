' Holds a title's floating-point location and its whole-number angle, both set once in the
' constructor and exposed read-only with no checks on range.
Namespace Sizes
Public Class TitlePosition
    Private ReadOnly mPoint As PointF
    Private ReadOnly mAngle As Integer
    Public Sub New(pPoint As PointF, pAngle As Integer)
        mPoint = pPoint
        mAngle = pAngle
    End Sub
    Public ReadOnly Property Point As PointF
        Get
            Return mPoint
        End Get
    End Property
    Public ReadOnly Property Angle As Integer
        Get
            Return mAngle
        End Get
    End Property
End Class
End Namespace
