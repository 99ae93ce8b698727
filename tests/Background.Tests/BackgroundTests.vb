Imports Pcboostbackground

Public Class BackgroundTests
    <Fact>
    Sub PieDrainsOneQuarterPerStatusStep()
        Using f As New Form2()
            f.Show()
            Assert.True(f.TopMost)
            For status As Short = 0 To 3
                f.status = status
                For i = 1 To 91
                    Fire(f.Timer1, "OnTick")
                Next
                Assert.Equal(270 - 90 * status, f.k2)
            Next
            Assert.Equal(271, f.k1)
            Assert.False(f.Timer1.Enabled)
        End Using
    End Sub
End Class
