' 共通変数 (H1280MH 商品CSV取込)

Public Module modH1280MH

#Region " 定数 "
    Public Const C_F確定 As Integer = 12                    ''//確定キー (F12)
    ''' <summary>
    ''' Declared as a field rather than a constant, but used as the program identifier: the report
    ''' prints it in every page heading and the print form passes it to the error log, so assigning
    ''' it elsewhere changes both.
    ''' </summary>
    Public gstrPGMID As String = "H1280MH"                  ''//プログラムＩＤ
    ''' <summary>
    ''' Equals the upper bound of gudt項目Data, so item numbers up to this value index that array
    ''' directly; raising it without redeclaring the array would index past its end.
    ''' </summary>
    Public gintSyohn_Max As Integer = 121                   ''//定義項目の最終番号
#End Region

#Region " 構造体 "
    ''' <summary>ＣＳＶ１行分の商品データ</summary>
    Public Structure SYOHN_Data
        ''' <summary>
        ''' One element of gudtSYOHN per imported row. As a structure it is a value type: code that
        ''' works through the array element, as the report's With gudtSYOHN(n) does, sees and
        ''' changes the stored row, while a copy in a local variable does not. Numeric fields start
        ''' at 0 and strings at Nothing, which is why the report appends an empty string to the
        ''' strings it prints.
        ''' </summary>
        Public mblnTaisyou As Boolean
        Public mdecBUDUMI_P As Decimal
        Public mdecBUDUMI_PKIN As Decimal
        Public mdecBUDUMI_PKIN1 As Decimal
        Public mdecBUDUMI_PKIN2 As Decimal
        Public mdecBUDUMI_TPKIN As Decimal
        Public mdecDKIN As Decimal
        Public mdecDKIN1 As Decimal
        Public mdecDKIN2 As Decimal
        Public mdecDKINS As Decimal
        Public mdecDKINS1 As Decimal
        Public mdecDKINS2 As Decimal
        Public mdecDOSUU As Decimal
        Public mdecHALOT As Decimal
        Public mdecHUkin1 As Decimal
        Public mdecHUkin10 As Decimal
        Public mdecHUkin10S As Decimal
        Public mdecHUkin1S As Decimal
        Public mdecHUkin2 As Decimal
        Public mdecHUkin2S As Decimal
        Public mdecHUkin3 As Decimal
        Public mdecHUkin3S As Decimal
        Public mdecHUkin4 As Decimal
        Public mdecHUkin4S As Decimal
        Public mdecHUkin5 As Decimal
        Public mdecHUkin5S As Decimal
        Public mdecHUkin6 As Decimal
        Public mdecHUkin6S As Decimal
        Public mdecHUkin7 As Decimal
        Public mdecHUkin7S As Decimal
        Public mdecHUkin8 As Decimal
        Public mdecHUkin8S As Decimal
        Public mdecHUkin9 As Decimal
        Public mdecHUkin9S As Decimal
        Public mdecIDKIN As Decimal
        Public mdecIRISUU As Decimal
        Public mdecKUKIN1 As Decimal
        Public mdecKUKIN2 As Decimal
        Public mdecKUKIN3 As Decimal
        Public mdecSDKIN As Decimal
        Public mdecSDKIN1 As Decimal
        Public mdecSDKIN2 As Decimal
        Public mdecSDKINS As Decimal
        Public mdecSDKINS1 As Decimal
        Public mdecSDKINS2 As Decimal
        Public mdecTDKIN As Decimal
        Public mdecTDKINS As Decimal
        Public mdecTEIKA As Decimal
        Public mdecTSDKIN As Decimal
        Public mdecTSDKINS As Decimal
        Public mdecTUKIN As Decimal
        Public mdecTUKINS As Decimal
        Public mdecTZAIKO As Decimal
        Public mdecUKIN As Decimal
        Public mdecUKIN1 As Decimal
        Public mdecUKIN2 As Decimal
        Public mdecUKINS As Decimal
        Public mdecUKINS1 As Decimal
        Public mdecUKINS2 As Decimal
        Public mdecYOURYOU As Decimal
        Public mdecZDKEI As Decimal
        Public mdecZKOSU As Decimal
        Public mdecZUKEI As Decimal
        Public mintBHDate As Integer
        Public mintBUDUMI_FLG As Integer
        Public mintBUDUMI_KIN As Integer
        ''' <summary>
        ''' The error report prints this column only while gudt項目Data(8).intFlag is 1, and prints
        ''' mintTENPO only while item 2 has intFlag 1; mlngCD and mstrNM appear on every listed row.
        ''' </summary>
        Public mintBUMON As Integer
        Public mintCLASS As Integer
        Public mintCOLONO As Integer
        Public mintColor_N As Integer
        Public mintDELDATE As Integer
        ''' <summary>
        ''' Any non-zero value puts the row on the error report; 0 leaves it off.
        ''' </summary>
        Public mintERR As Integer
        Public mintESDATE As Integer
        Public mintFPOINT As Integer
        Public mintGENKA As Integer
        Public mintHATDATE As Integer
        Public mintHATEN As Integer
        Public mintHCDate As Integer
        Public mintHENDATE As Integer
        Public mintHINKUBN1 As Integer
        Public mintHINKUBN2 As Integer
        Public mintHKUBN As Integer
        Public mintHKosu As Integer
        Public mintHMAXSUU As Integer
        Public mintHMINSUU As Integer
        Public mintHTDATE As Integer
        Public mintHinban_Flag As Integer
        Public mintHinban_N As Integer
        Public mintITAK As Integer
        Public mintKAISYA As Integer
        Public mintKDATE As Integer
        Public mintKIKAKCD1 As Integer
        Public mintKIKAKCD2 As Integer
        Public mintKIKAKCD3 As Integer
        Public mintKIKAKCD4 As Integer
        Public mintKIKAKCD5 As Integer
        Public mintKIKAKCD6 As Integer
        Public mintKINKYU As Integer
        Public mintKISETU As Integer
        Public mintKOSDATE As Integer
        Public mintKOSTIME As Integer
        Public mintMAKER As Integer
        Public mintMIX As Integer
        Public mintMenKubn As Integer
        Public mintNBRITU As Integer
        Public mintNKUBN1 As Integer
        Public mintNKUBN2 As Integer
        Public mintPBAISU As Integer
        Public mintPRES As Integer
        Public mintREPOT As Integer
        Public mintSETDATE As Integer
        Public mintSETKUB As Integer
        Public mintSIIRE As Integer
        Public mintSIIRE1 As Integer
        Public mintSIIRE2 As Integer
        Public mintSIRTAX As Integer
        Public mintSIZENO As Integer
        Public mintSMDATE As Integer
        Public mintSSDATE As Integer
        Public mintSYUKYU As Integer
        Public mintTANABAN As Integer
        Public mintTANI As Integer
        Public mintTENPO As Integer
        Public mintTNMTNO As Integer
        Public mintUDATE As Integer
        Public mintURITAX As Integer
        Public mlngCD As Long
        Public mlngSCD As Long
        Public mlngTANTO As Long
        Public mstrCOLOR As String
        ''' <summary>
        ''' Printed in the last column of the error report for rows with a non-zero mintERR; Nothing
        ''' prints as blank.
        ''' </summary>
        Public mstrErr As String
        Public mstrGAZOU As String
        Public mstrHINBAN As String
        Public mstrKANA As String
        Public mstrKIKAKU As String
        Public mstrMEMO As String
        Public mstrNM As String
        Public mstrOPEN1 As String
        Public mstrPGMID As String
        Public mstrSSIZE As String
    End Structure

    ''' <summary>画面定義の項目データ (項目番号 2〜121)</summary>
    Public Structure 項目Data
        ''' <summary>
        ''' The array element index is the item number itself. The report tests intFlag = 1 only for
        ''' items 2 and 8, to switch its mintTENPO and mintBUMON columns on; any other intFlag value
        ''' hides them.
        ''' </summary>
        Public strName As String                            ''//項目名
        Public intFlag As Integer                           ''//対象 1:する
        Public intColam As Integer                          ''//ＣＳＶ列
        Public intCheck As Integer                          ''//ＭＦチェック
        Public intNumeric As Integer                        ''//数値チェック
        Public intZero As Integer                           ''//ゼロチェック
        Public intByte As Integer                           ''//バイト数
        Public intSyohnAuto As Integer                      ''//自動採番
        Public strDummy As String
    End Structure

    ''' <summary>帳票ヘッダー項目データ</summary>
    Public Structure 帳票ヘッダー項目Data
        ''' <summary>
        ''' Thirty caption slots; the error report reads only mstrHeaderNm1 to mstrHeaderNm6 of
        ''' element 0, one per printed column, in column order.
        ''' </summary>
        Public mstrHeaderNm1 As String
        Public mstrHeaderNm2 As String
        Public mstrHeaderNm3 As String
        Public mstrHeaderNm4 As String
        Public mstrHeaderNm5 As String
        Public mstrHeaderNm6 As String
        Public mstrHeaderNm7 As String
        Public mstrHeaderNm8 As String
        Public mstrHeaderNm9 As String
        Public mstrHeaderNm10 As String
        Public mstrHeaderNm11 As String
        Public mstrHeaderNm12 As String
        Public mstrHeaderNm13 As String
        Public mstrHeaderNm14 As String
        Public mstrHeaderNm15 As String
        Public mstrHeaderNm16 As String
        Public mstrHeaderNm17 As String
        Public mstrHeaderNm18 As String
        Public mstrHeaderNm19 As String
        Public mstrHeaderNm20 As String
        Public mstrHeaderNm21 As String
        Public mstrHeaderNm22 As String
        Public mstrHeaderNm23 As String
        Public mstrHeaderNm24 As String
        Public mstrHeaderNm25 As String
        Public mstrHeaderNm26 As String
        Public mstrHeaderNm27 As String
        Public mstrHeaderNm28 As String
        Public mstrHeaderNm29 As String
        Public mstrHeaderNm30 As String
    End Structure
#End Region

#Region " 画面・定義 "
    Public gstrVER As String                                ''//バージョン
    Public gstrAPL_PATH As String                           ''//アプリケーションパス
    ''' <summary>
    ''' Used by the report as the print form's window title, the PDF document title and the 14 pt
    ''' heading of each page.
    ''' </summary>
    Public gHeaderTitle As String                           ''//帳票タイトル
    Public gstrH1280MHTitle As String                       ''//画面タイトル
    Public gstr種別 As String                               ''//種別
    Public gint1LineFlag As Integer                         ''//１行目 種別行
    Public gint2LineFlag As Integer                         ''//２行目 ヘッダー行
    Public gintMax_colam As Integer                         ''//最大列
    ''' <summary>
    ''' Used for paper printing only when gstrIniプリンター is empty; with both empty, the system's
    ''' default printer is kept.
    ''' </summary>
    Public gstrPrinterNm As String                          ''//定義のプリンター
    ''' <summary>
    ''' The print form tests only 1 and 2; any other value, 3 included, writes a PDF to
    ''' gobjCommDB.mstrCSV_Write_File_Name.
    ''' </summary>
    Public gintPrintType As Integer                         ''//1:プレビュー 2:A4 3:PDF
    ''' <summary>
    ''' Must be allocated before the report runs; the report lists rows from index 1 up to the upper
    ''' bound and never reads element 0.
    ''' </summary>
    Public gudtSYOHN() As SYOHN_Data                        ''//商品データー格納
    ''' <summary>
    ''' Upper bound 121 gives elements 0 to 121, matching gintSyohn_Max.
    ''' </summary>
    Public gudt項目Data(121) As 項目Data                    ''//項目定義
    ''' <summary>
    ''' Upper bound 1 gives two elements; the report reads element 0 only.
    ''' </summary>
    Public gudt帳票ヘッダー項目Data(1) As 帳票ヘッダー項目Data
    Public gRET As Boolean
#End Region

#Region " 初期設定 "
    Public gintIni会社 As Integer
    Public gintIni店舗 As Integer
    Public gstrIni名称 As String
    Public gintIni端末 As Integer
    Public gstrIni端末名称 As String
    Public glngIni担当者 As Long
    Public gintInt複数起動 As Integer
    Public gstrIniオラクル As String
    Public gstrIniCSV_READ_PATH As String
    Public gstrIniCSV_READ_PATHLast As String
    Public gintIniCSV_READ_Last As Integer
    Public gstrIniCSV_WRITE_PATH As String
    Public gstrIniCSV_WRITE_PATHLast As String
    Public gintIniCSV_WRITE_Last As Integer
    Public gstrIniEXCEL_PATH As String
    Public gstrIniPDF_PATH As String
    Public gstrIniLOG_PATH As String
    Public gstrIniLOG As String
    Public gintIni端末Level As Integer
    Public gintIni担当Level As Integer
    Public gintIniメンテMode As Integer
    Public gblnIni実行chk As Boolean
    Public gintIniSuperPassWord As Integer
    Public gintIniPrintNo As Integer
    Public gintIni検索 As Integer
    Public gintIni処理店舗 As Integer
    ''' <summary>
    ''' Has priority over gstrPrinterNm when the report prints on paper.
    ''' </summary>
    Public gstrIniプリンター As String
    Public gintIni週開始曜日 As Integer
    Public gintIni下代表示 As Integer
    Public gintIniTotalPage As Integer
    Public gintIni最終仕入Set As Integer
    Public gintSTART_Date As Integer
    Public gintSTART_Time As Integer
