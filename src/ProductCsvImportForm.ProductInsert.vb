' Inserts validated CSV product rows into the product master and reports how many were staged.
' Fnc商品MF_処理_Insert walks gudtSYOHN from row 1 to the read count. It skips rows with an error code
' and rows whose store and code pair FncSyhon_Check already finds in gdtbSyohn. Each remaining row
' gets the tax and yield adjustments, then subSyohn配列_Data_In_set copies it into the next slot of
' the shared gobjSyohn配列 buffer. Once gintMax is set, the buffer's insert, delete and
' insert-select methods run, with a change-history write when the ini flag asks for one. The
' buffer must be cleared and resized before staging and written only after staging ends.
Option Strict Off
Option Explicit On

Imports cntFkeyPanel
Imports cntHaedPanel
Imports System.Data.OleDb
Imports NnsTextBox
Imports clsSYOHN配列

Partial Public Class ProductCsvImportForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True unless a write step reports failure. When gblnInsert is False nothing is staged
    ''' or written: the insert and update counters are still reset, and True is returned.
    ''' </summary>
    Private Function Fnc商品MF_処理_Insert() As Boolean
        Dim blnRet As Boolean = True
        Dim i As Integer
        Dim AryIDX As Integer
        ' The read count comes from the label text, so the label must already hold the number of
        ' rows loaded into gudtSYOHN, which is indexed from 1.
        Dim intRead_Co As Integer = CInt(lblRead_Co.Text)
        Dim k As Integer
        Dim intTenpo As Integer
        Dim lngJan As Long

        ' Both counters are zeroed on every call, but this function only ever sets the insert
        ' count; gintTouroku_UCo stays zero here.
        gintTouroku_ICo = 0
        gintTouroku_UCo = 0

        If gblnInsert = True Then

            ' A store-fixed value of 0 takes one of the two branches below; any other value takes
            ' the Else branch, which writes store 0 rows first and then handles each store.
            If gint店舗固定 = 0 Then

                ' With flag 1 on item 2, each row keeps the store number read from its own store
                ' column. Otherwise the rows are staged once for every store in gintTenpo.
                If gudt項目Data(2).intFlag = 1 Then

                    ' Progress is shown as step 3 here, while the per-store loops below show step
                    ' 1 + k.
                    CntFP.mcntFPintPbar(1) = 3
                    CntFP.cntsubFP_Disp(6)
                    CntFP.Refresh()

                    '商品MFへデータを書き込む
                    gobjSyohn配列.SubSyohn配列_Clear()
                    ' The buffer is sized to gintYukouMax, so that value must be at least the
                    ' number of rows staged in one pass; slots 0 through AryIDX are filled.
                    gobjSyohn配列.SubSyohn配列_ReDim(gintYukouMax)

                    ' -1 means nothing is staged yet. The counter is raised before each copy, so
                    ' the first new row lands in slot 0.
                    AryIDX = -1
                    For i = 1 To intRead_Co
                        ' Rows flagged with a nonzero error code during the read are never
                        ' written.
                        If gudtSYOHN(i).mintERR = 0 Then

                            intTenpo = gudtSYOHN(i).mintTENPO
                            lngJan = gudtSYOHN(i).mlngCD

                            ' Only pairs absent from gdtbSyohn are staged, so a CSV row whose
                            ' product already exists for that store is left out of this insert.
                            If FncSyhon_Check(intTenpo, lngJan) = False Then
                                ' Marks the row as an insert target; the store-fixed per-store
                                ' loop further down does not set this flag.
                                gudtSYOHN(i).mblnTaisyou = True
                                AryIDX = AryIDX + 1
                                ' Tax class lookup and automatic tax conversion run only when the
                                ' ini switch equals 1.
                                If gintAutoTaxInOut_In = 1 Then        '-INので消費税に変える場合はコメントアウトを外す-
                                    SubBumonTaxkubn_Get_Insert(i)
                                    SubAutoTaxInOut_Main(i)
                                End If
                                '20111118↓↓↓
                                SubBumonBudumi(i)           '部門マスタの歩留まりを最優先
                                SubBudumiSGENKA(i)          'new                        '20140913
                                SubPercentBudumi(i)         'new                        '20140913
                                SubBudumiGenka(i)           'new
                                ' Copies row i into slot AryIDX, using intTenpo as the store
                                ' rather than anything else on the row.
                                subSyohn配列_Data_In_set(intTenpo, i, AryIDX)
                            End If
                        End If
                    Next

                    With gobjSyohn配列

                        ' When no row was staged, no database call is made and the count below
                        ' becomes 0.
                        If AryIDX > -1 Then

                            ' gintMax is the staged count: with three new rows AryIDX ends at 2,
                            ' so gintMax is 3.
                            .gintMax = AryIDX + 1

                            ' Each step runs only if the previous one returned True. A failure
                            ' sets blnRet to False and skips the later steps, but the count and
                            ' label are still updated.
                            gRET = .FncSyohn_InSert配列()

                            If gRET = True Then

                                '商品MFテーブルマスタ 配列Delete
                                gRET = .FncSSyohn_Delete配列()
                                If gRET = True Then
                                    '商品マスタ 配列Insert
                                    gRET = .FncSSyohn_InsertSelect配列()
                                    If gRET = True Then

                                        ' History is written only when the ini product-history
                                        ' flag is 1. Mode, terminal, user, program id, date and
                                        ' time are set on the buffer first.
                                        If gintInI商品変更履歴 = 1 Then

                                            '変更履歴書込み
                                            .mintPR_MODE = 1    '1:変更
                                            .mintPR_TNMTNO = gintIni端末
                                            .mlngPR_TANTO = glngIni担当者
                                            .mstrPR_PGMID = gstrPGMID
                                            ' Format returns text, and under Option Strict Off it
                                            ' is converted implicitly to the integer field. A time
                                            ' such as "093015" is stored as 93015.
                                            .mintPR_DATE = Format(Now, "yyyyMMdd")
                                            .mintPR_TIME = Format(Now, "HHmmss")
                                            gRET = .FncSyohnPR_InsertSelect配列()
                                            If gRET = True Then
                                            Else
                                                blnRet = False
                                            End If
                                        End If
                                    Else
                                        blnRet = False
                                    End If
                                Else
                                    blnRet = False
                                End If
                            Else
                                blnRet = False
                            End If
                        End If
                        ' This count is the number of rows staged, even when a write step failed,
                        ' so the label does not confirm a successful write.
                        gintTouroku_ICo = AryIDX + 1

                        lblTouroku_ICo.Text = Format(gintTouroku_ICo, "#,##0")
                        lblTouroku_ICo.Refresh()

                    End With

                Else
                    ' Repeats the whole staging and write cycle once for each store from 1 to
                    ' gintTenpo_max.
                    For k = 1 To gintTenpo_max
                        CntFP.mcntFPintPbar(1) = 1 + k
                        CntFP.cntsubFP_Disp(6)
                        CntFP.Refresh()

                        '商品MFへデータを書き込む
                        gobjSyohn配列.SubSyohn配列_Clear()
                        ' Clearing and resizing per store restarts slot numbering at 0, so each
                        ' store is written as its own batch.
                        gobjSyohn配列.SubSyohn配列_ReDim(gintYukouMax)

                        AryIDX = -1

                        For i = 1 To intRead_Co
                            If gudtSYOHN(i).mintERR = 0 Then

                                ' The store comes from the store list, not from the row, so one
                                ' CSV row can be staged for several stores. Each store is checked
                                ' on its own: 4 new rows across 3 stores with none existing stage
                                ' 12 in total.
                                intTenpo = gintTenpo(k)

                                lngJan = gudtSYOHN(i).mlngCD

                                If FncSyhon_Check(intTenpo, lngJan) = False Then
                                    gudtSYOHN(i).mblnTaisyou = True
                                    AryIDX = AryIDX + 1
                                    If gintAutoTaxInOut_In = 1 Then        '-INので消費税に変える場合はコメントアウトを外す-
                                        SubBumonTaxkubn_Get_Insert(i)
                                        SubAutoTaxInOut_Main(i)
                                    End If
                                    '20111118↓↓↓
                                    SubBumonBudumi(i)           '部門マスタの歩留まりを最優先
                                    SubBudumiSGENKA(i)          'new                        '20140913
                                    SubPercentBudumi(i)         'new                        '20140913
                                    SubBudumiGenka(i)           'new
                                    subSyohn配列_Data_In_set(intTenpo, i, AryIDX)
                                End If
                            End If
                        Next

                        With gobjSyohn配列

                            If AryIDX > -1 Then

                                .gintMax = AryIDX + 1

                                gRET = .FncSyohn_InSert配列()
                                If gRET = True Then

                                    '商品MFテーブルマスタ 配列Delete
                                    gRET = .FncSSyohn_Delete配列()
                                    If gRET = True Then
                                        '商品マスタ 配列Insert
                                        gRET = .FncSSyohn_InsertSelect配列()
                                        If gRET = True Then

                                            If gintInI商品変更履歴 = 1 Then

                                                '変更履歴書込み
                                                .mintPR_MODE = 1    '1:変更
                                                .mintPR_TNMTNO = gintIni端末
                                                .mlngPR_TANTO = glngIni担当者
                                                .mstrPR_PGMID = gstrPGMID
                                                .mintPR_DATE = Format(Now, "yyyyMMdd")
                                                .mintPR_TIME = Format(Now, "HHmmss")
                                                gRET = .FncSyohnPR_InsertSelect配列()
                                                If gRET = True Then
                                                Else
                                                    blnRet = False
                                                End If
                                            End If
                                        Else
                                            blnRet = False
                                        End If
                                    Else
                                        blnRet = False
                                    End If
                                Else
                                    blnRet = False
                                End If
                            End If
                            ' Adds to the running total across stores rather than replacing it, so
                            ' the label grows as each store finishes.
                            gintTouroku_ICo = gintTouroku_ICo + (AryIDX + 1)

                            lblTouroku_ICo.Text = Format(gintTouroku_ICo, "#,##0")
                            lblTouroku_ICo.Refresh()

                        End With

                    Next
                    ' Shows the final total after the last store; this repeats the display already
                    ' done inside the loop.
                    lblTouroku_ICo.Text = Format(gintTouroku_ICo, "#,##0")
                    lblTouroku_ICo.Refresh()

                End If

            Else

                ' Store-fixed branch: a first pass writes every new row under store 0.
                gobjSyohn配列.SubSyohn配列_Clear()
                gobjSyohn配列.SubSyohn配列_ReDim(gintYukouMax)

                AryIDX = -1
                For i = 1 To intRead_Co
                    If gudtSYOHN(i).mintERR = 0 Then

                        ' Store 0 is used both for the existence check and for the store written
                        ' into the buffer.
                        intTenpo = 0   '全店の場合に0を追加
                        lngJan = gudtSYOHN(i).mlngCD

                        If FncSyhon_Check(intTenpo, lngJan) = False Then

                            gudtSYOHN(i).mblnTaisyou = True
                            AryIDX = AryIDX + 1

                            If gintAutoTaxInOut_In = 1 Then        '-INので消費税に変える場合はコメントアウトを外す-

                                SubBumonTaxkubn_Get_Insert(i)
                                SubAutoTaxInOut_Main(i)

                            End If
                            '2011/11/18 ADD 部門マスタを優先　START　------------------------------
                            SubBumonBudumi(i)           '部門マスタの歩留まりを最優先
                            SubBudumiSGENKA(i)           'new                        '20140913
                            SubPercentBudumi(i)         'new                        '20140913
                            SubBudumiGenka(i)           'new                        '20140913
                            '2011/11/18 ADD 部門マスタを優先　E N D　------------------------------

                            subSyohn配列_Data_In_set(intTenpo, i, AryIDX)

                        End If
                    End If
                Next

                With gobjSyohn配列

                    If AryIDX > -1 Then

                        .gintMax = AryIDX + 1

                        ' This pass runs only the array insert and the optional history write,
                        ' with no delete or insert-select step.
                        gRET = .FncSyohn_InSert配列()

                        If gRET = True Then

                            If gintInI商品変更履歴 = 1 Then

                                '変更履歴書込み
                                .mintPR_MODE = 1    '1:変更
                                .mintPR_TNMTNO = gintIni端末
                                .mlngPR_TANTO = glngIni担当者
                                .mstrPR_PGMID = gstrPGMID
                                .mintPR_DATE = Format(Now, "yyyyMMdd")
                                .mintPR_TIME = Format(Now, "HHmmss")

                                gRET = .FncSyohnPR_InsertSelect配列()

                                If gRET = True Then
                                Else
                                    blnRet = False
                                End If
                            End If
                        Else
                            blnRet = False
                        End If
                    End If

                End With

                ' The count covers only the store-0 pass; the per-store loop below does not add to
                ' it.
                gintTouroku_ICo = AryIDX + 1

                lblTouroku_ICo.Text = Format(gintTouroku_ICo, "#,##0")
                lblTouroku_ICo.Refresh()


                ' Second pass: for each store, the rows are staged again under gintTenpo(k).
                For k = 1 To gintTenpo_max
                    CntFP.mcntFPintPbar(1) = 1 + k
                    CntFP.cntsubFP_Disp(6)
                    CntFP.Refresh()

                    '商品MFへデータを書き込む
                    gobjSyohn配列.SubSyohn配列_Clear()
                    gobjSyohn配列.SubSyohn配列_ReDim(gintYukouMax)

                    AryIDX = -1

                    For i = 1 To intRead_Co
                        If gudtSYOHN(i).mintERR = 0 Then

                            intTenpo = gintTenpo(k)

                            lngJan = gudtSYOHN(i).mlngCD

                            ' Existence is checked against store 0, not gintTenpo(k). Nothing in
                            ' this file updates gdtbSyohn, so every store gets the same set of
                            ' rows chosen in the first pass, relabelled with its own store number.
                            If FncSyhon_Check(0, lngJan) = False Then
                                AryIDX = AryIDX + 1

                                ' Tax and yield adjustments are called again for the same row
                                ' index on every store pass.
                                If gintAutoTaxInOut_In = 1 Then    '-INので消費税に変える場合はコメントアウトを外す-

                                    SubBumonTaxkubn_Get_Insert(i)
                                    SubAutoTaxInOut_Main(i)

                                End If
                                '2011/11/18 ADD 部門マスタを優先　START　------------------------------
                                SubBumonBudumi(i)           '部門マスタの歩留まりを最優先
                                SubBudumiSGENKA(i)          'new                        '20140913
                                SubPercentBudumi(i)         'new                        '20140913
                                SubBudumiGenka(i)           'new                        '20140913
                                '2011/11/18 ADD 部門マスタを優先　E N D　------------------------------
                                subSyohn配列_Data_In_set(intTenpo, i, AryIDX)

                            End If
                        End If
                    Next

                    With gobjSyohn配列

                        If AryIDX > -1 Then

                            ' gintMax again equals the number of rows staged for this store before
                            ' the writes below use the buffer.
                            .gintMax = AryIDX + 1

                            ' This pass calls the delete step and then the store-0 insert-select
                            ' variant, and never calls FncSyohn_InSert配列.
                            gRET = .FncSSyohn_Delete配列()      '全店商品削除

                            If gRET = True Then

                                ' A failure here or in the delete only clears blnRet; the
                                ' remaining stores are still processed.
                                gRET = .FncSSyohn_InsertSelect配列_Ten0()

                                If gRET = True Then
                                Else
                                    blnRet = False
                                End If
                            Else
                                blnRet = False
                            End If

                        End If

                    End With

                Next
            End If
        End If

        ' True only if every attempted write step in the chosen branch succeeded.
        Return blnRet

    End Function

    '商品マスタ存在チェック
    Private Function FncSyhon_Check(ByVal intTenpo As Integer, ByVal lngJAN As Long) _
                                    As Boolean
        ' Returns True when gdtbSyohn already has a row for the given store and code pair.
        Dim blnRet As Boolean = False
        Dim aobjKey(1) As Object
        Dim dtrSYOHON As DataRow

        ' The key values must follow the column order of the table's primary key.
        ' DataRowCollection.Find throws MissingPrimaryKeyException if gdtbSyohn has no primary
        ' key.
        aobjKey(0) = intTenpo
        aobjKey(1) = lngJAN

        dtrSYOHON = gdtbSyohn.Rows.Find(aobjKey)

        ' Find returns Nothing when no row matches, which means the product is not yet in the
        ' loaded table.
        If dtrSYOHON Is Nothing Then
            blnRet = False
        Else
            blnRet = True
        End If

        Return blnRet

    End Function

    'Syohin_H 存在チェック
    Private Function FncSyhonH_Check(ByVal intTenpo As Integer, ByVal lngJAN As Long) _
                                     As Boolean
        ' Same lookup as FncSyhon_Check, but against the loaded gdtbSyohnH table.
        Dim blnRet As Boolean = False
        Dim aobjKey(1) As Object
        Dim dtrSYOHONH As DataRow

        ' Store then code, matching the key order used for gdtbSyohn; gdtbSyohnH needs a primary
        ' key of those two columns.
        aobjKey(0) = intTenpo
        aobjKey(1) = lngJAN

        dtrSYOHONH = gdtbSyohnH.Rows.Find(aobjKey)

        If dtrSYOHONH Is Nothing Then
            blnRet = False
        Else
            blnRet = True
        End If

        Return blnRet

    End Function

    ''' <summary>
    ''' Copies one read row (intLine, indexed from 1) into buffer slot intJ, indexed from 0, and
    ''' adds audit values. intJ must be inside the bounds set by SubSyohn配列_ReDim.
    ''' </summary>
    Private Sub subSyohn配列_Data_In_set(ByVal intTenpo As Integer, _
                                         ByVal intLine As Integer, _
                                         ByVal intJ As Integer)

        With gobjSyohn配列

            ' The company comes from the ini setting, not from the CSV row.
            .mintKAISYA(intJ) = gintIni会社
            ' The store is taken from the parameter so callers can write one row under several
            ' stores or under store 0.
            .mintTENPO(intJ) = intTenpo
            ' Most of the fields below are copied one to one from the read row, without conversion
            ' in this method.
            .mlngCD(intJ) = gudtSYOHN(intLine).mlngCD
            .mlngSCD(intJ) = gudtSYOHN(intLine).mlngSCD
            .mstrNM(intJ) = gudtSYOHN(intLine).mstrNM
            .mstrKANA(intJ) = gudtSYOHN(intLine).mstrKANA
            .mstrKIKAKU(intJ) = gudtSYOHN(intLine).mstrKIKAKU
            .mintBUMON(intJ) = gudtSYOHN(intLine).mintBUMON
            .mintMAKER(intJ) = gudtSYOHN(intLine).mintMAKER
            .mintCLASS(intJ) = gudtSYOHN(intLine).mintCLASS
            .mintREPOT(intJ) = gudtSYOHN(intLine).mintREPOT
            .mstrHINBAN(intJ) = gudtSYOHN(intLine).mstrHINBAN
            .mstrCOLOR(intJ) = gudtSYOHN(intLine).mstrCOLOR
            .mstrSSIZE(intJ) = gudtSYOHN(intLine).mstrSSIZE
            .mintURITAX(intJ) = gudtSYOHN(intLine).mintURITAX
            .mintSIRTAX(intJ) = gudtSYOHN(intLine).mintSIRTAX
            .mintITAK(intJ) = gudtSYOHN(intLine).mintITAK
            .mintSETKUB(intJ) = gudtSYOHN(intLine).mintSETKUB
            .mintNKUBN1(intJ) = gudtSYOHN(intLine).mintNKUBN1
            .mintNKUBN2(intJ) = gudtSYOHN(intLine).mintNKUBN2
            .mintPBAISU(intJ) = gudtSYOHN(intLine).mintPBAISU
            .mintMIX(intJ) = gudtSYOHN(intLine).mintMIX
            .mintTANABAN(intJ) = gudtSYOHN(intLine).mintTANABAN
            .mlngTANTO(intJ) = gudtSYOHN(intLine).mlngTANTO
            .mintSYUKYU(intJ) = gudtSYOHN(intLine).mintSYUKYU
            .mdecDOSUU(intJ) = gudtSYOHN(intLine).mdecDOSUU
            .mdecYOURYOU(intJ) = gudtSYOHN(intLine).mdecYOURYOU
            .mdecIRISUU(intJ) = gudtSYOHN(intLine).mdecIRISUU
            .mintTANI(intJ) = gudtSYOHN(intLine).mintTANI
            .mdecTEIKA(intJ) = gudtSYOHN(intLine).mdecTEIKA
            .mdecIDKIN(intJ) = gudtSYOHN(intLine).mdecIDKIN
            .mintSIIRE(intJ) = gudtSYOHN(intLine).mintSIIRE
            .mdecUKINS(intJ) = gudtSYOHN(intLine).mdecUKINS
            .mdecUKIN(intJ) = gudtSYOHN(intLine).mdecUKIN
            .mdecDKINS(intJ) = gudtSYOHN(intLine).mdecDKINS
            .mdecDKIN(intJ) = gudtSYOHN(intLine).mdecDKIN
            .mdecTUKINS(intJ) = gudtSYOHN(intLine).mdecTUKINS
            .mdecTUKIN(intJ) = gudtSYOHN(intLine).mdecTUKIN
            .mdecTDKINS(intJ) = gudtSYOHN(intLine).mdecTDKINS
            .mdecTDKIN(intJ) = gudtSYOHN(intLine).mdecTDKIN
            .mintSIIRE1(intJ) = gudtSYOHN(intLine).mintSIIRE1
            .mdecUKINS1(intJ) = gudtSYOHN(intLine).mdecUKINS1
            .mdecUKIN1(intJ) = gudtSYOHN(intLine).mdecUKIN1
            .mdecDKINS1(intJ) = gudtSYOHN(intLine).mdecDKINS1
            .mdecDKIN1(intJ) = gudtSYOHN(intLine).mdecDKIN1
            .mintSIIRE2(intJ) = gudtSYOHN(intLine).mintSIIRE2
            .mdecUKINS2(intJ) = gudtSYOHN(intLine).mdecUKINS2
            .mdecUKIN2(intJ) = gudtSYOHN(intLine).mdecUKIN2
            .mdecDKINS2(intJ) = gudtSYOHN(intLine).mdecDKINS2
            .mdecDKIN2(intJ) = gudtSYOHN(intLine).mdecDKIN2
            .mdecKUKIN1(intJ) = gudtSYOHN(intLine).mdecKUKIN1
            .mdecKUKIN2(intJ) = gudtSYOHN(intLine).mdecKUKIN2
            .mdecKUKIN3(intJ) = gudtSYOHN(intLine).mdecKUKIN3
            .mintUDATE(intJ) = gudtSYOHN(intLine).mintUDATE
            .mintSSDATE(intJ) = gudtSYOHN(intLine).mintSSDATE
            .mintESDATE(intJ) = gudtSYOHN(intLine).mintESDATE
            .mintCOLONO(intJ) = gudtSYOHN(intLine).mintCOLONO    'Add H16.10.03
            .mintSIZENO(intJ) = gudtSYOHN(intLine).mintSIZENO    'Add H16.10.03
            .mintKISETU(intJ) = gudtSYOHN(intLine).mintKISETU    'Add H16.10.03
            .mintGENKA(intJ) = gudtSYOHN(intLine).mintGENKA      'Add H16.10.03
            .mintPRES(intJ) = gudtSYOHN(intLine).mintPRES        'Add H16.10.03
            .mintKIKAKCD1(intJ) = gudtSYOHN(intLine).mintKIKAKCD1    'Add H16.10.03
            .mintKIKAKCD2(intJ) = gudtSYOHN(intLine).mintKIKAKCD2    'Add H16.10.03
            .mintKIKAKCD3(intJ) = gudtSYOHN(intLine).mintKIKAKCD3    'Add H16.10.03
            .mintKIKAKCD4(intJ) = gudtSYOHN(intLine).mintKIKAKCD4    'Add H16.10.03
            .mintKIKAKCD5(intJ) = gudtSYOHN(intLine).mintKIKAKCD5    'Add H16.10.03
            .mintKIKAKCD6(intJ) = gudtSYOHN(intLine).mintKIKAKCD6    'Add H16.10.03
            .mintHINKUBN1(intJ) = gudtSYOHN(intLine).mintHINKUBN1    'Add H17.07.16
            .mintHINKUBN2(intJ) = gudtSYOHN(intLine).mintHINKUBN2    'Add H17.10.17
            .mdecZKOSU(intJ) = gudtSYOHN(intLine).mdecZKOSU          'Add H19/12/04
            .mdecZDKEI(intJ) = gudtSYOHN(intLine).mdecZDKEI          'Add H19/12/04
            .mdecZUKEI(intJ) = gudtSYOHN(intLine).mdecZUKEI          'Add H19/12/04
            .mstrOPEN1(intJ) = gudtSYOHN(intLine).mstrOPEN1
            .mintKINKYU(intJ) = gudtSYOHN(intLine).mintKINKYU
            .mintKDATE(intJ) = gudtSYOHN(intLine).mintKDATE

            .mdecHUkin1(intJ) = gudtSYOHN(intLine).mdecHUkin1
            .mdecHUkin1S(intJ) = gudtSYOHN(intLine).mdecHUkin1S
            .mdecHUkin2(intJ) = gudtSYOHN(intLine).mdecHUkin2
            .mdecHUkin2S(intJ) = gudtSYOHN(intLine).mdecHUkin2S
            .mdecHUkin3(intJ) = gudtSYOHN(intLine).mdecHUkin3
            .mdecHUkin3S(intJ) = gudtSYOHN(intLine).mdecHUkin3S

            .mdecHUkin4(intJ) = gudtSYOHN(intLine).mdecHUkin4
            .mdecHUkin4S(intJ) = gudtSYOHN(intLine).mdecHUkin4S
            .mdecHUkin5(intJ) = gudtSYOHN(intLine).mdecHUkin5
            .mdecHUkin5S(intJ) = gudtSYOHN(intLine).mdecHUkin5S
            .mdecHUkin6(intJ) = gudtSYOHN(intLine).mdecHUkin6
            .mdecHUkin6S(intJ) = gudtSYOHN(intLine).mdecHUkin6S

            .mdecHUkin7(intJ) = gudtSYOHN(intLine).mdecHUkin7
            .mdecHUkin7S(intJ) = gudtSYOHN(intLine).mdecHUkin7S
            .mdecHUkin8(intJ) = gudtSYOHN(intLine).mdecHUkin8
            .mdecHUkin8S(intJ) = gudtSYOHN(intLine).mdecHUkin8S
            .mdecHUkin9(intJ) = gudtSYOHN(intLine).mdecHUkin9
            .mdecHUkin9S(intJ) = gudtSYOHN(intLine).mdecHUkin9S

            .mdecHUkin10(intJ) = gudtSYOHN(intLine).mdecHUkin10
            .mdecHUkin10S(intJ) = gudtSYOHN(intLine).mdecHUkin10S

            .mintHTDATE(intJ) = gudtSYOHN(intLine).mintHTDATE
            .mintSMDATE(intJ) = gudtSYOHN(intLine).mintSMDATE

            .mstrMEMO(intJ) = gudtSYOHN(intLine).mstrMEMO

            .mintNBRitu(intJ) = gudtSYOHN(intLine).mintNBRITU
            .mintHMINSUU(intJ) = gudtSYOHN(intLine).mintHMINSUU
            .mintHMAXSUU(intJ) = gudtSYOHN(intLine).mintHMAXSUU
            .mstrGAZOU(intJ) = gudtSYOHN(intLine).mstrGAZOU
            .mintHINBAN_N(intJ) = gudtSYOHN(intLine).mintHinban_N
            .mintCOLOR_N(intJ) = gudtSYOHN(intLine).mintColor_N
            .mintHKOSU(intJ) = gudtSYOHN(intLine).mintHKosu
            .mintHCDATE(intJ) = gudtSYOHN(intLine).mintHCDate
            .mintBHDATE(intJ) = gudtSYOHN(intLine).mintBHDate
            .mintMenKubn(intJ) = gudtSYOHN(intLine).mintMenKubn     '2014.05.28 追加

            '20111117↓↓↓↓↓↓↓ 項目「歩留まり情報追加」のデータを商品マスタに書き込む
            .mintFPOINT(intJ) = gudtSYOHN(intLine).mintFPOINT
            ' Yield values are copied after the callers have run the yield routines, so they
            ' reflect those adjustments.
            .mdecBUDUMI_P(intJ) = gudtSYOHN(intLine).mdecBUDUMI_P
            .mdecBUDUMI_PKIN(intJ) = gudtSYOHN(intLine).mdecBUDUMI_PKIN
            .mdecBUDUMI_PKIN1(intJ) = gudtSYOHN(intLine).mdecBUDUMI_PKIN1
            .mdecBUDUMI_PKIN2(intJ) = gudtSYOHN(intLine).mdecBUDUMI_PKIN2
            .mdecBUDUMI_TPKIN(intJ) = gudtSYOHN(intLine).mdecBUDUMI_TPKIN

            .mintBUDUMI_KIN(intJ) = gudtSYOHN(intLine).mintBUDUMI_KIN
            .mintBUDUMI_FLG(intJ) = gudtSYOHN(intLine).mintBUDUMI_FLG
            '20111117↑↑↑↑↑↑
            '2014.09.04　START　スポット単価の処理
            .mdecSDKIN(intJ) = gudtSYOHN(intLine).mdecSDKIN
            .mdecSDKINS(intJ) = gudtSYOHN(intLine).mdecSDKINS
            .mdecSDKIN1(intJ) = gudtSYOHN(intLine).mdecSDKIN1
            .mdecSDKINS1(intJ) = gudtSYOHN(intLine).mdecSDKINS1
            .mdecSDKIN2(intJ) = gudtSYOHN(intLine).mdecSDKIN2
            .mdecSDKINS2(intJ) = gudtSYOHN(intLine).mdecSDKINS2
            .mdecTSDKIN(intJ) = gudtSYOHN(intLine).mdecTSDKIN
            .mdecTSDKINS(intJ) = gudtSYOHN(intLine).mdecTSDKINS
            '2014.09.04　END　スポット単価の処理

            .mintSETDATE(intJ) = Format(Now, "yyyyMMdd")
            ' A new row starts with change and delete dates of 0; only the registration, update
            ' and write date fields get today's date.
            .mintHENDATE(intJ) = 0
            .mintDELDATE(intJ) = 0
            ' Each field calls Now separately. Format output is text that is converted implicitly
            ' into the integer fields.
            .mintKOSDATE(intJ) = Format(Now, "yyyyMMdd")
            .mintKOSTIME(intJ) = Format(Now, "HHmmss")
            ' Terminal and program id are the same ini and program values that the history write
            ' uses.
            .mintTNMTNO(intJ) = gintIni端末
            .mstrPGMID(intJ) = gstrPGMID
            .mintDATE(intJ) = Format(Now, "yyyyMMdd")

        End With

    End Sub

End Class
