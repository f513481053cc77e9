' Turns fixed comma-separated item definitions into entries of gudt項目Data, copying each entry's
' output flag into gobjSyohn.mbln有効 and tracking the widest enabled column in gintMax_colam.
' SubDataTable_set builds in-memory DataTables with primary keys, which are filled for company
' gintIni会社 either by helper objects or by SQL run through the shared command mcmdMate on
' connection mcnnMate. The Fnc…_Check functions and GetSNameNm look codes up in those tables with
' Rows.Find, so the tables must be built first. The SQL helpers share mcmdMate, the reader field
' mdrdMate and the transaction mtrnOracle, so each call replaces the command text left by the
' previous one. The remaining members are form event handlers that show a selection dialog and
' toggle labels.
Imports Oracle.DataAccess.Client   'INSERT UPDATE

Partial Public Class ProductCsvImportForm
    Inherits System.Windows.Forms.Form

#Region "グローバル変数定義"
    'Oracle

#End Region

#Region "条件データの項目定義変換(文字列→構造体) XMLデータ"


    ''' <summary>
    ''' 項目データ設定
    ''' </summary>
    ''' <param name="strData"></param>
    ''' <param name="intI"></param>
    ''' <remarks></remarks>
    Private Sub sub各項目定義変換処理(ByVal strData() As String, ByVal intI As Integer)


        ' strData must hold at least eight elements, because indexes 0 to 7 are read, and intI
        ' must lie within gudt項目Data. A shorter array throws IndexOutOfRangeException partway
        ' through, which leaves the fields that were already written set.
        With gudt項目Data(intI)
            .strDummy = strData(0)             'ダミー
            ' Split does not trim, so the name keeps the padding of the definition string, for
            ' example "       顧客売価1(抜き)" with its leading spaces.
            .strName = strData(1)              'フィールド名(帳票ヘッダー名)
            ' CInt drops leading zeros, so "0000" gives 0 and "001" gives 1. A non-numeric field
            ' throws InvalidCastException.
            .intFlag = CInt(strData(2))            '出力判定

            ' Most items copy their flag to the slot of gobjSyohn.mbln有効 with the same index, but
            ' two indexes are remapped and five are skipped.
            Select Case intI
                Case 103
                    ' The flag of item 103 lands in slot 108, not slot 103, so this method never
                    ' writes slot 103.
                    gobjSyohn.mbln有効(108) = .intFlag
                Case 104
                    ' Likewise, item 104 writes slot 121 instead of slot 104.
                    gobjSyohn.mbln有効(121) = .intFlag

                ' Items 106 to 110 set no slot at all and keep their flag only in gudt項目Data. As a
                ' result, slot 108 is filled only through item 103.
                Case 106, 107, 108, 109, 110
                Case Else '通常パターン

                    ' For example, item 75 has the flag field "0000" and so writes 0 into
                    ' mbln有効(75).
                    gobjSyohn.mbln有効(intI) = .intFlag


            End Select


            ' The remaining fields use the same CInt conversion. For the definition strings in
            ' this file, "000", "00000", "001", "0000" and "0008" give 0, 0, 1, 0 and 8.
            .intColam = CInt(strData(3))           '印字サイズ
            .intCheck = CInt(strData(4))           '数値リミット
            .intNumeric = CInt(strData(5))         '文字リミット
            .intZero = CInt(strData(6))            '属性1：Ｚちゃん
            .intByte = CInt(strData(7))            '属性2：バイト（２：数値は符号だし）

            '項目判定（印字判定されて) ＆ 印字サイズ　ＭＡＸ　小
            If .intFlag > 0 AndAlso .intColam > gintMax_colam Then
                ' This is a running maximum over enabled items only. An item with flag 0 never
                ' raises gintMax_colam, whatever its width, and nothing here lowers the value, so
                ' it only grows across calls.
                gintMax_colam = .intColam
            End If

        End With

    End Sub

    ''' <summary>
    ''' Ｃｏｍｍａｎｄ用項目データ設定
    ''' </summary>
    ''' <param name="strData"></param>
    ''' <remarks></remarks>
    Private Sub subＣｏｍｍａｎｄ項目定義変換処理(ByVal strData() As String)
    End Sub

    ''' <summary>
    ''' EXCEL帳票ヘッダー項目データ設定
    ''' </summary>
    ''' <param name="strData"></param>
    ''' <remarks></remarks>
    Private Sub sub帳票ヘッダー項目定義変換処理(ByVal strData() As String, ByVal intI As Integer)

        ' strData(0) is skipped, and indexes 1 to 30 go to mstrHeaderNm1 to mstrHeaderNm30 in
        ' order, so the array needs at least 31 elements. Index n of the split line always lands
        ' in mstrHeaderNm n.
        With gudt帳票ヘッダー項目Data(intI)

            .mstrHeaderNm1 = strData(1)
            .mstrHeaderNm2 = strData(2)
            .mstrHeaderNm3 = strData(3)
            .mstrHeaderNm4 = strData(4)
            .mstrHeaderNm5 = strData(5)
            .mstrHeaderNm6 = strData(6)
            .mstrHeaderNm7 = strData(7)
            .mstrHeaderNm8 = strData(8)
            .mstrHeaderNm9 = strData(9)
            .mstrHeaderNm10 = strData(10)
            .mstrHeaderNm11 = strData(11)
            .mstrHeaderNm12 = strData(12)
            .mstrHeaderNm13 = strData(13)
            .mstrHeaderNm14 = strData(14)
            .mstrHeaderNm15 = strData(15)
            .mstrHeaderNm16 = strData(16)
            .mstrHeaderNm17 = strData(17)
            .mstrHeaderNm18 = strData(18)
            .mstrHeaderNm19 = strData(19)
            .mstrHeaderNm20 = strData(20)
            .mstrHeaderNm21 = strData(21)
            .mstrHeaderNm22 = strData(22)
            .mstrHeaderNm23 = strData(23)
            .mstrHeaderNm24 = strData(24)
            .mstrHeaderNm25 = strData(25)
            .mstrHeaderNm26 = strData(26)
            .mstrHeaderNm27 = strData(27)
            .mstrHeaderNm28 = strData(28)
            .mstrHeaderNm29 = strData(29)
            .mstrHeaderNm30 = strData(30)

        End With

    End Sub

