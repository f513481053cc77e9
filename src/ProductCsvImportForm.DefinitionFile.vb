' Resets one line of the product work array, fills its tax and point-multiplier defaults from the
' department table, and loads the XML definition that drives the CSV import screen.
' subXml_画面定義_Read chooses the definition path, deserializes it as Shift_JIS into mXml画面定義 and
' then hands off to subXml_to_項目Data. When no file exists, subXML_NoFile first builds a built-in
' definition and writes it to that same path, so the next run reads it from disk. A line's
' department code must already be set before SubSYOHN_TAXPBAISU_Set runs, because that routine
' reads it from the record. A definition that fails to load shows a message and closes the form.
Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization

Partial Public Class ProductCsvImportForm
    Inherits System.Windows.Forms.Form
#Region "変数"
    
    'XML定義ファイル
    
#End Region
#Region "商品項目配列 SET サブルーチン"
    '************************************************************************************************
    '*  処理概要             商品項目配列 SET
    '*  モジュール名         SubGobjSyohn_New(ByVal intLine As Integer)
    '*  　　　               
    '*  引数         I/O     型          内容                                    
    '*               Input   integer     ライン
    '*  機能                 
    '*  備考                 
    '************************************************************************************************
    Private Sub SubGobjSyohn_New(ByVal intLine As Integer)

        ' All assignments below go to the gudtSYOHN element chosen by intLine, so intLine must lie
        ' within the array's bounds or the With block throws before any field is reset.
        With gudtSYOHN(intLine)

            ' Numeric fields go back to zero and most string fields to an empty string, so a line
            ' reused for a new CSV row carries nothing over from the row it held before.
            .mintKAISYA = 0         ''  会社
            .mintTENPO = 0          ''  店舗
            .mlngCD = 0          ''  ＣＤ
            .mlngSCD = 0          ''  サブ商品
            .mstrNM = ""        ''  商品名漢字
            .mstrKANA = ""        ''  商品名カナ
            .mstrKIKAKU = ""        ''  商品名規格
            .mintBUMON = 0          ''  部門
            .mintMAKER = 0          ''  メーカー
            .mintCLASS = 0      ''  クラス
            .mintREPOT = 0      ''  レポート対象区分
            .mstrHINBAN = ""        ''  品番
            .mstrCOLOR = ""         ''  カラー名
            .mstrSSIZE = ""         ''  サイズ名
            .mintURITAX = 0           ''  税区分
            .mintSIRTAX = 0       ''  税区分
            .mintITAK = 0           ''  委託区分
            .mintSETKUB = 0      ''  セット区分
            .mintNKUBN1 = 0        ''  値引区分１
            .mintNKUBN2 = 0        ''  値引区分２
            .mintPBAISU = 0         ''  ポイント倍数
            .mintMIX = 0          ''  ミックス区分
            .mintTANABAN = 0      ''  棚番
            .mlngTANTO = 0      ''  担当者
            .mintSYUKYU = 0      ''  酒級
            .mdecDOSUU = 0      ''  度数
            .mdecYOURYOU = 0      ''  容量
            .mdecIRISUU = 0            ''  入り数
            .mintTANI = 0         ''  単位
            .mdecTEIKA = 0      ''  定価
            .mdecIDKIN = 0             ''  移動平均原価

            ' Supplier and the current sell and cost prices, each stored with a tax-included (…S)
            ' and a tax-excluded value, are cleared together so the pair never disagrees.
            .mintSIIRE = 0         ''  仕入先

            .mdecUKINS = 0      ''  売価込み
            .mdecUKIN = 0         ''  売価
            .mdecDKINS = 0      ''  原単価込み
            .mdecDKIN = 0         ''  原単価
            .mdecTUKINS = 0      ''  特売売価込み
            .mdecTUKIN = 0         ''  特売売価
            .mdecTDKINS = 0      ''  特売原単価込み
            .mdecTDKIN = 0         ''  特売原単価

            ' The registered (…1) and provisional (…2) supplier and price sets are cleared the
            ' same way as the current set above.
            .mintSIIRE1 = 0      ''  登録仕入先
            .mdecUKINS1 = 0      ''  登録売価込み1
            .mdecUKIN1 = 0        ''  登録売価1
            .mdecDKINS1 = 0      ''  登録原単価込み1
            .mdecDKIN1 = 0     ''  登録原単価1
            '+++++++++++++2001.02.24追加+++++++++++++
            .mintSIIRE2 = 0      ''  仮登録仕入先
            .mdecUKINS2 = 0      ''  仮登録売価込み2
            .mdecUKIN2 = 0        ''  仮登録売価2
            .mdecDKINS2 = 0      ''  仮登録原単価込み2
            .mdecDKIN2 = 0     ''  仮登録原単価2
            '+++++++++++++

            .mdecKUKIN1 = 0      ''  前回単価
            .mdecKUKIN2 = 0      ''  前々回単価
            .mdecKUKIN3 = 0      ''  最終単価

            .mintUDATE = 0      ''  更新日付
            .mintSETDATE = 0      ''  設定日付
            .mintHENDATE = 0      ''  変更日付
            .mintDELDATE = 0      ''  削除日付
            .mintKOSDATE = 0      ''  修正日付
            .mintKOSTIME = 0      ''  修正時刻
            .mintTNMTNO = 0      ''  担当者番号
            .mstrPGMID = ""         ''  プログラムＩＤ ADD 1999.05.13

            .mintSSDATE = 0               ''  初回仕入日付    ADD 1999/05/26
            .mintESDATE = 0                ''  最終仕入日付    ADD 1999/05/26
            .mintCOLONO = 0       ''  色番号
            .mintSIZENO = 0       ''  サイズ番号
            .mintKISETU = 0       ''  季節
            .mintGENKA = 0       ''  原価金額
            .mintPRES = 0       ''  プレス
            .mintKIKAKCD1 = 0       ''  企画コード１
            .mintKIKAKCD2 = 0       ''  企画コード２
            .mintKIKAKCD3 = 0       ''  企画コード３
            .mintKIKAKCD4 = 0       ''  企画コード４
            .mintKIKAKCD5 = 0       ''  企画コード５
            .mintKIKAKCD6 = 0       ''  企画コード６

            .mintHINKUBN1 = 0       ''  品番１
            .mintHINKUBN2 = 0       ''  品番２
            .mdecZKOSU = 0           ''  在庫数量         2000/10/11
            .mdecZDKEI = 0           ''  在庫下代         2000/10/11
            .mdecZUKEI = 0           ''  在庫上代
            ' This free item resets to a single space rather than an empty string, so any code
            ' that compares it with "" will see it as filled.
            .mstrOPEN1 = " "     ''  自由項目１   ''2001.01.29
            .mintKINKYU = 0          ''  緊急登録              2002/10/23
            .mintKDATE = 0          ''  決済日付              2002/10/23
            ' The ten customer price pairs, tax-excluded and tax-included, are all zeroed so none
            ' of them keeps a value from an earlier row.
            .mdecHUkin1 = 0             ''  顧客売価１　　おそらく抜き（２）   2004/02/21
            .mdecHUkin1S = 0            ''  顧客売価１　　おそらく込み（２）   2004/02/21
            .mdecHUkin2 = 0             ''  顧客売価２　　おそらく抜き（２）   2004/02/21
            .mdecHUkin2S = 0            ''  顧客売価２　　おそらく込み（２）   2004/02/21
            .mdecHUkin3 = 0             ''  顧客売価３　　おそらく抜き（２）   2004/02/21
            .mdecHUkin3S = 0            ''  顧客売価３　　おそらく込み（２）   2004/02/21
            .mdecHUkin4 = 0             ''  顧客売価４　　おそらく抜き（２）   2004/02/21
            .mdecHUkin4S = 0            ''  顧客売価４　　おそらく込み（２）   2004/02/21
            .mdecHUkin5 = 0             ''  顧客売価５　　おそらく抜き（２）   2004/02/21
            .mdecHUkin5S = 0            ''  顧客売価５　　おそらく込み（２）   2004/02/21
            .mdecHUkin6 = 0             ''  顧客売価６　　おそらく抜き（２）   2004/02/21
            .mdecHUkin6S = 0            ''  顧客売価６　　おそらく込み（２）   2004/02/21
            .mdecHUkin7 = 0             ''  顧客売価７　　おそらく抜き（２）   2004/02/21
            .mdecHUkin7S = 0            ''  顧客売価７　　おそらく込み（２）   2004/02/21
            .mdecHUkin8 = 0             ''  顧客売価８　　おそらく抜き（２）   2004/02/21
            .mdecHUkin8S = 0            ''  顧客売価８　　おそらく込み（２）   2004/02/21
            .mdecHUkin9 = 0             ''  顧客売価９　　おそらく抜き（２）   2004/02/21
            .mdecHUkin9S = 0            ''  顧客売価９　　おそらく込み（２）   2004/02/21
            .mdecHUkin10 = 0            ''  顧客売価１０　　おそらく抜き（２）   2004/02/21
            .mdecHUkin10S = 0           ''  顧客売価１０　　おそらく込み（２）   2004/02/21
            .mintHTDATE = 0             ''  発売日付              2004/02/21
            .mintSMDATE = 0             ''  締切日付              2004/02/21
            .mstrMEMO = ""          ''  メモ                  2004/02/21
            .mintNBRITU = 0             ''  値引率                  2004/02/21
            .mintHMINSUU = 0             ''  最少発注数               2004/02/21
            .mintHMAXSUU = 0             ''  最大発注数               2004/02/21
            .mstrGAZOU = ""          ''  画像ファイル          2004/02/21
            .mintHATEN = 0             ''  付与ポイント           2004/02/21
            .mdecTZAIKO = 0             ''  日歩計算              2004/02/21
            .mintMenKubn = 0             ''  免税区分              2011/02/22
            .mintFPOINT = 0        ''　ポイント分類              2012/01/25

            ''2012-02-28 Start ---------------------------------------------
            .mintHKUBN = 0            ''　発注区分
            .mdecHALOT = 0            ''　ロット
            .mintHATDATE = 0            ''　発注停止日付
            ''2012-02-28 End -----------------------------------------------

            .mdecBUDUMI_P = 0          '　％歩積み              2013/11/06
            .mdecBUDUMI_PKIN = 0       '　％歩積み金額          2013/11/06
            .mdecBUDUMI_PKIN1 = 0      '　％歩積み金額1         2019/09/20
            .mdecBUDUMI_PKIN2 = 0      '　％歩積み金額2         2019/09/20
            .mdecBUDUMI_TPKIN = 0      '　2019/09/20
            .mintBUDUMI_KIN = 0        '　歩積み金額            2013/11/06
            .mintBUDUMI_FLG = 0        '　歩積みフラグ          2013/11/06

            ' The 素 cost fields mirror the current, registered, provisional and special cost sets,
            ' each with a tax-included and a tax-excluded value.
            .mdecSDKINS = 0 '素売単価込み
            .mdecSDKIN = 0  '素売単価
            .mdecSDKINS1 = 0 '素売単価込み
            .mdecSDKIN1 = 0  '素売単価
            .mdecSDKINS2 = 0 '素売単価込み
            .mdecSDKIN2 = 0  '素売単価
            .mdecTSDKINS = 0 '素売単価込み
            .mdecTSDKIN = 0  '素売単価

            ' The fields from here on are bookkeeping for the CSV list and its checks, not product
            ' data.
            .mintHinban_Flag = 0  'CSV一覧用に追加
            ' The line starts out not selected as a target; later steps are expected to set this
            ' flag once the row qualifies.
            .mblnTaisyou = False
            ' An error code of zero together with a one-space message is the cleared error state
            ' for the line.
            .mintERR = 0            'エラーコード
            .mstrErr = " "          'エラー内容

            ' These counters reset to zero for each row so that item-number and colour-number
            ' checks start fresh.
            .mintHinban_N = 0       '品番エラー回避用
            .mintColor_N = 0        'カラーNo エラー回避用

            ' The ordering fields are cleared; the points and month-start stock fields are set to
            ' zero a second time, leaving the same result.
            .mintHKosu = 0                  '発注単位数
            .mintHCDate = 0                 '発注停止日付
            .mintBHDate = 0                 '発注停止日付（比較用）
            .mintHATEN = 0                  '付与ポイント
            .mdecTZAIKO = 0                 '月初在庫
        End With
    End Sub

