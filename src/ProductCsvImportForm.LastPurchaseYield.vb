' Fills each imported product row with stored values where the import does not supply them, and
' derives yield-based prices for that row. FncLastSiire_Check looks a row up in gdtbSyohn by store
' and JAN, fills the unflagged supplier and cost fields from the stored row, and reports whether
' the last-supplier data changed. subSyohn配列_Data_LastSiire_set copies a row's supplier and costs
' into one slot of gobjSyohn配列. SubBumonBudumi fills unflagged fields from the product master and,
' when the row's yield flag is 0, takes the yield rate and amount from the department.
' SubBudumiSGENKA derives selling prices from costs minus the yield amount, and SubPercentBudumi
' derives yield amounts back from those prices, all working on the shared gudtSYOHN(intLine) row.
Partial Public Class ProductCsvImportForm
    Inherits Form

    ''' <summary>
    ''' 最終仕入先用商品配列設定
    ''' </summary>
    ''' <param name="intTenpo">店舗</param>
    ''' <param name="intLine">行</param>
    ''' <param name="intJ">商品配列用インデックス</param>
    ''' <remarks></remarks>
    Private Sub subSyohn配列_Data_LastSiire_set(ByVal intTenpo As Integer, ByVal intLine As Integer, ByVal intJ As Integer)

        ' Writes slot intJ of every parallel array, so the caller must have sized them to include
        ' intJ. The store comes from the parameter, not from the row.
        With gobjSyohn配列
            .mintKAISYA(intJ) = gintIni会社
            .mintTENPO(intJ) = intTenpo
            .mlngCD(intJ) = gudtSYOHN(intLine).mlngCD
            ' The yyyyMMdd string is converted to Integer, so a day is stored as an eight-digit
            ' number.
            .mintDATE(intJ) = Format(Now, "yyyyMMdd")
            .mintSIIRE(intJ) = gudtSYOHN(intLine).mintSIIRE
            .mdecUKINS(intJ) = gudtSYOHN(intLine).mdecUKINS
            .mdecUKIN(intJ) = gudtSYOHN(intLine).mdecUKIN
            .mdecDKINS(intJ) = gudtSYOHN(intLine).mdecDKINS
            .mdecDKIN(intJ) = gudtSYOHN(intLine).mdecDKIN
            ' The stamp fields record this run's date, time, terminal and program id rather than
            ' anything from the imported row.
            .mintKOSDATE(intJ) = Format(Now, "yyyyMMdd")
            .mintKOSTIME(intJ) = Format(Now, "HHmmss")
            .mintTNMTNO(intJ) = gintIni端末
            .mstrPGMID(intJ) = gstrPGMID
        End With

    End Sub
    ''' <summary>
    ''' 最終仕入先チェック共通処理
    ''' </summary>
    ''' <param name="intLine">行</param>
    ''' <param name="intTenpo">店舗</param>
    ''' <param name="lngJAN">JANコード</param>
    ''' <returns>True:更新不一致、False:更新一致</returns>
    ''' <remarks></remarks>
    Private Function FncLastSiire_Check(ByVal intLine As Integer, ByVal intTenpo As Integer, ByVal lngJAN As Long) As Boolean
        ' True is also what a missing row returns, so a product with no stored row counts as a
        ' mismatch.
        Dim blnRtn As Boolean = True

        Dim aryKey(1) As Object
        Dim drFind As DataRow

        ' The key order (store, JAN) must match the order of gdtbSyohn's primary key columns,
        ' because Rows.Find matches the array by position.
        aryKey(0) = intTenpo : aryKey(1) = lngJAN
        drFind = gdtbSyohn.Rows.Find(aryKey)

        If (drFind Is Nothing) Then
            Return blnRtn
        End If

        ' The stored values go into shared globals, so other code can read them after this call.
        ' When the row is not found they keep whatever the previous call left.
        gintSIIRE_Old = CInt(drFind.Item("SIIRE"))
        gdecDkin_Old = CDec(drFind.Item("DKIN"))
        gdecDkins_Old = CDec(drFind.Item("DKINS"))

        ' Each field that is not flagged (intFlag <> 1) falls back to its stored value, so a field
        ' the import does not set can never count as a change.
        If (gudt項目Data(32).intFlag <> 1) Then
            gudtSYOHN(intLine).mintSIIRE = gintSIIRE_Old
        End If
        If (gudt項目Data(35).intFlag <> 1) Then
            ' A cost is overwritten only while its mbln有効 entry is False, so a value already
            ' marked valid survives.
            If (gobjSyohn配列.mbln有効(35) = False) Then gudtSYOHN(intLine).mdecDKINS = gdecDkins_Old
        End If
        If (gudt項目Data(36).intFlag <> 1) Then
            If (gobjSyohn配列.mbln有効(36) = False) Then gudtSYOHN(intLine).mdecDKIN = gdecDkin_Old
        End If

        ' Worked example: the stored supplier is 5 and DKIN is 100, and the row flags DKIN with
        ' 110. The comparison fails and the supplier is above 0, so the result is True. The same
        ' change with supplier 0 gives False, so a row without a supplier never reports a
        ' mismatch.
        If ((gudtSYOHN(intLine).mintSIIRE = gintSIIRE_Old) And
            (gudtSYOHN(intLine).mdecDKINS = gdecDkins_Old) And
            (gudtSYOHN(intLine).mdecDKIN = gdecDkin_Old)) Then
            blnRtn = False
        ElseIf (gudtSYOHN(intLine).mintSIIRE > 0) Then
            '更新不一致
            blnRtn = True
        Else
            blnRtn = False
        End If

        Return blnRtn

    End Function


    ''' <summary>
    ''' 部門単位の歩留設定
    ''' </summary>
    ''' <param name="intLine"></param>
    ''' <remarks></remarks>
    Private Sub SubBumonBudumi(ByVal intLine As Integer)

        ' A fresh one-element array holds only the lookup key (company, store, code). fnc商品_get is
        ' then expected to leave the found record in element 0, which the code below reads.
        gobjSyohn.mudtSYOHN = New ProductTable.ProductRecords.Data() {}
        ReDim Preserve gobjSyohn.mudtSYOHN(0)
        gobjSyohn.mudtSYOHN(0).mintKAISYA = gintIni会社
        gobjSyohn.mudtSYOHN(0).mintTENPO = gudtSYOHN(intLine).mintTENPO
        gobjSyohn.mudtSYOHN(0).mlngCD = gudtSYOHN(intLine).mlngCD

        ' When the lookup fails, nothing is copied and the row keeps its imported values, but the
        ' department step below still runs.
        If gobjSyohn.fnc商品_get() = True Then
            ' intFlag 0 marks an item the import does not set, so department, yield rate, yield
            ' amount and yield flag come from the stored product.
            If (gudt項目Data(8).intFlag = 0) Then
                gudtSYOHN(intLine).mintBUMON = gobjSyohn.mudtSYOHN(0).mintBUMON
            End If
            If (gudt項目Data(111).intFlag = 0) Then
                gudtSYOHN(intLine).mdecBUDUMI_P = gobjSyohn.mudtSYOHN(0).mdecBUDUMI_P
            End If
            If (gudt項目Data(112).intFlag = 0) Then
                gudtSYOHN(intLine).mintBUDUMI_KIN = gobjSyohn.mudtSYOHN(0).mdecBUDUMI_KIN
            End If
            If (gudt項目Data(113).intFlag = 0) Then
                gudtSYOHN(intLine).mintBUDUMI_FLG = gobjSyohn.mudtSYOHN(0).mintBUDUMI_FLG
            End If
            ' A stored SDKINS is taken only when the row has none. It is cleared again if item 115
            ' is flagged but SDKIN is still 0. For example, SDKIN flagged with 0 and SDKINS
            ' unflagged leaves both at 0, rather than pairing a stored SDKINS with an empty SDKIN.
            If (gudt項目Data(114).intFlag = 0) And (gudtSYOHN(intLine).mdecSDKINS = 0) Then
                gudtSYOHN(intLine).mdecSDKINS = gobjSyohn.mudtSYOHN(0).mdecSDKINS
                If gudt項目Data(115).intFlag = 1 And (gudtSYOHN(intLine).mdecSDKIN = 0) Then
                    gudtSYOHN(intLine).mdecSDKINS = 0
                End If

            End If
            '入力がない場合
            If (gudt項目Data(115).intFlag = 0) And (gudtSYOHN(intLine).mdecSDKIN = 0) Then
                ' This mirrors the block above for SDKIN. It sees SDKINS after that block, so an
                ' SDKINS just taken from the store keeps the reset below from firing.
                gudtSYOHN(intLine).mdecSDKIN = gobjSyohn.mudtSYOHN(0).mdecSDKIN
                If gudt項目Data(114).intFlag = 1 And (gudtSYOHN(intLine).mdecSDKINS = 0) Then
                    gudtSYOHN(intLine).mdecSDKIN = 0
                End If
            End If

        End If

        '部門の情報を設定
        If (gudtSYOHN(intLine).mintBUDUMI_FLG = 0) Then
            ' This runs whether or not the product lookup succeeded. With yield flag 0, the
            ' department's rate and amount replace the row's, even values the import supplied for
            ' items 111 and 112.
            gobjBumon.mudtBUMON = New clsBUMON.mclsBUMON.Data() {}
            ReDim Preserve gobjBumon.mudtBUMON(0)
            gobjBumon.mudtBUMON(0).mintKAISYA = gintIni会社
            gobjBumon.mudtBUMON(0).mintCD = gudtSYOHN(intLine).mintBUMON

            ' If the department lookup fails, the row keeps its current yield values.
            If gobjBumon.fnc部門_get() Then
                gudtSYOHN(intLine).mdecBUDUMI_P = gobjBumon.mudtBUMON(0).mdecBUDUMIP
                gudtSYOHN(intLine).mintBUDUMI_KIN = gobjBumon.mudtBUMON(0).mdecBUDUMIKIN
            End If
        End If

    End Sub

    ''' <summary>
    ''' For each of four price groups (base, 1, 2 and normal), a selling price is derived only when
    ''' the yield rate and yield amount are both positive and the price's own item is not flagged. A
    ''' flagged plain cost is used in preference to a flagged S-suffixed one.
    ''' </summary>
    Private Sub SubBudumiSGENKA(ByVal intLine As Integer)

        '原価額
        '歩留-------------------------------------------------------------------------------
        If (gudt項目Data(36).intFlag = 1) And (gudtSYOHN(intLine).mdecBUDUMI_P > 0) And (gudtSYOHN(intLine).mintBUDUMI_KIN > 0) And (gudt項目Data(115).intFlag = 0) Then
            ' Worked example: DKIN 1000 and a yield amount of 100 pass 900 to subBUDUMIOut along
            ' with the yield rate. Its output becomes SDKIN, and FncTAX_Comp with True then gives
            ' SDKINS. Every input of the shared gobj共通BUDUMI is set again before each call, so no
            ' value carries over from an earlier block.
            gobj共通BUDUMI.mdecBUDUMIInData = gudtSYOHN(intLine).mdecDKIN - gudtSYOHN(intLine).mintBUDUMI_KIN
            gobj共通BUDUMI.mdecBUDUMIP = gudtSYOHN(intLine).mdecBUDUMI_P
            gobj共通BUDUMI.mintInType = 0
            gobj共通BUDUMI.mintInKeta = 0
            gobj共通BUDUMI.subBUDUMIOut()
            gudtSYOHN(intLine).mdecSDKIN = gobj共通BUDUMI.mdecBUDUMIOutData
            gudtSYOHN(intLine).mdecSDKINS = FncTAX_Comp(gudtSYOHN(intLine).mdecSDKIN, True, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0)
            '任意項目に設定
            gobjSyohn配列.mbln有効(125) = True
            gobjSyohn配列.mbln有効(126) = True
        ElseIf (gudt項目Data(35).intFlag = 1) And (gudtSYOHN(intLine).mdecBUDUMI_P > 0) And (gudtSYOHN(intLine).mintBUDUMI_KIN > 0) And (gudt項目Data(115).intFlag = 0) Then
            ' The S-suffixed cost is first passed through FncTAX_Comp with False, where the result
            ' line uses True. This lets the subtraction work on the same kind of amount as the
            ' branch above.
            gobj共通BUDUMI.mdecBUDUMIInData = FncTAX_Comp(gudtSYOHN(intLine).mdecDKINS, False, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0) - gudtSYOHN(intLine).mintBUDUMI_KIN
            gobj共通BUDUMI.mdecBUDUMIP = gudtSYOHN(intLine).mdecBUDUMI_P
            gobj共通BUDUMI.mintInType = 0
            gobj共通BUDUMI.mintInKeta = 0
            gobj共通BUDUMI.subBUDUMIOut()
            gudtSYOHN(intLine).mdecSDKIN = gobj共通BUDUMI.mdecBUDUMIOutData
            gudtSYOHN(intLine).mdecSDKINS = FncTAX_Comp(gudtSYOHN(intLine).mdecSDKIN, True, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0)
            '任意項目に設定
            gobjSyohn配列.mbln有効(125) = True
            gobjSyohn配列.mbln有効(126) = True
        End If

        '歩留(1)-------------------------------------------------------------------------------
        If (gudt項目Data(45).intFlag = 1) And (gudtSYOHN(intLine).mdecBUDUMI_P > 0) And (gudtSYOHN(intLine).mintBUDUMI_KIN > 0) And (gudt項目Data(117).intFlag = 0) Then
            ' Group 1 follows the same rule: DKIN1 (item 45) or DKINS1 (item 44) gives SDKIN1 and
            ' SDKINS1 unless item 117 is flagged, and items 127 and 128 are marked.
            gobj共通BUDUMI.mdecBUDUMIInData = gudtSYOHN(intLine).mdecDKIN1 - gudtSYOHN(intLine).mintBUDUMI_KIN
            gobj共通BUDUMI.mdecBUDUMIP = gudtSYOHN(intLine).mdecBUDUMI_P
            gobj共通BUDUMI.mintInType = 0
            gobj共通BUDUMI.mintInKeta = 0
            gobj共通BUDUMI.subBUDUMIOut()
            gudtSYOHN(intLine).mdecSDKIN1 = gobj共通BUDUMI.mdecBUDUMIOutData
            gudtSYOHN(intLine).mdecSDKINS1 = FncTAX_Comp(gudtSYOHN(intLine).mdecSDKIN1, True, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0)
            '任意項目に設定
            gobjSyohn配列.mbln有効(127) = True
            gobjSyohn配列.mbln有効(128) = True
        ElseIf (gudt項目Data(44).intFlag = 1) And (gudtSYOHN(intLine).mdecBUDUMI_P > 0) And (gudtSYOHN(intLine).mintBUDUMI_KIN > 0) And (gudt項目Data(117).intFlag = 0) Then
            gobj共通BUDUMI.mdecBUDUMIInData = FncTAX_Comp(gudtSYOHN(intLine).mdecDKINS1, False, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0) - gudtSYOHN(intLine).mintBUDUMI_KIN
            gobj共通BUDUMI.mdecBUDUMIP = gudtSYOHN(intLine).mdecBUDUMI_P
            gobj共通BUDUMI.mintInType = 0
            gobj共通BUDUMI.mintInKeta = 0
            gobj共通BUDUMI.subBUDUMIOut()
            gudtSYOHN(intLine).mdecSDKIN1 = gobj共通BUDUMI.mdecBUDUMIOutData
            gudtSYOHN(intLine).mdecSDKINS1 = FncTAX_Comp(gudtSYOHN(intLine).mdecSDKIN1, True, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0)
            '任意項目に設定
            gobjSyohn配列.mbln有効(127) = True
            gobjSyohn配列.mbln有効(128) = True
        End If

        '歩留(2)-------------------------------------------------------------------------------
        If (gudt項目Data(50).intFlag = 1) And (gudtSYOHN(intLine).mdecBUDUMI_P > 0) And (gudtSYOHN(intLine).mintBUDUMI_KIN > 0) And (gudt項目Data(119).intFlag = 0) Then
            ' Group 2 follows the same rule: DKIN2 (item 50) or DKINS2 (item 49) gives SDKIN2 and
            ' SDKINS2 unless item 119 is flagged, and items 129 and 130 are marked.
            gobj共通BUDUMI.mdecBUDUMIInData = gudtSYOHN(intLine).mdecDKIN2 - gudtSYOHN(intLine).mintBUDUMI_KIN
            gobj共通BUDUMI.mdecBUDUMIP = gudtSYOHN(intLine).mdecBUDUMI_P
            gobj共通BUDUMI.mintInType = 0
            gobj共通BUDUMI.mintInKeta = 0
            gobj共通BUDUMI.subBUDUMIOut()
            gudtSYOHN(intLine).mdecSDKIN2 = gobj共通BUDUMI.mdecBUDUMIOutData
            gudtSYOHN(intLine).mdecSDKINS2 = FncTAX_Comp(gudtSYOHN(intLine).mdecSDKIN2, True, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0)
            '任意項目に設定
            gobjSyohn配列.mbln有効(129) = True
            gobjSyohn配列.mbln有効(130) = True
        ElseIf (gudt項目Data(49).intFlag = 1) And (gudtSYOHN(intLine).mdecBUDUMI_P > 0) And (gudtSYOHN(intLine).mintBUDUMI_KIN > 0) And (gudt項目Data(119).intFlag = 0) Then
            gobj共通BUDUMI.mdecBUDUMIInData = FncTAX_Comp(gudtSYOHN(intLine).mdecDKINS2, False, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0) - gudtSYOHN(intLine).mintBUDUMI_KIN
            gobj共通BUDUMI.mdecBUDUMIP = gudtSYOHN(intLine).mdecBUDUMI_P
            gobj共通BUDUMI.mintInType = 0
            gobj共通BUDUMI.mintInKeta = 0
            gobj共通BUDUMI.subBUDUMIOut()
            gudtSYOHN(intLine).mdecSDKIN2 = gobj共通BUDUMI.mdecBUDUMIOutData
            gudtSYOHN(intLine).mdecSDKINS2 = FncTAX_Comp(gudtSYOHN(intLine).mdecSDKIN2, True, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0)
            '任意項目に設定
            gobjSyohn配列.mbln有効(129) = True
            gobjSyohn配列.mbln有効(130) = True
        End If

        '通常原価額
        '歩留-------------------------------------------------------------------------------
        If (gudt項目Data(40).intFlag = 1) And (gudtSYOHN(intLine).mdecBUDUMI_P > 0) And (gudtSYOHN(intLine).mintBUDUMI_KIN > 0) And (gudt項目Data(121).intFlag = 0) Then
            ' The normal cost follows the same rule: TDKIN (item 40) or TDKINS (item 39) gives
            ' TSDKIN and TSDKINS unless item 121 is flagged, and items 131 and 132 are marked.
            gobj共通BUDUMI.mdecBUDUMIInData = gudtSYOHN(intLine).mdecTDKIN - gudtSYOHN(intLine).mintBUDUMI_KIN
            gobj共通BUDUMI.mdecBUDUMIP = gudtSYOHN(intLine).mdecBUDUMI_P
            gobj共通BUDUMI.mintInType = 0
            gobj共通BUDUMI.mintInKeta = 0
            gobj共通BUDUMI.subBUDUMIOut()
            gudtSYOHN(intLine).mdecTSDKIN = gobj共通BUDUMI.mdecBUDUMIOutData
            gudtSYOHN(intLine).mdecTSDKINS = FncTAX_Comp(gudtSYOHN(intLine).mdecTSDKIN, True, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0)
            '任意項目に設定
            gobjSyohn配列.mbln有効(131) = True
            gobjSyohn配列.mbln有効(132) = True
        ElseIf (gudt項目Data(39).intFlag = 1) And (gudtSYOHN(intLine).mdecBUDUMI_P > 0) And (gudtSYOHN(intLine).mintBUDUMI_KIN > 0) And (gudt項目Data(121).intFlag = 0) Then
            gobj共通BUDUMI.mdecBUDUMIInData = FncTAX_Comp(gudtSYOHN(intLine).mdecTDKINS, False, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0) - gudtSYOHN(intLine).mintBUDUMI_KIN
            gobj共通BUDUMI.mdecBUDUMIP = gudtSYOHN(intLine).mdecBUDUMI_P
            gobj共通BUDUMI.mintInType = 0
            gobj共通BUDUMI.mintInKeta = 0
            gobj共通BUDUMI.subBUDUMIOut()
            gudtSYOHN(intLine).mdecTSDKIN = gobj共通BUDUMI.mdecBUDUMIOutData
            gudtSYOHN(intLine).mdecTSDKINS = FncTAX_Comp(gudtSYOHN(intLine).mdecTSDKIN, True, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0)
            '任意項目に設定
            gobjSyohn配列.mbln有効(131) = True
            gobjSyohn配列.mbln有効(132) = True

        End If

    End Sub

    ''' <summary>
    ''' Works the yield backwards: each positive selling price, together with a positive yield rate,
    ''' goes through subBUDUMIIN, and the yield amount is that input value minus the price. It reads
    ''' prices SubBudumiSGENKA may have written, so on a row that uses both, this must run second.
    ''' </summary>
    Private Sub SubPercentBudumi(ByVal intLine As Integer)

        '売価額
        '歩留％-------------------------------------------------------------------------------
        If gudtSYOHN(intLine).mdecSDKIN > 0 And gudtSYOHN(intLine).mdecBUDUMI_P > 0 Then
            ' Only OutData and the rate are set here; InData is the result read back. Worked
            ' example: if subBUDUMIIN returns 1100 for an SDKIN of 1000, BUDUMI_PKIN becomes 100.
            gobj共通BUDUMI.mdecBUDUMIOutData = gudtSYOHN(intLine).mdecSDKIN
            gobj共通BUDUMI.mdecBUDUMIP = gudtSYOHN(intLine).mdecBUDUMI_P
            gobj共通BUDUMI.mintInType = 0
            gobj共通BUDUMI.mintInKeta = 0
            gobj共通BUDUMI.subBUDUMIIN()
            gudtSYOHN(intLine).mdecBUDUMI_PKIN = gobj共通BUDUMI.mdecBUDUMIInData - gudtSYOHN(intLine).mdecSDKIN
            '任意項目に設定
            gobjSyohn配列.mbln有効(122) = True
            gobjSyohn配列.mbln有効(123) = True
            '歩留(1)-------------------------------------------------------------------------------
        End If
        ' Group 1 writes BUDUMI_PKIN1 from SDKIN1, and it is skipped when SDKIN1 is 0.
        If gudtSYOHN(intLine).mdecSDKIN1 > 0 And gudtSYOHN(intLine).mdecBUDUMI_P > 0 Then
            gobj共通BUDUMI.mdecBUDUMIOutData = gudtSYOHN(intLine).mdecSDKIN1
            gobj共通BUDUMI.mdecBUDUMIP = gudtSYOHN(intLine).mdecBUDUMI_P
            gobj共通BUDUMI.mintInType = 0
            gobj共通BUDUMI.mintInKeta = 0
            gobj共通BUDUMI.subBUDUMIIN()
            gudtSYOHN(intLine).mdecBUDUMI_PKIN1 = gobj共通BUDUMI.mdecBUDUMIInData - gudtSYOHN(intLine).mdecSDKIN1
        End If
        ' Group 2 writes BUDUMI_PKIN2 from SDKIN2 in the same way.
        If gudtSYOHN(intLine).mdecSDKIN2 > 0 And gudtSYOHN(intLine).mdecBUDUMI_P > 0 Then
            gobj共通BUDUMI.mdecBUDUMIOutData = gudtSYOHN(intLine).mdecSDKIN2
            gobj共通BUDUMI.mdecBUDUMIP = gudtSYOHN(intLine).mdecBUDUMI_P
            gobj共通BUDUMI.mintInType = 0
            gobj共通BUDUMI.mintInKeta = 0
            gobj共通BUDUMI.subBUDUMIIN()
            gudtSYOHN(intLine).mdecBUDUMI_PKIN2 = gobj共通BUDUMI.mdecBUDUMIInData - gudtSYOHN(intLine).mdecSDKIN2
        End If

        '通常売価額
        '歩留％-------------------------------------------------------------------------------
        If gudtSYOHN(intLine).mdecTSDKIN > 0 And gudtSYOHN(intLine).mdecBUDUMI_P > 0 Then
            ' The normal price uses the same step and writes BUDUMI_TPKIN.
            gobj共通BUDUMI.mdecBUDUMIOutData = gudtSYOHN(intLine).mdecTSDKIN
            gobj共通BUDUMI.mdecBUDUMIP = gudtSYOHN(intLine).mdecBUDUMI_P
            gobj共通BUDUMI.mintInType = 0
            gobj共通BUDUMI.mintInKeta = 0
            gobj共通BUDUMI.subBUDUMIIN()

            gudtSYOHN(intLine).mdecBUDUMI_TPKIN = gobj共通BUDUMI.mdecBUDUMIInData - gudtSYOHN(intLine).mdecTSDKIN
        End If

    End Sub

End Class
