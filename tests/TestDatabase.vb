Imports System.IO
Imports System.Xml
Imports Oracle.DataAccess.Client

''' <summary>Opens the test database named in the shipped settings (INI\Setting.xml beside the tests).</summary>
Public Module TestDatabase

    Public Function SettingsPath() As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "INI", "Setting.xml")
    End Function

    Public Function OpenConnection() As OracleConnection
        Dim doc As New XmlDocument
        doc.Load(SettingsPath())
        Dim cnn As New OracleConnection(doc.SelectSingleNode("//Xmlオラクル").InnerText)
        cnn.Open()
        Return cnn
    End Function

    ''' <summary>Runs one statement of test data.</summary>
    Public Sub Exec(ByVal cnn As OracleConnection, ByVal strSQL As String)
        Dim cmd As New OracleCommand(strSQL, cnn)
        cmd.ExecuteNonQuery()
    End Sub

End Module
