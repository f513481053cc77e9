Public Class SmokeTests
    <Fact>
    Public Sub DatabaseAnswers()
        Using cnn = TestDatabase.OpenConnection()
            Dim cmd As New Oracle.DataAccess.Client.OracleCommand("SELECT NVL(NULL, 7) AS N FROM DUAL", cnn)
            Dim rdr = cmd.ExecuteReader()
            Assert.True(rdr.Read())
            Assert.Equal(7, CInt(rdr("N")))
            rdr.Close()
        End Using
    End Sub
End Class