#End Region

#Region "条件データの項目定義変換(文字列→構造体)"

    ''' <summary>
    ''' 75_Xml定義群
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub subXml75_To_97_SET()

        ' Each index from 75 to 97 picks one fixed definition string, splits it on commas and
        ' passes it with the same index to sub各項目定義変換処理. The case number and the target gudt項目Data
        ' slot therefore always match.
        Dim intI As Integer
        Dim strData() As String
        Dim tmpXml As String = ""


        '****************************************************************
        '商品保留項目データ設定 items(75)
        '****************************************************************

        For intI = 75 To 97

            ''データSET
            Select Case intI
                ' All 23 strings share the same numeric fields, and only the name differs. Because
                ' of the two trailing commas, Split yields ten elements; the last two are empty
                ' and are not read.
                Case 75
                    ' Traced through the converter, this string gives flag 0, width 0, intCheck 0,
                    ' intNumeric 1, intZero 0 and intByte 8. The item is therefore disabled and
                    ' leaves gintMax_colam unchanged.
                    tmpXml = "Dummy,               決済日付,0000,000,00000,001,0000,0008,,"
                Case 76
                    tmpXml = "Dummy,       顧客売価1(抜き),0000,000,00000,001,0000,0008,,"
                Case 77
                    tmpXml = "Dummy,      顧客売価1(込み),0000,000,00000,001,0000,0008,,"
                Case 78
                    tmpXml = "Dummy,       顧客売価2(抜き),0000,000,00000,001,0000,0008,,"
                Case 79
                    tmpXml = "Dummy,      顧客売価2(込み),0000,000,00000,001,0000,0008,,"
                Case 80
                    tmpXml = "Dummy,       顧客売価3(抜き),0000,000,00000,001,0000,0008,,"
                Case 81
                    tmpXml = "Dummy,      顧客売価3(込み),0000,000,00000,001,0000,0008,,"
                Case 82
                    tmpXml = "Dummy,       顧客売価4(抜き),0000,000,00000,001,0000,0008,,"
                Case 83
                    tmpXml = "Dummy,      顧客売価4(込み),0000,000,00000,001,0000,0008,,"
                Case 84
                    tmpXml = "Dummy,       顧客売価5(抜き),0000,000,00000,001,0000,0008,,"
                Case 85
                    tmpXml = "Dummy,      顧客売価5(込み),0000,000,00000,001,0000,0008,,"
                Case 86
                    tmpXml = "Dummy,       顧客売価6(抜き),0000,000,00000,001,0000,0008,,"
                Case 87
                    tmpXml = "Dummy,      顧客売価6(込み),0000,000,00000,001,0000,0008,,"
                Case 88
                    tmpXml = "Dummy,       顧客売価7(抜き),0000,000,00000,001,0000,0008,,"
                Case 89
                    tmpXml = "Dummy,      顧客売価7(込み),0000,000,00000,001,0000,0008,,"
                Case 90
                    tmpXml = "Dummy,       顧客売価8(抜き),0000,000,00000,001,0000,0008,,"
                Case 91
                    tmpXml = "Dummy,      顧客売価8(込み),0000,000,00000,001,0000,0008,,"
                Case 92
                    tmpXml = "Dummy,       顧客売価9(抜き),0000,000,00000,001,0000,0008,,"
                Case 93
                    tmpXml = "Dummy,      顧客売価9(込み),0000,000,00000,001,0000,0008,,"
                Case 94
                    tmpXml = "Dummy,     顧客売価10(抜き),0000,000,00000,001,0000,0008,,"
                Case 95
                    tmpXml = "Dummy,    顧客売価10(込み),0000,000,00000,001,0000,0008,,"
                Case 96
                    tmpXml = "Dummy,                   発売日,0000,000,00000,001,0000,0008,,"
                Case 97
                    ' This name is padded partly with full-width spaces, which Split also keeps in
                    ' strName.
                    tmpXml = "Dummy,               　　締切日,0000,000,00000,001,0000,0008,,"
            End Select

            ''''データSET&施行
            strData = Split(tmpXml, ",")
            sub各項目定義変換処理(strData, intI)


        Next

    End Sub

    ''' <summary>
    ''' 98_Xml定義群
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub subXml98_SET()

        ' Item 98 is a single definition. Unlike items 75 to 97, its sixth field "000" gives
        ' intNumeric 0 and "0050" gives intByte 50; its flag is still 0.
        Dim tmpXml As String = ""


        '****************************************************************
        '商品保留項目データ設定 items(98)
        '****************************************************************

        tmpXml = "Dummy,                       メモ,0000,000,00000,000,0000,0050,,"
        ''''データSET&施行
        Dim strData() As String = Split(tmpXml, ",")
        ' Index 98 is passed literally, so the call writes gudt項目Data(98) and, through the Case
        ' Else path, mbln有効(98).
        sub各項目定義変換処理(strData, 98)

    End Sub

    ''' <summary>
    ''' 98_Xml以降定義群
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub subXml99_To_101_SET()

        ' This uses the same loop pattern for items 99 to 101. The definitions differ only in the
        ' name and the last numeric field: "0003" for 99 and "0006" for 100 and 101, which becomes
        ' intByte.
        Dim intI As Integer
        Dim strData() As String
        Dim tmpXml As String = ""


        '****************************************************************
        '商品保留項目データ設定 items(99)
        '****************************************************************

        For intI = 99 To 101

            ''データSET
            Select Case intI
                Case 99
                    tmpXml = "Dummy,          売上値引率,0000,000,00000,001,0000,0003,,"
                Case 100
                    tmpXml = "Dummy,          最小発注数,0000,000,00000,001,0000,0006,,"
                Case 101
                    tmpXml = "Dummy,          最大発注数,0000,000,00000,001,0000,0006,,"
            End Select


            ''''データSET&施行
            strData = Split(tmpXml, ",")
            sub各項目定義変換処理(strData, intI)


        Next

    End Sub

    ''' <summary>
    ''' The loop runs once, for index 102 only. It defines an item with flag 0, intNumeric 0 and
    ''' intByte 30.
    ''' </summary>
    Private Sub subXml102_To_102_SET()

        Dim intI As Integer
        Dim strData() As String
        Dim tmpXml As String = ""


        '****************************************************************
        '商品保留項目データ設定 items(102)
        '****************************************************************

        For intI = 102 To 102
            ''データSET

            Select Case intI
                Case 102
                    tmpXml = "Dummy,          画像ファイル名,0000,000,00000,000,0000,0030,,"
            End Select


            ''''データSET&施行
            strData = Split(tmpXml, ",")
            sub各項目定義変換処理(strData, intI)


        Next

    End Sub

