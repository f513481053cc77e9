Imports Oracle.DataAccess.Client
Imports clsSYOHN配列

''' <summary>gobjSyohn配列's writer driven as F12 drives it, inside one transaction that is rolled back.</summary>
Public Class BatchWriterTests
    Implements IDisposable

    Private Const K As Integer = 951                    ' company used only here
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test opens its own connection. The
    ''' initializers run in declaration order, which lets trn use cnn and then w use both.
    ''' </summary>
    Private ReadOnly cnn As OracleConnection = TestDatabase.OpenConnection()
    Private ReadOnly trn As OracleTransaction = cnn.BeginTransaction()
    ''' <summary>
    ''' The writer gets the same connection and transaction, so what it writes stays uncommitted
    ''' until Dispose.
    ''' </summary>
    Private ReadOnly w As New mclsSYOHN配列 With {.mcnnMate = cnn, .mtrnOracle = trn}

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Rolling back before closing discards the rows that each test wrote through trn.
        trn.Rollback()
        cnn.Dispose()
    End Sub

    ''' <summary>
    ''' Returns the first column of the first row. The result of Read is not checked, so a query
    ''' with no rows fails when rdr(0) is read. Running on trn lets it see the writer's uncommitted
    ''' rows.
    ''' </summary>
    Private Function Q(ByVal strSQL As String) As Object
        Dim cmd As New OracleCommand(strSQL, cnn) With {.Transaction = trn}
        Dim rdr = cmd.ExecuteReader()
        rdr.Read()
        Q = rdr(0)
        rdr.Close()
    End Function

    Private Sub X(ByVal strSQL As String)
        Dim cmd As New OracleCommand(strSQL, cnn) With {.Transaction = trn}
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>Sizes the product arrays for n rows and fills row i with store, code, name and prices.</summary>
    Private Sub Products(ParamArray rows()() As Object)
        ' Runs before each fill, so a second Products call in a test starts from its own rows, and
        ' gintMax below limits the batch to them.
        w.SubSyohn配列_Clear()
        w.SubSyohn配列_ReDim(rows.Length)
        For i = 0 To rows.Length - 1
            w.mintKAISYA(i) = K : w.mintTENPO(i) = rows(i)(0) : w.mlngCD(i) = rows(i)(1) : w.mstrNM(i) = rows(i)(2)
            ' TEIKA and SDKIN both take the price column, which is why the update test can show
            ' the old TEIKA of 100 beside the new SDKIN of 999.
            w.mdecTEIKA(i) = rows(i)(3) : w.mdecSDKIN(i) = rows(i)(3) : w.mintKOSDATE(i) = 20240501 : w.mstrPGMID(i) = "H1280MH"
        Next
        w.gintMax = rows.Length
    End Sub

    <Fact>
    Public Sub UpdateWritesOnlyFlaggedColumns()
        ' Row 4902 is written only here. The next Products call has one row and sets gintMax to 1,
        ' so the update never reaches 4902, which keeps B and 200.
        Products({1, 4901L, "A", 100D}, {1, 4902L, "B", 200D})
        Assert.True(w.FncSyohn_InSert配列())
        Products({1, 4901L, "A2", 999D})
        w.mbln有効(5) = True                             ' item 5 NM
        w.mbln有効(126) = True                           ' item 115 moved to 126: SDKIN
        Assert.True(w.FncSyohn_UpDate配列())
        ' Only NM and SDKIN were flagged, so NM becomes A2 and SDKIN becomes 999. TEIKA keeps the
        ' inserted 100, and HENDATE carries the 20240501 date set in Products.
        Assert.Equal("A2|999.00|100.00|20240501", Q($"SELECT NM || '|' || SDKIN || '|' || TEIKA || '|' || HENDATE FROM SYOHN WHERE KAISYA = {K} AND CD = 4901"))
        Assert.Equal("B|200.00", Q($"SELECT NM || '|' || SDKIN FROM SYOHN WHERE KAISYA = {K} AND CD = 4902"))
    End Sub

    <Fact>
    Public Sub PerStoreCopyIsReplacedFromSyohnAndFromStoreZero()
        Products({0, 4901L, "ALL", 1D}, {1, 4901L, "ONE", 2D})
        Assert.True(w.FncSyohn_InSert配列())
        X($"INSERT INTO SSYOHN (KAISYA, TENPO, CD, NM) VALUES ({K}, 1, 4901, 'OLD')")
        Products({1, 4901L, "", 0D})
        ' And evaluates both calls even when the first returns False, so the insert-select always
        ' runs after the delete.
        Assert.True(w.FncSSyohn_Delete配列() And w.FncSSyohn_InsertSelect配列())
        Products({2, 4901L, "", 0D})
        ' Store 2 has no SYOHN row of its own, so its copy comes from the store 0 row. The
        ' expected "1 ONE,2 ALL" also shows that the hand-inserted OLD row was deleted.
        Assert.True(w.FncSSyohn_Delete配列() And w.FncSSyohn_InsertSelect配列_Ten0())
        Assert.Equal("1 ONE,2 ALL", Q($"SELECT string_agg(TENPO || ' ' || NM, ',' ORDER BY TENPO) FROM SSYOHN WHERE KAISYA = {K}"))
    End Sub

    <Fact>
    Public Sub HistoryGetsOneRowPerWrittenProduct()
        Products({1, 4901L, "A", 1D}, {1, 4902L, "B", 2D})
        Assert.True(w.FncSyohn_InSert配列())
        w.mintPR_MODE = 1 : w.mlngPR_TANTO = 77 : w.mstrPR_PGMID = "H1280MH" : w.mintPR_DATE = 20240501
        ' The PR_ fields are set once for the batch, so both products get mode 1 and staff 77,
        ' with one history row each.
        Assert.True(w.FncSyohnPR_InsertSelect配列())
        Assert.Equal("1 77 A,1 77 B", Q($"SELECT string_agg(PR_MODE || ' ' || PR_TANTO || ' ' || NM, ',' ORDER BY CD) FROM SYOHNPR WHERE KAISYA = {K}"))
    End Sub

    <Fact>
    Public Sub OrderInfoInsertThenUpdateFlaggedColumns()
        w.SubSyohn配列_RedimSyohnH(1)
        w.mintKAISYA(0) = K : w.mintTENPO(0) = 1 : w.mlngCD(0) = 4901 : w.mintHKUBN(0) = 1 : w.mdecHALOT(0) = 12 : w.gintMax = 1
        Assert.True(w.FncSyohnH_Insert配列())
        w.mintHKUBN(0) = 2 : w.mdecHALOT(0) = 24
        w.mbln有効(4) = True                             ' HKUBN (item 106); HALOT (slot 6) stays
        Assert.True(w.FncSyohnH_Update配列())
        Assert.Equal("2 12.00", Q($"SELECT HKUBN || ' ' || HALOT FROM SYOHN_H WHERE KAISYA = {K}"))
    End Sub

    <Fact>
    Public Sub LastPurchaseIsReplaced()
        X($"INSERT INTO LASTSIIRE (KAISYA, TENPO, CD, SIIRE) VALUES ({K}, 1, 4901, 5)")
        w.SubSyohn配列_ReDimLastSiire(1)
        w.mintKAISYA(0) = K : w.mintTENPO(0) = 1 : w.mlngCD(0) = 4901 : w.mintSIIRE(0) = 8 : w.mintDATE(0) = 20240501 : w.gintMax = 1
        Assert.True(w.FncLastSiire_Delete配列() And w.FncLasrSiire_Insert配列())
        ' string_agg over the whole company yields a single entry, which shows the old SIIRE 5 row
        ' was deleted rather than kept beside the new one.
        Assert.Equal("8 20240501", Q($"SELECT string_agg(SIIRE || ' ' || DATE, ',') FROM LASTSIIRE WHERE KAISYA = {K}"))
    End Sub

    <Fact>
    Public Sub WorkRowsSelectOnlyTheirStoreCodePairs()
        Products({1, 4901L, "A", 1D}, {2, 4902L, "B", 2D}, {3, 4901L, "C", 3D})
        Assert.True(w.FncSyohn_InSert配列())
        X($"INSERT INTO TANAKAN (KAISYA, TENPO, TNMTNO, TTENPO, TJAN) VALUES ({K}, 1, 5, 3, 4901), ({K}, 1, 6, 3, 4901)")
        w.gintKAISYA = K : w.gintTENPO = 1 : w.gintTNMTNO = 5
        Assert.True(w.FncTanakan_Delete())              ' own terminal's old row only
        ' ReDim x(1) gives elements 0 and 1, room for the two work rows.
        ReDim w.mintKAISYA(1) : ReDim w.mintTENPO(1) : ReDim w.mintTNMTNO(1) : ReDim w.mintTTENPO(1)
        ReDim w.mintTBUMON(1) : ReDim w.mlngTJAN(1) : ReDim w.mintTYOU(1) : ReDim w.mintTANA(1)
        For i = 0 To 1
            w.mintKAISYA(i) = K : w.mintTENPO(i) = 1 : w.mintTNMTNO(i) = 5 : w.mintTTENPO(i) = i + 1 : w.mlngTJAN(i) = 4901
        Next
        w.gintMax = 2
        Assert.True(w.FncTanakan_Insert配列())
        Dim dtb As New DataTable
        dtb.PrimaryKey = {dtb.Columns.Add("TENPO", GetType(Integer)), dtb.Columns.Add("CD", GetType(Long))}
        Assert.True(w.FncSyohn_Select_F1280MTA(dtb))
        ' Only (1, 4901) matches a product. Store 2 holds 4902, not 4901, and the terminal 5 row
        ' pointing at store 3 was deleted, so C is not returned.
        Assert.Equal("1 4901 A", String.Join(",", dtb.Rows.Cast(Of DataRow).Select(Function(r) $"{r("TENPO")} {r("CD")} {r("NM")}")))
        Assert.Equal(2L, Q($"SELECT count(*) FROM TANAKAN WHERE KAISYA = {K} AND TNMTNO = 5"))
        Assert.Equal(1L, Q($"SELECT count(*) FROM TANAKAN WHERE KAISYA = {K} AND TNMTNO = 6"))
    End Sub

    <Fact>
    Public Sub FailingStatementReturnsFalseAndIsLogged()
        gobjCommDB.mstrPATH = AppDomain.CurrentDomain.BaseDirectory
        gobjCommDB.Xml初期設定.XmlLOG_PATH = "LOG"
        IO.Directory.CreateDirectory(IO.Path.Combine(gobjCommDB.mstrPATH, "LOG"))
        ' The file name carries today's date. Deleting the file first makes the Contains check see
        ' only this run's log.
        Dim strLog = IO.Path.Combine(gobjCommDB.mstrPATH, "LOG", "LOG_" & Format(Now, "yyyyMMdd") & ".txt")
        IO.File.Delete(strLog)
        Products({1, 4901L, "A", 1D})
        Assert.True(w.FncSyohn_InSert配列())
        Assert.False(w.FncSyohn_InSert配列())          ' same key again
        ' The log is read as Shift_JIS and upper-cased, so the check ignores the case of the
        ' logged SQL.
        Assert.Contains("INSERT INTO SYOHN", IO.File.ReadAllText(strLog, Text.Encoding.GetEncoding("Shift_JIS")).ToUpper())
    End Sub

End Class
