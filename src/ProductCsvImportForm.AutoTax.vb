' For one imported product row, derives whichever half of each paired amount is missing by passing
' the half that is present through FncTAX_Comp, so a row that carried only one column of a pair
' still ends up with both values. Flags in gudt項目Data show which half is present, and the result
' is written back into the gudtSYOHN element selected by intLine, which must be a valid index into
' that array. When gintAutoTaxInOut_Up is 1, the column just derived is also switched on in
' gobjSyohn配列.mbln有効, so that array is shared state the caller should read only after this routine
' has run for the row. Every conversion passes the current date as a yyyyMMdd integer (for example
' 20240131), so results follow the date on which the import runs.
Partial Public Class ProductCsvImportForm
    Inherits System.Windows.Forms.Form


    '********************************************************************************
    '　処理内容：消費税分計（自動）
    '********************************************************************************
    Private Sub SubAutoTaxInOut_Main(intLine As Integer)
        '****************************
        '税込み・込み変換
        '****************************
        '売上金額
        If gudt項目Data(33).intFlag = 1 And gudt項目Data(34).intFlag = 0 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecUKIN = FncTAX_Comp(gudtSYOHN(intLine).mdecUKINS, False, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Only when this setting is exactly 1 is the derived column flagged; with any other
            ' value the computed amount still lands in gudtSYOHN but mbln有効 is left unchanged.
            If gintAutoTaxInOut_Up = 1 Then
                ' Index 34 is the partner of flag 33, the column whose value was just computed, so
                ' the derived field is flagged as well as the one that was supplied.
                gobjSyohn配列.mbln有効(34) = True
            End If
        End If

        ' Opposite direction for the same pair. The two conditions exclude each other, so at most
        ' one conversion runs per pair; when both flags are 1 or both are 0, neither amount is
        ' touched and nothing is flagged.
        If gudt項目Data(33).intFlag = 0 And gudt項目Data(34).intFlag = 1 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecUKINS = FncTAX_Comp(gudtSYOHN(intLine).mdecUKIN, True, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Same gate as above; each block repeats it rather than sharing it, so changing the
            ' mode rule means editing every block.
            If gintAutoTaxInOut_Up = 1 Then
                ' Flag 34 was the supplied side here, so its partner 33 is the one marked valid.
                gobjSyohn配列.mbln有効(33) = True
            End If
        End If

        '粗利金額
        If gudt項目Data(35).intFlag = 1 And gudt項目Data(36).intFlag = 0 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecDKIN = FncTAX_Comp(gudtSYOHN(intLine).mdecDKINS, False, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Worked trace: flags 35=1 and 36=0 give mdecDKIN = FncTAX_Comp(mdecDKINS, False,
            ' ...), then 有効(36) becomes True.
            If gintAutoTaxInOut_Up = 1 Then
                ' In this upper group the mbln有効 index equals the gudt項目Data index of the derived
                ' column, so the pair 35/36 maps directly.
                gobjSyohn配列.mbln有効(36) = True
            End If
        End If

        ' The Boolean passed to FncTAX_Comp is the only thing that changes between the two
        ' directions: False when deriving the plain field from its S counterpart, True when
        ' deriving the S field from the plain one.
        If gudt項目Data(35).intFlag = 0 And gudt項目Data(36).intFlag = 1 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecDKINS = FncTAX_Comp(gudtSYOHN(intLine).mdecDKIN, True, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Flagging is driven solely by the mode setting, not by whether FncTAX_Comp returned a
            ' non-zero value.
            If gintAutoTaxInOut_Up = 1 Then
                ' Partner index of flag 36, marking mdecDKINS as derived.
                gobjSyohn配列.mbln有効(35) = True
            End If
        End If

        '標準売上金額
        If gudt項目Data(114).intFlag = 1 And gudt項目Data(115).intFlag = 0 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecSDKIN = FncTAX_Comp(gudtSYOHN(intLine).mdecSDKINS, False, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' From here the index spaces differ: gudt項目Data 114/115 correspond to mbln有効 125/126,
            ' eleven higher; for example flag 114=1 derives mdecSDKIN and sets 126.
            If gintAutoTaxInOut_Up = 1 Then
                ' Keep the +11 offset when editing this group or the wrong column gets flagged.
                gobjSyohn配列.mbln有効(126) = True
            End If
        End If

        ' Reverse case for the 114/115 pair: mdecSDKIN is supplied and mdecSDKINS is computed from
        ' it with True.
        If gudt項目Data(114).intFlag = 0 And gudt項目Data(115).intFlag = 1 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecSDKINS = FncTAX_Comp(gudtSYOHN(intLine).mdecSDKIN, True, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Same mode gate as every other block.
            If gintAutoTaxInOut_Up = 1 Then
                ' 115 + 10 = 125 here because the partner of 115 is 114, and 114 + 11 = 125.
                gobjSyohn配列.mbln有効(125) = True
            End If
        End If

        '仕入金額
        If gudt項目Data(37).intFlag = 1 And gudt項目Data(38).intFlag = 0 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecTUKIN = FncTAX_Comp(gudtSYOHN(intLine).mdecTUKINS, False, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Back to direct indexing: the pair 37/38 uses the same numbers in both arrays.
            If gintAutoTaxInOut_Up = 1 Then
                ' Marks mdecTUKIN, the field just computed from mdecTUKINS.
                gobjSyohn配列.mbln有効(38) = True
            End If
        End If

        ' Runs only when the plain field was supplied and the S field was not.
        If gudt項目Data(37).intFlag = 0 And gudt項目Data(38).intFlag = 1 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecTUKINS = FncTAX_Comp(gudtSYOHN(intLine).mdecTUKIN, True, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Gate on the shared mode setting.
            If gintAutoTaxInOut_Up = 1 Then
                ' Flags mdecTUKINS through index 37, the partner of flag 38.
                gobjSyohn配列.mbln有効(37) = True
            End If
        End If

        '伝区粗利金額
        If gudt項目Data(39).intFlag = 1 And gudt項目Data(40).intFlag = 0 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecTDKIN = FncTAX_Comp(gudtSYOHN(intLine).mdecTDKINS, False, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Pair 39/40 follows the upper pattern: the first flag set means the S field was
            ' supplied and the plain field is derived.
            If gintAutoTaxInOut_Up = 1 Then
                ' Index 40 marks mdecTDKIN as derived.
                gobjSyohn配列.mbln有効(40) = True
            End If
        End If

        ' Inverse branch for 39/40; exclusive with the branch above.
        If gudt項目Data(39).intFlag = 0 And gudt項目Data(40).intFlag = 1 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecTDKINS = FncTAX_Comp(gudtSYOHN(intLine).mdecTDKIN, True, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Mode gate.
            If gintAutoTaxInOut_Up = 1 Then
                ' Flags mdecTDKINS through index 39.
                gobjSyohn配列.mbln有効(39) = True
            End If
        End If

        '伝区標準売上金額
        If gudt項目Data(120).intFlag = 1 And gudt項目Data(121).intFlag = 0 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecTSDKIN = FncTAX_Comp(gudtSYOHN(intLine).mdecTSDKINS, False, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Offset group again: gudt項目Data 120/121 map to mbln有効 131/132; flag 120=1 derives
            ' mdecTSDKIN and sets 132.
            If gintAutoTaxInOut_Up = 1 Then
                ' Index 132 = 121 + 11, the partner of 120.
                gobjSyohn配列.mbln有効(132) = True
            End If
        End If

        ' Reverse branch of 120/121.
        If gudt項目Data(120).intFlag = 0 And gudt項目Data(121).intFlag = 1 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecTSDKINS = FncTAX_Comp(gudtSYOHN(intLine).mdecTSDKIN, True, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Mode gate.
            If gintAutoTaxInOut_Up = 1 Then
                ' Index 131 = 120 + 11, marking mdecTSDKINS.
                gobjSyohn配列.mbln有効(131) = True
            End If
        End If

        '売上原価
        If gudt項目Data(42).intFlag = 1 And gudt項目Data(43).intFlag = 0 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecUKIN1 = FncTAX_Comp(gudtSYOHN(intLine).mdecUKINS1, False, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Pair 42/43 is indexed directly; index 41 is not part of any pair in this routine.
            If gintAutoTaxInOut_Up = 1 Then
                ' Marks mdecUKIN1 as derived.
                gobjSyohn配列.mbln有効(43) = True
            End If
        End If

        ' Inverse of the block above, with True selecting the other conversion direction.
        If gudt項目Data(42).intFlag = 0 And gudt項目Data(43).intFlag = 1 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecUKINS1 = FncTAX_Comp(gudtSYOHN(intLine).mdecUKIN1, True, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Mode gate.
            If gintAutoTaxInOut_Up = 1 Then
                ' Flags mdecUKINS1 through index 42.
                gobjSyohn配列.mbln有効(42) = True
            End If
        End If

        '粗利金額２
        If gudt項目Data(44).intFlag = 1 And gudt項目Data(45).intFlag = 0 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecDKIN1 = FncTAX_Comp(gudtSYOHN(intLine).mdecDKINS1, False, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Pair 44/45: flag 44=1 with 45=0 derives mdecDKIN1 from mdecDKINS1.
            If gintAutoTaxInOut_Up = 1 Then
                ' Index 45 marks mdecDKIN1.
                gobjSyohn配列.mbln有効(45) = True
            End If
        End If

        ' Reverse branch for 44/45.
        If gudt項目Data(44).intFlag = 0 And gudt項目Data(45).intFlag = 1 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecDKINS1 = FncTAX_Comp(gudtSYOHN(intLine).mdecDKIN1, True, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Mode gate.
            If gintAutoTaxInOut_Up = 1 Then
                ' Index 44 marks mdecDKINS1.
                gobjSyohn配列.mbln有効(44) = True
            End If
        End If

        '標準売上原価
        If gudt項目Data(116).intFlag = 1 And gudt項目Data(117).intFlag = 0 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecSDKIN1 = FncTAX_Comp(gudtSYOHN(intLine).mdecSDKINS1, False, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Offset pair: 116/117 map to mbln有効 127/128.
            If gintAutoTaxInOut_Up = 1 Then
                ' Index 128 = 117 + 11, the derived mdecSDKIN1.
                gobjSyohn配列.mbln有効(128) = True
            End If
        End If

        ' Reverse branch of 116/117.
        If gudt項目Data(116).intFlag = 0 And gudt項目Data(117).intFlag = 1 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecSDKINS1 = FncTAX_Comp(gudtSYOHN(intLine).mdecSDKIN1, True, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Mode gate.
            If gintAutoTaxInOut_Up = 1 Then
                ' Index 127 = 116 + 11, the derived mdecSDKINS1.
                gobjSyohn配列.mbln有効(127) = True
            End If
        End If

        '標準原価
        If gudt項目Data(47).intFlag = 1 And gudt項目Data(48).intFlag = 0 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecUKIN2 = FncTAX_Comp(gudtSYOHN(intLine).mdecUKINS2, False, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Pair 47/48, indexed directly; index 46 is not used by this routine.
            If gintAutoTaxInOut_Up = 1 Then
                ' Marks mdecUKIN2.
                gobjSyohn配列.mbln有効(48) = True
            End If
        End If

        ' Inverse branch for 47/48.
        If gudt項目Data(47).intFlag = 0 And gudt項目Data(48).intFlag = 1 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecUKINS2 = FncTAX_Comp(gudtSYOHN(intLine).mdecUKIN2, True, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Mode gate.
            If gintAutoTaxInOut_Up = 1 Then
                ' Marks mdecUKINS2.
                gobjSyohn配列.mbln有効(47) = True
            End If
        End If

        '粗利額２
        If gudt項目Data(49).intFlag = 1 And gudt項目Data(50).intFlag = 0 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecDKIN2 = FncTAX_Comp(gudtSYOHN(intLine).mdecDKINS2, False, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Pair 49/50 follows the same direct scheme.
            If gintAutoTaxInOut_Up = 1 Then
                ' Index 50 flags mdecDKIN2.
                gobjSyohn配列.mbln有効(50) = True
            End If
        End If

        ' Reverse branch of 49/50.
        If gudt項目Data(49).intFlag = 0 And gudt項目Data(50).intFlag = 1 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecDKINS2 = FncTAX_Comp(gudtSYOHN(intLine).mdecDKIN2, True, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Mode gate.
            If gintAutoTaxInOut_Up = 1 Then
                ' Index 49 flags mdecDKINS2.
                gobjSyohn配列.mbln有効(49) = True
            End If
        End If

        '標準原価２
        If gudt項目Data(118).intFlag = 1 And gudt項目Data(119).intFlag = 0 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecSDKIN2 = FncTAX_Comp(gudtSYOHN(intLine).mdecSDKINS2, False, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Last offset pair: 118/119 map to mbln有効 129/130.
            If gintAutoTaxInOut_Up = 1 Then
                ' Index 130 = 119 + 11.
                gobjSyohn配列.mbln有効(130) = True
            End If
        End If

        ' Reverse branch of 118/119.
        If gudt項目Data(118).intFlag = 0 And gudt項目Data(119).intFlag = 1 Then
            'カスタマイズ：消費税分計（自動）
            gudtSYOHN(intLine).mdecSDKINS2 = FncTAX_Comp(gudtSYOHN(intLine).mdecSDKIN2, True, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Mode gate.
            If gintAutoTaxInOut_Up = 1 Then
                ' Index 129 = 118 + 11; this ends the offset groups.
                gobjSyohn配列.mbln有効(129) = True
            End If
        End If

        '金額変換処理を追加
        '店入数
        If gudt項目Data(76).intFlag = 0 And gudt項目Data(77).intFlag = 1 Then
            ' In this lower section the pair order is reversed: the second flag (77) set means the
            ' S field was supplied, so flags 76=0 and 77=1 derive mdecHUkin1 from mdecHUkin1S with
            ' False.
            gudtSYOHN(intLine).mdecHUkin1 = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin1S, False, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            '分類価格自動計算
            If gintAutoTaxInOut_Up = 1 Then
                ' Here the flagged index is the first of the pair, 76, because in this section the
                ' first index stands for the plain field.
                gobjSyohn配列.mbln有効(76) = True
            End If
        End If
        ' Flags 76=1 and 77=0: the plain field was supplied, so the S field is computed with True.
        If gudt項目Data(76).intFlag = 1 And gudt項目Data(77).intFlag = 0 Then
            ' Same argument order as the upper section; only which flag index goes with which
            ' field differs.
            gudtSYOHN(intLine).mdecHUkin1S = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin1, True, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Mode gate.
            If gintAutoTaxInOut_Up = 1 Then
                ' Index 77 marks mdecHUkin1S as derived.
                gobjSyohn配列.mbln有効(77) = True
            End If
        End If
        '分類価格
        If gudt項目Data(78).intFlag = 0 And gudt項目Data(79).intFlag = 1 Then
            ' Pair 78/79 follows the lower-section order: the second flag set means derive
            ' mdecHUkin2.
            gudtSYOHN(intLine).mdecHUkin2 = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin2S, False, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            '分類価格自動計算
            If gintAutoTaxInOut_Up = 1 Then
                ' Marks mdecHUkin2 through index 78.
                gobjSyohn配列.mbln有効(78) = True
            End If
        End If
        ' Reverse branch: mdecHUkin2 supplied, mdecHUkin2S computed.
        If gudt項目Data(78).intFlag = 1 And gudt項目Data(79).intFlag = 0 Then
            ' Overwrites whatever mdecHUkin2S already held for the row.
            gudtSYOHN(intLine).mdecHUkin2S = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin2, True, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            ' Mode gate.
            If gintAutoTaxInOut_Up = 1 Then
                ' Index 79 marks mdecHUkin2S.
                gobjSyohn配列.mbln有効(79) = True
            End If
        End If
        '分類価格１
        If gudt項目Data(80).intFlag = 0 And gudt項目Data(81).intFlag = 1 Then
            ' Pair 80/81, the same scheme shifted by two.
            gudtSYOHN(intLine).mdecHUkin3 = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin3S, False, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            '分類価格自動計算
            If gintAutoTaxInOut_Up = 1 Then
                ' Marks mdecHUkin3.
                gobjSyohn配列.mbln有効(80) = True
            End If
        End If
        ' Reverse branch for 80/81.
        If gudt項目Data(80).intFlag = 1 And gudt項目Data(81).intFlag = 0 Then
            gudtSYOHN(intLine).mdecHUkin3S = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin3, True, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            If gintAutoTaxInOut_Up = 1 Then
                ' Marks mdecHUkin3S.
                gobjSyohn配列.mbln有効(81) = True
            End If
        End If
        '分類価格2
        If gudt項目Data(82).intFlag = 0 And gudt項目Data(83).intFlag = 1 Then
            ' Pair 82/83: flag 83=1 alone derives mdecHUkin4.
            gudtSYOHN(intLine).mdecHUkin4 = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin4S, False, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            '分類価格自動計算
            If gintAutoTaxInOut_Up = 1 Then
                ' Index 82 flags the derived plain field.
                gobjSyohn配列.mbln有効(82) = True
            End If
        End If
        ' Reverse branch for 82/83.
        If gudt項目Data(82).intFlag = 1 And gudt項目Data(83).intFlag = 0 Then
            gudtSYOHN(intLine).mdecHUkin4S = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin4, True, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            If gintAutoTaxInOut_Up = 1 Then
                ' Index 83 flags mdecHUkin4S.
                gobjSyohn配列.mbln有効(83) = True
            End If
        End If
        '分類価格3
        If gudt項目Data(84).intFlag = 0 And gudt項目Data(85).intFlag = 1 Then
            ' Pair 84/85, same pattern.
            gudtSYOHN(intLine).mdecHUkin5 = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin5S, False, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            '分類価格自動計算
            If gintAutoTaxInOut_Up = 1 Then
                ' Marks mdecHUkin5.
                gobjSyohn配列.mbln有効(84) = True
            End If
        End If
        ' Reverse branch for 84/85.
        If gudt項目Data(84).intFlag = 1 And gudt項目Data(85).intFlag = 0 Then
            gudtSYOHN(intLine).mdecHUkin5S = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin5, True, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            If gintAutoTaxInOut_Up = 1 Then
                ' Marks mdecHUkin5S.
                gobjSyohn配列.mbln有効(85) = True
            End If
        End If
        '分類価格4
        If gudt項目Data(86).intFlag = 0 And gudt項目Data(87).intFlag = 1 Then
            ' Pair 86/87; every pair from 76/77 through 94/94+1 steps by two and has no index
            ' offset.
            gudtSYOHN(intLine).mdecHUkin6 = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin6S, False, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            '分類価格自動計算
            If gintAutoTaxInOut_Up = 1 Then
                ' Marks mdecHUkin6.
                gobjSyohn配列.mbln有効(86) = True
            End If
        End If
        ' Reverse branch for 86/87.
        If gudt項目Data(86).intFlag = 1 And gudt項目Data(87).intFlag = 0 Then
            gudtSYOHN(intLine).mdecHUkin6S = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin6, True, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            If gintAutoTaxInOut_Up = 1 Then
                ' Marks mdecHUkin6S.
                gobjSyohn配列.mbln有効(87) = True
            End If
        End If
        '分類価格5
        If gudt項目Data(88).intFlag = 0 And gudt項目Data(89).intFlag = 1 Then
            ' Pair 88/89.
            gudtSYOHN(intLine).mdecHUkin7 = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin7S, False, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            '分類価格自動計算
            If gintAutoTaxInOut_Up = 1 Then
                ' Marks mdecHUkin7.
                gobjSyohn配列.mbln有効(88) = True
            End If
        End If
        ' Reverse branch for 88/89.
        If gudt項目Data(88).intFlag = 1 And gudt項目Data(89).intFlag = 0 Then
            gudtSYOHN(intLine).mdecHUkin7S = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin7, True, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            If gintAutoTaxInOut_Up = 1 Then
                ' Marks mdecHUkin7S.
                gobjSyohn配列.mbln有効(89) = True
            End If
        End If
        '分類価格6
        If gudt項目Data(90).intFlag = 0 And gudt項目Data(91).intFlag = 1 Then
            ' Pair 90/91.
            gudtSYOHN(intLine).mdecHUkin8 = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin8S, False, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            '分類価格自動計算
            If gintAutoTaxInOut_Up = 1 Then
                ' Marks mdecHUkin8.
                gobjSyohn配列.mbln有効(90) = True
            End If
        End If
        ' Reverse branch for 90/91.
        If gudt項目Data(90).intFlag = 1 And gudt項目Data(91).intFlag = 0 Then
            gudtSYOHN(intLine).mdecHUkin8S = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin8, True, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            If gintAutoTaxInOut_Up = 1 Then
                ' Marks mdecHUkin8S.
                gobjSyohn配列.mbln有効(91) = True
            End If
        End If
        '分類価格7
        If gudt項目Data(92).intFlag = 0 And gudt項目Data(93).intFlag = 1 Then
            ' Pair 92/93.
            gudtSYOHN(intLine).mdecHUkin9 = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin9S, False, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            '分類価格自動計算
            If gintAutoTaxInOut_Up = 1 Then
                ' Marks mdecHUkin9.
                gobjSyohn配列.mbln有効(92) = True
            End If
        End If
        ' Reverse branch for 92/93.
        If gudt項目Data(92).intFlag = 1 And gudt項目Data(93).intFlag = 0 Then
            gudtSYOHN(intLine).mdecHUkin9S = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin9, True, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            If gintAutoTaxInOut_Up = 1 Then
                ' Marks mdecHUkin9S.
                gobjSyohn配列.mbln有効(93) = True
            End If
        End If
        '分類価格8
        If gudt項目Data(94).intFlag = 0 And gudt項目Data(95).intFlag = 1 Then
            ' Final pair 94/95, the highest index in the lower section; both arrays must reach at
            ' least index 95 here and 132 overall.
            gudtSYOHN(intLine).mdecHUkin10 = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin10S, False, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            '分類価格自動計算
            If gintAutoTaxInOut_Up = 1 Then
                ' Marks mdecHUkin10.
                gobjSyohn配列.mbln有効(94) = True
            End If
        End If
        ' Reverse branch for 94/95; this is the last conversion, and nothing is returned because
        ' all results live in shared arrays.
        If gudt項目Data(94).intFlag = 1 And gudt項目Data(95).intFlag = 0 Then
            gudtSYOHN(intLine).mdecHUkin10S = FncTAX_Comp(gudtSYOHN(intLine).mdecHUkin10, True, gintTaxBumon, gintTaxUKubn, CInt(Format(Now, "yyyyMMdd")), 0)
            If gintAutoTaxInOut_Up = 1 Then
                ' Marks mdecHUkin10S, completing the row.
                gobjSyohn配列.mbln有効(95) = True
            End If
        End If
    End Sub

End Class