#End Region

#Region " その他名・システム "
    Public gintInI商品変更履歴 As Integer                   ''//0:処理しない 1:処理する
    Public gintJAN_Head As Integer                          ''//インストアＪＡＮ頭
    Public gintAutoTaxInOut_In As Integer
    Public gintAutoTaxInOut_Up As Integer
    Public gintUpCommaSyori As Integer
    Public gintHinban_Syori As Integer
    Public gintHinban_Update As Integer
    Public gintBUMON_TAX As Integer
    Public gintBUMON_PBAISU As Integer
    Public gint店舗固定 As Integer
#End Region

#Region " 処理 "
    Public gstrCSV_File_Name As String
    Public gintCSV_File_Co As Integer                       ''//ＣＳＶ行数
    Public gintOK_Co As Integer
    Public gintNG_Co As Integer
    Public gintYukouMax As Integer
    Public gintTouroku_ICo As Integer
    Public gintTouroku_UCo As Integer
    Public gintHinban_Co As Integer
    Public gintLastSiire_Co As Integer
    Public gblnInsert As Boolean
    Public gblnUpdate As Boolean
    Public gintTenpo() As Integer                           ''//対象店舗 (1〜gintTenpo_max)
    Public gintTenpo_max As Integer
    Public gintTaxBumon As Integer
    Public gintTaxUKubn As Integer
    Public gintURITAX As Integer
    Public gintSIRTAX As Integer
    Public gintPBAISU As Integer
    Public gintSIIRE_Old As Integer
    Public gdecDkin_Old As Decimal
    Public gdecDkins_Old As Decimal