#End Region
#Region "税区分、歩積み（％）設定"
    '************************************************************************************************
    '*  処理概要            税区分、歩積み（％）設定
    '*  モジュール名        SYOHN_TAXPBAISU_Set(intLine)
    '*  　　　              
    '*  引数                  I/O     型          内容                                    
    '*                      Input   integer     ライン
    '*                       
    '*  機能                税区分、歩積み（％）設定
    '*  備考                
    '************************************************************************************************
    Private Sub SubSYOHN_TAXPBAISU_Set(ByVal intLine As Integer)

        ' Looks up the line's department and copies its default sales tax, purchase tax and point
        ' multiplier into the line when the matching system switches allow it.
        Dim dRowBumon As DataRow ''部門データ

        ' The department comes from the line itself, so the record must be filled from the CSV
        ' before this runs.
        Dim intBumon As Integer = gudtSYOHN(intLine).mintBUMON     ''部門コード
        ' Rows.Find takes the primary-key values as an Object array, so gdtbBumon must have a
        ' single-column primary key for this one-element key to match.
        Dim key_1(0) As Object
        ' A department of zero means none was given, so the line keeps its current tax and
        ' multiplier values.
        If intBumon = 0 Then
            Exit Sub
        End If
        key_1(0) = intBumon
        ''部門データ
        dRowBumon = gdtbBumon.Rows.Find(key_1)
        ' A department that is missing from the table also leaves the line unchanged rather than
        ' raising an error.
        If dRowBumon Is Nothing Then
            Exit Sub
        End If
        ' Tax defaults are copied only when gintBUMON_TAX is 1. Within that, each tax type is
        ' skipped when its switch is 99. Example: gintURITAX = 0 and gintSIRTAX = 99 copies URITAX
        ' only, leaving mintSIRTAX as it was.
        If gintBUMON_TAX = 1 Then                   ''２．初期税率設定 1
            If gintURITAX <> 99 Then
                ' CInt on a DBNull column value throws InvalidCastException, so the department row
                ' must hold a number in URITAX (and likewise in SIRTAX and PBAISU).
                gudtSYOHN(intLine).mintURITAX = CInt(dRowBumon.Item("URITAX"))
            End If
            If gintSIRTAX <> 99 Then
                gudtSYOHN(intLine).mintSIRTAX = CInt(dRowBumon.Item("SIRTAX"))
            End If
        End If

        ' The point multiplier follows the same pattern: it is copied only when gintBUMON_PBAISU
        ' is 1 and gintPBAISU is not 99.
        If gintBUMON_PBAISU = 1 Then ''３．歩積み % 初期設定 1
            If gintPBAISU <> 99 Then
                gudtSYOHN(intLine).mintPBAISU = CInt(dRowBumon.Item("PBAISU"))
            End If
        End If
    End Sub
    ''' <summary>
    ''' Resolves the definition file path into mstrXml画面定義_File, then either loads it or creates it;
    ''' both successful paths end in subXml_to_項目Data.
    ''' </summary>
    Private Sub subXml_画面定義_Read()

        ' When gintSYS_TYPE is 1, a definition file placed in the CSV read folder takes priority
        ' over the one in the application folder.
        If gobjCommDB.gintSYS_TYPE = 1 Then

            ' The file name here is fixed, so only this exact name in gstrIniCSV_READ_PATH is
            ' picked up.
            mstrXml画面定義_File = gstrIniCSV_READ_PATH & "\H1280MH_商品CSV取込.Xml"
            If File.Exists(mstrXml画面定義_File) = False Then
                ' If that file is absent, the path falls back to the application path, which is
                ' where a default definition will be written if needed.
                mstrXml画面定義_File = gstrAPL_PATH & mstr画面定義_File
            End If
        Else
            ' All other system types read only the application-path definition.
            mstrXml画面定義_File = gstrAPL_PATH & mstr画面定義_File
        End If

        If File.Exists(mstrXml画面定義_File) = True Then
            ' Shift_JIS matches the encoding subXML_NoFile writes with, so a generated file reads
            ' back with the same Japanese labels.
            Dim sr As StreamReader = New StreamReader(mstrXml画面定義_File, Shift_JIS)
            Try
                ' serializer must have been built for the XmlData type; a malformed or mismatched
                ' file throws here and goes to the Catch block.
                mXml画面定義 = CType(serializer.Deserialize(sr), XmlData)
                ' The reader is closed before mapping begins, so subXml_to_項目Data works only on
                ' the deserialized object and not on the open file.
                sr.Close()
                ' Mapping runs only after a successful load. An exception raised inside the
                ' mapping is also caught below, and closing the reader again there does no harm.
                subXml_to_項目Data()
            Catch ex As Exception

                With gobjCommDB
                    ' Message 90/90 is displayed only when FncGET_MSG reports that it found the
                    ' message; otherwise the failure passes silently apart from the form closing.
                    If .FncGET_MSG(90, 90) = True Then
                        MsgBox(.mstrMsg_1)
                    End If
                End With
                sr.Close()

                ' The form is closed because the import cannot run without a definition. Control
                ' still returns to whoever called this method.
                Me.Close()
            End Try

        Else

            ' With no file at the chosen path, the built-in definition is written there first, and
            ' the freshly filled object is then mapped just as a loaded file would be.
            subXML_NoFile()

            subXml_to_項目Data()

        End If
    End Sub
    ''' <summary>
    ''' Fills every field of mXml画面定義 with a fixed comma-separated definition string and serializes
    ''' the result to mstrXml画面定義_File, replacing any file already at that path.
    ''' </summary>
    Private Sub subXML_NoFile()
        ' This first row labels the columns the following rows use: a name, then Flag, col, Check,
        ' Num, Zero and Byte, followed by empty trailing fields.
        mXml画面定義.Xml名称 = "Dummy,   商品ＣＳＶ取込オリジナル,Flag,col,Check,Num,Zero,Byte,,"
        mXml画面定義.Xmlタイトル = "Dummy,   商品ＣＳＶ取込  処理,0001,014,00000,000,0000,0000,,"
        mXml画面定義.Xml種別 = "Dummy,                           ,0001,000,00000,000,0000,0000,,"
        mXml画面定義.Xmlヘダー = "Dummy,                     商品,0001,000,00000,000,0000,0000,,"
        mXml画面定義.Xml店舗 = "Dummy,                       店舗,0000,000,00001,001,0001,0005,,"
        ' Read against the labels in the first row, the product row has Flag 0001, col 001, Check
        ' 00001, Num 001, Zero 0001 and Byte 0014.
        mXml画面定義.Xml商品 = "Dummy,                       商品,0001,001,00001,001,0001,0014,,"
        mXml画面定義.Xmlサブ = "Dummy,                   サブ商品,0001,002,00000,001,0000,0014,,"
        mXml画面定義.Xml漢字 = "Dummy,                 商品名漢字,0001,003,00000,000,0000,0050,,"
        mXml画面定義.Xmlカナ = "Dummy,                 商品名カナ,0001,004,00000,000,0000,0032,,"
        mXml画面定義.Xml規格 = "Dummy,                 商品名規格,0001,005,00000,000,0000,0016,,"
        mXml画面定義.Xml部門 = "Dummy,                       部門,0001,007,00001,001,0001,0004,,"
        mXml画面定義.Xmlメーカー = "Dummy,               メーカー,0001,008,00001,001,0000,0009,,"
        mXml画面定義.Xmlクラス = "Dummy,                   クラス,0001,006,00001,001,0000,0004,,"
        mXml画面定義.Xmlレポ = "Dummy,                   レポート,0001,023,00000,001,0000,0004,,"

        ' Item number, colour name and size name take CSV columns 049 to 051, which lie outside
        ' the order they appear in within this method.
        mXml画面定義.Xml品番 = "Dummy,                       品番,0001,049,00001,000,0000,0015,,"
        mXml画面定義.Xmlカラー = "Dummy,                 カラー名,0001,050,00000,000,0000,0010,,"
        mXml画面定義.Xmlサイズ = "Dummy,                 ザイズ名,0001,051,00000,000,0000,0010,,"

        mXml画面定義.Xml税売上 = "Dummy,                 税(売上),0001,011,00000,001,0000,0001,,"
        mXml画面定義.Xml税仕入 = "Dummy,                 税(仕入),0001,012,00000,001,0000,0001,,"
        mXml画面定義.Xml委託 = "Dummy,                   委託区分,0001,013,00000,001,0000,0001,,"
        mXml画面定義.Xmlセット = "Dummy,                 セット物,0001,014,00000,001,0000,0001,,"
        mXml画面定義.Xml値引1 = "Dummy,                    値引１,0001,057,00000,001,0000,0001,,"
        mXml画面定義.Xml値引2 = "Dummy,                    値引２,0001,058,00000,001,0000,0001,,"
        mXml画面定義.Xmlポイント = "Dummy,           ポイント倍数,0001,059,00000,001,0000,0002,,"
        mXml画面定義.Xmlミックス = "Dummy,           ミックマッチ,0001,015,00000,001,0000,0003,,"
        mXml画面定義.Xml棚番 = "Dummy,                     棚番号,0001,016,00000,001,0000,0008,,"

        mXml画面定義.Xml担当者 = "Dummy,                   担当者,0001,022,00001,001,0000,0005,,"
        mXml画面定義.Xml酒級 = "Dummy,                       酒級,0001,017,00001,001,0000,0002,,"
        mXml画面定義.Xml度数 = "Dummy,                       度数,0001,018,00001,001,0000,0002,,"
        mXml画面定義.Xml容量 = "Dummy,                       容量,0001,019,00000,001,0000,0008,,"
        mXml画面定義.Xml入り数 = "Dummy,                   入り数,0001,020,00000,001,0000,0011,,"
        mXml画面定義.Xml単位 = "Dummy,                       単位,0001,021,00000,001,0000,0002,,"
        mXml画面定義.Xml定価 = "Dummy,                       定価,0001,009,00000,001,0000,0011,,"

        mXml画面定義.Xml移動平均 = "Dummy,           移動平均原価,0001,010,00000,001,0000,0011,,"


        mXml画面定義.Xml仕入先 = "Dummy,                   仕入先,0001,024,00000,001,0000,0006,,"
        mXml画面定義.Xml売価込 = "Dummy,               売価(税込),0001,027,00000,001,0000,0011,,"
        mXml画面定義.Xml売価 = "Dummy,                 売価(税抜),0001,028,00000,001,0000,0011,,"
        mXml画面定義.Xml原価込 = "Dummy,               原価(税込),0001,029,00000,001,0000,0011,,"
        mXml画面定義.Xml原価 = "Dummy,                 原価(税抜),0001,030,00000,001,0000,0011,,"
        mXml画面定義.Xml特売価込 = "Dummy,         特売売価(税込),0001,031,00000,001,0000,0011,,"
        mXml画面定義.Xml特売価 = "Dummy,           特売売価(税抜),0001,032,00000,001,0000,0011,,"
        mXml画面定義.Xml特原価込 = "Dummy,         特売原価(税込),0001,033,00000,001,0000,0011,,"
        mXml画面定義.Xml特原価 = "Dummy,           特売原価(税抜),0001,034,00000,001,0000,0011,,"

        mXml画面定義.Xml仕入先1 = "Dummy,                 仕入先1,0001,035,00000,001,0000,0006,,"
        mXml画面定義.Xml売価1込 = "Dummy,             売価1(税込),0001,038,00000,001,0000,0011,,"
        mXml画面定義.Xml売価1 = "Dummy,               売価1(税抜),0001,039,00000,001,0000,0011,,"
        mXml画面定義.Xml原価1込 = "Dummy,             原価1(税込),0001,040,00000,001,0000,0011,,"
        mXml画面定義.Xml原価1 = "Dummy,               原価1(税抜),0001,041,00000,001,0000,0011,,"
        mXml画面定義.Xml仕入先2 = "Dummy,                 仕入先2,0001,042,00000,001,0000,0006,,"
        mXml画面定義.Xml売価2込 = "Dummy,             売価2(税込),0001,045,00000,001,0000,0011,,"
        mXml画面定義.Xml売価2 = "Dummy,               売価2(税抜),0001,046,00000,001,0000,0011,,"
        mXml画面定義.Xml原価2込 = "Dummy,             原価2(税込),0001,047,00000,001,0000,0011,,"
        mXml画面定義.Xml原価2 = "Dummy,               原価2(税抜),0001,048,00000,001,0000,0011,,"
        mXml画面定義.Xml顧客単価1 = "Dummy,             顧客単価1,0001,066,00000,001,0000,0011,,"
        mXml画面定義.Xml顧客単価2 = "Dummy,             顧客単価2,0001,067,00000,001,0000,0011,,"
        mXml画面定義.Xml顧客単価3 = "Dummy,  　         顧客単価3,0001,068,00000,001,0000,0011,,"


        mXml画面定義.Xml最終売上 = "Dummy,               最終売上,0001,071,00000,001,0000,0008,,"
        mXml画面定義.Xml最初仕入 = "Dummy,               最初仕入,0001,072,00000,001,0000,0008,,"
        mXml画面定義.Xml最終仕入 = "Dummy,               最終仕入,0001,073,00000,001,0000,0008,,"

        mXml画面定義.Xmlカラー番 = "Dummy,               カラー番,0001,052,00001,001,0000,0004,,"
        mXml画面定義.Xmlサイズ番 = "Dummy,               サイズ番,0001,053,00001,001,0000,0004,,"
        mXml画面定義.Xml季節 = "Dummy,                       季節,0001,054,00001,001,0000,0002,,"
        mXml画面定義.Xml原価金額 = "Dummy,               原価金額,0001,055,00000,001,0000,0009,,"
        mXml画面定義.Xmlプレス = "Dummy,                   プレス,0001,056,00000,001,0000,0009,,"
        mXml画面定義.Xml企画1 = "Dummy,                     企画1,0001,060,00001,001,0000,0003,,"
        mXml画面定義.Xml企画2 = "Dummy,                     企画2,0001,061,00001,001,0000,0003,,"
        mXml画面定義.Xml企画3 = "Dummy,                     企画3,0001,062,00001,001,0000,0003,,"
        mXml画面定義.Xml企画4 = "Dummy,                     企画4,0001,063,00001,001,0000,0003,,"
        mXml画面定義.Xml企画5 = "Dummy,                     企画5,0001,064,00001,001,0000,0003,,"
        mXml画面定義.Xml企画6 = "Dummy,                     企画6,0001,065,00001,001,0000,0003,,"
        mXml画面定義.Xml品番1 = "Dummy,                     品番1,0001,069,00001,001,0000,0003,,"
        mXml画面定義.Xml品番2 = "Dummy,                     品番2,0001,070,00001,001,0000,0003,,"

        ' The three stock rows share col 000, which is also the value used by the type and header
        ' rows above.
        mXml画面定義.Xml在庫数量 = "Dummy,               在庫数量,0001,000,00000,001,0000,0011,,"
        mXml画面定義.Xml在庫下代 = "Dummy,               在庫下代,0001,000,00000,001,0000,0011,,"
        mXml画面定義.Xml在庫上代 = "Dummy,               在庫上代,0001,000,00000,001,0000,0011,,"

        mXml画面定義.Xml自由1 = "Dummy,                     自由1,0001,074,00000,000,0000,0010,,"
        mXml画面定義.Xml緊急登録 = "Dummy,               緊急登録,0001,075,00000,001,0000,0001,,"
        ' From the settlement date through the closing date, Flag is 0000, unlike the rows before
        ' them, which mostly use 0001.
        mXml画面定義.Xml決済日付 = "Dummy,               決済日付,0000,076,00000,001,0000,0008,,"
        mXml画面定義.Xml顧客売価1 = "Dummy,      顧客売価1(抜き),0000,077,00000,001,0000,0008,,"
        mXml画面定義.Xml顧客売価1S = "Dummy,     顧客売価1(込み),0000,078,00000,001,0000,0008,,"
        mXml画面定義.Xml顧客売価2 = "Dummy,      顧客売価2(抜き),0000,079,00000,001,0000,0008,,"
        mXml画面定義.Xml顧客売価2S = "Dummy,     顧客売価2(込み),0000,080,00000,001,0000,0008,,"
        mXml画面定義.Xml顧客売価3 = "Dummy,      顧客売価3(抜き),0000,081,00000,001,0000,0008,,"
        mXml画面定義.Xml顧客売価3S = "Dummy,     顧客売価3(込み),0000,082,00000,001,0000,0008,,"
        mXml画面定義.Xml顧客売価4 = "Dummy,      顧客売価4(抜き),0000,083,00000,001,0000,0008,,"
        mXml画面定義.Xml顧客売価4S = "Dummy,     顧客売価4(込み),0000,084,00000,001,0000,0008,,"
        mXml画面定義.Xml顧客売価5 = "Dummy,      顧客売価5(抜き),0000,085,00000,001,0000,0008,,"
        mXml画面定義.Xml顧客売価5S = "Dummy,     顧客売価5(込み),0000,086,00000,001,0000,0008,,"
        mXml画面定義.Xml顧客売価6 = "Dummy,      顧客売価6(抜き),0000,087,00000,001,0000,0008,,"
        mXml画面定義.Xml顧客売価6S = "Dummy,     顧客売価6(込み),0000,088,00000,001,0000,0008,,"
        mXml画面定義.Xml顧客売価7 = "Dummy,      顧客売価7(抜き),0000,089,00000,001,0000,0008,,"
        mXml画面定義.Xml顧客売価7S = "Dummy,     顧客売価7(込み),0000,090,00000,001,0000,0008,,"
        mXml画面定義.Xml顧客売価8 = "Dummy,      顧客売価8(抜き),0000,091,00000,001,0000,0008,,"
        mXml画面定義.Xml顧客売価8S = "Dummy,     顧客売価8(込み),0000,092,00000,001,0000,0008,,"
        mXml画面定義.Xml顧客売価9 = "Dummy,      顧客売価9(抜き),0000,093,00000,001,0000,0008,,"
        mXml画面定義.Xml顧客売価9S = "Dummy,     顧客売価9(込み),0000,094,00000,001,0000,0008,,"
        mXml画面定義.Xml顧客売価10 = "Dummy,    顧客売価10(抜き),0000,095,00000,001,0000,0008,,"
        mXml画面定義.Xml顧客売価10S = "Dummy,   顧客売価10(込み),0000,096,00000,001,0000,0008,,"
        mXml画面定義.Xml発売日 = "Dummy,      　           発売日,0000,097,00000,001,0000,0008,,"
        mXml画面定義.Xml締切日 = "Dummy,               　　締切日,0000,098,00000,001,0000,0008,,"
        ' From the memo row on, Flag returns to 0001, and the col numbers continue in sequence
        ' from 099 to 122.
        mXml画面定義.Xmlメモ = "Dummy,                       メモ,0001,099,00000,000,0000,0050,,"
        mXml画面定義.Xml売上値引率 = "Dummy,          売上値引率,0001,100,00000,001,0000,0003,,"
        mXml画面定義.Xml最小発注数 = "Dummy,          最小発注数,0001,101,00000,001,0000,0006,,"
        mXml画面定義.Xml最大発注数 = "Dummy,          最大発注数,0001,102,00000,001,0000,0006,,"
        mXml画面定義.Xml画像ファイル名 = "Dummy,   画像ファイル名,0001,103,00000,000,0000,0030,,"
        mXml画面定義.Xml免税区分 = "Dummy,   免税区分,0001,104,00001,001,0001,0001,"
        mXml画面定義.Xml付与ポイント = "Dummy,      付与ポイント,0001,105,00000,001,0000,0003,,"
        mXml画面定義.Xml発注区分 = "Dummy,              発注区分,0001,107,00000,001,0000,0001,,"
        mXml画面定義.Xml発注単位 = "Dummy,            発注単位数,0001,108,00000,001,0000,0008,,"
        mXml画面定義.Xml発注停止 = "Dummy,            発注停止日,0001,109,00001,001,0000,0008,,"
        mXml画面定義.Xml発注点 = "Dummy,                   発注点,0001,110,00000,001,0000,0006,,"
        mXml画面定義.Xml適正在庫 = "Dummy,               適正在庫,0001,111,00000,001,0000,0008,,"
        mXml画面定義.Xmlパーセント歩積み = "Dummy,          ％歩積み,0001,112,00000,001,0000,0005,,"
        mXml画面定義.Xml金額歩積み = "Dummy,              金額歩積み,0001,113,00000,001,0000,0004,,"
        mXml画面定義.Xml歩積みフラグ = "Dummy,          歩積みフラグ,0001,114,00000,001,0000,0001,,"
        mXml画面定義.Xml素原価込 = "Dummy,              素原価(税込),0001,115,00000,001,0000,0011,,"
        mXml画面定義.Xml素原価 = "Dummy,                素原価(税抜),0001,116,00000,001,0000,0011,,"
        mXml画面定義.Xml素原価1込 = "Dummy,            素原価1(税込),0001,117,00000,001,0000,0011,,"
        mXml画面定義.Xml素原価1 = "Dummy,              素原価1(税抜),0001,118,00000,001,0000,0011,,"
        mXml画面定義.Xml素原価2込 = "Dummy,            素原価2(税込),0001,119,00000,001,0000,0011,,"
        mXml画面定義.Xml素原価2 = "Dummy,              素原価2(税抜),0001,120,00000,001,0000,0011,,"
        mXml画面定義.Xml特素原価込 = "Dummy,          特素原価(税込),0001,121,00000,001,0000,0011,,"
        mXml画面定義.Xml特素原価 = "Dummy,            特素原価(税抜),0001,122,00000,001,0000,0011,,"

        ' The list header names the report columns, followed by a legend that pairs each error
        ' marker with the check it stands for.
        mXml画面定義.Xml帳票ヘッダーA = "Dummy,ライン,店舗,部門,商品,商品名称,エラー内容" & " (No)=NULL(N)=Numeric(Z)=Zero(B)=Byte(C)=MFCheck,,,,,,,,,,,,,,,,,,,,,,,,,,"

        ' No printer is stored in the default, so the printer setting is left empty.
        mXml画面定義.Xmlプリンター = ""

        ' Passing False overwrites an existing file instead of appending to it, and the Shift_JIS
        ' encoding keeps the file readable by subXml_画面定義_Read.
        Dim sw As StreamWriter = New StreamWriter(mstrXml画面定義_File, False, Shift_JIS)
        serializer.Serialize(sw, mXml画面定義)
        sw.Close()

    End Sub
#End Region
End Class
