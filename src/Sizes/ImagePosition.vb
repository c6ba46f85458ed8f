' Pairs a point with a size describing where an image goes; both are value types fixed at
' construction and only readable afterwards.
Namespace Sizes
Public Class ImagePosition
    Private ReadOnly mPoint As Point
    Private ReadOnly mSize As Size
    Public Sub New(pPoint As Point, pSize As Size)
        mPoint = pPoint
        mSize = pSize
    End Sub
    Public ReadOnly Property Point As Point
        Get
            Return mPoint
        End Get
    End Property
    Public ReadOnly Property Size As Size
        Get
            Return mSize
        End Get
    End Property
End Class
End Namespace
