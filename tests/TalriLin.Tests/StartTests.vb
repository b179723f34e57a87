Public Class StartTests

    <Fact>
    Public Sub DataFileCheckPassesWithTheShippedFileAndRefusesWithoutIt()
        FreshDataFile()
        Using ui As New Ui()
            Assert.Equal(DialogResult.OK, New TalriLin.frmZalmeriaStarter().ShowDialog())
            TalriLin.DBCONN.dbconnServer = Path.Combine(Path.GetTempPath(), "missing", "zalmeria.mdb")
            Assert.Equal(DialogResult.Cancel, New TalriLin.frmZalmeriaStarter().ShowDialog())
            Assert.Contains("데이터 파일을 찾을 수 없습니다", ui.Messages.Single())
        End Using
    End Sub

End Class