#End Region

#Region "マスターデータテーブル作成処理"

    ''' <summary>
    ''' マスタデータテーブル作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SubDataTable_set()

        'Tenpo
        SubDataTable_Tenpo()

        'BUMON
        SubDataTable_bumon()

        'MAKER
        SubDataTable_maker()

        'CLASS
        SubDataTable_Class()

        'SIIRE
        SubDataTable_Siire()

        'HINBAN
        SubDataTable_Hinban()

        'TANTO
        SubDataTable_Tanto()

        'SNAME
        SubDataTable_Sname()

        'TAXMF
        SubDataTable_Tax()

        'SyohnDataTable
        SubDataTable_Syohn()

        '商品ファイルＨ（一覧表示された商品データ）
        SubDataTable_SyohnH()
    End Sub

    ''' <summary>
    ''' 店舗データテーブル作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SubDataTable_Tenpo()
        ' CD is declared as the primary key before filling so that FncTenpo_Check can use
        ' Rows.Find. Columns.Add throws DuplicateNameException if "CD" already exists, so this
        ' builder runs once per table instance.
        Dim cols(0) As DataColumn

        cols(0) = gdtbTenpo.Columns.Add("CD", GetType(Integer))
        gdtbTenpo.PrimaryKey = cols

        ' The company code is set on the helper object before the table is handed to it for
        ' filling.
        With gobjTenpo
            .mintKAISYA = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbTenpo)
        End With

    End Sub

    ''' <summary>
    ''' 部門データテーブル作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SubDataTable_bumon()
        ' These columns are declared before the query so that Load maps the aliased result columns
        ' onto them by name and keeps CD as the key.
        Dim cols(0) As DataColumn
        cols(0) = gdtbBumon.Columns.Add("CD", GetType(Integer))
        gdtbBumon.PrimaryKey = cols
        'データ追加
        gdtbBumon.Columns.Add("URITAX", GetType(Integer))
        gdtbBumon.Columns.Add("SIRTAX", GetType(Integer))
        gdtbBumon.Columns.Add("PBAISU", GetType(Integer))
        gdtbBumon.Columns.Add("TAXNO", GetType(Integer))

        ' NVL turns NULL into 0 in every selected column, so the typed Integer columns receive
        ' numbers rather than DBNull. A row with a NULL CD gets key 0.
        Dim strSQL As String = ""
        strSQL = " SELECT "
        strSQL = strSQL & "  NVL(CD    ,0)  AS CD "
        strSQL = strSQL & " ,NVL(URITAX,0)  AS URITAX "
        strSQL = strSQL & " ,NVL(SIRTAX,0)  AS SIRTAX "
        strSQL = strSQL & " ,NVL(PBAISU,0)  AS PBAISU "
        strSQL = strSQL & " ,NVL(TAXNO ,0)  AS TAXNO "
        strSQL = strSQL & " FROM BUMON "
        strSQL = strSQL & " WHERE KAISYA = " & gintIni会社

        ' The Boolean result is not examined. If ExecuteReader fails, the table is left unchanged;
        ' if Load fails, the table has already been emptied by Clear.
        FncSQL_Read_Exec_Table(strSQL, gdtbBumon)

    End Sub

    ''' <summary>
    ''' メーカーテーブル作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SubDataTable_maker()
        Dim cols(0) As DataColumn

        ' This follows the same key-then-fill pattern as gdtbTenpo, here for gdtbMaker and
        ' FncMaker_Check.
        cols(0) = gdtbMaker.Columns.Add("CD", GetType(Integer))
        gdtbMaker.PrimaryKey = cols

        With gobjMaker
            .mintKaisya = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbMaker)
        End With

    End Sub

    ''' <summary>
    ''' クラステーブル作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SubDataTable_Class()
        Dim cols(0) As DataColumn

        ' This follows the same key-then-fill pattern, here for gdtbClass and FncClass_Check.
        cols(0) = gdtbClass.Columns.Add("CD", GetType(Integer))
        gdtbClass.PrimaryKey = cols

        With gobjClass
            .mintKaisya = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbClass)
        End With

    End Sub

    ''' <summary>
    ''' 仕入先テーブル作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SubDataTable_Siire()
        Dim cols(0) As DataColumn

        ' This follows the same key-then-fill pattern, here for gdtbSiire and FncSiire_Check.
        cols(0) = gdtbSiire.Columns.Add("CD", GetType(Integer))
        gdtbSiire.PrimaryKey = cols

        With gobjSiire
            .mintKAISYA = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbSiire)
        End With

    End Sub

    ''' <summary>
    ''' 品番テーブル作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SubDataTable_Hinban()
        Dim cols(1) As DataColumn

        ' MAKER and HINBAN form a composite key, so FncHinban_Check must pass both in this order,
        ' with the string part trimmed so that it matches the stored key.
        cols(0) = gdtbHinban.Columns.Add("MAKER", GetType(Integer))
        cols(1) = gdtbHinban.Columns.Add("HINBAN", GetType(String))
        gdtbHinban.PrimaryKey = cols

        With gobjHinban
            .mintKAISYA = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbHinban)
        End With

    End Sub

    ''' <summary>
    ''' 担当者テーブル作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SubDataTable_Tanto()
        Dim cols(0) As DataColumn

        ' CD is Long here, unlike the Integer keys of the other tables, and FncTanto_Check takes a
        ' Long to match.
        cols(0) = gdtbTanto.Columns.Add("CD", GetType(Long))
        gdtbTanto.PrimaryKey = cols

        With gobjTanto
            .mintKAISYA = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbTanto)
        End With

    End Sub

    ''' <summary>
    ''' 分類マスタテーブル作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SubDataTable_Sname()
        Dim cols(1) As DataColumn

        ' Main and Sub form a composite key. GetSNameNm also expects the fill to provide a column
        ' named NM.
        cols(0) = gdtbSname.Columns.Add("Main", GetType(Integer))
        cols(1) = gdtbSname.Columns.Add("Sub", GetType(Integer))
        gdtbSname.PrimaryKey = cols

        With gobjSname
            .mintKaisya = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbSname)
        End With
    End Sub

    ''' <summary>
    ''' 店舗データ存在チェック
    ''' </summary>
    ''' <param name="intCD"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FncTenpo_Check(ByVal intCD As Integer) As Boolean
        Dim result As Boolean = True
        Dim cols(0) As Object
        Dim getRow As DataRow

        ' Code 0 is treated as not entered and passes, so True means the code is either zero or
        ' found. For example, 0 gives True, while 5 with no CD row 5 gives False.
        If intCD = 0 Then
        Else
            cols(0) = intCD
            ' Find needs the primary key set by SubDataTable_Tenpo. If it is called before that,
            ' it throws MissingPrimaryKeyException.
            getRow = gdtbTenpo.Rows.Find(cols)
            If getRow Is Nothing Then
                result = False
            Else
            End If
        End If

        Return result

    End Function

    ''' <summary>
    ''' 部門データ存在チェック
    ''' </summary>
    ''' <param name="intCD"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FncBumon_Check(ByVal intCD As Integer) As Boolean
        Dim result As Boolean = True
        Dim cols(0) As Object
        Dim getRow As DataRow

        ' This applies the same rule as FncTenpo_Check, against gdtbBumon: 0 passes, and any other
        ' code must exist as a CD row.
        If intCD = 0 Then
        Else
            cols(0) = intCD
            getRow = gdtbBumon.Rows.Find(cols)
            If getRow Is Nothing Then
                result = False
            Else
            End If
        End If

        Return result

    End Function

    ''' <summary>
    ''' メーカーデータ存在チェック
    ''' </summary>
    ''' <param name="intCD"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FncMaker_Check(ByVal intCD As Integer) As Boolean
        Dim result As Boolean = True
        Dim cols(0) As Object
        Dim getRow As DataRow

        ' This applies the same zero-passes rule, against gdtbMaker.
        If intCD = 0 Then
        Else
            cols(0) = intCD
            getRow = gdtbMaker.Rows.Find(cols)
            If getRow Is Nothing Then
                result = False
            Else
            End If
        End If

        Return result

    End Function

    ''' <summary>
    ''' クラスデータ存在チェック
    ''' </summary>
    ''' <param name="intCD"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FncClass_Check(ByVal intCD As Integer) As Boolean
        Dim result As Boolean = True
        Dim cols(0) As Object
        Dim getRow As DataRow

        ' This applies the same zero-passes rule, against gdtbClass.
        If intCD = 0 Then
        Else
            cols(0) = intCD
            getRow = gdtbClass.Rows.Find(cols)
            If getRow Is Nothing Then
                result = False
            Else
            End If
        End If

        Return result

    End Function

    ''' <summary>
    ''' 仕入先データ存在チェック
    ''' </summary>
    ''' <param name="intCD"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FncSiire_Check(ByVal intCD As Integer) As Boolean
        Dim result As Boolean = True
        Dim cols(0) As Object
        Dim getRow As DataRow

        ' This applies the same zero-passes rule, against gdtbSiire.
        If intCD = 0 Then
        Else
            cols(0) = intCD
            getRow = gdtbSiire.Rows.Find(cols)
            If getRow Is Nothing Then
                result = False
            Else
            End If
        End If

        Return result

    End Function

    ''' <summary>
    ''' 品番データ存在チェック
    ''' </summary>
    ''' <param name="intMaker"></param>
    ''' <param name="strHinban"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FncHinban_Check(ByVal intMaker As Integer, ByVal strHinban As String) As Boolean
        Dim result As Boolean = True
        Dim cols(1) As Object
        Dim getRow As DataRow

        ' A blank or all-space hinban passes whatever the maker is. Otherwise the trimmed text is
        ' paired with the maker code, so " A1 " is looked up as (maker, "A1").
        If Trim(strHinban) = "" Then
        Else
            cols(0) = intMaker
            cols(1) = Trim(strHinban)
            getRow = gdtbHinban.Rows.Find(cols)
            If getRow Is Nothing Then
                result = False
            Else
            End If
        End If

        Return result

    End Function

    ''' <summary>
    ''' 担当者データ存在チェック
    ''' </summary>
    ''' <param name="lngCD"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FncTanto_Check(ByVal lngCD As Long) As Boolean
        Dim result As Boolean = True
        Dim cols(0) As Object
        Dim getRow As DataRow

        ' Zero passes, and any other value must match a Long CD key in gdtbTanto.
        If lngCD = 0 Then
        Else
            cols(0) = lngCD
            getRow = gdtbTanto.Rows.Find(cols)
            If getRow Is Nothing Then
                result = False
            Else
            End If
        End If

        Return result

    End Function

    ''' <summary>
    ''' 分類マスタデータ存在チェック
    ''' </summary>
    ''' <param name="intMain"></param>
    ''' <param name="intSub"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FncSName_Check(ByVal intMain As Integer, ByVal intSub As Integer) As Boolean
        Dim result As Boolean = True
        Dim cols(1) As Object
        Dim getRow As DataRow

        ' Only a zero Sub skips the lookup, and intMain is not tested. For example, (0, 3) is
        ' still looked up and fails unless that exact pair exists.
        If intSub = 0 Then
        Else
            cols(0) = intMain
            cols(1) = intSub
            getRow = gdtbSname.Rows.Find(cols)
            If getRow Is Nothing Then
                result = False
            Else
            End If
        End If

        Return result

    End Function

    ''' <summary>
    ''' Returns the NM text of the (intMain, intSub) row. It returns an empty string both for Sub 0
    ''' and for a missing row, so callers cannot tell these cases apart from the result.
    ''' </summary>
    Private Function GetSNameNm(ByVal intMain As Integer, ByVal intSub As Integer) As String

        Dim cols(1) As Object
        Dim getRow As DataRow

        If intSub = 0 Then
            Return String.Empty
        Else
            cols(0) = intMain
            cols(1) = intSub
            getRow = gdtbSname.Rows.Find(cols)
            If getRow Is Nothing Then
                Return String.Empty
            Else
                ' Reading "NM" throws ArgumentException if the filled table has no such column. A
                ' DBNull value becomes an empty string through ToString.
                Return getRow("NM").ToString()
            End If
        End If


    End Function

    Private Function FncDate_Check(ByVal intdate As Integer) As Boolean
        Dim result As Boolean = True
        Dim strDate As String

        ' Zero passes as meaning no date entered.
        If intdate = 0 Then
        Else
            ' The number is formatted with digit placeholders and literal slashes, padded to eight
            ' digits. For example, 1234 becomes "0000/12/34", which IsDate rejects because day 34
            ' does not exist. IsDate parses with the current culture.
            strDate = Format(intdate, "0000/00/00")
            If IsDate(strDate) = True Then
            Else
                result = False
            End If
        End If

        Return result

    End Function