#End Region

#Region " データテーブル "
    ''' <summary>
    ''' Module-level initializers run once, before the module's first use, so these tables exist
    ''' from start-up and every form shares the same instances; each stays empty until code fills
    ''' it.
    ''' </summary>
    Public gdtbTenpo As New DataTable
    Public gdtbBumon As New DataTable
    Public gdtbMaker As New DataTable
    Public gdtbClass As New DataTable
    Public gdtbSiire As New DataTable
    Public gdtbHinban As New DataTable
    Public gdtbTanto As New DataTable
    Public gdtbSname As New DataTable
    Public gdtbTax As New DataTable
    Public gdtbSyohn As New DataTable
    Public gdtbSyohnH As New DataTable
#End Region

#Region " ファンクションキー色 "
    ''' <summary>
    ''' Background and foreground pairs per function-key mode; every foreground is black and only
    ''' the backgrounds differ. The free background follows SystemColors.Control, so it changes with
    ''' the desktop colour scheme.
    ''' </summary>
    Public gcolBフリー As Color = SystemColors.Control
    Public gcolFフリー As Color = Color.Black
    Public gcolB新規 As Color = Color.LightSkyBlue
    Public gcolF新規 As Color = Color.Black
    Public gcolB変更 As Color = Color.LightGreen
    Public gcolF変更 As Color = Color.Black
    Public gcolB削除 As Color = Color.LightPink
    Public gcolF削除 As Color = Color.Black
    Public gcolB印字 As Color = Color.Khaki
    Public gcolF印字 As Color = Color.Black
