''' <summary>
''' Stops the weather stub partway through to check the fallback text, and restarts it in Finally so
''' later tests can still reach it.
''' </summary>
Public Class WeatherTests

    <Fact>
    Public Sub TodaysWeatherIsShownInCelsiusAndFailsToTheLoadingMessage()
        Using ui As New Ui()
            Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui)
            ' Cloudy, 41°F, code 26; today 30°F to 46°F.
            Assert.Equal("흐림 5.0℃", main.txtInfoWeather.Text)
            ' Fahrenheit becomes Celsius to one decimal: (46−32)×5/9 = 7.78 gives 7.8, and 30°F
            ' gives −1.1.
            Assert.Equal("최고 7.8℃ 최저 -1.1℃", main.ToolTip1.GetToolTip(main.txtInfoWeather))
            Assert.Equal(3, main.iconWeather.ImageIndex)

            Weather.Stop()
            Try
                Ui.Run(main, "UpdateInfo_Weather")
                Assert.Equal("날씨 정보 로딩 실패", main.txtInfoWeather.Text)
            Finally
                Weather.Start(WeatherPort)
            End Try
            main.Dispose()
        End Using
    End Sub

End Class
