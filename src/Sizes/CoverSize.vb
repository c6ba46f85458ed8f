' Bundles a cover size with an array of extra crop-mark values, both set once at construction; the
' array is stored and returned as given, not copied.
Namespace Sizes
Public Class CoverSize
    Private ReadOnly mSize As Size
    Private ReadOnly mAdditionalCropMarks As Integer()
    Public Sub New(pSize As Size, pAdditionalCropMarks As Integer())
        mSize = pSize
        mAdditionalCropMarks = pAdditionalCropMarks
    End Sub
    Public ReadOnly Property Size As Size
        Get
            Return mSize
        End Get
    End Property
    Public ReadOnly Property AdditionalCropMarks As Integer()
        Get
            Return mAdditionalCropMarks
        End Get
    End Property
End Class
End Namespace
