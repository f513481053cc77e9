Option Strict Off
Option Explicit On


Partial Public Class ProductCsvImportForm
    Inherits System.Windows.Forms.Form

    '画面内で使用する定数・ws-定数

    ''' <summary>
    ''' Every setting is held as a String, so numeric flags such as the 1/0 settings noted below
    ''' arrive as text.
    ''' </summary>
    Public Structure XmlData
        Public Xml名称 As String                    '帳票タイトルの入力
        Public Xmlタイトル As String                '帳票タイトルの入力
        Public Xml種別 As String                    '種別データ取込設定 1=txt 0=none
        Public Xmlヘダー As String                  'ヘッドの行　　　データ取込設定 1=あり 0=none
        Public Xml店舗 As String                    '店　　　舗　　　データ取込設定
        Public Xml商品 As String                    '商　　　品　　　データ取込設定
        Public Xmlサブ As String                    'サブ　　　　　　データ取込設定
        Public Xml漢字 As String                    '商品名称漢字　　データ取込設定
        Public Xmlカナ As String                    '商品名称カナ　　データ取込設定
        Public Xml規格 As String                    '規格　　　　　　データ取込設定
        Public Xml部門 As String                    '部　　　門　　　データ取込設定
        Public Xmlメーカー As String                '　メ 　ー 　カ ー
        Public Xmlクラス As String                  '　ク 　ラ 　ス
        Public Xmlレポ As String                    'レ　ポ　搬　入　フ　ァ　リ　ン　グ
        Public Xml品番 As String                    '　品　　　番
        Public Xmlカラー As String                  'カ ラ ー 名   データ取込設定
        Public Xmlサイズ As String                  'サ イ ズ　名   データ取込設定
        Public Xml税売上 As String                  '税率（売上）　 データ取込設定
        Public Xml税仕入 As String                  '税率（仕入）　データ取込設定
        Public Xml委託 As String                    '委　　　託　　 データ取込設定
        Public Xmlセット As String                  'セ　ッ　ト　　 データ取込設定
        Public Xml値引1 As String                   '値引区分1      データ取込設定
        Public Xml値引2 As String                   '値引区分2      データ取込設定
        Public Xmlポイント As String                'ポ　イ　ン　ト　 データ取込設定
        Public Xmlミックス As String                '　ミックス　　　 データ取込設定
        Public Xml棚番 As String                    '　棚　　　番　　 データ取込設定
        Public Xml担当者 As String                  '担　当　者　　　 データ取込設定
        Public Xml酒級 As String                    '酒　　　級　　　 データ取込設定
        Public Xml度数 As String                    '　　　度　　　　 データ取込設定
        Public Xml容量 As String                    '　容　　　量　　 データ取込設定
        Public Xml入り数 As String                  '入　り　　数　　　データ取込設定
        Public Xml単位 As String                    '単　　　位　　　　データ取込設定
        Public Xml定価 As String                    '定　　価　　　　　データ取込設定
        Public Xml移動平均 As String                '　移動平均　　　　データ取込設定
        Public Xml仕入先 As String                  '　仕 　入 　先 　  データ取込設定
        Public Xml売価込 As String                  '売価込   　
        Public Xml売価 As String                    '　売　価         　データ取込設定
        Public Xml原価込 As String                  '原価込 　
        Public Xml原価 As String                    '　原　価　　　　　データ取込設定
        Public Xml特売価込 As String                '特売込　　
        Public Xml特売価 As String                  '　特　売　価      データ取込設定
        Public Xml特原価込 As String                '　特　原　価      データ取込設定
        Public Xml特原価 As String                  '　特　原　価      データ取込設定
        Public Xml仕入先1 As String                 '　仕　入　先１    データ取込設定
        Public Xml売価1込 As String                 '売価1込
        Public Xml売価1 As String                   '　売　価１        データ取込設定
        Public Xml原価1込 As String                 '原価1込
        Public Xml原価1 As String                   '　原　価１        データ取込設定
        Public Xml仕入先2 As String                 '　仕　入　先２    データ取込設定
        Public Xml売価2込 As String                 '売価2込
        Public Xml売価2 As String                   '　売　価２        データ取込設定
        Public Xml原価2込 As String                 '原価2込
        Public Xml原価2 As String                   '　原　価２        データ取込設定
        Public Xml顧客単価1 As String               'データ取込設定
        Public Xml顧客単価2 As String               'データ取込設定
        Public Xml顧客単価3 As String               'データ取込設定
        Public Xml最終売上 As String                '最終売上　    　データ取込設定
        Public Xml最初仕入 As String                '　最初仕入 　    データ取込設定
        Public Xml最終仕入 As String                '　最終仕入 　  　データ取込設定
        Public Xmlカラー番 As String                'データ取込設定
        Public Xmlサイズ番 As String                'データ取込設定
        Public Xml季節 As String                    'データ取込設定
        Public Xml原価金額 As String                'データ取込設定
        Public Xmlプレス As String                  'データ取込設定
        Public Xml企画1 As String                   'データ取込設定
        Public Xml企画2 As String                   'データ取込設定
        Public Xml企画3 As String                   'データ取込設定
        Public Xml企画4 As String                   'データ取込設定
        Public Xml企画5 As String                   'データ取込設定
        Public Xml企画6 As String                   'データ取込設定
        Public Xml品番1 As String                   'データ取込設定
        Public Xml品番2 As String                   'データ取込設定
        Public Xml在庫数量 As String                'データ取込設定
        Public Xml在庫下代 As String                'データ取込設定
        Public Xml在庫上代 As String                'データ取込設定
        Public Xml自由1 As String                   'データ取込設定
        Public Xml緊急登録 As String                'データ取込設定
        Public Xml決済日付 As String                'データ取込設定
        Public Xml顧客売価1 As String               'データ取込設定
        Public Xml顧客売価1S As String              'データ取込設定
        Public Xml顧客売価2 As String               'データ取込設定
        Public Xml顧客売価2S As String              'データ取込設定
        Public Xml顧客売価3 As String               'データ取込設定
        Public Xml顧客売価3S As String              'データ取込設定
        Public Xml顧客売価4 As String               'データ取込設定
        Public Xml顧客売価4S As String              'データ取込設定
        Public Xml顧客売価5 As String               'データ取込設定
        Public Xml顧客売価5S As String              'データ取込設定
        Public Xml顧客売価6 As String               'データ取込設定
        Public Xml顧客売価6S As String              'データ取込設定
        Public Xml顧客売価7 As String               'データ取込設定
        Public Xml顧客売価7S As String              'データ取込設定
        Public Xml顧客売価8 As String               'データ取込設定
        Public Xml顧客売価8S As String              'データ取込設定
        Public Xml顧客売価9 As String               'データ取込設定
        Public Xml顧客売価9S As String              'データ取込設定
        Public Xml顧客売価10 As String              'データ取込設定
        Public Xml顧客売価10S As String             'データ取込設定
        Public Xml発売日 As String                  '　発　売　日      データ取込設定
        Public Xml締切日 As String                  '　締　切　日      データ取込設定
        Public Xmlメモ As String                    '　メ　　　モ      データ取込設定
        Public Xml売上値引率 As String              'データ取込設定
        Public Xml最小発注数 As String              'データ取込設定
        Public Xml最大発注数 As String              'データ取込設定
        Public Xml画像ファイル名 As String          'データ取込設定
        Public Xml免税区分 As String                'データ取込設定
        Public Xml付与ポイント As String            'データ取込設定
        Public Xml発注区分 As String                'データ取込設定
        Public Xml発注単位 As String                'データ取込設定
        Public Xml発注停止 As String                'データ取込設定
        Public Xmlパーセント歩積み As String        'データ取込設定
        Public Xml金額歩積み As String              'データ取込設定
        Public Xml歩積みフラグ As String            'データ取込設定
        Public Xml素原価込 As String                '素原価込   　
        Public Xml素原価 As String                  '　素原　価        　データ取込設定
        Public Xml素原価1込 As String               '素原価1込
        Public Xml素原価1 As String                 '　素原　価１       データ取込設定
        Public Xml素原価2込 As String               '素原価2込
        Public Xml素原価2 As String                 '　素原　価２       データ取込設定
        Public Xml特素原価込 As String              '　特　素原価       データ取込設定
        Public Xml特素原価 As String                '　特　素原価       データ取込設定
        Public Xml発注点 As String                  'データ取込設定
        Public Xml適正在庫 As String                'データ取込設定
        Public Xml帳票ヘッダーA As String           'Bumon マスターに追加
        Public Xmlプリンター As String
    End Structure



    ''' <summary>
    ''' Returns decSou with tax added (blnTAX True) or taken out (False), using the rate number of department intBUMON and the rate in force
    ''' on intDATE. intKETA is handed to the shared tax object.
    ''' </summary>
    Private Function FncTAX_Comp(ByVal decSou As Decimal, ByVal blnTAX As Boolean, ByVal intBUMON As Integer, ByVal inttaxkubn As Integer, ByVal intDATE As Integer, ByVal intKETA As Integer) As Decimal
        Dim intTAXNO As Integer                         '税率NO
        Dim drowDATA As DataRow
        Dim ObjKey(0) As Object

        FncTAX_Comp = 0

        ' Stored on the shared tax object before the computation, because FncTaxSyori never sets
        ' it. gobj共通TAX is shared, so this value stays for later calls.
        gobj共通TAX.mintInKeta = intKETA

        'データの取得
        ' キー情報設定
        ObjKey(0) = intBUMON
        drowDATA = gdtbBumon.Rows.Find(ObjKey)
        ' When the department is not found, rate number 1 and class 0 are used, even if 9 was
        ' passed in.
        If drowDATA Is Nothing Then
            intTAXNO = 1
            inttaxkubn = 0
        Else
            intTAXNO = drowDATA.Item("TAXNO")
            ' Class 9 means take the class from the department's URITAX. Any other class is used
            ' as given. The parameter is ByVal, so the caller's variable is not changed.
            If inttaxkubn = 9 Then
                inttaxkubn = drowDATA.Item("URITAX")
            End If
        End If

        '税計算
        If blnTAX Then
            FncTAX_Comp = FncTaxSyori(intDATE, intTAXNO, inttaxkubn, mintHasu, True, decSou)
        Else
            FncTAX_Comp = FncTaxSyori(intDATE, intTAXNO, inttaxkubn, mintHasu, False, decSou)
        End If

    End Function

    Private Function FncTaxSyori(ByVal intDate As Integer, ByVal intTaxNo As Integer, ByVal intTaxKubn As Integer, ByVal intHasu As Integer, ByVal blnIN As Boolean, ByVal decSouData As Decimal) As Decimal
        Dim decTaxData As Decimal
        Dim intTAX As Integer
        Dim dataTAX As DataRow
        Dim ObjKey(0) As Object


        FncTaxSyori = decSouData

        ' Class 2 returns the amount unchanged and skips both the table lookup and the shared tax
        ' object.
        If intTaxKubn = 2 Then Exit Function

        ObjKey(0) = intTaxNo
        dataTAX = gdtbTax.Rows.Find(ObjKey)
        ' If neither the requested rate number nor row 1 exists, decTaxData stays 0 and the
        ' computation below still runs with a rate of 0.
        If dataTAX Is Nothing Then
            ObjKey(0) = 1
            dataTAX = gdtbTax.Rows.Find(ObjKey)
            If dataTAX Is Nothing Then
            Else
                'データセット
                If CInt(dataTAX.Item("ZDATE")) = 0 Or CInt(dataTAX.Item("ZDATE")) > intDate Then
                    ' intTAX is an Integer, so a fractional rate in the table is rounded to a
                    ' whole number on assignment.
                    intTAX = dataTAX.Item("RITU1")
                Else
                    intTAX = dataTAX.Item("RITU2")
                End If
                decTaxData = intTAX
            End If
        Else
            '税処理
            If CInt(dataTAX.Item("ZDATE")) = 0 Or CInt(dataTAX.Item("ZDATE")) > intDate Then
                intTAX = dataTAX.Item("RITU1")
            Else
                intTAX = dataTAX.Item("RITU2")
            End If
            decTaxData = intTAX
        End If

        '計算 =========================================
        If blnIN = True Then        '内税計算
            ' The shared object works through its fields. The input, mintInType and rate are set,
            ' subTAXIN runs, and the result is read from mdecTAXInData. mintInKeta is not set
            ' here, so a direct call uses whatever value was left by the last caller.
            gobj共通TAX.mdecTAXOutData = decSouData
            gobj共通TAX.mintInType = intHasu
            gobj共通TAX.mintTAX = decTaxData
            gobj共通TAX.subTAXIN()
            Return (gobj共通TAX.mdecTAXInData)
        Else                        '外税計算
            ' Same field sequence for the exclusive path, with the result read from
            ' mdecTAXOutData.
            gobj共通TAX.mdecTAXInData = decSouData
            gobj共通TAX.mintInType = intHasu
            gobj共通TAX.mintTAX = decTaxData
            gobj共通TAX.subTAXOut()
            Return (gobj共通TAX.mdecTAXOutData)
        End If

    End Function

    ''' <summary>
    ''' Sets the globals gintTaxBumon and gintTaxUKubn for line intline. This overwrites the product
    ''' buffer in gobjSyohn.
    ''' </summary>
    Private Sub SubBumonTaxkubn_Get_Update(ByVal intline As Integer)
        '部門・消費税率区分設定

        With gobjSyohn

            ' Cleared first so that fields from an earlier lookup do not stay in the key or in the
            ' result.
            .sub商品_Clear_All()                                  '商品

            .mudtSYOHN(0).mintKAISYA = gintIni会社
            .mudtSYOHN(0).mintTENPO = gudtSYOHN(intline).mintTENPO
            .mudtSYOHN(0).mlngCD = gudtSYOHN(intline).mlngCD

            ' If the product already exists, a value not taken from this line falls back to the
            ' stored record. For a new product it falls back to 0.
            If .fnc商品_get() Then      '仮登録(消費)
                ' When item 8's flag is 1, the department comes from gudtSYOHN(intline) whether or
                ' not the product exists.
                If gudt項目Data(8).intFlag = 1 Then
                    gintTaxBumon = gudtSYOHN(intline).mintBUMON
                Else
                    gintTaxBumon = .mudtSYOHN(0).mintBUMON
                End If

                ' When item 15's flag is 1, URITAX comes from gudtSYOHN(intline), in the same way
                ' as the department.
                If gudt項目Data(15).intFlag = 1 Then
                    gintTaxUKubn = gudtSYOHN(intline).mintURITAX
                Else
                    gintTaxUKubn = .mudtSYOHN(0).mintURITAX
                End If
            Else
                If gudt項目Data(8).intFlag = 1 Then
                    gintTaxBumon = gudtSYOHN(intline).mintBUMON
                Else
                    gintTaxBumon = 0
                End If

                If gudt項目Data(15).intFlag = 1 Then
                    gintTaxUKubn = gudtSYOHN(intline).mintURITAX
                Else
                    gintTaxUKubn = 0
                End If

            End If
        End With

    End Sub

    Private Function FncPDFFile_Out() As Integer

        Dim intRtn As Integer

        gobjCommDB.mstrCSV_Write_Title = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "ＰＤＦ書出し"
        gobjCommDB.mstrCSV_Write_Path = gstrIniPDF_PATH
        gobjCommDB.mstrCSV_Write_Name = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "_" & gstrPGMID & ".PDF"
        gobjCommDB.mstrCSV_Write_Filter = "PDFファイル(*.pdf)|*.PDF"
        gobjCommDB.mstrCSV_Write_Filter_Chk = ".PDF"


        ' Driven by the mstrCSV_Write_* fields set above. The outcome is read back from
        ' mstrCSV_Write_File_Name and mintCSV_Write_Status.
        gobjCommDB.pfcCSV_Write_Main()

        Dim strFileName As String = gobjCommDB.mstrCSV_Write_File_Name
        intRtn = gobjCommDB.mintCSV_Write_Status

        ' Status 0, 1 and 2 map to messages 29, 21 and 22, and any other status maps to message
        ' 20. If a message lookup fails, mcntFPstrMsg keeps its previous text and that text is
        ' shown again.
        If intRtn = 0 Then
            If gobjCommDB.FncGET_MSG(29, 29) = True Then
                CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
            End If
            CntFP.cntsubFP_Disp(5) 'Ｆキーパネルへメッセージを表示
        ElseIf intRtn = 1 Then
            If gobjCommDB.FncGET_MSG(21, 21) = True Then
                CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
            End If
            CntFP.cntsubFP_Disp(5) 'Ｆキーパネルへメッセージを表示
        ElseIf intRtn = 2 Then
            If gobjCommDB.FncGET_MSG(22, 22) = True Then
                CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
            End If
            CntFP.cntsubFP_Disp(5) 'Ｆキーパネルへメッセージを表示
        Else
            If gobjCommDB.FncGET_MSG(20, 20) = True Then
                CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
            End If
            CntFP.cntsubFP_Disp(5) 'Ｆキーパネルへメッセージを表示
        End If
        ' The raw status is returned, so callers can tell the four outcomes apart.
        Return intRtn

    End Function

    '------------------------------------------------------------------------------------------------------------------------------------------------------------------
    '機能      : 画面の項目を初期化するサブルーチン
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------
    '引数      : 
    '          : 
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------
    '戻り値    : なし
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------
    '機能説明  : 
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------
    '備考      : 
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------
    '履歴      : 2016/08/22 仕入日付/得意先/仕入先追加対応
    '          : 2017.06.12 更新区分追加対応
    '----------------------------------------------------------------------------------------------------------------------------------------------------------------
    Public Sub sub画面初期化()


        '-----------------
        '画面項目設定処理
        '-----------------
        If gudt項目Data(2).intFlag = 1 Then
            ' The store labels are only ever hidden here, never shown again, so a later call with
            ' the flag changed does not restore them.
            Me.lblTenpo.Visible = False
            Me.lblTenpoNM.Visible = False
        End If
        lblTitle.Text = Trim(gstrH1280MHTitle)

        If gint1LineFlag = 1 Then
            ' An empty gstr種別 gives the message without the type name.
            If gstr種別 = "" Then
                lbl種別.Text = "種別の行があります。"
            Else
                lbl種別.Text = "種別の行があります。種別は : " & gstr種別 & " です。 "
            End If
        Else
            lbl種別.Text = "種別の行はありません。"
        End If
        If gint2LineFlag = 1 Then
            lblヘッド.Text = "ヘッドの行があります。"
        Else
            lblヘッド.Text = "ヘッドの行はありません。"
        End If


        ' All counters start blank rather than 0 until an import fills them.
        txtCSV_File.Text = ""
        lblRead_Co.Text = ""
        lblOK_Co.Text = ""
        lblNG_Co.Text = ""
        lblTenpoNM.Text = ""
        lblSyori_Co.Text = ""
        lblTouroku_ICo.Text = ""
        lblTouroku_UCo.Text = ""
        lblLastSiireCo.Text = ""
        lblHinbanCo.Text = ""

        '選択店舗の初期化
        gFrm店舗選択.mstr名称 = "対象店舗自由"
        gFrm店舗選択.subProc_Ｇ全解除()

        '---------------------------------
        'Fkeyの表示設定
        '---------------------------------
        Fkey(1) = True     ' 変更
        ' Indexes not set here (0, 2, 4, 14 to 16, 18 to 20, 22 to 24) keep their previous
        ' values.
        Fkey(3) = True

        Fkey(5) = False
        Fkey(6) = False
        Fkey(7) = False
        Fkey(8) = False
        Fkey(10) = False

        Fkey(9) = True 'CSV(先頭行について追加)
        Fkey(11) = True     ' 取込

        Fkey(12) = False    ' 種別choose
        Fkey(13) = True     ' 品番チェックマル

        Fkey(17) = True     'ページ番号の付け加え
        Fkey(21) = True     ' 変更 V2.0.0.0 
        '---------------------------------
        'Fキーパネル用
        '---------------------------------
        Call subFkey_Function()
        ' The message is cleared after subFkey_Function, so the panel starts with no text.
        CntFP.mcntFPstrMsg = ""
        Call CntFP.cntsubFP_Disp(5)

        'プログレスバーのクリア
        CntFP.mcntFPintPbar(0) = 0
        CntFP.mcntFPintPbar(1) = 0
        ' Both progress values are zeroed before Disp(6) redraws the bar.
        Call CntFP.cntsubFP_Disp(6)
        '最終仕入表示
        If gintIni最終仕入Set = 1 Then
            ' There is no Else branch, so when the setting is not 1 these labels keep whatever
            ' visibility they already had.
            Me.lblLastSiire.Visible = True
            Me.lblLastSiireCo.Visible = True
        End If


        '品番表示
        If gintHinban_Syori = 1 Then
            ' Same rule as above for the item-number labels.
            Me.lblHinban.Visible = True
            Me.lblHinbanCo.Visible = True
        End If

    End Sub

End Class
