' Loads the parsed CSV rows into the database in a fixed sequence that ends in a single commit or
' rollback. sub実行処理 checks the run options and builds the target store list, then calls
' sub実行処理_Main. That routine maps the screen's item flags onto gobjSyohn配列.mbln有効 and opens a
' transaction. It then runs these steps in order: Fnc商品MF_Get, Fnc商品MF_処理_Insert,
' Fnc商品MF_処理_Update, Fnc最終仕入_処理, Fnc品番_処理 and, when flagged, the order steps. Only rows in
' gudtSYOHN whose mintERR is 0 take part, and gintYukouMax, gintTenpo and gdtbSyohn are shared
' between the steps.
Option Strict Off
Option Explicit On

Imports Oracle.DataAccess.Client

Partial Public Class ProductCsvImportForm
    Inherits System.Windows.Forms.Form

#Region " F1280MTA商品MF 登録・更新　データ-取得 "
    ''' <summary>
    ''' Returns False as soon as any step fails, but later steps in the same branch are skipped
    ''' rather than the function exiting early. gdtbSyohn and gdtbSyohnH are refilled from scratch
    ''' on every call, so later steps see only the rows selected here.
    ''' </summary>
    Private Function Fnc商品MF_Get() As Boolean
        Fnc商品MF_Get = True

        Dim intRec As Integer
        Dim intREAD_MAX As Integer
        Dim intLine As Integer
        ' Rows in gudtSYOHN are numbered from 1 to the count shown in lblRead_Co. CInt throws if
        ' that label does not hold a number.
        intREAD_MAX = CInt(lblRead_Co.Text)
        Dim HIT_FLAG As Boolean
        Dim dtbHINBAN As New DataTable
        ' Counts the error-free rows. Every ReDim below is sized from this count, so the fill
        ' loops never write past the arrays. With zero valid rows, ReDim(-1) gives empty arrays
        ' and gintMax becomes 0.
        gintYukouMax = 0
        For intLine = 1 To intREAD_MAX
            If gudtSYOHN(intLine).mintERR = 0 Then
                gintYukouMax += 1
            End If
        Next intLine

        'TABLE CLEAR
        gdtbSyohn.Clear()
        gdtbSyohnH.Clear()

        ' Chooses the target store for each staged row. A nonzero gint店舗固定 stores 0. Item 2 on
        ' takes each row's own store from the file. Otherwise every valid row is repeated once for
        ' each selected store.
        If gint店舗固定 = 0 Then
            If gudt項目Data(2).intFlag = 1 Then
                With gobjSyohn配列
                    .gintKAISYA = gintIni会社
                    .gintTENPO = gintIni店舗
                    .gintTNMTNO = gintIni端末
                    ' Staged rows for this company, store and terminal are deleted first, so rows
                    ' from an earlier run are not picked up by the select.
                    If .FncTanakan_Delete = True Then
                        ' The eight arrays are parallel: index k in each describes the same staged
                        ' row. All of them must be sized together.
                        ReDim .mintKAISYA(gintYukouMax - 1)
                        ReDim .mintTENPO(gintYukouMax - 1)
                        ReDim .mintTNMTNO(gintYukouMax - 1)
                        ReDim .mintTTENPO(gintYukouMax - 1)
                        ReDim .mintTBUMON(gintYukouMax - 1)
                        ReDim .mlngTJAN(gintYukouMax - 1)
                        ReDim .mintTYOU(gintYukouMax - 1)
                        ReDim .mintTANA(gintYukouMax - 1)
                        HIT_FLAG = False
                        intRec = -1
                        For intLine = 1 To intREAD_MAX
                            If gudtSYOHN(intLine).mintERR = 0 Then
                                intRec += 1
                                .mintKAISYA(intRec) = gintIni会社
                                .mintTENPO(intRec) = gintIni店舗
                                .mintTNMTNO(intRec) = gintIni端末
                                .mintTTENPO(intRec) = gudtSYOHN(intLine).mintTENPO
                                .mintTBUMON(intRec) = 0
                                .mlngTJAN(intRec) = gudtSYOHN(intLine).mlngCD
                                .mintTYOU(intRec) = 0
                                .mintTANA(intRec) = 0
                            End If
                        Next
                        ' gintMax tells the insert routine how many array slots are filled.
                        .gintMax = intRec + 1
                        If .FncTanakan_Insert配列() = True Then
                            ' The selection into gdtbSyohn runs only after the staged rows are in
                            ' place, because it depends on them.
                            If .FncSyohn_Select_F1280MTA(gdtbSyohn) = True Then
                                ' The second table is read only when at least one of items 106 to
                                ' 110 is switched on.
                                If gudt項目Data(106).intFlag = 1 _
                                    Or gudt項目Data(107).intFlag = 1 _
                                    Or gudt項目Data(108).intFlag = 1 _
                                    Or gudt項目Data(109).intFlag = 1 _
                                    Or gudt項目Data(110).intFlag = 1 Then
                                    If .FncSyohnH_Select_F1280MTA(gdtbSyohnH) = True Then
                                    Else
                                        Fnc商品MF_Get = False
                                    End If
                                End If
                            Else
                                Fnc商品MF_Get = False
                            End If
                        Else
                            Fnc商品MF_Get = False
                        End If
                    Else
                        Fnc商品MF_Get = False
                    End If
                End With
            Else
                Dim intTenpoIdx As Integer
                Dim strKaisya As String
                With gobjSyohn配列
                    .gintKAISYA = gintIni会社
                    .gintTENPO = gintIni店舗
                    .gintTNMTNO = gintIni端末
                    If .FncTanakan_Delete = True Then
                        ' Each selected store gets its own fill-and-insert pass over the same
                        ' valid rows. With 2 stores and 3 valid rows, two inserts of 3 rows each
                        ' are made. A failed insert marks the result False, but the loop still
                        ' runs for the remaining stores.
                        For intTenpoIdx = 1 To gintTenpo_max
                            ReDim .mintKAISYA(gintYukouMax - 1)
                            ReDim .mintTENPO(gintYukouMax - 1)
                            ReDim .mintTNMTNO(gintYukouMax - 1)
                            ReDim .mintTTENPO(gintYukouMax - 1)
                            ReDim .mintTBUMON(gintYukouMax - 1)
                            ReDim .mlngTJAN(gintYukouMax - 1)
                            ReDim .mintTYOU(gintYukouMax - 1)
                            ReDim .mintTANA(gintYukouMax - 1)
                            HIT_FLAG = False
                            intRec = -1
                            For intLine = 1 To intREAD_MAX
                                If gudtSYOHN(intLine).mintERR = 0 Then
                                    intRec += 1
                                    .mintKAISYA(intRec) = gintIni会社
                                    .mintTENPO(intRec) = gintIni店舗
                                    .mintTNMTNO(intRec) = gintIni端末
                                    ' gintTenpo starts at index 1, which matches this loop's
                                    ' range.
                                    .mintTTENPO(intRec) = gintTenpo(intTenpoIdx)
                                    .mintTBUMON(intRec) = 0
                                    .mlngTJAN(intRec) = gudtSYOHN(intLine).mlngCD
                                    .mintTYOU(intRec) = 0
                                    .mintTANA(intRec) = 0
                                End If
                            Next
                            .gintMax = intRec + 1
                            If .FncTanakan_Insert配列() = False Then
                                Fnc商品MF_Get = False
                            End If
                        Next
                        ' The select is skipped if any store's insert failed, so gdtbSyohn stays
                        ' empty in that case.
                        If Fnc商品MF_Get = True Then
                            If .FncSyohn_Select_F1280MTA(gdtbSyohn) = True Then
                                ' In this branch, and in the fixed-store branch, only items 109
                                ' and 110 trigger the read into gdtbSyohnH.
                                If gudt項目Data(109).intFlag = 1 _
                                    Or gudt項目Data(110).intFlag = 1 Then
                                    If .FncSyohnH_Select_F1280MTA(gdtbSyohnH) = True Then
                                    Else
                                        Fnc商品MF_Get = False
                                    End If
                                End If
                            Else
                                Fnc商品MF_Get = False
                            End If

                        End If
                    Else
                        Fnc商品MF_Get = False
                    End If
                End With
            End If
        Else
            With gobjSyohn配列
                .gintKAISYA = gintIni会社
                .gintTENPO = gintIni店舗
                .gintTNMTNO = gintIni端末
                If .FncTanakan_Delete = True Then
                    ReDim .mintKAISYA(gintYukouMax - 1)
                    ReDim .mintTENPO(gintYukouMax - 1)
                    ReDim .mintTNMTNO(gintYukouMax - 1)
                    ReDim .mintTTENPO(gintYukouMax - 1)
                    ReDim .mintTBUMON(gintYukouMax - 1)
                    ReDim .mlngTJAN(gintYukouMax - 1)
                    ReDim .mintTYOU(gintYukouMax - 1)
                    ReDim .mintTANA(gintYukouMax - 1)
                    HIT_FLAG = False
                    intRec = -1
                    For intLine = 1 To intREAD_MAX
                        If gudtSYOHN(intLine).mintERR = 0 Then
                            intRec += 1
                            .mintKAISYA(intRec) = gintIni会社
                            .mintTENPO(intRec) = gintIni店舗
                            .mintTNMTNO(intRec) = gintIni端末
                            ' In the fixed-store mode every staged row gets store 0, whatever the
                            ' file holds.
                            .mintTTENPO(intRec) = 0
                            .mintTBUMON(intRec) = 0
                            .mlngTJAN(intRec) = gudtSYOHN(intLine).mlngCD
                            .mintTYOU(intRec) = 0
                            .mintTANA(intRec) = 0
                        End If
                    Next
                    .gintMax = intRec + 1
                    If .FncTanakan_Insert配列() = True Then
                        If .FncSyohn_Select_F1280MTA(gdtbSyohn) = True Then
                            If gudt項目Data(109).intFlag = 1 _
                                Or gudt項目Data(110).intFlag = 1 Then
                                If .FncSyohnH_Select_F1280MTA(gdtbSyohnH) = True Then
                                Else
                                    Fnc商品MF_Get = False
                                End If
                            End If
                        Else
                            Fnc商品MF_Get = False
                        End If
                    Else
                        Fnc商品MF_Get = False
                    End If
                Else
                    Fnc商品MF_Get = False
                End If
            End With
        End If

    End Function
#End Region

#Region "処理実行"
    ''' <summary>
    ''' Entry point for a run. It stops with a message, before any database work, if neither new nor
    ''' update is ticked or if no target store can be determined.
    ''' </summary>
    Private Sub sub実行処理()


        Dim intREAD_MAX As Integer
        intREAD_MAX = CInt(lblRead_Co.Text)
        gblnInsert = chkNEW.Checked
        gblnUpdate = chkUPDATE.Checked

        ' gblnInsert and gblnUpdate are read later by the insert and update steps, so they are
        ' captured here from the checkboxes.
        If gblnInsert = False And gblnUpdate = False Then
            MsgBox("データーの変更条件（新規・変更）が設定されていません。")
            Exit Sub
        End If

        '対象店舗 のどれかが選択されているか Check
        If gudt項目Data(2).intFlag = 1 Then
            ' With item 2 on, stores come from each file row, so one store is counted here. This
            ' value only feeds the progress-bar arithmetic in sub実行処理_Main.
            gintTenpo_max = 1
            sub実行処理_Main()
        Else
            ' The first check covers an empty store list. The check after the loop covers a list
            ' where nothing is ticked.
            If gFrm店舗選択.mintTenpo_Max = 0 Then
                MsgBox("対象店舗が設定されていません。")
                Exit Sub
            End If

            With gFrm店舗選択
                Dim intTENPO As Integer
                ' gintTenpo is filled from index 1, and index 0 is never used. If stores exist but
                ' none is ticked, gintTenpo_max stays 0 and the run is refused as with no stores.
                gintTenpo_max = 0
                Dim intI As Integer
                ' mudtTENPO_SET is 0-based, while gintTenpo is grown one slot at a time with ReDim
                ' Preserve so that its entries sit at 1 to gintTenpo_max.
                For intI = 0 To .mintTenpo_Max - 1
                    If .mudtTENPO_SET(intI).blnTSEL = True Then
                        intTENPO = .mudtTENPO_SET(intI).intCd
                        gintTenpo_max = gintTenpo_max + 1
                        ReDim Preserve gintTenpo(gintTenpo_max)
                        gintTenpo(gintTenpo_max) = intTENPO
                    End If
                Next
            End With
            If gintTenpo_max = 0 Then
                MsgBox("対象店舗が設定されていません。")
                Exit Sub
            End If
            sub実行処理_Main()

        End If
    End Sub
#End Region

#Region "処理実行_Main"
    ''' <summary>
    ''' Runs every database step inside transactions on mcnnMate. FLG records the first failure, and
    ''' the second transaction is then committed or rolled back as a whole.
    ''' </summary>
    Private Sub sub実行処理_Main()
        Dim FLG As Boolean
        Dim intREAD_MAX As Integer
        intREAD_MAX = CInt(lblRead_Co.Text)
        FLG = True
        '対象データがないので,ファンクションキーをOFF!!
        Fkey(12) = False
        ' Function key 12 is turned off before the run starts, and subFkey_Function applies the
        ' new key state.
        Call subFkey_Function()
        'ProgressBar - MAX SET
        CntFP.mcntFPintPbar(0) = 1 + (gintTenpo_max * 2) + 5
        CntFP.mcntFPintPbar(1) = 1
        Call CntFP.cntsubFP_Disp(6)
        CntFP.mcntFPstrMsg = "実行準備中です。"
        Call CntFP.cntsubFP_Disp(5)
        CntFP.Refresh()
        Dim intI As Integer
        ' Indices 0 and 1 are not cleared here. Every later index starts False, so any item not
        ' mapped below stays off.
        For intI = 2 To UBound(gobjSyohn配列.mbln有効)
            gobjSyohn配列.mbln有効(intI) = False
        Next intI

        ' Most items map to the same index in mbln有効. Items 103, 104 and 111 to 121 are moved to
        ' other slots: 103 goes to 108, 104 to 121, and 111 to 121 go to 122 to 132. Items 106 to
        ' 110 are not mapped at all; they only control the order steps.
        For intI = 2 To gintSyohn_Max
            Select Case (intI)
                Case 103
                    gobjSyohn配列.mbln有効(108) = CBool(gudt項目Data(intI).intFlag)
                Case 104
                    gobjSyohn配列.mbln有効(121) = CBool(gudt項目Data(intI).intFlag)
                ' Left off deliberately, so these items enable nothing in mbln有効.
                Case 106, 107, 108, 109, 110
                Case 111
                    gobjSyohn配列.mbln有効(122) = CBool(gudt項目Data(intI).intFlag)
                Case 112
                    gobjSyohn配列.mbln有効(123) = CBool(gudt項目Data(intI).intFlag)
                Case 113
                    gobjSyohn配列.mbln有効(124) = CBool(gudt項目Data(intI).intFlag)
                Case 114
                    gobjSyohn配列.mbln有効(125) = CBool(gudt項目Data(intI).intFlag)
                Case 115
                    gobjSyohn配列.mbln有効(126) = CBool(gudt項目Data(intI).intFlag)
                Case 116
                    gobjSyohn配列.mbln有効(127) = CBool(gudt項目Data(intI).intFlag)
                Case 117
                    gobjSyohn配列.mbln有効(128) = CBool(gudt項目Data(intI).intFlag)
                Case 118
                    gobjSyohn配列.mbln有効(129) = CBool(gudt項目Data(intI).intFlag)
                Case 119
                    gobjSyohn配列.mbln有効(130) = CBool(gudt項目Data(intI).intFlag)
                Case 120
                    gobjSyohn配列.mbln有効(131) = CBool(gudt項目Data(intI).intFlag)
                Case 121
                    gobjSyohn配列.mbln有効(132) = CBool(gudt項目Data(intI).intFlag)
                Case Else
                    gobjSyohn配列.mbln有効(intI) = CBool(gudt項目Data(intI).intFlag)
                    ' Turning on item 57 forces slot 13 on when item 13 itself is off, and item 58
                    ' does the same for slot 14. Items 13 and 14 are handled earlier in the loop,
                    ' so nothing later resets these values.
                    If intI = 57 Then
                        If gudt項目Data(intI).intFlag > 0 Then
                            If gudt項目Data(13).intFlag = 0 Then
                                gobjSyohn配列.mbln有効(13) = True
                            End If
                        End If
                    ElseIf intI = 58 Then
                        If gudt項目Data(intI).intFlag > 0 Then
                            If gudt項目Data(14).intFlag = 0 Then
                                gobjSyohn配列.mbln有効(14) = True
                            End If
                        End If
                    End If
            End Select
        Next

        ' The transaction is handed to gobjSyohn配列 so that its commands run inside the same
        ' transaction as this form.
        mtrnOracle = mcnnMate.BeginTransaction
        gobjSyohn配列.mtrnOracle = mtrnOracle

        If Fnc商品MF_Get() = True Then
            lblSyori_Co.Text = Format(gintYukouMax, "#,##0")
            lblSyori_Co.Refresh()
            ' The staging done by Fnc商品MF_Get is committed on its own, and a fresh transaction is
            ' opened for the remaining steps. A later rollback therefore undoes only the steps
            ' after this point.
            mtrnOracle.Commit()
            mtrnOracle = mcnnMate.BeginTransaction
            gobjSyohn配列.mtrnOracle = mtrnOracle
            CntFP.mcntFPintPbar(1) = 2
            Call CntFP.cntsubFP_Disp(6)
            CntFP.mcntFPstrMsg = "商品新規処理中です。"
            Call CntFP.cntsubFP_Disp(5)
            CntFP.Refresh()
            If Fnc商品MF_処理_Insert() = True Then
                CntFP.mcntFPstrMsg = "商品変更処理中です。"
                Call CntFP.cntsubFP_Disp(5)
                CntFP.Refresh()
                If Fnc商品MF_処理_Update() = True Then

                    ' Progress jumps to 1 + 2 × stores + 1 after the update step, leaving the
                    ' positions in between for the insert and update steps.
                    CntFP.mcntFPintPbar(1) = 1 + (gintTenpo_max * 2) + 1
                    Call CntFP.cntsubFP_Disp(6)
                    CntFP.mcntFPstrMsg = "最終仕入処理中です。"
                    Call CntFP.cntsubFP_Disp(5)
                    CntFP.Refresh()
                    If Fnc最終仕入_処理() = True Then
                        CntFP.mcntFPintPbar(1) = 1 + (gintTenpo_max * 2) + 2
                        Call CntFP.cntsubFP_Disp(6)
                        CntFP.mcntFPstrMsg = "品番処理中です。"
                        Call CntFP.cntsubFP_Disp(5)
                        CntFP.Refresh()
                        If Fnc品番_処理() = True Then
                            ' The order insert and update run only when at least one of items 106
                            ' to 110 is on. Otherwise FLG stays True and the run commits without
                            ' them.
                            If gudt項目Data(106).intFlag = 1 _
                                Or gudt項目Data(107).intFlag = 1 _
                                Or gudt項目Data(108).intFlag = 1 _
                                Or gudt項目Data(109).intFlag = 1 _
                                Or gudt項目Data(110).intFlag = 1 Then

                                CntFP.mcntFPintPbar(1) = 1 + (gintTenpo_max * 2) + 3
                                Call CntFP.cntsubFP_Disp(6)
                                CntFP.mcntFPstrMsg = "商品発注処理中です。"
                                Call CntFP.cntsubFP_Disp(5)
                                CntFP.Refresh()

                                If Fnc商品発注_Insert() = True Then
                                    CntFP.mcntFPintPbar(1) = 1 + (gintTenpo_max * 2) + 3
                                    Call CntFP.cntsubFP_Disp(6)
                                    CntFP.mcntFPstrMsg = "商品発注処理中です。"
                                    Call CntFP.cntsubFP_Disp(5)
                                    CntFP.Refresh()
                                    If Fnc商品発注_Update() = True Then
                                    Else
                                        FLG = False
                                    End If
                                Else
                                    FLG = False
                                End If
                            End If
                        Else
                            FLG = False
                        End If
                    Else
                        FLG = False
                    End If
                Else
                    FLG = False
                End If
            Else
                FLG = False
            End If
        Else
            FLG = False
        End If

        ' mtrnOracle is whichever transaction is open at this point: the first one if Fnc商品MF_Get
        ' failed, otherwise the second.
        If FLG = True Then
            mtrnOracle.Commit()
            CntFP.mcntFPintPbar(1) = CntFP.mcntFPintPbar(0)
            Call CntFP.cntsubFP_Disp(6)
            CntFP.mcntFPstrMsg = ""
            Call CntFP.cntsubFP_Disp(5)
            CntFP.Refresh()

            MsgBox("実行処理を終了しました。")
            Call sub画面初期化()
        Else
            ' On failure the screen is not reset, so the loaded data stays visible.
            mtrnOracle.Rollback()
            MsgBox("実行中にエラーが発生しました。")
            Exit Sub
        End If
    End Sub
#End Region

#Region "品番処理"
    ''' <summary>
    ''' Returns True when it has nothing to do. It runs only when gintHinban_Syori is 1 and items 9
    ''' and 12 are both on.
    ''' </summary>
    Private Function Fnc品番_処理() As Boolean
        Fnc品番_処理 = True     'DEFAULT = True
        Dim intI As Integer
        Dim intREAD_MAX As Integer
        intREAD_MAX = CInt(lblRead_Co.Text)
        If gintHinban_Syori = 1 And gudt項目Data(9).intFlag = 1 And gudt項目Data(12).intFlag = 1 Then
            '実行処理の度に初期化させる　【要望】品番マスタは常に最新版にする。
            gintHinban_Co = 0
            gobjSyohn配列.SubSyohn配列_ClearHinban()
            ' The arrays are sized for every valid row, which is the most that can be new. Only
            ' the first intJ + 1 slots are filled.
            gobjSyohn配列.SubSyohn配列_ReDimHinban(gintYukouMax)
            Dim intJ As Integer = -1
            For intI = 1 To intREAD_MAX
                With gudtSYOHN(intI)
                    ' Besides being error-free, a row must have mblnTaisyou set to be considered.
                    If .mintERR = 0 And .mblnTaisyou = True Then
                        ' FncHinban_Check1 returns False only the first time a given maker and
                        ' hinban pair is seen, so a pair repeated in the file is queued once. For
                        ' example, (10,A), (10,A), (10,B) fills slots 0 and 1, and the count
                        ' becomes 2.
                        If FncHinban_Check1(.mintMAKER, .mstrHINBAN) = False Then
                            intJ += 1
                            Call subSyohn配列_Data_Hinban_set(intI, intJ)
                        End If
                    End If
                End With
            Next

            With gobjSyohn配列
                ' When no new pair is found, the insert is skipped and the displayed count becomes
                ' 0.
                If intJ > -1 Then
                    .gintMax = intJ + 1
                    If .FncHinban_Insert配列() = False Then
                        Fnc品番_処理 = False
                    End If
                End If
            End With
            gintHinban_Co = intJ + 1
            lblHinbanCo.Text = Format(gintHinban_Co, "#,##0")
            lblHinbanCo.Refresh()
        End If
    End Function
    ''' <summary>
    ''' Reports whether a maker and hinban pair is already in gdtbHinban. A missing pair is added to
    ''' the table immediately, so the same pair returns True on any later call.
    ''' </summary>
    Private Function FncHinban_Check1(ByVal intMaker As Integer, ByVal strHinban As String) As Boolean
        FncHinban_Check1 = True                     'DEFAULT = True
        Dim aobjKey(1) As Object
        Dim dtrHinban As DataRow

        aobjKey(0) = intMaker
        aobjKey(1) = strHinban

        ' Rows.Find with a two-value key needs gdtbHinban's primary key to be maker then hinban,
        ' in that order. It throws if no primary key is set.
        dtrHinban = gdtbHinban.Rows.Find(aobjKey)

        If dtrHinban Is Nothing Then
            dtrHinban = gdtbHinban.NewRow
            dtrHinban("MAKER") = intMaker
            dtrHinban("HINBAN") = strHinban
            gdtbHinban.Rows.Add(dtrHinban)
            FncHinban_Check1 = False
        Else
            FncHinban_Check1 = True
        End If

    End Function
    ''' <summary>
    ''' Copies one file line into slot intJ of the hinban arrays, adding the company, terminal,
    ''' program id and current date and time.
    ''' </summary>
    Private Sub subSyohn配列_Data_Hinban_set(ByVal intLine As Integer, ByVal intJ As Integer)

        With gobjSyohn配列
            .mintKAISYA(intJ) = gintIni会社
            .mintMAKER(intJ) = gudtSYOHN(intLine).mintMAKER

            .mstrHINBAN(intJ) = gudtSYOHN(intLine).mstrHINBAN

            ' The trimmed name is passed through gFncバイトカット with a limit of 30 before it is
            ' stored.
            .mstrNM(intJ) = gFncバイトカット(Trim(gudtSYOHN(intLine).mstrNM), 30)
            .mintKISETU(intJ) = gudtSYOHN(intLine).mintKISETU
            .mdecUKIN(intJ) = gudtSYOHN(intLine).mdecUKIN
            .mintITAK(intJ) = gudtSYOHN(intLine).mintITAK
            ' Dates are stored as yyyyMMdd integers and times as HHmmss integers. For example,
            ' 14:05:09 becomes 140509. The change date is set to 0 because this is a new record.
            .mintSETDATE(intJ) = CInt(Format(Now, "yyyyMMdd"))
            .mintHENDATE(intJ) = 0
            .mintKOSDATE(intJ) = CInt(Format(Now, "yyyyMMdd"))
            .mintKOSTIME(intJ) = CInt(Format(Now, "HHmmss"))
            .mintTNMTNO(intJ) = gintIni端末
            .mstrPGMID(intJ) = gstrPGMID
        End With
    End Sub
#End Region

End Class
