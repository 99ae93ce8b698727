Imports Microsoft.Win32
Imports Pc_Boost

Public Class DashboardTests
    <Fact>
    Sub DashboardToolsRun()
        OnUi(Sub()
                 Registry.SetValue(Root & "\Settings\Processor", "Name", "Dashboard Processor")
                 Dim f As Form1 = MainWindow()
                 Fire(f.StButton118)
                 Dim d As Form6 = Application.OpenForms.OfType(Of Form6).Single()
                 Assert.Equal("Dashboard Processor", d.Label36.Text)
                 Fire(d.Timer5, "OnTick")
                 Fire(d.Timer3, "OnTick")
                 Assert.Equal(1, d.asd)
                 d.TrackBar1.Value = 200
                 Fire(d.TrackBar1, "OnScroll")
                 Dim colour As New Form6.DwmColorParams
                 Form6.DwmpGetColorizationParameters(colour)
                 Assert.Equal(200UI, (colour.ColorizationColor >> 16) And 255UI)
                 Fire(d.StButton16)
                 Assert.Equal(2, Registry.GetValue(Root & "\Settings\Memory\RAMBoost", "Level", Nothing))
             End Sub)
    End Sub
End Class
