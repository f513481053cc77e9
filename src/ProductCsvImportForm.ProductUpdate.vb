' Writes the imported CSV product rows in gudtSYOHN to the database in separate passes: the
' product master update, the order record insert and update, and the last-purchase registration.
' Each pass fills the shared gobjSyohn配列 buffer one slot at a time and then calls its batch
' methods. The master and order passes pick one of three layouts: one batch keyed by each row's
' own store when gint店舗固定 is 0 and the all-store order flag gudt項目Data(2) is on, one batch per
' gintTenpo entry when gint店舗固定 is 0 and that flag is off, or store 0 when gint店舗固定 is not 0. The
' master update sets mblnTaisyou on the rows it accepts, and the all-store branches of the other
' passes read that flag, so the master update has to run before them. A failed batch call makes a
' pass return False, but processing still goes on through the remaining stores.
Partial Public Class ProductCsvImportForm
    Inherits System.Windows.Forms.Form

    '２リリース関連 ****************************** START
    '２リリース関連 ****************************** END

#Region "部品配列_Data_In_set"

    ''' <summary>
    ''' Fills slot intJ of the order arrays in gobjSyohn配列 from CSV row intLine, so the caller must
    ''' have sized those arrays with SubSyohn配列_RedimSyohnH first. The store is the caller's
    ''' argument, not the row's own mintTENPO. Company and terminal come from the settings globals.
    ''' The date and time fields are stamped from the clock on each call, so rows in one batch can
    ''' carry different seconds.
    ''' </summary>
    Private Sub subSyohnH配列_Data_In_set(ByVal intTenpo As Integer, ByVal intLine As Integer, ByVal intJ As Integer)

        With gobjSyohn配列
            .mintKAISYA(intJ) = gintIni会社
            .mintTENPO(intJ) = intTenpo
            .mlngCD(intJ) = gudtSYOHN(intLine).mlngCD
            .mintHKUBN(intJ) = gudtSYOHN(intLine).mintHKUBN
            .mintHATEN(intJ) = gudtSYOHN(intLine).mintHATEN
            .mdecHALOT(intJ) = gudtSYOHN(intLine).mdecHALOT
            .mdecTZAIKO(intJ) = gudtSYOHN(intLine).mdecTZAIKO
            ' These two date fields are reset to 0 and are not copied from the row.
            .mintZHADATE(intJ) = 0
            .mintHATDATE(intJ) = gudtSYOHN(intLine).mintHATDATE
            ' Format returns an eight-digit yyyyMMdd string, which is converted implicitly into
            ' the integer field.
            .mintSETDATE(intJ) = Format(Now, "yyyyMMdd")
            .mintHENDATE(intJ) = 0
            .mintKOSDATE(intJ) = Format(Now, "yyyyMMdd")
            ' HHmmss converts to a number that drops leading zeros, e.g. 09:05:07 is stored as
            ' 90507.
            .mintKOSTIME(intJ) = Format(Now, "HHmmss")
            .mintTNMTNO(intJ) = gintIni端末
            .mstrPGMID(intJ) = gstrPGMID
        End With

    End Sub

#End Region

#Region "商品連番_Get"

    ''' <summary>
    ''' Draws the next value of the SYOHNSEQ_888 sequence through the form-level command, connection
    ''' and reader fields, so every call consumes one sequence value. If no row is read, or the
    ''' query throws and the SQL is logged through gobjCommDB, the function returns 0. Callers see
    ''' the same 0 in both cases.
    ''' </summary>
    Private Function FncSyohnSEQ_Get() As Integer

        Dim rtn As Integer
        Dim intSeqDB As Integer
        Dim strSQL As String

        intSeqDB = 0
        rtn = 0

        strSQL = "SELECT SYOHNSEQ_888.NEXTVAL FROM DUAL "

        Try

            mcmdMate.CommandText = strSQL
            mcmdMate.Connection = mcnnMate
            mdrdMate = mcmdMate.ExecuteReader

            With mdrdMate

                If .Read Then
                    ' Item(0) is converted implicitly to Integer. A value outside the Integer
                    ' range throws inside the Try, so the function returns 0.
                    intSeqDB = .Item(0)
                End If

            End With


        Catch ex As Exception
            gobjCommDB.psbログ出力ERR(gstrPGMID, strSQL, Nothing)
        End Try
        ' The reader is closed after the Try block, so it is released on the success path and on
        ' the exception path alike.
        If mdrdMate IsNot Nothing Then mdrdMate.Close()
        rtn = intSeqDB   '１リリース時

        Return rtn

    End Function

#End Region

#Region "商品M_処理_Update"

    ''' <summary>
    ''' Does work only when gblnUpdate is set; otherwise it returns True and changes nothing. Each
    ''' error-free row whose product FncSyhon_Check accepts for the chosen store is flagged with
    ''' mblnTaisyou and passed through the tax and Budumi routines. The row is then buffered and
    ''' written with FncSyohn_UpDate配列, followed by the delete and insert-select pair and,
    ''' optionally, the change history. The number of buffered rows ends up in gintTouroku_UCo and
    ''' its label.
    ''' </summary>
    Private Function Fnc商品MF_処理_Update() As Boolean

        Dim blnRet As Boolean
        Dim intTenpo As Integer
        Dim intTenpoIdx As Integer
        Dim intLine As Integer
        Dim intJ As Integer
        Dim lngCD As Long

        Dim intRead_Co As Integer

        blnRet = True

        ' Rows are read from index 1 up to the count shown in lblRead_Co. CInt throws if that
        ' label does not hold a number.
        intRead_Co = CInt(lblRead_Co.Text)
        gintTouroku_UCo = 0

        If gblnUpdate = True Then   'UDPATE ONLY or UPDATE AND INSERT

            ' gint店舗固定 = 0 leads to the two all-store layouts. Any other value takes the store-0
            ' layout in the Else branch.
            If gint店舗固定 = 0 Then    '全店
                If gudt項目Data(2).intFlag = 1 Then   '全店発注

                    '商品MF更新時は発注数は更新されないため該当なし
                    '全店発注時の表示

                    CntFP.mcntFPintPbar(1) = 4 '発注用UPDDATE
                    ' The all-store order case sets progress step 4 just above. The per-store
                    ' branch uses 1 + gintTenpo_max + store index instead.
                    CntFP.cntsubFP_Disp(6)
                    CntFP.Refresh()
                    ' Clearing and re-sizing gives a fresh buffer, and intJ = -1 marks it empty.
                    ' After the loop, intJ + 1 is the number of filled slots: three accepted rows
                    ' leave intJ at 2, so gintMax becomes 3.
                    gobjSyohn配列.SubSyohn配列_Clear()
                    gobjSyohn配列.SubSyohn配列_ReDim(gintYukouMax)
                    intJ = -1

                    For intLine = 1 To intRead_Co
                        With gudtSYOHN(intLine)
                            If .mintERR = 0 Then

                                ' In this layout the store comes from the CSV row itself, not from
                                ' gintTenpo.
                                intTenpo = .mintTENPO
                                lngCD = .mlngCD
                                '条件３

                                If FncSyhon_Check(intTenpo, lngCD) = True Then

                                    ' Only this function sets the flag, and it never clears it, so
                                    ' a row accepted for any store stays flagged for the later
                                    ' passes.
                                    .mblnTaisyou = True ' Update & Insert 対象

                                    intJ = intJ + 1
                                    '品番毎の税区分を求める
                                    If gintAutoTaxInOut_Up = 1 Then
                                        ' The tax routines run only when gintAutoTaxInOut_Up is 1.
                                        ' Together with the Budumi routines, they are called
                                        ' before the row is copied into the buffer, so whatever
                                        ' they change on the row is what gets written.
                                        SubBumonTaxkubn_Get_Update(intLine)
                                        SubAutoTaxInOut_Main(intLine)      '値更新
                                    End If
                                    SubBumonBudumi(intLine)
                                    SubBudumiSGENKA(intLine)

                                    SubPercentBudumi(intLine)

                                    SubBudumiGenka(intLine)

                                    subSyohn配列_Data_In_set(intTenpo, intLine, intJ)

                                End If

                            End If

                        End With
                    Next intLine

                    With gobjSyohn配列
                        If intJ > -1 Then

                            ' gintMax tells the batch methods how many slots are filled.
                            .gintMax = intJ + 1

                            ' The steps run in a fixed order: master update, then delete, then
                            ' insert-select, then history. A failure at any step skips the later
                            ' steps for this batch and sets blnRet to False.
                            If .FncSyohn_UpDate配列() = False Then

                                blnRet = False

                            Else

                                If .FncSSyohn_Delete配列() = True Then

                                    If .FncSSyohn_InsertSelect配列() = True Then

                                        '商品変更履歴
                                        If gintInI商品変更履歴 = 1 Then
                                            ' The history fields are set on the shared object just
                                            ' before FncSyohnPR_InsertSelect配列 reads them. Every
                                            ' history call in this function uses mode 2.
                                            .mintPR_MODE = 2
                                            .mintPR_TNMTNO = gintIni端末
                                            .mlngPR_TANTO = glngIni担当者
                                            .mstrPR_PGMID = gstrPGMID
                                            .mintPR_DATE = Format(Now, "yyyyMMdd")
                                            .mintPR_TIME = Format(Now, "HHmmss")
                                            If .FncSyohnPR_InsertSelect配列() = True Then
                                            Else
                                                blnRet = False  ''商品変更履歴該当行がない場合も考えられる
                                            End If

                                        End If

                                    Else
                                        blnRet = False

                                    End If

                                Else
                                    blnRet = False


                                End If 'End If .FncSSyohn_Delete配列 = True Then


                            End If 'End If .FncSyohn_UpDate配列() = False Then

                        End If '店舗で対象がある場合 If intJ > -1 Then

                        ' With no accepted rows, intJ is still -1, so the count becomes 0. In this
                        ' branch the count is assigned, not added.
                        gintTouroku_UCo = intJ + 1
                        lblTouroku_UCo.Text = Format(gintTouroku_UCo, "#,##0")
                        Me.lblTouroku_UCo.Refresh()

                    End With 'gobjSyohn配列

                Else
                    ' Each error-free row is checked and possibly written once for every store in
                    ' gintTenpo(1 To gintTenpo_max), so one CSV row can count several times. With
                    ' gintTenpo_max 5, store index 2 shows progress 1 + 5 + 2 = 8.
                    For intTenpoIdx = 1 To gintTenpo_max
                        CntFP.mcntFPintPbar(1) = 1 + gintTenpo_max + intTenpoIdx
                        CntFP.cntsubFP_Disp(6)
                        CntFP.Refresh()
                        ' The buffer is reset for each store, so each batch holds only that
                        ' store's rows.
                        gobjSyohn配列.SubSyohn配列_Clear()
                        gobjSyohn配列.SubSyohn配列_ReDim(gintYukouMax)
                        intJ = -1

                        For intLine = 1 To intRead_Co
                            With gudtSYOHN(intLine)
                                If .mintERR = 0 Then

                                    ' The row's own mintTENPO is ignored here; the store comes
                                    ' from the gintTenpo table.
                                    intTenpo = gintTenpo(intTenpoIdx)
                                    lngCD = .mlngCD

                                    '条件３
                                    If FncSyhon_Check(intTenpo, lngCD) = True Then

                                        .mblnTaisyou = True ' Update & Insert 対象

                                        intJ = intJ + 1
                                        '品番毎の税区分を求める
                                        If gintAutoTaxInOut_Up = 1 Then
                                            ' In this layout the tax and Budumi routines run again
                                            ' on the same row for every store that accepts it.
                                            SubBumonTaxkubn_Get_Update(intLine)
                                            SubAutoTaxInOut_Main(intLine)      '値更新
                                        End If
                                        SubBumonBudumi(intLine)
                                        SubBudumiSGENKA(intLine)

                                        SubPercentBudumi(intLine)

                                        SubBudumiGenka(intLine)

                                        subSyohn配列_Data_In_set(intTenpo, intLine, intJ)

                                    End If

                                End If

                            End With
                        Next intLine

                        With gobjSyohn配列
                            If intJ > -1 Then

                                .gintMax = intJ + 1

                                If .FncSyohn_UpDate配列() = False Then

                                    blnRet = False

                                Else

                                    If .FncSSyohn_Delete配列() = True Then

                                        If .FncSSyohn_InsertSelect配列() = True Then

                                            '商品変更履歴
                                            If gintInI商品変更履歴 = 1 Then
                                                .mintPR_MODE = 2
                                                .mintPR_TNMTNO = gintIni端末
                                                .mlngPR_TANTO = glngIni担当者
                                                .mstrPR_PGMID = gstrPGMID
                                                .mintPR_DATE = Format(Now, "yyyyMMdd")
                                                .mintPR_TIME = Format(Now, "HHmmss")
                                                If .FncSyohnPR_InsertSelect配列() = True Then
                                                Else
                                                    blnRet = False  ''商品変更履歴該当行がない場合も考えられる
                                                End If

                                            End If

                                        Else
                                            blnRet = False

                                        End If

                                    Else
                                        blnRet = False


                                    End If 'End If .FncSSyohn_Delete配列 = True Then


                                End If 'End If .FncSyohn_UpDate配列() = False Then

                            End If '店舗で対象がある場合 If intJ > -1 Then

                            ' The count is added, not assigned, so it totals all stores: 4 rows in
                            ' the first store and 2 in the second give 6.
                            gintTouroku_UCo = gintTouroku_UCo + (intJ + 1)
                            lblTouroku_UCo.Text = Format(gintTouroku_UCo, "#,##0")
                            Me.lblTouroku_UCo.Refresh()

                        End With 'gobjSyohn配列

                    Next intTenpoIdx

                    ' This repeats the last label update. If gintTenpo_max is 0, the loop is
                    ' skipped and the label shows 0.
                    lblTouroku_UCo.Text = Format(gintTouroku_UCo, "#,##0")
                    Me.lblTouroku_UCo.Refresh()

                End If

            Else
                ' Fixed-store layout. One batch keyed by store 0 first updates the master and the
                ' history, then the per-store loop below rewrites only the related rows.
                gobjSyohn配列.SubSyohn配列_Clear()
                gobjSyohn配列.SubSyohn配列_ReDim(gintYukouMax)
                intJ = -1

                '商品MF更新時は発注数は更新されないため該当なし


                For intLine = 1 To intRead_Co
                    With gudtSYOHN(intLine)
                        If .mintERR = 0 Then

                            ' Store 0 is used both for the check and for the buffered slot.
                            intTenpo = 0
                            lngCD = .mlngCD

                            '条件３
                            If FncSyhon_Check(intTenpo, lngCD) = True Then

                                .mblnTaisyou = True ' Update & Insert 対象

                                intJ = intJ + 1
                                '品番毎の税区分を求める
                                If gintAutoTaxInOut_Up = 1 Then
                                    SubBumonTaxkubn_Get_Update(intLine)
                                    SubAutoTaxInOut_Main(intLine)      '値更新
                                End If
                                SubBumonBudumi(intLine)
                                SubBudumiSGENKA(intLine)

                                SubPercentBudumi(intLine)

                                SubBudumiGenka(intLine)

                                subSyohn配列_Data_In_set(intTenpo, intLine, intJ)

                            End If

                        End If

                    End With
                Next intLine

                With gobjSyohn配列
                    If intJ > -1 Then

                        .gintMax = intJ + 1

                        ' This branch has no delete or insert-select step. The loop below does
                        ' that work per store with the _Ten0 variant.
                        If .FncSyohn_UpDate配列() = False Then

                            blnRet = False

                        Else


                            '商品変更履歴
                            If gintInI商品変更履歴 = 1 Then
                                .mintPR_MODE = 2
                                .mintPR_TNMTNO = gintIni端末
                                .mlngPR_TANTO = glngIni担当者
                                .mstrPR_PGMID = gstrPGMID
                                .mintPR_DATE = Format(Now, "yyyyMMdd")
                                .mintPR_TIME = Format(Now, "HHmmss")
                                If .FncSyohnPR_InsertSelect配列() = True Then
                                Else
                                    blnRet = False  ''商品変更履歴該当行がない場合も考えられる
                                End If

                            End If

                        End If 'End If .FncSyohn_UpDate配列() = False Then

                    End If '店舗で対象がある場合 If intJ > -1 Then

                    ' Only this store-0 batch sets the count. The per-store loop below does not
                    ' add to it.
                    gintTouroku_UCo = intJ + 1
                    lblTouroku_UCo.Text = Format(gintTouroku_UCo, "#,##0")
                    Me.lblTouroku_UCo.Refresh()

                End With 'gobjSyohn配列

                ' The progress step follows the same 1 + gintTenpo_max + index formula as the
                ' all-store per-store branch.
                For intTenpoIdx = 1 To gintTenpo_max
                    CntFP.mcntFPintPbar(1) = 1 + gintTenpo_max + intTenpoIdx
                    CntFP.cntsubFP_Disp(6)
                    CntFP.Refresh()
                    gobjSyohn配列.SubSyohn配列_Clear()
                    gobjSyohn配列.SubSyohn配列_ReDim(gintYukouMax)
                    intJ = -1

                    For intLine = 1 To intRead_Co
                        With gudtSYOHN(intLine)
                            If .mintERR = 0 Then


                                ' The check below still uses store 0, but the slot gets the real
                                ' store code, so a product accepted at store 0 is buffered for
                                ' every store in gintTenpo.
                                intTenpo = gintTenpo(intTenpoIdx)
                                lngCD = gudtSYOHN(intLine).mlngCD

                                '条件３
                                If FncSyhon_Check(0, lngCD) = True Then

                                    .mblnTaisyou = True ' Update & Insert 対象

                                    intJ = intJ + 1
                                    '品番毎の税区分を求める
                                    If gintAutoTaxInOut_Up = 1 Then
                                        ' Rows already processed in the store-0 batch go through
                                        ' the tax and Budumi routines again, once per store.
                                        SubBumonTaxkubn_Get_Update(intLine)
                                        SubAutoTaxInOut_Main(intLine)      '値更新
                                    End If
                                    SubBumonBudumi(intLine)
                                    SubBudumiSGENKA(intLine)

                                    SubPercentBudumi(intLine)

                                    SubBudumiGenka(intLine)

                                    subSyohn配列_Data_In_set(intTenpo, intLine, intJ)

                                End If

                            End If

                        End With
                    Next intLine

                    With gobjSyohn配列
                        If intJ > -1 Then

                            .gintMax = intJ + 1

                            ' The delete has to succeed before FncSSyohn_InsertSelect配列_Ten0 runs.
                            ' Either failure sets blnRet to False and the loop continues with the
                            ' next store.
                            If .FncSSyohn_Delete配列() = False Then

                                blnRet = False

                            Else
                                If .FncSSyohn_InsertSelect配列_Ten0() = True Then
                                Else
                                    blnRet = False
                                End If
                            End If 'End If .FncSSyohn_Delete配列 = True Then

                        End If '店舗で対象がある場合 If intJ > -1 Then

                    End With 'gobjSyohn配列

                Next intTenpoIdx

            End If 'If gint店舗固定 = 0 Then

        End If 'If gblnUpdate = True Then

        Return blnRet

    End Function

#End Region

#Region "商品発注_Insert"

    ''' <summary>
    ''' Does work only when gblnInsert is set. It buffers rows whose order record FncSyhonH_Check
    ''' reports as absent and writes them with FncSyohnH_Insert配列, one batch per layout or per
    ''' store.
    ''' </summary>
    Private Function Fnc商品発注_Insert() As Boolean

        Dim blnRet As Boolean
        Dim intTenpo As Integer
        Dim intTenpoIdx As Integer
        Dim intLine As Integer
        Dim intJ As Integer
        Dim lngCD As Long

        Dim intRead_Co As Integer

        blnRet = True

        intRead_Co = CInt(lblRead_Co.Text)

        ' Both registration counters are zeroed here, and nothing later in this function increases
        ' them.
        gintTouroku_ICo = 0
        gintTouroku_UCo = 0

        '新規追加処理
        If gblnInsert = True Then  ''INSERTのみ/UPDATE AND INSERT

            If gint店舗固定 = 0 Then    '全店

                If gudt項目Data(2).intFlag = 1 Then   '全店発注

                    '全店発注時の表示

                    Me.CntFP.Refresh()

                    ' The order buffer is reset with its own ClearSyohnH and RedimSyohnH calls,
                    ' separate from the master buffer reset used in the update pass.
                    gobjSyohn配列.SubSyohn配列_ClearSyohnH()
                    gobjSyohn配列.SubSyohn配列_RedimSyohnH(gintYukouMax)
                    intJ = -1

                    For intLine = 1 To intRead_Co
                        With gudtSYOHN(intLine)
                            ' Only rows flagged with mblnTaisyou by Fnc商品MF_処理_Insert or _Update
                            ' are taken, so those must run first in the same import.
                            If .mintERR = 0 And .mblnTaisyou = True Then
                                ' In the all-store order case, the store comes from the row, as in
                                ' the master update.
                                intTenpo = .mintTENPO
                                lngCD = .mlngCD
                                '条件２ 
                                If FncSyhonH_Check(intTenpo, lngCD) = False Then

                                    ' Rows that already have an order record for this store and
                                    ' code are skipped in this pass; the order update pass handles
                                    ' them.
                                    intJ = intJ + 1

                                    Call subSyohnH配列_Data_In_set(intTenpo, intLine, intJ)

                                End If

                            End If

                        End With
                    Next intLine

                    With gobjSyohn配列
                        If intJ > -1 Then

                            .gintMax = intJ + 1

                            ' A failed insert sets blnRet to False, but the function still returns
                            ' normally.
                            If .FncSyohnH_Insert配列() = False Then
                                blnRet = False
                            End If

                        End If

                    End With

                Else

                    ' The per-store layout does not require mblnTaisyou, so any error-free row can
                    ' be buffered for each store.
                    For intTenpoIdx = 1 To gintTenpo_max
                        gobjSyohn配列.SubSyohn配列_ClearSyohnH()
                        gobjSyohn配列.SubSyohn配列_RedimSyohnH(gintYukouMax)
                        intJ = -1

                        For intLine = 1 To intRead_Co

                            With gudtSYOHN(intLine)

                                If .mintERR = 0 Then
                                    intTenpo = gintTenpo(intTenpoIdx)
                                    lngCD = .mlngCD
                                    '条件２ 
                                    If FncSyhonH_Check(intTenpo, lngCD) = False Then
                                        ' Inside this branch gblnInsert is already True, so the
                                        ' second test reduces to the product being absent. The two
                                        ' tests want opposite FncSyhon_Check results. A row
                                        ' without an order record is therefore buffered once when
                                        ' its product exists and updates are on, and once when its
                                        ' product is absent.
                                        If gblnUpdate = True And FncSyhon_Check(intTenpo, lngCD) = True Then '発注情報が変更か新規発注した場合は発注行更新へ
                                            intJ = intJ + 1
                                            Call subSyohnH配列_Data_In_set(intTenpo, intLine, intJ)
                                        End If
                                        If gblnInsert = True And FncSyhon_Check(intTenpo, lngCD) = False Then
                                            intJ = intJ + 1
                                            Call subSyohnH配列_Data_In_set(intTenpo, intLine, intJ)
                                        End If
                                    End If
                                End If

                            End With

                        Next intLine

                        With gobjSyohn配列
                            If intJ > -1 Then

                                .gintMax = intJ + 1

                                If .FncSyohnH_Insert配列() = False Then
                                    blnRet = False
                                End If

                            End If

                        End With

                    Next intTenpoIdx

                End If

            Else
                ' Fixed-store layout: a single batch under store 0 with no mblnTaisyou filter,
                ' using the same two-case test as the per-store branch.
                gobjSyohn配列.SubSyohn配列_ClearSyohnH()
                gobjSyohn配列.SubSyohn配列_RedimSyohnH(gintYukouMax)
                intJ = -1

                '全店発注and 発注店舗が1店の場合
                For intLine = 1 To intRead_Co
                    With gudtSYOHN(intLine)
                        If .mintERR = 0 Then
                            ' Store 0 is used both for the checks and for the buffered slot.
                            intTenpo = 0
                            lngCD = .mlngCD

                            '条件２ 
                            If FncSyhonH_Check(intTenpo, lngCD) = False Then
                                If gblnUpdate = True And FncSyhon_Check(intTenpo, lngCD) = True Then '発注情報が変更か新規発注した場合は発注行更新へ
                                    intJ = intJ + 1
                                    Call subSyohnH配列_Data_In_set(intTenpo, intLine, intJ)
                                End If
                                If gblnInsert = True And FncSyhon_Check(intTenpo, lngCD) = False Then
                                    intJ = intJ + 1
                                    Call subSyohnH配列_Data_In_set(intTenpo, intLine, intJ)
                                End If
                            End If

                        End If

                    End With
                Next intLine


                With gobjSyohn配列
                    If intJ > -1 Then

                        .gintMax = intJ + 1

                        If .FncSyohnH_Insert配列() = False Then
                            blnRet = False
                        End If

                    End If

                End With

            End If

        End If

        Return blnRet

    End Function

