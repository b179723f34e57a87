''' <summary>
''' Two UI tests of startup, each run inside a Ui helper that records message boxes and reacts to
''' named forms when they open. One points the data file at a missing temp path and expects the
''' starter to cancel with exactly one not-found message. The other blanks the server address,
''' leaving it only in TALRILIN_SERVER, logs in through the login form and closes the main window,
''' then checks that the address came back and the company title loaded. Both change shared statics,
''' settings and stored rows, so the second restores them in Finally.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub DataFileCheckRefusesWithoutTheDataFile()
        Using ui As New Ui()
            TalriLin.DBCONN.dbconnServer = Path.Combine(Path.GetTempPath(), "missing", "zalmeria.mdb")
            Assert.Equal(DialogResult.Cancel, New TalriLin.frmZalmeriaStarter().ShowDialog())
            Assert.Contains("데이터 파일을 찾을 수 없습니다", ui.Messages.Single())
        End Using
    End Sub

    <Fact>
    Public Sub StartFindsTheServerThroughTheUpdateServiceLogsInAndOpensTheMainWindow()
        StartServer()
        StartWeather()
        Dim server As String = TalriLin.DBCONN.sqlconnServer
        Store("UPDATE Company SET EndDate = date('now', '+30 days') WHERE Id = 'academy01'")
        Environment.SetEnvironmentVariable("TALRILIN_SERVER", server)
        ' Blanked so the value compared after Main returns can only come from startup finding it
        ' again.
        TalriLin.DBCONN.sqlconnServer = ""
        FreshDataFile()
        Data("INSERT INTO TB_TimeDiv (TimeDivTitle) VALUES ('벨 기본 구성')")
        TalriLin.My.Settings.Reset()
        Dim main As Form = Nothing
        Try
            Using ui As New Ui()
                ui.When("frmZalmeriaLogin", Sub(f)
                                                CType(f, TalriLin.frmZalmeriaLogin).txtUserID.Text = "academy01"
                                                CType(f, TalriLin.frmZalmeriaLogin).txtUserPwd.Text = "Academy#2026"
                                                Ui.Run(f, "btnLogin_Click")
                                            End Sub)
                ui.When("frmZalmeriaMain", Sub(f)
                                               main = f
                                               ui.Answer(DialogResult.Yes)
                                               Ui.Run(f, "iconExit_Click")
                                           End Sub)
                TalriLin.MAIN.Main(New String() {})
                Ui.Pump(200)
            End Using
            Assert.Equal(server, TalriLin.DBCONN.sqlconnServer)
            Assert.Equal("한빛학원", CType(main, TalriLin.frmZalmeriaMain).lblCompanyTitle.Text)
        Finally
            Environment.SetEnvironmentVariable("TALRILIN_SERVER", Nothing)
            TalriLin.DBCONN.sqlconnServer = server
            Store("UPDATE Company SET EndDate = '2025-12-01' WHERE Id = 'academy01'")
        End Try
    End Sub

End Class
