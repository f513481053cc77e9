Imports System.Reflection

''' <summary>F12 実行 from the screen: stores chosen on 対象店舗, the CSV read with F11/F10, then F12; the rows read back.</summary>
Public Class ScreenF12Tests

    Private Const JAN1 As String = "4901234567894", JAN2 As String = "4902102072618", JAN3 As String = "4900000000016"
    Private Const Done As String = "実行処理を終了しました。"

    ''' <summary>A row: department, maker 100, supplier 300, 品番, 売価込/売価 (27/28), 素原価 (116), 発注区分 1, 発注単位 12, then more column/value pairs.</summary>
    Private Shared Function Item(strJan As String, strNM As String, intBumon As Integer, strHinban As String, decUKIN As Decimal, decSDKIN As Decimal, ParamArray colValues() As Object) As String
        Return ScreenDriver.Row({1, strJan, 3, strNM, 7, intBumon, 8, 100, 24, 300, 49, strHinban, 104, 1,
                                 27, decUKIN + 10, 28, decUKIN, 116, decSDKIN, 107, 1, 108, 12}.Concat(colValues).ToArray())
    End Function

    ''' <summary>Ticks these stores (list positions) in the dialog that a click on 対象店舗 opens.</summary>
    Private Shared Sub ChooseStores(s As ScreenDriver, ParamArray intIdx() As Integer)
        s.Answer(Sub(f)
                     Dim lst = f.Controls.OfType(Of CheckedListBox)().First()
                     For Each i In intIdx : lst.SetItemChecked(i, True) : Next
                     f.Controls.OfType(Of Button)().First(Function(b) b.Text = "ＯＫ").PerformClick()
                 End Sub)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(s.Form.lblTenpo, {EventArgs.Empty})
    End Sub

    ''' <summary>F11/F10 on a CSV of these rows (if any), then F12: the closing message and the counts shown with it (処理 新規 変更 最終仕入 品番).</summary>
    Private Shared Function Run(s As ScreenDriver, ParamArray strRows() As String) As String
        Dim strShown As String = Nothing
        If strRows.Length > 0 Then s.Read(ScreenDriver.WriteCsv("f12.csv", strRows))
        s.Answer(Sub(f)
                     With s.Form
                         strShown = String.Join(" ", f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f),
                             .lblSyori_Co.Text, .lblTouroku_ICo.Text, .lblTouroku_UCo.Text, .lblLastSiireCo.Text, .lblHinbanCo.Text)
                     End With
                     f.Controls.OfType(Of Button)().First().PerformClick()
                 End Sub)
        s.Press(12)
        Return strShown
    End Function

    ''' <summary>Company 1's rows of a table as "a:b:c" texts in order, joined by blanks.</summary>
    Private Shared Function Rows(strTable As String, strCols As String) As String
        Dim strExpr As String = strCols.Replace(",", "||':'||")
        Return CStr(ScreenDriver.Scalar("SELECT string_agg(" & strExpr & ", ' ' ORDER BY " & strExpr & ") FROM " & strTable & " WHERE KAISYA = 1"))
    End Function

    ''' <summary>A product already in the master (store, code, name, department, 売上税区分).</summary>
    Private Shared Sub Stored(intTenpo As Integer, strJan As String, strNM As String, intBumon As Integer, intUritax As Integer)
        ScreenDriver.Sql(String.Format("INSERT INTO SYOHN (KAISYA, TENPO, CD, NM, BUMON, URITAX, SIIRE) VALUES (1, {0}, {1}, '{2}', {3}, {4}, 300)", intTenpo, strJan, strNM, intBumon, intUritax))
    End Sub

    <Fact>
    Public Sub F12WritesNewThenChangedProductsForTheChosenStores()
        Using s As New ScreenDriver
            ChooseStores(s, 0, 2)
            Assert.Equal("本店,港店,", s.Form.lblTenpoNM.Text)
            ' No 品番 (the default definition checks it against the part-number master): the blank one is recorded once.
            Assert.Equal(Done & " 2 4 0 4 1", Run(s, Item(JAN1, "りんご", 10, "", 100, 60), Item(JAN2, "みかん", 20, "", 200, 150)))
            Dim strNew = "1:4901234567894:りんご:60.00 1:4902102072618:みかん:150.00 3:4901234567894:りんご:60.00 3:4902102072618:みかん:150.00"
            Assert.Equal(strNew, Rows("SYOHN", "TENPO,CD,NM,DKIN"))
            Assert.Equal(strNew, Rows("SSYOHN", "TENPO,CD,NM,DKIN"))
            Assert.Equal("1:1:4901234567894 1:1:4902102072618 1:3:4901234567894 1:3:4902102072618", Rows("SYOHNPR", "PR_MODE,TENPO,CD"))
            Assert.Equal(strNew.Replace("りんご", "300").Replace("みかん", "300"), Rows("LASTSIIRE", "TENPO,CD,SIIRE,DKIN"))
            Assert.Equal("100::りんご", Rows("HINBAN", "MAKER,HINBAN,NM"))

            ' りんご changed, for 本店 (updated there) and 駅前店 (new there).
            ChooseStores(s, 0, 1)
            Assert.Equal(Done & " 1 1 1 2 0", Run(s, Item(JAN1, "りんごＬ", 10, "", 150, 70)))
            Assert.Equal(New String() {}, s.Messages.ToArray())
        End Using
        Dim strToday As String = Format(Now, "yyyyMMdd")
        Dim strAll = "1:4901234567894:りんごＬ:70.00:" & strToday & " 1:4902102072618:みかん:150.00:0 2:4901234567894:りんごＬ:70.00:0 3:4901234567894:りんご:60.00:0 3:4902102072618:みかん:150.00:0"
        Assert.Equal(strAll, Rows("SYOHN", "TENPO,CD,NM,DKIN,HENDATE"))
        Assert.Equal(strAll, Rows("SSYOHN", "TENPO,CD,NM,DKIN,HENDATE"))
        Assert.Equal("1:1:4901234567894:りんご 1:1:4902102072618:みかん 1:2:4901234567894:りんごＬ 1:3:4901234567894:りんご 1:3:4902102072618:みかん 2:1:4901234567894:りんごＬ",
                     Rows("SYOHNPR", "PR_MODE,TENPO,CD,NM"))
        Assert.Equal("1:4901234567894:70.00 1:4902102072618:150.00 2:4901234567894:70.00 3:4901234567894:60.00 3:4902102072618:150.00", Rows("LASTSIIRE", "TENPO,CD,DKIN"))
        Assert.Equal("1:4901234567894:" & strToday & " 1:4902102072618:0 2:4901234567894:0 3:4901234567894:0 3:4902102072618:0", Rows("SYOHN_H", "TENPO,CD,HENDATE"))
    End Sub

    <Fact>
    Public Sub F12TakesEachLinesStoreAndRecordsPartNumbers()
        ' 店舗 on, from column 25; 品番 not checked against the master.
        Using s = ScreenDriver.Defined("店舗,0000,000", "店舗,0001,025", "品番,0001,049,00001", "品番,0001,049,00000")
            Stored(2, JAN2, "旧", 20, 2)
            Assert.False(s.Form.lblTenpo.Visible)
            Assert.Equal(Done & " 3 2 1 3 2", Run(s, Item(JAN1, "りんご", 10, "A-1", 100, 60, 25, 1), Item(JAN1, "りんご", 10, "A-1", 100, 60, 25, 2),
                                                   Item(JAN2, "みかん", 20, "B-2", 200, 150, 25, 2)))
        End Using
        Assert.Equal("1:4901234567894:りんご 2:4901234567894:りんご 2:4902102072618:みかん", Rows("SYOHN", "TENPO,CD,NM"))
        Assert.Equal(Rows("SYOHN", "TENPO,CD,NM"), Rows("SSYOHN", "TENPO,CD,NM"))
        Assert.Equal("1:1:4901234567894 1:2:4901234567894 2:2:4902102072618", Rows("SYOHNPR", "PR_MODE,TENPO,CD"))
        Assert.Equal("100:A-1:りんご 100:B-2:みかん", Rows("HINBAN", "MAKER,HINBAN,NM"))
        Assert.Equal("1:4901234567894 2:4901234567894 2:4902102072618", Rows("LASTSIIRE", "TENPO,CD"))
        Assert.Equal("1:4901234567894 2:4901234567894 2:4902102072618", Rows("SYOHN_H", "TENPO,CD"))
    End Sub

    <Fact>
    Public Sub F12TaxClassComesFromTheDepartmentForNewAndFromTheStoredProductForChanged()
        ' Each line's store; 売上税区分 and 売価(税込) not imported; option 999/227 (tax worked out on insert and update) on.
        Using s = ScreenDriver.Defined("店舗,0000,000", "店舗,0001,025", "税(売上),0001", "税(売上),0000", "売価(税込),0001,027", "売価(税込),0000,027")
            gintAutoTaxInOut_In = 1 : gintAutoTaxInOut_Up = 1
            Stored(1, JAN2, "旧", 10, 2)
            ' Department 20 and the stored product are tax class 2 (no tax), department 10 is class 1 (10 %).
            Assert.Equal(Done & " 3 2 1 3 1", Run(s, Item(JAN1, "りんご", 20, "", 100, 60, 25, 1), Item(JAN3, "ぶどう", 10, "", 100, 60, 25, 1),
                                                   Item(JAN2, "みかん", 10, "", 200, 150, 25, 1)))
        End Using
        Assert.Equal("4900000000016:110.00:66.00 4901234567894:100.00:60.00 4902102072618:200.00:150.00", Rows("SYOHN", "CD,UKINS,DKINS"))
    End Sub

    <Fact>
    Public Sub F12WritesOnlyTheTickedKindAndNeedsStoresAndAKind()
        Using s As New ScreenDriver
            Stored(1, JAN2, "旧", 20, 0)
            s.Read(ScreenDriver.WriteCsv("f12.csv", Item(JAN1, "りんご", 10, "", 100, 60), Item(JAN2, "みかん", 20, "", 200, 150)))
            s.Press(12)
            s.Form.chkNEW.Checked = False : s.Form.chkUPDATE.Checked = False
            s.Press(12)
            Assert.Equal({"対象店舗が設定されていません。", "データーの変更条件（新規・変更）が設定されていません。"}, s.Messages)
            ' 変更 only: the stored みかん is changed, りんご not added.
            s.Form.chkUPDATE.Checked = True
            ChooseStores(s, 0)
            Assert.Equal(Done & " 2  1 1 1", Run(s))
            Assert.Equal("1:4902102072618:みかん", Rows("SYOHN", "TENPO,CD,NM"))
            ' 新規 only: りんご added, the stored みかん left as it is.
            s.Form.chkNEW.Checked = True : s.Form.chkUPDATE.Checked = False
            ChooseStores(s, 0)
            Assert.Equal(Done & " 2 1  1 0", Run(s, Item(JAN1, "りんご", 10, "", 100, 60), Item(JAN2, "みかん２", 20, "", 200, 150)))
            Assert.Equal("1:4901234567894:りんご 1:4902102072618:みかん", Rows("SYOHN", "TENPO,CD,NM"))
        End Using
    End Sub

    <Fact>
    Public Sub F12AllStoreModeKeepsProductsUnderStore0AndCopiesThemToTheChosenStores()
        Using s As New ScreenDriver
            gint店舗固定 = 1                  ' option 999/40
            Stored(0, JAN2, "旧", 20, 0)
            ChooseStores(s, 1, 2)
            Assert.Equal(Done & " 2 1 1 4 1", Run(s, Item(JAN1, "りんご", 10, "", 100, 60), Item(JAN2, "みかん", 20, "", 200, 150)))
        End Using
        Assert.Equal("0:4901234567894:りんご 0:4902102072618:みかん", Rows("SYOHN", "TENPO,CD,NM"))
        Assert.Equal("2:4901234567894:りんご 2:4902102072618:みかん 3:4901234567894:りんご 3:4902102072618:みかん", Rows("SSYOHN", "TENPO,CD,NM"))
        Assert.Equal("1:0:4901234567894 2:0:4902102072618", Rows("SYOHNPR", "PR_MODE,TENPO,CD"))
        Assert.Equal("0:4901234567894 0:4902102072618", Rows("SYOHN_H", "TENPO,CD"))
    End Sub

    <Fact>
    Public Sub F12FailureShowsTheErrorAndCommitsNoProduct()
        Using s As New ScreenDriver
            ScreenDriver.Sql("INSERT INTO HINBAN (KAISYA, MAKER, HINBAN) VALUES (1, 100, '')")   ' added behind the screen's back: its insert fails
            ChooseStores(s, 0)
            s.Read(ScreenDriver.WriteCsv("f12.csv", Item(JAN1, "りんご", 10, "", 100, 60)))
            s.Press(12)
            Assert.Equal({"実行中にエラーが発生しました。"}, s.Messages)
            Assert.Equal(0L, CLng(ScreenDriver.Scalar("SELECT COUNT(*) FROM SYOHN WHERE KAISYA = 1")))
            Assert.False(s.Key(12))
            ' The failed run is rolled back, so a run after F3 starts its own transaction.
            ScreenDriver.Sql("DELETE FROM HINBAN WHERE KAISYA = 1")
            s.Press(3)
            ChooseStores(s, 0)
            Assert.Equal(Done & " 1 1 0 1 0", Run(s, Item(JAN1, "りんご", 10, "", 100, 60)))
        End Using
    End Sub

End Class
