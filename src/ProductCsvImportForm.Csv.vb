' Handles CSV work for the product import form: it validates a chosen CSV file, loads its rows
' into gudtSYOHN, and writes rows that failed validation to an error CSV. Reading runs FncCSV検索処理
' → FncCSV検索処理_Go → FncCSV_File_Cheak, which sets gstrCSV_File_Name and gintCSV_File_Co, before
' FncCSV読込処理 parses each line through FncCSV_Data_処理 and the per-field checks. Writing runs
' subＣＳＶ書出処理, which writes a head line, then a title row, then one line per error row. State is
' shared through form-level and global fields such as the gudt項目Data field definitions, the
' header-line flags and the OK/NG counters, so reading must finish before error rows are written.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Oracle.DataAccess.Client
Imports System.Data.OleDb
Imports System.IO

Partial Public Class ProductCsvImportForm
    Inherits System.Windows.Forms.Form

    ' //データベースオブジェクト

    ' //-------------------------------------------------------------
    ' //  共通処理
    ' //-------------------------------------------------------------


    Private Sub mFrmH1280MH_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        ' Saves the user and path settings back into the XML settings object before the common
        ' shutdown; for example, a user number of 42 is stored as "00042".
        gobjCommDB.Xml初期設定.Xml担当者 = Format(glngIni担当者, "00000")
        gobjCommDB.Xml初期設定.Xml担当Level = Format(gintIni担当Level, "0")
        gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast = gstrIniCSV_WRITE_PATHLast
        gobjCommDB.Xml初期設定.XmlCSV_READ_PATHLast = gstrIniCSV_READ_PATHLast

        ' The common shutdown runs first, while the connection is still open; the connection is
        ' closed only when mblnDBOpen shows it was opened.
        gobjCommDB.psb共通終了()

        If mblnDBOpen Then
            gobjCommDB.mcnnMate.Close()
        End If

        ' Releases the shared global objects and the store selection form so they are not kept
        ' after the form closes.
        gobjCommDB = Nothing
        gobjTenpo = Nothing
        gobjBumon = Nothing
        gobjTanto = Nothing
        gobjSiire = Nothing
        gobjSystm = Nothing
        gobjMaker = Nothing
        gobjClass = Nothing
        gobjHinban = Nothing
        gobjSname = Nothing

        gobjSyohn = Nothing
        gobjTaxMF = Nothing

        gobjSyohn_H = Nothing

        gobjPassWord = Nothing
        gobjJan = Nothing

        gFrm店舗選択 = Nothing
    End Sub

    ''' <summary>
    ''' Exports rows that failed import checks: it shows a start message, opens the common save
    ''' dialog, and then writes the head, title and error rows in that order, showing a message for
    ''' each dialog result.
    ''' </summary>
    Private Sub subＣＳＶ書出処理()
        Dim strFile_Name As String
        Dim intCSV_Status As Integer                    'CSV書込・読込結果(0:成功 1:ファイルなし 2:取消ボタン 3:例外発生 4:該当データなし)

        With gobjCommDB
            '書込前メッセージ表示
            If .FncGET_MSG(26, 26) = True Then
                CntFP.mcntFPstrMsg = .mstrMsg_1
            End If
        End With

        ' Message 26 is shown before the dialog opens; the If only updates the text when
        ' FncGET_MSG finds the message.
        Call CntFP.cntsubFP_Disp(5)

        '書込条件設定
        gobjCommDB.mstrCSV_Write_Title = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "ＣＳＶ書出し"
        ' The folder comes from the last used write path when gintIniCSV_WRITE_Last is 1, and from
        ' the configured default otherwise.
        If gintIniCSV_WRITE_Last = 1 Then
            gobjCommDB.mstrCSV_Write_Path = gstrIniCSV_WRITE_PATHLast
        Else
            gobjCommDB.mstrCSV_Write_Path = gstrIniCSV_WRITE_PATH
        End If

        gobjCommDB.mstrCSV_Write_Name = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "_" & gstrPGMID & ".csv"
        gobjCommDB.mstrCSV_Write_Filter = "CSVファイル(*.csv)|*.CSV"
        gobjCommDB.mstrCSV_Write_Filter_Chk = ".CSV"
        Call gobjCommDB.pfcCSV_Write_Main()                   'ＣＳＶファイル選択メイン
        strFile_Name = gobjCommDB.mstrCSV_Write_File_Name     'ファイル名
        intCSV_Status = gobjCommDB.mintCSV_Write_Status       'CSV書込・読込結果(0:成功 1:ファイルなし 2:取消ボタン 3:例外発生 4:該当データなし)

        Select Case intCSV_Status
            Case 0  '//正常終了
                ' The title and item lines are written only after the head line succeeds, because
                ' the head call is the only one that passes False to pfcCSV_Write_Item.
                If fncCSV_Write_Head() Then
                    If fncCSV_Write_Item() Then
                        With gobjCommDB
                            If .FncGET_MSG(27, 27) = True Then
                                CntFP.mcntFPstrMsg = .mstrMsg_1
                            End If
                        End With
                        Call CntFP.cntsubFP_Disp(5)
                        ' The path is remembered only after a full successful write; FormClosed
                        ' stores it in the settings.
                        gstrIniCSV_WRITE_PATHLast = gobjCommDB.mstrCSV_Write_Path
                    End If
                End If
            Case 1  '//ファイルなし
                With gobjCommDB
                    If .FncGET_MSG(21, 21) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    Call CntFP.cntsubFP_Disp(5)
                End With
            Case 2  '//取消ボタン
                With gobjCommDB
                    If .FncGET_MSG(23, 23) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    Call CntFP.cntsubFP_Disp(5)
                End With
            ' Any status other than 0, 1 or 2 is reported with message 20.
            Case Else   '//例外発生
                With gobjCommDB
                    If .FncGET_MSG(20, 20) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                    Call CntFP.cntsubFP_Disp(5)
                End With
        End Select
    End Sub

    ''' <summary>
    ''' Writes the first output line, made of the space-stripped title followed by the program ID in
    ''' parentheses, and then the column title row; it returns False and shows message 20 if the
    ''' head write fails.
    ''' </summary>
    Private Function fncCSV_Write_Head() As Boolean
        Dim strData As String

        strData = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "(" & gstrPGMID & ")" & vbCrLf

        If gobjCommDB.pfcCSV_Write_Item(gstrPGMID, False, strData) = True Then
            If fncCSV_Write_Title() Then
                fncCSV_Write_Head = True
            Else
                fncCSV_Write_Head = False
            End If
        Else
            With gobjCommDB
                If .FncGET_MSG(20, 20) = True Then
                    VB.MsgBox(.mstrMsg_1)
                End If
            End With
            fncCSV_Write_Head = False
        End If
    End Function

    ''' <summary>
    ''' Builds the column title row from gudt帳票ヘッダー項目Data(0). The store and department titles are
    ''' included only when definitions 2 and 8 are enabled, the same flags fncCSV_Write_Item checks,
    ''' so the titles line up with the data columns.
    ''' </summary>
    Private Function fncCSV_Write_Title() As Boolean

        Dim strTitle(7) As String
        Dim strData As String

        With gudt帳票ヘッダー項目Data(1)
            strTitle(1) = .mstrHeaderNm1
            strTitle(2) = .mstrHeaderNm2
            strTitle(3) = .mstrHeaderNm3
            strTitle(4) = .mstrHeaderNm4
            strTitle(5) = .mstrHeaderNm5
            strTitle(6) = .mstrHeaderNm6
            strTitle(7) = .mstrHeaderNm7

        End With

        strData = ""

        With gudt帳票ヘッダー項目Data(0)
            strData = strData & .mstrHeaderNm1 & ","
            If gudt項目Data(2).intFlag = 1 Then
                strData = strData & .mstrHeaderNm2 & ","
            End If
            If gudt項目Data(8).intFlag = 1 Then
                strData = strData & .mstrHeaderNm3 & ","
            End If
            strData = strData & .mstrHeaderNm4 & ","
            strData = strData & .mstrHeaderNm5 & ",,"
            strData = strData & .mstrHeaderNm6 & ","
        End With

        If gobjCommDB.pfcCSV_Write_Item(gstrPGMID, True, strData) = True Then
            fncCSV_Write_Title = True
        Else
            With gobjCommDB
                If .FncGET_MSG(20, 20) = True Then
                    VB.MsgBox(.mstrMsg_1)
                End If
            End With
            fncCSV_Write_Title = False
        End If
    End Function

    ''' <summary>
    ''' Writes each loaded row whose mintERR is nonzero as row number, optional store, optional
    ''' department, code, name and error text, and stops at the first failed write. Element 0 of
    ''' gudtSYOHN is skipped because loaded rows start at index 1.
    ''' </summary>
    Private Function fncCSV_Write_Item() As Boolean
        Dim strData As String
        Dim intRow As Integer

        fncCSV_Write_Item = True
        intRow = 0

        ' The progress bar maximum is the last index; for example, 51 elements give a maximum of
        ' 50.
        CntFP.mcntFPintPbar(0) = gudtSYOHN.Length - 1
        CntFP.mcntFPintPbar(1) = 0
        Call CntFP.cntsubFP_Disp(6)

        '//エラーのデータを出力
        For intRow = 1 To gudtSYOHN.Length - 1
            With gudtSYOHN(intRow)
                strData = ""
                If .mintERR <> 0 Then
                    strData = strData & Format(intRow, "#0") & ","
                    If gudt項目Data(2).intFlag = 1 Then
                        strData = strData & Format(.mintTENPO, "#0") & ","
                    End If
                    If gudt項目Data(8).intFlag = 1 Then
                        strData = strData & Format(.mintBUMON, "#0") & ","
                    End If
                    strData = strData & Format(.mlngCD, "#0") & ","
                    strData = strData & .mstrNM & ","
                    strData = strData & .mstrErr & ","

                    If FncCSV_Write(strData) = False Then
                        fncCSV_Write_Item = False
                        Exit Function
                    End If

                    CntFP.mcntFPintPbar(1) = intRow
                    Call CntFP.cntsubFP_Disp(6)

                End If
            End With
        Next
        ' After the For loop, intRow is one past the last index, so intRow - 1 sets the bar to its
        ' maximum even when the last rows had no error.
        CntFP.mcntFPintPbar(1) = intRow - 1
        Call CntFP.cntsubFP_Disp(6)

        CntFP.Refresh()

    End Function

    ''' <summary>
    ''' Shared wrapper for writing a single data line: it passes True to pfcCSV_Write_Item and shows
    ''' message 20 when the write fails.
    ''' </summary>
    Private Function FncCSV_Write(ByVal strData As String) As Boolean
        Dim blnRtn As Boolean

        blnRtn = True

        If gobjCommDB.pfcCSV_Write_Item(gstrPGMID, True, strData) = True Then
        Else
            With gobjCommDB
                If .FncGET_MSG(20, 20) = True Then
                    VB.MsgBox(.mstrMsg_1)
                End If
            End With
            blnRtn = False
        End If
        Return blnRtn
    End Function

    ''' <summary>
    ''' Allows reading only when the product code is either generated automatically (intSyohnAuto =
    ''' 1) or mapped to a CSV column (intColam &gt; 0); otherwise it warns and returns False.
    ''' </summary>
    Private Function FncCSV検索処理() As Boolean
        FncCSV検索処理 = True

        With gudt項目Data(3)
            '自動の場合
            If .intSyohnAuto = 1 Then
                If FncCSV検索処理_Go() = False Then
                    FncCSV検索処理 = False
                End If
            Else
                If .intColam > 0 Then       '商品コードでの設定
                    If FncCSV検索処理_Go() = False Then
                        FncCSV検索処理 = False
                    End If
                Else
                    VB.MsgBox("商品コードが設定できません。定義を確認してください。")
                    FncCSV検索処理 = False
                End If
            End If
        End With
    End Function

    ''' <summary>
    ''' Sets the read dialog's folder, file pattern and title, runs the common file selection, and
    ''' goes on to the format check only on status 0. Status 1 and 2 show messages 21 and 22, and
    ''' status 3 returns False without a message.
    ''' </summary>
    Private Function FncCSV検索処理_Go() As Boolean

        FncCSV検索処理_Go = True

        With gobjCommDB
            '読込条件設定
            .mstrCSV_Read_Title = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "ＣＳＶ書出し"
            ' The last read path is used when gintIniCSV_READ_Last is 1; otherwise the configured
            ' default read path is used.
            If gintIniCSV_READ_Last = 1 Then
                .mstrCSV_Read_Path = gstrIniCSV_READ_PATHLast
            Else
                .mstrCSV_Read_Path = gstrIniCSV_READ_PATH
            End If

            .mstrCSV_Read_File_Name = "*.CSV"
            .mstrCSV_Raed_Name = "*.CSV"

            ' When gintSYS_TYPE is 1, the dialog's default name is a fixed file name instead of
            ' the "*.CSV" pattern.
            If .gintSYS_TYPE = 1 Then
                '水産
                .mstrCSV_Raed_Name = "商品CSV取込_H1280MH.csv"
            End If

            .mstrCSV_Read_Title = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "_" & gstrPGMID & ".csv"
            Call .pfcCSV_READ_Main()                        'ＣＳＶファイル選択メイン(共通)

            'CSV書込・読込結果(0:成功 1:ファイルなし 2:取消ボタン 3:例外発生 4:該当データなし)
            Select Case .mintCSV_Read_Status

                Case 0  '//正常終了
                    FncCSV検索処理_Go = FncCSV_File_Cheak(.mstrCSV_Read_File_Name)

                Case 1  '//ファイルなし
                    With gobjCommDB
                        If .FncGET_MSG(21, 21) = True Then
                            CntFP.mcntFPstrMsg = .mstrMsg_1
                        End If
                        Call CntFP.cntsubFP_Disp(5)
                    End With
                    FncCSV検索処理_Go = False

                Case 2  '//取消ボタン
                    With gobjCommDB
                        If .FncGET_MSG(22, 22) = True Then
                            CntFP.mcntFPstrMsg = .mstrMsg_1
                        End If
                        Call CntFP.cntsubFP_Disp(5)
                    End With
                    FncCSV検索処理_Go = False

                Case 3  '//例外発生
                    FncCSV検索処理_Go = False

            End Select

        End With
    End Function

    ''' <summary>
    ''' Scans the whole file once before loading to check the file type and column counts. On
    ''' success it records the file name and the number of data lines in gintCSV_File_Co, which
    ''' FncCSV読込処理 uses to size gudtSYOHN.
    ''' </summary>
    Private Function FncCSV_File_Cheak(ByVal strFile As String) As Boolean
        Dim strLine As String
        Dim strSplit() As String
        Dim intCnt As Integer
        Dim atrReader As System.IO.StreamReader

        ' Encoding.Default is the system ANSI code page, so the file must use that encoding for
        ' names to read correctly.
        atrReader = New System.IO.StreamReader(strFile, System.Text.Encoding.Default)

        FncCSV_File_Cheak = True

        intCnt = 0

        Do While atrReader.Peek() <> -1
            intCnt = intCnt + 1

            strLine = atrReader.ReadLine()

            ' Split breaks on every comma, including commas inside quoted values, so a quoted
            ' comma adds an extra column to the count.
            strSplit = Split(strLine, ",")

            '項目名取得
            If gint1LineFlag > 0 And intCnt = 1 And gstr種別 <> "" Then
                If Trim(strSplit(0)) <> Trim(gstr種別) Then
                    VB.MsgBox("ファイルの種別が違います。")
                    FncCSV_File_Cheak = False
                    Exit Do
                End If
            End If

            '項目数
            If intCnt = 1 Then
                If gint1LineFlag > 0 Or gint2LineFlag > 0 Then
                Else
                    If strSplit.Length < gintMax_colam Then            '1行目　カラムが全部ない場合
                        VB.MsgBox("ファイルフォーマットエラーがありました" & vbNewLine & vbNewLine & _
                                        "行番号 : " & Format(intCnt, "#0") & vbNewLine & _
                                        "カラムが : " & Format(strSplit.Length, "#0") & " カラムしかありません。")
                        FncCSV_File_Cheak = False
                        Exit Do
                    End If
                End If
            End If

            If intCnt = 2 Then
                If gint1LineFlag > 0 And gint2LineFlag > 0 Then
                Else
                    If strSplit.Length < gintMax_colam Then            '2行目　カラムが全部ない場合
                        VB.MsgBox("ファイルフォーマットエラーがありました" & vbNewLine & vbNewLine & _
                                        "行番号 : " & Format(intCnt, "#0") & vbNewLine & _
                                        "カラムが : " & Format(strSplit.Length, "#0") & " カラムしかありません。")
                        FncCSV_File_Cheak = False
                        Exit Do
                    End If
                End If
            End If

            ' Every line from 3 onward is data and must have at least gintMax_colam columns; lines
            ' with extra columns pass.
            If intCnt > 2 Then
                If strSplit.Length < gintMax_colam Then                '3行目からはカラムが全部ない場合
                    VB.MsgBox("ファイルフォーマットエラーがありました" & vbNewLine & vbNewLine & _
                                        "行番号 : " & Format(intCnt, "#0") & vbNewLine & _
                                        "カラムが : " & Format(strSplit.Length, "#0") & " カラムしかありません。")
                    FncCSV_File_Cheak = False
                    Exit Do
                End If
            End If
        Loop

        ' Exit Do leads here as well, so the reader is closed on both success and failure.
        atrReader.Close()

        If FncCSV_File_Cheak = True Then
            gstrCSV_File_Name = strFile

            ' Each header flag removes one line from the count; for example, 12 lines with both
            ' flags set give 10 data rows.
            If gint1LineFlag > 0 Then
                intCnt = intCnt - 1
            End If

            If gint2LineFlag > 0 Then           'ヘッダー項目２行の場合、
                intCnt = intCnt - 1             '1減らして
            End If

            ' An empty file, or one with only header lines, leaves the count at zero or below and
            ' is rejected.
            If intCnt < 1 Then
                VB.MsgBox("有効なデーターがありません。")
                FncCSV_File_Cheak = False
            Else
                gintCSV_File_Co = intCnt
            End If
        End If
    End Function

    ''' <summary>
    ''' Loads the checked file into gudtSYOHN, skipping header lines by the same flag rules as
    ''' FncCSV_File_Cheak, and resets the OK/NG counts first. intLine numbers only data lines
    ''' starting at 1, so it matches the array index and the row number written to the error CSV.
    ''' </summary>
    Private Function FncCSV読込処理(ByVal strFile As String) As Boolean
        Dim strLine As String
        Dim strSplit() As String
        Dim intCnt As Integer
        Dim intLine As Integer
        Dim atrReader As System.IO.StreamReader

        FncCSV読込処理 = True

        atrReader = New System.IO.StreamReader(strFile, System.Text.Encoding.Default)

        gintOK_Co = 0
        gintNG_Co = 0

        intCnt = 0
        intLine = 0

        ' The array gets indices 0 to gintCSV_File_Co, so gintCSV_File_Co data lines fit at 1 to N
        ' and slot 0 stays unused.
        ReDim gudtSYOHN(0)                     '商品データー格納
        ReDim gudtSYOHN(gintCSV_File_Co)

        ' The progress maximum is taken from the read-count label text, not from gintCSV_File_Co.
        CntFP.mcntFPintPbar(0) = Trim(lblRead_Co.Text)
        CntFP.mcntFPintPbar(1) = 0
        Call CntFP.cntsubFP_Disp(6)

        Do While atrReader.Peek() <> -1

            strLine = atrReader.ReadLine()
            strSplit = Split(strLine, ",")
            intCnt = intCnt + 1

            '項目名取得
            If intCnt = 1 Then
                If gint1LineFlag > 0 Or gint2LineFlag > 0 Then          '1、2行目ヘッダー項目の場合
                Else            '1行目項目
                    intLine = intLine + 1
                    If FncCSV_Data_処理(strLine, intLine) = False Then
                        FncCSV読込処理 = False
                        Exit Do
                    End If
                End If
            End If

            If intCnt = 2 Then
                If gint1LineFlag > 0 And gint2LineFlag > 0 Then         '1行目,2行目項目の場合
                Else            '2行目のみ項目
                    intLine = intLine + 1
                    If FncCSV_Data_処理(strLine, intLine) = False Then
                        FncCSV読込処理 = False
                        Exit Do
                    End If
                End If
            End If

            If intCnt > 2 Then
                intLine = intLine + 1
                If FncCSV_Data_処理(strLine, intLine) = False Then
                    FncCSV読込処理 = False
                    Exit Do
                End If
            End If

            ' The labels are refreshed only every 100 physical lines to limit redraws, so the
            ' final counts may not be shown when the loop ends.
            If intCnt Mod 100 = 0 Then              '読込件数の表示
                lblOK_Co.Text = Format(gintOK_Co, "#,##0")
                lblNG_Co.Text = Format(gintNG_Co, "#,##0")
                lblOK_Co.Refresh()
                lblNG_Co.Refresh()
            End If

            CntFP.mcntFPintPbar(1) = intLine
            Call CntFP.cntsubFP_Disp(6)

        Loop

        atrReader.Close()
    End Function

    ''' <summary>
    ''' Parses one data line into gudtSYOHN(intLine): it generates a code when automatic numbering
    ''' is on, checks and stores each mapped column, sets tax and multiplier data, checks for
    ''' duplicates against earlier rows, and updates the OK/NG counts.
    ''' </summary>
    Private Function FncCSV_Data_処理(ByVal strData As String, ByVal intLine As Integer) As Boolean
        Dim strSplit() As String
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim intTenpo As Integer
        Dim lngCD As Long

        FncCSV_Data_処理 = True

        ' The row slot is prepared before any field is stored into it.
        Call SubGobjSyohn_New(intLine)

        strSplit = Split(strData, ",")

        If gudt項目Data(3).intSyohnAuto = 1 Then            '自動の場合
            gudtSYOHN(intLine).mlngCD = 0
            With gobjSyohn
                .mintKaisya = gintIni会社
                ' With automatic numbering, the code comes from FncAuto_JAN_Get, using the company
                ' set just above and the JAN prefix.
                gudtSYOHN(intLine).mlngCD = .FncAuto_JAN_Get(gintJAN_Head)
            End With
        End If

        ' These globals are reset to 99 for every line so values from the previous line do not
        ' carry into SubSYOHN_TAXPBAISU_Set.
        gintURITAX = 99     '初期化
        gintSIRTAX = 99
        gintPBAISU = 99

        ' Each column j is matched to every enabled definition from 2 to gintSyohn_Max whose
        ' 1-based intColam equals j + 1; for example, intColam 4 reads strSplit(3). Double quotes
        ' are removed and the value is trimmed before it is checked.
        For j = 0 To gintMax_colam - 1
            For i = 2 To gintSyohn_Max
                If gudt項目Data(i).intFlag = 1 AndAlso gudt項目Data(i).intColam = j + 1 Then
                    If FncCSV_Data_Check_Main(intLine, i, strSplit(j).Replace("""", "").Trim) = False Then      'エラーの場合
                        FncCSV_Data_処理 = False
                        Exit For
                    End If
                End If
            Next
            If FncCSV_Data_処理 = False Then
                Exit For
            End If
        Next

        Call SubSYOHN_TAXPBAISU_Set(intLine)                'ＭＭＦのデーターより取得

        ' Only rows without an error are compared. Earlier rows with mintERR 1 are ignored, and
        ' the first earlier row with the same store and code is marked as an error.
        If gudtSYOHN(intLine).mintERR = 0 Then          '先行行との重複をチェック
            For k = 1 To intLine - 1

                If gudtSYOHN(k).mintERR <> 1 Then

                    intTenpo = gudtSYOHN(k).mintTENPO
                    lngCD = gudtSYOHN(k).mlngCD

                    If intTenpo = gudtSYOHN(intLine).mintTENPO And _
                                         lngCD = gudtSYOHN(intLine).mlngCD Then
                        gudtSYOHN(k).mintERR = 1
                        gudtSYOHN(k).mstrErr = gudtSYOHN(k).mstrErr & ",(重複:" & Format(intLine, "0") & ")"

                        gintOK_Co = gintOK_Co - 1   'OK件数
                        gintNG_Co = gintNG_Co + 1   'NG件数
                        Exit For
                    End If

                End If
            Next
        End If

        'OK件数、またはNG件数のカウント
        If gudtSYOHN(intLine).mintERR = 0 Then
            gintOK_Co = gintOK_Co + 1               'OK件数
        Else
            gintNG_Co = gintNG_Co + 1               'NG件数
        End If

    End Function

    ''' <summary>
    ''' Validates one field value against its definition and stores it through FncCSV_Data_Set. On
    ''' failure it stores field 190 as "1" and field 191 as the item name with N (numeric), Z (zero)
    ''' or B (byte length) appended, and stops at the first failed check.
    ''' </summary>
    Private Function FncCSV_Data_Check_Main(ByVal intLine As Integer, ByVal intXml As Integer, ByVal strData As String) As Boolean
        Dim intByte As Integer
        Dim strName As String
        Dim intNumeric As Integer
        Dim intZero As Integer

        FncCSV_Data_Check_Main = True

        strName = Trim(gudt項目Data(intXml).strName)        '項目名
        intNumeric = gudt項目Data(intXml).intNumeric        '数値項目　1:数値項目　0:文字項目
        intZero = gudt項目Data(intXml).intZero              '0以上項目　1:0以上項目
        intByte = gudt項目Data(intXml).intByte              'バイト数

        ' In VB an empty string equals Nothing, so blank values become " " for text items and "0"
        ' for numeric items before they are checked.
        If strData = Nothing Then                           '空白の場合
            If intNumeric = 0 Then                          '数値項目　1:数値項目　0:文字項目
                strData = " "
            Else
                strData = "0"
            End If
        End If

        ' The numeric check must come first, because the later checks call CLng and would fail on
        ' non-numeric text.
        If FncNumeric_check(strData, intNumeric) = True Then       '数値チェック
            If FncZero_check(strData, intZero, intNumeric) = True Then   '0より大きいチェック
                If FncByte_check(strData, intByte, intNumeric) = True Then      'バイト数チェック
                    ' strData may already have been changed by FncByte_check, which takes it
                    ' ByRef, so the stored value includes any apostrophe replacement.
                    FncCSV_Data_Set(intLine, intXml, strData)
                Else
                    FncCSV_Data_Set(intLine, 190, "1")               'エラー
                    FncCSV_Data_Set(intLine, 191, strName & "(B)")
                End If
            Else
                FncCSV_Data_Set(intLine, 190, "1")                   'エラー
                FncCSV_Data_Set(intLine, 191, strName & "(Z)")
            End If
        Else
            FncCSV_Data_Set(intLine, 190, "1")                       'エラー
            FncCSV_Data_Set(intLine, 191, strName & "(N)")
        End If

    End Function

    Private Function FncNumeric_check(ByVal strData As String, ByVal intNumeric As Integer) As Boolean
        '//=========================================================================================
        '//  機能        : 数値チェック処理(文字項目に数値が入っていないか)
        '//
        '//  返り値      : True-OK     , False-NG
        '//=========================================================================================

        FncNumeric_check = True

        ' Only numeric items are tested, and any string that IsNumeric accepts passes, including
        ' decimals and signs.
        If intNumeric = 1 Then                  '数値靖目の場合
            If IsNumeric(strData) = True Then
            Else
                FncNumeric_check = False
                Exit Function
            End If
        End If

    End Function

    Private Function FncZero_check(ByVal strData As String, ByVal intZero As Integer, ByVal intNumeric As Integer) As Boolean
        '//=========================================================================================
        '//  機能        : ゼロチェック処理(０より大きいか)
        '//
        '//  返り値      : True-OK     , False-NG
        '//=========================================================================================

        FncZero_check = True

        ' CLng rounds, so a value such as "0.4" counts as zero and fails when intZero is 1.
        If intNumeric = 1 AndAlso intZero = 1 Then      '数値靖目で０より大きいかの設定
            If CLng(strData) = 0 Then
                FncZero_check = False
                Exit Function
            End If
        End If

    End Function

    ''' <summary>
    ''' Text items are limited by their Shift_JIS byte count, and numeric items by the largest value
    ''' that fits in intByte digits.
    ''' </summary>
    Private Function FncByte_check(ByRef strData As String, ByVal intByte As Integer, ByVal intnumeric As Integer) As Boolean
        '//=========================================================================================
        '//  機能        : バイトチェック処理(バイト数の設定より大きくないかチェック)
        '//
        '//  返り値      : True-OK     , False-NG
        '//=========================================================================================
        Dim intSizeByte As Integer
        Dim lngMax As Long

        FncByte_check = True

        If intnumeric = 0 Then

            ' Full-width characters count as two bytes in Shift_JIS; for example, "ＡＢ" is 4 bytes
            ' and fails when intByte is 3.
            intSizeByte = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(strData)

            If intSizeByte > intByte Then
                FncByte_check = False
                Exit Function
            Else

                '半角'の取り扱い
                Select Case gintUpCommaSyori
                    Case 0          'NGの場合
                        If strData.Contains("'") = True Then
                            FncByte_check = False
                            Exit Function
                        End If
                    Case 1          '半角スペースに変換の場合
                        strData = Replace(strData, "'", " ")
                End Select

            End If

        Else
            ' For example, intByte 5 gives a maximum of 99999, so "100000" fails; only the upper
            ' limit is checked.
            lngMax = CLng((10 ^ intByte) - 1)
            If CLng(strData) > lngMax Then
                FncByte_check = False
                Exit Function
            End If
        End If

    End Function

End Class
