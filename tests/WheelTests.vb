Public Class WheelTests

    ''' <summary>
    ''' The colour inside slice n (1 to 8) of the full-size wheel: slice 1 is centred at the top and
    ''' the rest follow clockwise. The point is off the slice's centre line, clear of its label.
    ''' </summary>
    Private Function SliceColour(ByVal wheel As Bitmap, ByVal slice As Integer) As Color
        Dim angle As Double = (270 + 45 * (slice - 1) + 15) * Math.PI / 180
        Return wheel.GetPixel(CInt(210 + 185 * Math.Cos(angle)), CInt(205 + 185 * Math.Sin(angle)))
    End Function

    Private Function Paint(ByVal form As PDValve.Form1) As Bitmap
        Dim wheel As New Bitmap(form.PictureBox1.Width, form.PictureBox1.Height)
        form.PictureBox1.DrawToBitmap(wheel, New Rectangle(0, 0, wheel.Width, wheel.Height))
        Return wheel
    End Function

    <Fact>
    Public Sub TheWheelColoursTheSlicesByRank()
        Using form As PDValve.Form1 = FormAtCCFM160()
            ' 40, 20 and 19.77 CFM, then 10: the two within 0.25 share orange, so 10 skips to lime.
            form.txtPressure1.Text = "7"
            form.txtPressure2.Text = "28"
            form.txtPressure3.Text = "28.65"
            form.txtPressure4.Text = "112"
            Assert.Equal(19.77, Val(form.txtCFM3.Text))

            Using wheel As Bitmap = Paint(form)
                Assert.Equal(Color.Red.ToArgb(), SliceColour(wheel, 1).ToArgb())
                Assert.Equal(Color.Orange.ToArgb(), SliceColour(wheel, 3).ToArgb())
                Assert.Equal(Color.Lime.ToArgb(), SliceColour(wheel, 4).ToArgb())
            End Using

            ' The velocities of 20 and 19.77 CFM lie more than 0.25 apart, so they part.
            form.tabCFMVel.SelectedIndex = 1
            Using wheel As Bitmap = Paint(form)
                Assert.Equal(Color.Orange.ToArgb(), SliceColour(wheel, 2).ToArgb())
                Assert.Equal(Color.Yellow.ToArgb(), SliceColour(wheel, 3).ToArgb())
            End Using

            ' At CCFM -10 the four readings give negative flows, which stay unranked and white.
            form.txtCorrection.Text = "-170"
            form.tabCFMVel.SelectedIndex = 0
            Using wheel As Bitmap = Paint(form)
                Assert.Equal(Color.White.ToArgb(), SliceColour(wheel, 1).ToArgb())
                Assert.Equal(Color.Red.ToArgb(), SliceColour(wheel, 5).ToArgb())
            End Using
        End Using
    End Sub

End Class
