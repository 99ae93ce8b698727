Imports Pcboostbackground

Public Class BackgroundTests
    <Fact>
    Sub PieDrainsOneQuarterPerStatusStep()
        Using f As New Form2()
            f.Show()
            Assert.True(f.TopMost)
            ' The pie is cut out of the background picture, which must not take the transparent colour.
            Assert.Equal(New Size(90, 90), f.BackgroundImage.Size)
            Assert.NotEqual(Color.DarkOrange.ToArgb(), CType(f.BackgroundImage, Bitmap).GetPixel(45, 45).ToArgb())
            For status As Short = 0 To 3
                f.status = status
                For i = 1 To 91
                    Fire(f.Timer1, "OnTick")
                Next
                Assert.Equal(270 - 90 * status, f.sweepAngle)
            Next
            Assert.Equal(271, f.startAngle)
            Assert.False(f.Timer1.Enabled)
        End Using
    End Sub
End Class