#End Region

#Region " 共通オブジェクト "
    ''' <summary>
    ''' All objects here are created once at the module's first use and shared program-wide; if one
    ''' constructor throws, that first access fails with a TypeInitializationException and the
    ''' module cannot be used afterwards.
    ''' </summary>
    Public gobjCommDB As New jp.co.Brirolio.Vbac.common.clsCommDB
    Public gobjTenpo As New clsTENPO                        ''//店舗
    Public gobjBumon As New clsBUMON.mclsBUMON              ''//部門
    Public gobjTanto As New clsTANTO                        ''//担当者
    Public gobjSiire As New clsSIIRE                        ''//仕入先
    Public gobjSystm As New clsSYSTM                        ''//システム
    Public gobjMaker As New clsMAKER                        ''//メーカー
    Public gobjClass As New clsCLASS                        ''//クラス
    Public gobjHinban As New clsHINBAN                      ''//品番
    Public gobjSname As New clsSNAME                        ''//その他名
    Public gobjSyohn As New ProductTable.ProductRecords     ''//商品
    Public gobjSyohnpr As New clsSYOHNPR                    ''//商品変更履歴
    Public gobjLastSiire As New clsLASTSIIRE                ''//最終仕入先
    Public gobjSyohn_H As New clsSYOHN_H                    ''//商品発注情報
    Public gobjTaxMF As New clsTAXMF                        ''//消費税
    Public gobj共通TAX As New cls共通TAX                    ''//消費税計算
    Public gobj共通BUDUMI As New cls共通BUDUMI              ''//歩積み計算
    Public gobjJan As New clsJAN                            ''//ＪＡＮチェック
    ''' <summary>
    ''' These forms are constructed at start-up along with the other shared objects, not when first
    ''' shown.
    ''' </summary>
    Public gFrm店舗選択 As New Frm店舗選択
    Public gobjPassWord As New FrmPassWord
    Public gobjSyohn配列 As New clsSYOHN配列.mclsSYOHN配列
#End Region

#Region " 共通関数 "
    ''' <summary>Shift_JIS で intByte バイト以内に切る (２バイト文字は割らない)</summary>
    Public Function gFncバイトカット(ByVal strData As String, ByVal intByte As Integer) As String
        ' Adds up each character's Shift_JIS byte count in order and stops before the first
        ' character that would take the total past intByte, so a two-byte character is never
        ' split. Example with "aＢc": intByte 2 gives "a" (Ｂ would make 3), intByte 3 gives "aＢ",
        ' and intByte 4 gives the whole string. Half-width katakana count as one byte.
        Dim encSJIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        Dim intLen As Integer = 0
        Dim intCo As Integer = 0
        ' An empty strData, or an intByte of 0 or less, returns an empty string; Nothing for
        ' strData throws when the loop starts.
        For Each chrData As Char In strData
            ' Each Char is counted on its own, so the two halves of a surrogate pair are counted
            ' separately, and a character Shift_JIS cannot hold counts as the encoder's
            ' replacement output.
            intLen += encSJIS.GetByteCount(New Char() {chrData})
            If intLen > intByte Then Exit For
            intCo += 1
        Next
        ' intCo counts only characters kept whole, so the cut always falls on a character
        ' boundary.
        Return strData.Substring(0, intCo)
    End Function
#End Region

End Module
