' Fills in one product row's four cost amounts and the second value computed from each, and picks
' the department and tax class that those computations read. SubBumonTaxkubn_Get_Insert stores the
' department and tax class in the shared gintTaxBumon and gintTaxUKubn. SubBudumiGenka passes both
' to every FncTAX_Comp call, so it uses whatever values the last call left. For each amount it
' writes, SubBudumiGenka also sets the matching gobjSyohn配列.mbln有効 flag.
Option Strict Off
Option Explicit On

Partial Public Class ProductCsvImportForm
    Inherits System.Windows.Forms.Form

    Private Sub SubBudumiGenka(ByVal intLine As Integer) '2016/09/09

        ' Each of the four blocks works the same way. A positive source amount plus its yield
        ' amount plus mintBUDUMI_KIN gives the cost. For example, 100 + 5 + 2 gives 107, and 107
        ' then goes through FncTAX_Comp with True.
        If gudtSYOHN(intLine).mdecSDKIN > 0 Then
            gudtSYOHN(intLine).mdecDKIN = gudtSYOHN(intLine).mdecSDKIN + gudtSYOHN(intLine).mdecBUDUMI_PKIN + gudtSYOHN(intLine).mintBUDUMI_KIN
            gobjSyohn配列.mbln有効(36) = True

            gudtSYOHN(intLine).mdecDKINS = FncTAX_Comp(gudtSYOHN(intLine).mdecDKIN, True, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0)
            gobjSyohn配列.mbln有効(35) = True
        ElseIf gudtSYOHN(intLine).mdecSDKIN = 0 Then
            gudtSYOHN(intLine).mdecDKIN = 0
            gobjSyohn配列.mbln有効(36) = True

            gudtSYOHN(intLine).mdecDKINS = 0
            gobjSyohn配列.mbln有効(35) = True
        ElseIf gudt項目Data(114).intFlag = 1 And gudtSYOHN(intLine).mdecSDKINS > 0 Then
            ' Here the second source amount goes through FncTAX_Comp with False first, and the
            ' yield amounts are added to that result.
            gudtSYOHN(intLine).mdecDKIN = FncTAX_Comp(gudtSYOHN(intLine).mdecSDKINS, False, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0) + gudtSYOHN(intLine).mdecBUDUMI_PKIN + gudtSYOHN(intLine).mintBUDUMI_KIN
            gobjSyohn配列.mbln有効(36) = True

            gudtSYOHN(intLine).mdecDKINS = FncTAX_Comp(gudtSYOHN(intLine).mdecDKIN, True, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0)
            gobjSyohn配列.mbln有効(35) = True
        End If
        '2-----
        If gudtSYOHN(intLine).mdecSDKIN1 > 0 Then
            gudtSYOHN(intLine).mdecDKIN1 = gudtSYOHN(intLine).mdecSDKIN1 + gudtSYOHN(intLine).mdecBUDUMI_PKIN1 + gudtSYOHN(intLine).mintBUDUMI_KIN
            gobjSyohn配列.mbln有効(45) = True

            gudtSYOHN(intLine).mdecDKINS1 = FncTAX_Comp(gudtSYOHN(intLine).mdecDKIN1, True, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0)
            gobjSyohn配列.mbln有効(44) = True
        ElseIf gudtSYOHN(intLine).mdecSDKIN1 = 0 Then
            gudtSYOHN(intLine).mdecDKIN1 = 0
            gobjSyohn配列.mbln有効(45) = True

            gudtSYOHN(intLine).mdecDKINS1 = 0
            gobjSyohn配列.mbln有効(44) = True
        ElseIf gudt項目Data(116).intFlag = 1 And gudtSYOHN(intLine).mdecSDKINS1 > 0 Then
            gudtSYOHN(intLine).mdecDKIN1 = FncTAX_Comp(gudtSYOHN(intLine).mdecSDKINS1, False, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0) + gudtSYOHN(intLine).mdecBUDUMI_PKIN1 + gudtSYOHN(intLine).mintBUDUMI_KIN
            gobjSyohn配列.mbln有効(45) = True

            gudtSYOHN(intLine).mdecDKINS1 = FncTAX_Comp(gudtSYOHN(intLine).mdecDKIN1, True, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0)
            gobjSyohn配列.mbln有効(44) = True
        End If
        '3----------
        If gudtSYOHN(intLine).mdecSDKIN2 > 0 Then
            gudtSYOHN(intLine).mdecDKIN2 = gudtSYOHN(intLine).mdecSDKIN2 + gudtSYOHN(intLine).mdecBUDUMI_PKIN2 + gudtSYOHN(intLine).mintBUDUMI_KIN
            gobjSyohn配列.mbln有効(50) = True

            gudtSYOHN(intLine).mdecDKINS2 = FncTAX_Comp(gudtSYOHN(intLine).mdecDKIN2, True, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0)
            gobjSyohn配列.mbln有効(49) = True
        ElseIf gudtSYOHN(intLine).mdecSDKIN2 = 0 Then
            gudtSYOHN(intLine).mdecDKIN2 = 0
            gobjSyohn配列.mbln有効(50) = True

            gudtSYOHN(intLine).mdecDKINS2 = 0
            gobjSyohn配列.mbln有効(49) = True
        ElseIf gudt項目Data(118).intFlag = 1 And gudtSYOHN(intLine).mdecSDKINS2 > 0 Then
            gudtSYOHN(intLine).mdecDKIN2 = FncTAX_Comp(gudtSYOHN(intLine).mdecSDKINS2, False, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0) + gudtSYOHN(intLine).mdecBUDUMI_PKIN2 + gudtSYOHN(intLine).mintBUDUMI_KIN
            gobjSyohn配列.mbln有効(50) = True

            gudtSYOHN(intLine).mdecDKINS2 = FncTAX_Comp(gudtSYOHN(intLine).mdecDKIN2, True, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0)
            gobjSyohn配列.mbln有効(49) = True
        End If
        '---------
        If gudtSYOHN(intLine).mdecTSDKIN > 0 Then
            gudtSYOHN(intLine).mdecTDKIN = gudtSYOHN(intLine).mdecTSDKIN + gudtSYOHN(intLine).mdecBUDUMI_TPKIN + gudtSYOHN(intLine).mintBUDUMI_KIN
            gobjSyohn配列.mbln有効(40) = True

            gudtSYOHN(intLine).mdecTDKINS = FncTAX_Comp(gudtSYOHN(intLine).mdecTDKIN, True, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0)
            gobjSyohn配列.mbln有効(39) = True
        ElseIf gudtSYOHN(intLine).mdecTSDKIN = 0 Then
            gudtSYOHN(intLine).mdecTDKIN = 0
            gobjSyohn配列.mbln有効(40) = True

            gudtSYOHN(intLine).mdecTDKINS = 0
            gobjSyohn配列.mbln有効(39) = True
        ElseIf gudt項目Data(120).intFlag = 1 And gudtSYOHN(intLine).mdecTSDKINS > 0 Then
            gudtSYOHN(intLine).mdecTDKIN = FncTAX_Comp(gudtSYOHN(intLine).mdecTSDKINS, False, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0) + gudtSYOHN(intLine).mdecBUDUMI_TPKIN + gudtSYOHN(intLine).mintBUDUMI_KIN
            gobjSyohn配列.mbln有効(40) = True

            gudtSYOHN(intLine).mdecTDKINS = FncTAX_Comp(gudtSYOHN(intLine).mdecTDKIN, True, gintTaxBumon, gintTaxUKubn, Format(Now, "yyyyMMdd"), 0)
            gobjSyohn配列.mbln有効(39) = True
        End If
    End Sub

    ''' <summary>
    ''' Must run for a row before SubBudumiGenka, because it sets the globals that FncTAX_Comp
    ''' receives there.
    ''' </summary>
    Private Sub SubBumonTaxkubn_Get_Insert(ByVal intLine As Integer)
        '------------2016/02/09----
        If gudt項目Data(8).intFlag = 1 Then
            gintTaxBumon = gudtSYOHN(intLine).mintBUMON

        Else

            gintTaxBumon = 0
        End If
        '-------2016/02/18
        If gudt項目Data(15).intFlag = 1 Then
            gintTaxUKubn = gudtSYOHN(intLine).mintURITAX
        Else
            gintTaxUKubn = 9
        End If
        '-------


    End Sub
End Class