#End Region

#Region "商品発注_Update"

    ''' <summary>
    ''' The counterpart of the insert pass. It buffers rows whose order record FncSyhonH_Check does
    ''' find and writes them with FncSyohnH_Update配列. It does work only when gblnUpdate is set and
    ''' uses the same three layouts.
    ''' </summary>
    Private Function Fnc商品発注_Update() As Boolean

        Dim blnRet As Boolean
        Dim intTenpo As Integer
        Dim intTenpoIdx As Integer
        Dim intLine As Integer
        Dim intJ As Integer
        Dim lngCD As Long

        Dim intRead_Co As Integer

        blnRet = True

        intRead_Co = CInt(lblRead_Co.Text)

        With gobjSyohn配列
            ' Switches 4 to 8 are filled from item flags 106, 109, 107, 110 and 108, in that order
            ' rather than in index order, and switch 9 is forced to False. CBool maps intFlag 1 to
            ' True and 0 to False. The switches are set before gblnUpdate is tested and stay on
            ' the shared object.
            .mbln有効(4) = CBool(gudt項目Data(106).intFlag)
            .mbln有効(5) = CBool(gudt項目Data(109).intFlag)
            .mbln有効(6) = CBool(gudt項目Data(107).intFlag)
            .mbln有効(7) = CBool(gudt項目Data(110).intFlag)
            .mbln有効(8) = CBool(gudt項目Data(108).intFlag)
            .mbln有効(9) = False
        End With

        If gblnUpdate = True Then
            If gint店舗固定 = 0 Then
                If gudt項目Data(2).intFlag = 1 Then   '全店発注
                    gobjSyohn配列.SubSyohn配列_ClearSyohnH()
                    gobjSyohn配列.SubSyohn配列_RedimSyohnH(gintYukouMax)
                    intJ = -1
                    For intLine = 1 To intRead_Co
                        With gudtSYOHN(intLine)
                            ' As in the insert pass, only rows flagged with mblnTaisyou by
                            ' Fnc商品MF_処理_Insert or _Update are candidates.
                            If .mintERR = 0 And .mblnTaisyou = True Then
                                ' In the all-store order case, the store comes from the row, and
                                ' the existing comment's mblnTaisyou filter applies.
                                intTenpo = .mintTENPO
                                lngCD = .mlngCD

                                '条件３ 
                                If FncSyhonH_Check(intTenpo, lngCD) = True Then

                                    ' Only rows that already have an order record for this store
                                    ' are buffered for update.
                                    intJ = intJ + 1

                                    Call subSyohnH配列_Data_In_set(intTenpo, intLine, intJ)

                                End If

                            End If

                        End With
                    Next intLine

                    With gobjSyohn配列
                        If intJ > -1 Then

                            .gintMax = intJ + 1

                            If .FncSyohnH_Update配列() = False Then
                                blnRet = False
                            End If

                        End If

                    End With

                Else   '全店発注でない場合

                    ' Each store gets its own buffer and its own FncSyohnH_Update配列 call. A
                    ' failure for one store does not stop the others.
                    For intTenpoIdx = 1 To gintTenpo_max
                        gobjSyohn配列.SubSyohn配列_ClearSyohnH()
                        gobjSyohn配列.SubSyohn配列_RedimSyohnH(gintYukouMax)
                        intJ = -1
                        For intLine = 1 To intRead_Co
                            With gudtSYOHN(intLine)
                                If .mintERR = 0 Then
                                    intTenpo = gintTenpo(intTenpoIdx)
                                    lngCD = .mlngCD
                                    '条件３ 
                                    If FncSyhonH_Check(intTenpo, lngCD) = True Then
                                        ' gblnUpdate is already True here, so a row with an order
                                        ' record is buffered when its product passes
                                        ' FncSyhon_Check. When the product is absent, the row is
                                        ' buffered only if gblnInsert is also set.
                                        If gblnUpdate = True And FncSyhon_Check(intTenpo, lngCD) = True Then '発注情報が変更か新規発注した場合は発注行更新へ
                                            intJ = intJ + 1
                                            Call subSyohnH配列_Data_In_set(intTenpo, intLine, intJ)
                                        End If

                                        If gblnInsert = True And FncSyhon_Check(intTenpo, lngCD) = False Then
                                            intJ = intJ + 1
                                            Call subSyohnH配列_Data_In_set(intTenpo, intLine, intJ)
                                        End If

                                    End If

                                End If

                            End With

                        Next intLine

                        With gobjSyohn配列
                            If intJ > -1 Then

                                .gintMax = intJ + 1

                                If .FncSyohnH_Update配列() = False Then
                                    blnRet = False
                                End If

                            End If
                        End With
                    Next intTenpoIdx

                End If

            Else
                ' Fixed-store layout: one batch under store 0, with the same two-case test as the
                ' per-store branch.
                gobjSyohn配列.SubSyohn配列_ClearSyohnH()
                gobjSyohn配列.SubSyohn配列_RedimSyohnH(gintYukouMax)
                intJ = -1
                For intLine = 1 To intRead_Co
                    With gudtSYOHN(intLine)
                        If .mintERR = 0 Then
                            intTenpo = 0
                            lngCD = .mlngCD
                            '条件３ 
                            If FncSyhonH_Check(intTenpo, lngCD) = True Then
                                If gblnUpdate = True And FncSyhon_Check(intTenpo, lngCD) = True Then '発注情報が変更か新規発注した場合は発注行更新へ
                                    intJ = intJ + 1
                                    Call subSyohnH配列_Data_In_set(intTenpo, intLine, intJ)
                                End If
                                If gblnInsert = True And FncSyhon_Check(intTenpo, lngCD) = False Then
                                    intJ = intJ + 1
                                    Call subSyohnH配列_Data_In_set(intTenpo, intLine, intJ)
                                End If
                            End If

                        End If

                    End With

                Next intLine

                With gobjSyohn配列
                    If intJ > -1 Then

                        .gintMax = intJ + 1

                        If .FncSyohnH_Update配列() = False Then
                            blnRet = False
                        End If

                    End If
                End With

            End If

        End If


        Return blnRet

    End Function

#End Region

#Region "最終仕入_処理"

    ''' <summary>
    ''' Does work only when gintIni最終仕入Set is 1. Unlike the other passes it ignores gint店舗固定, and
    ''' only the all-store order flag chooses between the row-store batch and the per-store batches.
    ''' Buffered rows are written with FncLastSiire_Delete配列 and then FncLasrSiire_Insert配列. The
    ''' buffered count goes to gintLastSiire_Co and its label.
    ''' </summary>
    Private Function Fnc最終仕入_処理() As Boolean

        Dim blnRet As Boolean


        blnRet = True

        Dim lngCD As Long
        Dim intTenpo As Integer
        Dim intTenpoIdx As Integer
        Dim intLine As Integer
        Dim intJ As Integer
        Dim intRead_Co As Integer

        intRead_Co = CInt(lblRead_Co.Text)

        '最終仕入反映あり
        If gintIni最終仕入Set = 1 Then
            ' The counter is reset only when the setting is on. Otherwise it keeps whatever value
            ' it had.
            gintLastSiire_Co = 0
            If gudt項目Data(2).intFlag = 1 Then '全店発注 
                gobjSyohn配列.SubSyohn配列_ClearLastSiire()
                gobjSyohn配列.SubSyohn配列_ReDimLastSiire(gintYukouMax)
                intJ = -1

                For intLine = 1 To intRead_Co
                    With gudtSYOHN(intLine)
                        ' Only rows flagged by Fnc商品MF_処理_Insert or _Update take part, so those
                        ' must run before this.
                        If .mintERR = 0 And .mblnTaisyou = True Then

                            ' This branch does not test gblnInsert or gblnUpdate; only mblnTaisyou
                            ' and the checks below decide.
                            intTenpo = .mintTENPO
                            lngCD = .mlngCD

                            ' The tax routines here use the insert-side flag and
                            ' SubBumonTaxkubn_Get_Insert. They run before FncSyhon_Check, so every
                            ' flagged row goes through them whether or not it is buffered.
                            If gintAutoTaxInOut_In = 1 Then
                                SubBumonTaxkubn_Get_Insert(intLine)
                                SubAutoTaxInOut_Main(intLine)
                            End If


                            '最終仕入対象ではない、かつ、仕入額が０より大（１より大か？）である場合
                            If FncSyhon_Check(intTenpo, lngCD) = False Then

                                ' A product not yet found is buffered only when mintSIIRE is above
                                ' 0, so 0 or a negative value skips it. Existing products go to
                                ' FncLastSiire_Check instead, with no mintSIIRE test in this
                                ' branch.
                                If .mintSIIRE > 0 Then   '仕入計上がある場合

                                    intJ = intJ + 1
                                    Call subSyohn配列_Data_LastSiire_set(intTenpo, intLine, intJ)

                                End If

                            Else

                                ' FncLastSiire_Check receives the row index as well as the store
                                ' and code.
                                If FncLastSiire_Check(intLine, intTenpo, lngCD) = True Then
                                    intJ = intJ + 1
                                    Call subSyohn配列_Data_LastSiire_set(intTenpo, intLine, intJ)

                                End If


                            End If

                        End If

                    End With    'gudtSYOHN(intLine)

                Next intLine

                '最終仕入Table登録 

                With gobjSyohn配列
                    If intJ > -1 Then

                        .gintMax = intJ + 1
                        ' The insert runs only after a successful delete. Either failure sets
                        ' blnRet to False.
                        If .FncLastSiire_Delete配列() = True Then

                            If .FncLasrSiire_Insert配列() = False Then
                                blnRet = False
                            End If
                        Else
                            blnRet = False
                        End If

                    End If

                    ' The count is assigned from this single batch, and is 0 when nothing was
                    ' buffered.
                    gintLastSiire_Co = intJ + 1

                    lblLastSiireCo.Text = Format(gintLastSiire_Co, "#,##0")
                    Me.lblLastSiireCo.Refresh()

                End With

            Else

                ' Each store gets a freshly reset last-purchase buffer and its own delete and
                ' insert.
                For intTenpoIdx = 1 To gintTenpo_max

                    gobjSyohn配列.SubSyohn配列_ClearLastSiire()
                    gobjSyohn配列.SubSyohn配列_ReDimLastSiire(gintYukouMax)
                    intJ = -1

                    For intLine = 1 To intRead_Co

                        With gudtSYOHN(intLine)
                            ' Here mintSIIRE > 0 is required before either case, and mblnTaisyou
                            ' is not consulted. This differs from the all-store branch, where
                            ' existing products skip the amount test.
                            If .mintERR = 0 And .mintSIIRE > 0 Then

                                intTenpo = gintTenpo(intTenpoIdx)
                                lngCD = .mlngCD

                                If gintAutoTaxInOut_In = 1 Then
                                    SubBumonTaxkubn_Get_Insert(intLine)
                                    SubAutoTaxInOut_Main(intLine)
                                End If


                                ' New products are buffered only when gblnInsert is set. Existing
                                ' products are buffered only when gblnUpdate is set and
                                ' FncLastSiire_Check agrees, so a row can be added at most once
                                ' per store in this loop.
                                If gblnInsert = True And FncSyhon_Check(intTenpo, lngCD) = False Then
                                    intJ = intJ + 1
                                    Call subSyohn配列_Data_LastSiire_set(intTenpo, intLine, intJ)

                                End If

                                If gblnUpdate = True And FncSyhon_Check(intTenpo, lngCD) = True Then
                                    If FncLastSiire_Check(intLine, intTenpo, lngCD) = True Then
                                        intJ = intJ + 1
                                        Call subSyohn配列_Data_LastSiire_set(intTenpo, intLine, intJ)

                                    End If
                                End If

                            End If

                        End With

                    Next intLine

                    '最終仕入Table登録

                    With gobjSyohn配列
                        If intJ > -1 Then

                            .gintMax = intJ + 1

                            If .FncLastSiire_Delete配列() = True Then

                                If .FncLasrSiire_Insert配列() = False Then
                                    blnRet = False
                                End If

                            Else
                                blnRet = False
                            End If

                        End If

                        ' The count is added across stores: 2 rows in the first store and 3 in the
                        ' second give 5.
                        gintLastSiire_Co = gintLastSiire_Co + (intJ + 1)

                        lblLastSiireCo.Text = Format(gintLastSiire_Co, "#,##0")
                        Me.lblLastSiireCo.Refresh()

                    End With

                Next intTenpoIdx

                ' This repeats the last per-store label update. If gintTenpo_max is 0, the loop is
                ' skipped and the label shows 0.
                lblLastSiireCo.Text = Format(gintLastSiire_Co, "#,##0")
                Me.lblLastSiireCo.Refresh()

            End If

        End If

        Return blnRet

    End Function

#End Region


End Class