#End Region

#Region "検索処理"


    ''' <summary>
    ''' 店舗選択画面起動
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lblTenpo_Click(sender As Object, e As EventArgs) Handles lblTenpo.Click
        With gFrm店舗選択

            .gobjcommDB = gobjCommDB    '共通クラスインスタンス設定
            .mint店舗選択 = 10
            .mintGroup_S = 0
            .mintTenpo_E = 99999        '最大数を超える値を初期表示にして、最大数にしている

            .gobjcommDB.mbln起動終了No_Log = True  '商品画面からの起動時は、終了ログをはかない（ログが画面の起動のログとまざる）

            ' ShowDialog blocks until the dialog closes, so the result fields below are read only
            ' after the user finishes.
            .ShowDialog()

            '終了ステータス
            If .mblnOutFlag = True Then
                Dim strTenpoNM As String
                Dim i As Integer

                strTenpoNM = ""
                ' The names of selected entries are trimmed and each is followed by a comma, so
                ' picking "A" and "B" shows "A,B," with a trailing comma. With nothing selected,
                ' the label is set to an empty string; when mblnOutFlag is False, the label is
                ' left unchanged.
                For i = 0 To .mintTenpo_Max - 1
                    If .mudtTENPO_SET(i).blnTSEL = True Then
                        strTenpoNM = strTenpoNM & Trim(.mudtTENPO_SET(i).strTNM) & ","
                    End If
                Next
                lblTenpoNM.Text = strTenpoNM
            End If
        End With
    End Sub

    ''' <summary>
    ''' 消費税データテーブル作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SubDataTable_Tax()
        ' This follows the same pattern as gdtbBumon: key CD, extra Integer columns, and a query
        ' wrapped in NVL and filtered by company, loaded through FncSQL_Read_Exec_Table.
        Dim cols(0) As DataColumn

        cols(0) = gdtbTax.Columns.Add("CD", GetType(Integer))
        gdtbTax.PrimaryKey = cols
        '消費税データ追加
        gdtbTax.Columns.Add("RITU1", GetType(Integer))
        gdtbTax.Columns.Add("ZDATE", GetType(Integer))
        gdtbTax.Columns.Add("RITU2", GetType(Integer))

        Dim strSQL As String = ""
        strSQL = " SELECT "
        strSQL = strSQL & "  NVL(CD    ,0)  AS CD "
        strSQL = strSQL & " ,NVL(RITU1 ,0)  AS RITU1 "
        strSQL = strSQL & " ,NVL(ZDATE ,0)  AS ZDATE "
        strSQL = strSQL & " ,NVL(RITU2 ,0)  AS RITU2 "
        strSQL = strSQL & " FROM TAXMF "
        strSQL = strSQL & " WHERE KAISYA = " & gintIni会社

        FncSQL_Read_Exec_Table(strSQL, gdtbTax)

    End Sub

    ''' <summary>
    ''' 商品データテーブル作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SubDataTable_Syohn()
        Dim cols(1) As DataColumn
        ' TENPO and CD form the key, so the same CD can appear once per TENPO. The table is only
        ' shaped here and is not filled.
        cols(0) = gdtbSyohn.Columns.Add("TENPO", GetType(Integer))
        cols(1) = gdtbSyohn.Columns.Add("CD", GetType(Long))
        gdtbSyohn.PrimaryKey = cols
        'モードチェック時にクリアする項目(一部)の定義
        gdtbSyohn.Columns.Add("BUMON", GetType(Integer))
        ' DefaultValue 0 makes new rows start with 0 instead of DBNull in these columns unless a
        ' value is written explicitly.
        gdtbSyohn.Columns("BUMON").DefaultValue = 0
        gdtbSyohn.Columns.Add("SIIRE", GetType(Integer))
        gdtbSyohn.Columns("SIIRE").DefaultValue = 0
        gdtbSyohn.Columns.Add("URITAX", GetType(Integer))
        gdtbSyohn.Columns("URITAX").DefaultValue = 0
        gdtbSyohn.Columns.Add("DKIN", GetType(Decimal))
        gdtbSyohn.Columns("DKIN").DefaultValue = 0
        gdtbSyohn.Columns.Add("DKINS", GetType(Decimal))
        gdtbSyohn.Columns("DKINS").DefaultValue = 0
        gdtbSyohn.Columns.Add("UKIN", GetType(Decimal))
        gdtbSyohn.Columns("UKIN").DefaultValue = 0
        gdtbSyohn.Columns.Add("UKINS", GetType(Decimal))
        gdtbSyohn.Columns("UKINS").DefaultValue = 0

    End Sub

    ''' <summary>
    ''' 商品ファイルＨテーブル作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SubDataTable_SyohnH()
        Dim cols(1) As DataColumn
        ' This table has the same (TENPO, CD) key as gdtbSyohn, and no other columns are declared
        ' here.
        cols(0) = gdtbSyohnH.Columns.Add("TENPO", GetType(Integer))
        cols(1) = gdtbSyohnH.Columns.Add("CD", GetType(Long))
        gdtbSyohnH.PrimaryKey = cols

    End Sub


    'データリーダー読込
    Private Function fncSQL_Read_EXEC(ByVal strSQL As String) As Boolean
        ' Points the shared command at the SQL and leaves the open reader in mdrdMate for the
        ' caller to read and close; True means at least one row. An exception is logged with the
        ' SQL and also returns False, so False covers both no rows and failure.
        Try
            '''''コマンドオブジェクト取得
            With mcmdMate
                .CommandText = strSQL
                .Connection = mcnnMate
            End With
            ''''リードデータオブジェクト取得
            mdrdMate = mcmdMate.ExecuteReader
            '''対象データの有無
            If mdrdMate.HasRows = True Then
                Return True         'データ有の場合（戻り値:True)
            Else
                Return False        'データ無の場合（戻り値:False)
            End If
        Catch ex As Exception
            gobjCommDB.psbログ出力ERR(gstrPGMID, strSQL, Nothing)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Clear followed by Load replaces the whole content. Load matches result columns to existing
    ''' ones by name, and because of the primary key, a later row with the same key overwrites an
    ''' earlier one under OverwriteChanges.
    ''' </summary>
    Private Function FncSQL_Read_Exec_Table(ByVal strSQL As String, ByRef dtbTable As DataTable) As Boolean

        Dim result As Boolean = True

        ''リードデータオブジェクト取得
        Try
            'コマンドオブジェクト取得
            With mcmdMate
                .CommandText = strSQL
                .Connection = mcnnMate
            End With

            'リードデータオブジェクト取得
            mdrdMate = mcmdMate.ExecuteReader

            ' Clearing first means a failed Load cannot leave old rows mixed with new ones.
            dtbTable.Clear()
            dtbTable.Load(mdrdMate, LoadOption.OverwriteChanges)
            result = True
        Catch ex As Exception
            gobjCommDB.psbログ出力ERR(gstrPGMID, strSQL, Nothing)
            result = False
        End Try

        'データリーダークロース
        If mdrdMate IsNot Nothing Then mdrdMate.Close()

        ' Returns True only when both the query and the load succeeded. The reader is closed on
        ' both paths before this point.
        Return result

    End Function

    ''データベース更新処理
    Private Function FncSQL_write_Exec(ByVal strSQL As String) As Integer
        Dim intCnt As Integer = 0

        ' The statement runs on the shared command bound to mtrnOracle, and no commit or rollback
        ' happens here. The method returns the affected row count, or -1 after logging any
        ' exception, so a failure is distinct from 0 rows affected.
        Try
            'コマンドオブジエクト取得
            With mcmdMate
                .CommandType = CommandType.Text
                .CommandText = strSQL
                .Connection = mcnnMate
            End With
            'トランザクションの設定
            mcmdMate.Transaction = mtrnOracle
            '処理件数取得
            intCnt = mcmdMate.ExecuteNonQuery
        Catch ex As Exception
            gobjCommDB.psbログ出力ERR(gstrPGMID, strSQL, Nothing)
            Return -1
        End Try

        Return intCnt

    End Function


    ''' <summary>
    ''' The cast assumes the sender is a TextBox; any other sender throws InvalidCastException.
    ''' Selecting all on click lets typing replace the whole value.
    ''' </summary>
    Private Sub subTextBox_MouseClick(sender As Object, e As MouseEventArgs)
        CType(sender, TextBox).SelectAll()
    End Sub

    ''' <summary>
    ''' Both labels follow the check state: they are shown when the box is checked and hidden when
    ''' it is cleared.
    ''' </summary>
    Private Sub chkNEW_CheckedChanged(sender As Object, e As EventArgs) Handles chkNEW.CheckedChanged
        If chkNEW.Checked = False Then
            lblTouroku_i.Visible = False
            lblTouroku_ICo.Visible = False
        Else
            lblTouroku_i.Visible = True
            lblTouroku_ICo.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' This works the same way as chkNEW, for the update labels lblTouroku_u and lblTouroku_UCo.
    ''' </summary>
    Private Sub chkUPDATE_CheckedChanged(sender As Object, e As EventArgs) Handles chkUPDATE.CheckedChanged
        If chkUPDATE.Checked = False Then
            lblTouroku_u.Visible = False
            lblTouroku_UCo.Visible = False
        Else
            lblTouroku_u.Visible = True
            lblTouroku_UCo.Visible = True
        End If
    End Sub


#End Region

End Class
