' Shows an image in a PictureBox and turns an image a quarter turn either way, reporting failures
' in a message box instead of throwing. Rotation changes the passed Image object in place rather
' than returning a new one.
Namespace Images
Public Class ImageDisplay

    ''' <summary>
    ''' No null check: passing Nothing simply clears the box.
    ''' </summary>
    Public Sub DisplayImage(pImage As Image, pPictureBox As System.Windows.Forms.PictureBox)
        Try
            pPictureBox.Image = pImage
        Catch ex As Exception
            MsgBox("Unable to display image! (" & ex.Message & ")")
        End Try
    End Sub

    ''' <summary>
    ''' Rotate270FlipNone turns 270 degrees clockwise, which is 90 counter-clockwise; width and
    ''' height swap.
    ''' </summary>
    Public Sub RotateCCW(pImage As Image)
        If pImage Is Nothing Then
            MsgBox("Load an image first!")
            Exit Sub
        End If

        Try
            pImage.RotateFlip(RotateFlipType.Rotate270FlipNone)
        Catch ex As Exception
            MsgBox("Unable to rotate image! (" & ex.Message & ")")
        End Try
    End Sub

    Public Sub RotateCW(pImage As Image)
        If pImage Is Nothing Then
            MsgBox("Load an image first!")
            Exit Sub
        End If

        Try
            pImage.RotateFlip(RotateFlipType.Rotate90FlipNone)
        Catch ex As Exception
            MsgBox("Unable to rotate image! (" & ex.Message & ")")
        End Try
    End Sub

End Class
End Namespace
