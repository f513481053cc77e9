Imports System.IO
Imports System.Text
Imports jp.co.Brirolio.Vbac.common

''' <summary>gobjCommDB against the shipped settings and the real database.</summary>
Public Class CommDBTests

    Private Shared Function Started() As clsCommDB
        ' Settings are read from the test output folder. The database is opened only while the
        ' shared gobjCommDB connection is closed, so later calls to Started reuse the one
        ' connection.
        gobjCommDB.mstrPATH = AppDomain.CurrentDomain.BaseDirectory
        Assert.True(gobjCommDB.pfc共通開始())
        If gobjCommDB.mcnnMate.State = ConnectionState.Closed Then Assert.True(gobjCommDB.pfcDBOpen())
        Return gobjCommDB
    End Function

    <Fact>
    Public Sub SettingsReadAndWrittenBackUnchanged()
        ' Comparing raw bytes before and after shows that psb共通終了 writes the settings back without
        ' changing them.
        Dim bytBefore As Byte() = File.ReadAllBytes(TestDatabase.SettingsPath())
        Dim obj = Started()
        Assert.Equal("00001", obj.Xml初期設定.Xml担当者)
        Assert.Equal("LOG", obj.Xml初期設定.XmlLOG_PATH)
        obj.psb共通終了()
        Assert.Equal(bytBefore, File.ReadAllBytes(TestDatabase.SettingsPath()))
    End Sub

    <Fact>
    Public Sub StartFailsWithoutSettings()
        ' A fresh GUID folder under the temp path does not exist, so there is no settings file to
        ' read.
        Dim obj As New clsCommDB With {.mstrPATH = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())}
        Assert.False(obj.pfc共通開始())
    End Sub

    <Fact>
    Public Sub DBOpenFailsOnBadConnection()
        Dim obj As New clsCommDB
        ' Points at port 1 on the loopback address, so no database answers and opening fails.
        obj.Xml初期設定.Xmlオラクル = "User Id=mate;Password=mate;Data Source=127.0.0.1:1/none"
        Assert.False(obj.pfcDBOpen())
    End Sub

    <Fact>
    Public Sub MessageFoundAndNotFound()
        Dim obj = Started()
        Assert.True(obj.FncGET_MSG(90, 90))
        Assert.Equal("定義ファイルが読み込めません。定義を確認してください。", obj.mstrMsg_1)
        ' With no message in 9990 to 9999, the call returns False and clears mstrMsg_1 to "".
        Assert.False(obj.FncGET_MSG(9990, 9999))
        Assert.Equal("", obj.mstrMsg_1)
    End Sub

    <Fact>
    Public Sub DatabaseDate()
        Dim obj = Started()
        Assert.True(obj.pfcGetSysdate())
        ' Format pads the time, so 93005 becomes 093005 and the joined string parses as
        ' yyyyMMddHHmmss.
        Dim datDB As Date = Date.ParseExact(Format(obj.mintSYSDATE, "00000000") & Format(obj.mintSYSDATE_Time, "000000"), "yyyyMMddHHmmss", Nothing)
        Assert.True(Math.Abs((datDB - Now).TotalHours) < 24)
    End Sub

    <Fact>
    Public Sub CsvLineOverwriteThenAppendInShiftJis()
        Dim obj = Started()
        obj.mstrCSV_Write_File_Name = Path.GetTempFileName()
        File.WriteAllText(obj.mstrCSV_Write_File_Name, "old contents")
        Assert.True(obj.pfcCSV_Write_Item("TEST", False, "1,商品"))
        Assert.True(obj.pfcCSV_Write_Item("TEST", True, "2,ｶﾅ"))
        ' False overwrote "old contents" and True appended. Each line ends in CRLF, and the
        ' half-width ｶﾅ takes one byte per character in Shift_JIS.
        Assert.Equal(Encoding.GetEncoding("Shift_JIS").GetBytes("1,商品" & vbCrLf & "2,ｶﾅ" & vbCrLf), File.ReadAllBytes(obj.mstrCSV_Write_File_Name))
        File.Delete(obj.mstrCSV_Write_File_Name)
    End Sub

    <Fact>
    Public Sub CsvLineFailsInMissingFolder()
        Dim obj = Started()
        obj.mstrCSV_Write_File_Name = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString(), "x.csv")
        ' The folder part of the path was never created, so the write cannot open the file.
        Assert.False(obj.pfcCSV_Write_Item("TEST", False, "1"))
    End Sub

End Class
