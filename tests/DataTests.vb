Imports Oracle.DataAccess.Client

''' <summary>Data classes and calculators through the globals, as the form uses them (company 91).</summary>
Public Class DataTests
    Implements IDisposable

    ''' <summary>
    ''' One connection serves the whole test instance, and the constructor points the global data
    ''' objects at it.
    ''' </summary>
    Private ReadOnly mcnn As OracleConnection

    Public Sub New()
        mcnn = TestDatabase.OpenConnection()
        ' Companies 91 and 92 are cleared and reloaded outside any transaction, and Dispose only
        ' closes the connection, so these rows stay in the tables after the tests.
        For Each strTable In {"TENPO", "MAKER", "CLASS", "SIIRE", "HINBAN", "TANTO", "SNAME", "SYSTM", "BUMON", "SYOHN"}
            TestDatabase.Exec(mcnn, "DELETE FROM " & strTable & " WHERE KAISYA IN (91, 92)")
        Next
        ' Company 92 gets only a store, so the lookups for 92 in the other tables find nothing.
        For Each strSQL In {"INSERT INTO TENPO VALUES (91, 5, 'Store')", "INSERT INTO TENPO VALUES (92, 6, 'Other')",
                            "INSERT INTO MAKER VALUES (91, 7, 'Maker')", "INSERT INTO CLASS VALUES (91, 8, 'Class')",
                            "INSERT INTO SIIRE VALUES (91, 9, 'Siire')", "INSERT INTO HINBAN (KAISYA, MAKER, HINBAN, NM) VALUES (91, 7, 'AB-1', 'Part')",
                            "INSERT INTO TANTO VALUES (91, 12345678901, '担当', 3, 4321)", "INSERT INTO SNAME VALUES (91, 999, 284, '部門税', 1, 8)",
                            "INSERT INTO SNAME VALUES (91, 10, 2, '赤', 0, 0)", "INSERT INTO SYSTM VALUES (91, 2)",
                            "INSERT INTO BUMON (KAISYA, CD, BUDUMIP, BUDUMIKIN) VALUES (91, 3, 12.5, 40)",
                            "INSERT INTO SYOHN (KAISYA, TENPO, CD, BUMON, URITAX, BUDUMI_P, BUDUMI_KIN, BUDUMI_FLG, SDKIN, SDKINS) VALUES (91, 5, 4901234567894, 3, 1, 20, 30, 1, 750, 810)"}
            TestDatabase.Exec(mcnn, strSQL)
        Next
        ' Each global object gets this connection and the shared gobjCommDB before any test calls
        ' it.
        For Each obj As clsDataBase In {gobjTenpo, gobjBumon, gobjTanto, gobjSiire, gobjSystm, gobjMaker, gobjClass, gobjHinban, gobjSname, gobjSyohn}
            obj.mcnnMate = mcnn
            obj.mobjcommDB = gobjCommDB
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        mcnn.Close()
    End Sub

    <Theory>
    <InlineData(0, 0, 115, 955)>
    <InlineData(1, 0, 116, 954)>
    <InlineData(2, 0, 116, 955)>
    <InlineData(0, 1, 115.5, 954.6)>
    Public Sub TaxRoundsTheTaxBothWays(intType As Integer, intKeta As Integer, decIn As Decimal, decOut As Decimal)
        gobj共通TAX.mintInKeta = intKeta
        gobj共通TAX.mintInType = intType
        gobj共通TAX.mintTAX = 8
        gobj共通TAX.mdecTAXOutData = 107            ' tax 8.56
        ' The tax on 107 at 8% is 8.56. mintInType 0 truncates it to 8 for 115, 1 rounds up to 9
        ' for 116, and 2 rounds to 9 for 116. mintInKeta 1 keeps one decimal, 8.5, for 115.5. The
        ' rounding acts on the tax, not on the total.
        gobj共通TAX.subTAXIN()
        Assert.Equal(decIn, gobj共通TAX.mdecTAXInData)
        gobj共通TAX.mintTAX = 10
        gobj共通TAX.mdecTAXInData = 1050            ' tax 95.4545
        ' 1050 at 10% holds 95.4545 of tax. Truncated to 95 it leaves 955, rounded up to 96 it
        ' leaves 954, rounded to 95 it leaves 955, and kept to one decimal as 95.4 it leaves
        ' 954.6.
        gobj共通TAX.subTAXOut()
        Assert.Equal(decOut, gobj共通TAX.mdecTAXOutData)
    End Sub

    <Fact>
    Public Sub BudumiInAndOutAreInverses()
        With gobj共通BUDUMI
            .mdecBUDUMIInData = 900 : .mdecBUDUMIP = 20 : .mintInType = 0 : .mintInKeta = 0
            ' The figures fit a division by 1 + P/100: 900 / 1.2 = 750.
            .subBUDUMIOut()
            Assert.Equal(750D, .mdecBUDUMIOutData)
            .mdecBUDUMIInData = 0
            ' IN starts from the 750 left in mdecBUDUMIOutData and multiplies back, 750 × 1.2 =
            ' 900. Zeroing InData first shows the value is recomputed.
            .subBUDUMIIN()
            Assert.Equal(900D, .mdecBUDUMIInData)
            .mdecBUDUMIInData = 1000 : .mdecBUDUMIP = 30
            .subBUDUMIOut()
            Assert.Equal(769D, .mdecBUDUMIOutData)       ' 769.23 truncated
        End With
    End Sub

    <Theory>
    <InlineData(4901234567894L, True)>
    <InlineData(49123456L, True)>
    <InlineData(0L, True)>
    <InlineData(4901234567895L, False)>
    <InlineData(-4901234567894L, False)>
    Public Sub JanCheckDigit(lngJAN As Long, blnOK As Boolean)
        ' 4901234567894 and 49123456 carry correct EAN check digits for 13 and 8 digits, and
        ' 4901234567895 differs only in that digit. Zero passes and a negative code fails.
        gobjJan.mlngInJAN = lngJAN
        Assert.Equal(blnOK, gobjJan.fncＪＡＮ_Chk())
    End Sub

    <Theory>
    <InlineData("あいうえお", 5, "あい")>
    <InlineData("abｱあ", 4, "abｱ")>
    <InlineData("abc", 30, "abc")>
    Public Sub ByteCutKeepsDoubleByteWhole(strIn As String, intByte As Integer, strOut As String)
        ' Widths count Shift_JIS bytes. From "あいうえお", a third character would need bytes 5 and 6,
        ' so 5 bytes keep two characters. "abｱ" uses 3 bytes and あ would make 5. A string within
        ' the limit comes back whole.
        Assert.Equal(strOut, gFncバイトカット(Trim(strIn), intByte))
    End Sub

    <Fact>
    Public Sub ProductGetFoundAndNotFound()
        ' An empty array followed by ReDim Preserve (0) leaves exactly one record for the key.
        gobjSyohn.mudtSYOHN = New ProductTable.ProductRecords.Data() {}
        ReDim Preserve gobjSyohn.mudtSYOHN(0)
        gobjSyohn.mudtSYOHN(0).mintKAISYA = 91
        gobjSyohn.mudtSYOHN(0).mintTENPO = 5
        gobjSyohn.mudtSYOHN(0).mlngCD = 4901234567894
        ' Key (91, 5, 4901234567894) matches the SYOHN row inserted in the constructor, and the
        ' fields read back are its BUMON, URITAX, BUDUMI and price columns.
        Assert.True(gobjSyohn.fnc商品_get())
        With gobjSyohn.mudtSYOHN(0)
            Assert.Equal({3, 1, 1}, {.mintBUMON, .mintURITAX, .mintBUDUMI_FLG})
            Assert.Equal({20D, 30D, 750D, 810D}, {.mdecBUDUMI_P, .mdecBUDUMI_KIN, .mdecSDKIN, .mdecSDKINS})
        End With
        gobjSyohn.sub商品_Clear_All()
        gobjSyohn.mudtSYOHN(0).mintKAISYA = 91
        gobjSyohn.mudtSYOHN(0).mintTENPO = 6
        gobjSyohn.mudtSYOHN(0).mlngCD = 4901234567894
        ' Store 6 has no product row, so the lookup returns False.
        Assert.False(gobjSyohn.fnc商品_get())
    End Sub

    <Fact>
    Public Sub MastersLoadTheCompanyRowsForRowsFind()
        ' KeyTable sets a primary key, which Rows.Find needs in order to look rows up by key.
        Dim dtbTenpo = KeyTable({"CD"}, {GetType(Integer)})
        gobjTenpo.mintKAISYA = 91 : gobjTenpo.fncSQL_DataTable_Index_Get(dtbTenpo)
        Assert.NotNull(dtbTenpo.Rows.Find(New Object() {5}))
        Assert.Null(dtbTenpo.Rows.Find(New Object() {6}))        ' other company
        Dim dtbMaker = KeyTable({"CD"}, {GetType(Integer)}), dtbClass = KeyTable({"CD"}, {GetType(Integer)}), dtbSiire = KeyTable({"CD"}, {GetType(Integer)})
        gobjMaker.mintKaisya = 91 : gobjMaker.fncSQL_DataTable_Index_Get(dtbMaker)
        gobjClass.mintKaisya = 91 : gobjClass.fncSQL_DataTable_Index_Get(dtbClass)
        gobjSiire.mintKAISYA = 91 : gobjSiire.fncSQL_DataTable_Index_Get(dtbSiire)
        Assert.NotNull(dtbMaker.Rows.Find(New Object() {7}))
        Assert.NotNull(dtbClass.Rows.Find(New Object() {8}))
        Assert.NotNull(dtbSiire.Rows.Find(New Object() {9}))
        Dim dtbHinban = KeyTable({"MAKER", "HINBAN"}, {GetType(Integer), GetType(String)})
        gobjHinban.mintKAISYA = 91 : gobjHinban.fncSQL_DataTable_Index_Get(dtbHinban)
        Assert.NotNull(dtbHinban.Rows.Find(New Object() {7, "AB-1"}))
        Dim dtbTanto = KeyTable({"CD"}, {GetType(Long)})
        gobjTanto.mintKAISYA = 91 : gobjTanto.fncSQL_DataTable_Index_Get(dtbTanto)
        Assert.NotNull(dtbTanto.Rows.Find(New Object() {12345678901L}))
        ' Main and Sub form the key, so (10, 2) finds the 赤 row inserted above.
        Dim dtbSname = KeyTable({"Main", "Sub"}, {GetType(Integer), GetType(Integer)})
        gobjSname.mintKaisya = 91 : gobjSname.fncSQL_DataTable_Index_Get(dtbSname)
        Assert.Equal("赤", dtbSname.Rows.Find(New Object() {10, 2})("NM").ToString())
    End Sub

    <Fact>
    Public Sub StaffCheck()
        gobjTanto.mintKAISYA = 91 : gobjTanto.mlngCD = 12345678901
        Assert.True(gobjTanto.fncTANTO_Check())
        Assert.Equal("担当", gobjTanto.mstrTANTO_Name)
        Assert.Equal({3, 4321}, {gobjTanto.mintLevel, gobjTanto.mintPassWord})
        gobjTanto.mlngCD = 1
        ' Code 1 has no TANTO row.
        Assert.False(gobjTanto.fncTANTO_Check())
    End Sub

    <Fact>
    Public Sub OptionSystemAndDepartmentRows()
        With gobjSname.mudtSNAME(0)
            .mintKAISYA = 91 : .mintMAIN = 999 : .mlngSUB = 284
            ' (91, 999, 284) is the SNAME row with values 1 and 8, and sub 32 has no row.
            Assert.True(gobjSname.fncその他名_get())
            Assert.Equal({1D, 8D}, {.mdecVALUE1, .mdecVALUE2})
            .mlngSUB = 32
            Assert.False(gobjSname.fncその他名_get())
        End With
        gobjSystm.subシステム_Clear_All()
        gobjSystm.mudtSYSTM(0).mintKAISYA = 91
        Assert.True(gobjSystm.fncシステム_get())
        Assert.Equal(2, gobjSystm.mudtSYSTM(0).mintHASU)
        gobjSystm.mudtSYSTM(0).mintKAISYA = 92
        ' Only company 91 has a SYSTM row.
        Assert.False(gobjSystm.fncシステム_get())
        gobjBumon.mudtBUMON = New clsBUMON.mclsBUMON.Data() {}
        ReDim Preserve gobjBumon.mudtBUMON(0)
        gobjBumon.mudtBUMON(0).mintKAISYA = 91
        gobjBumon.mudtBUMON(0).mintCD = 3
        Assert.True(gobjBumon.fnc部門_get())
        Assert.Equal({12.5D, 40D}, {gobjBumon.mudtBUMON(0).mdecBUDUMIP, gobjBumon.mudtBUMON(0).mdecBUDUMIKIN})
        gobjBumon.mudtBUMON(0).mintCD = 4
        Assert.False(gobjBumon.fnc部門_get())
    End Sub

    <Fact>
    Public Sub AutoJanGivesNewValidCodes()
        gobjSyohn.mintKaisya = 91
        Dim lngJAN1 As Long = gobjSyohn.FncAuto_JAN_Get(21)
        Dim lngJAN2 As Long = gobjSyohn.FncAuto_JAN_Get(21)
        ' Two calls with prefix 21 must give different codes, each 13 digits long, starting with
        ' 21 and passing the check digit test.
        Assert.NotEqual(lngJAN1, lngJAN2)
        For Each lngJAN In {lngJAN1, lngJAN2}
            Assert.StartsWith("21", CStr(lngJAN))
            Assert.Equal(13, CStr(lngJAN).Length)
            gobjJan.mlngInJAN = lngJAN
            Assert.True(gobjJan.fncＪＡＮ_Chk())
        Next
    End Sub

    Private Shared Function KeyTable(aryName() As String, aryType() As Type) As DataTable
        Dim dtb As New DataTable
        ' The indexed Select overload pairs each name with the type at the same position.
        ' Columns.Add returns the new column, so the resulting array becomes the key. Both arrays
        ' must have the same length.
        dtb.PrimaryKey = aryName.Select(Function(s, i) dtb.Columns.Add(s, aryType(i))).ToArray()
        Return dtb
    End Function

End Class
