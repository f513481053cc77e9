Imports Oracle.DataAccess.Client

Public Class SmokeTests
    <Fact>
    Public Sub Builds()
        Assert.NotNull(New OracleConnection)
    End Sub
End Class
