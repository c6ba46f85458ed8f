' Example: shows the picture file named by the first argument and turns it with two buttons.
Module Program

    Sub Main(args As String())
        Dim display As New ImageDisplay()
        Dim box As New PictureBox With {.Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom}
        Dim rotateCW As New Button With {.Text = "Rotate CW", .Dock = DockStyle.Bottom}
        Dim rotateCCW As New Button With {.Text = "Rotate CCW", .Dock = DockStyle.Bottom}
        AddHandler rotateCW.Click, Sub()
                                       display.RotateCW(box.Image)
                                       box.Refresh()
                                   End Sub
        AddHandler rotateCCW.Click, Sub()
                                        display.RotateCCW(box.Image)
                                        box.Refresh()
                                    End Sub
        ' A 32-bit copy: Mono's libgdiplus crashes turning a shown 24-bit image.
        If args.Length > 0 Then display.DisplayImage(New Bitmap(Image.FromFile(args(0))), box)

        Dim form As New Form With {.Text = "Cover Printer Example", .Width = 480, .Height = 480}
        form.Controls.AddRange({box, rotateCW, rotateCCW})
        Application.Run(form)
    End Sub

End Module
