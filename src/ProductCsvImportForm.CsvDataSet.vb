' Converts one raw CSV field into the matching member of one product row in the shared gudtSYOHN
' table and validates it, choosing the member by the numeric column code intXml. Each field is
' trimmed and, for numeric members, converted with CInt, CLng or CDec. A failed check does not
' throw: it sets mintERR on the row and appends a comma-led fragment to mstrErr, so the caller can
' read every problem after sending all of a row's columns. Column metadata comes from gudt項目Data:
' intCheck turns master lookups on, and intFlag decides whether colour and size text is filled
' from their code columns. A few checks read members stored by earlier columns of the same row, so
' those columns must be sent first.
Option Strict Off
Option Explicit On

Imports jp.co.Brirolio.Vbac.common
Imports System.Runtime.CompilerServices

Partial Public Class ProductCsvImportForm
	Inherits System.Windows.Forms.Form

	''=========================================================================================    
	'''<summary>CSVデータセット(テンポラリ用)</summary>
	'''<param name="intLine"></param>
	'''<param name="intXml"></param>
	'''<param name="strData"></param>
	''<returns></returns>
	'''<remarks></remarks>
	''=========================================================================================    
	Private Function FncCSV_Data_Set(ByVal intLine As Integer, ByVal intXml As Integer, ByVal strData As String) As Boolean
		' Always returns True because rtnFnc is never reassigned, so callers learn about bad data
		' only through the row's mintERR and mstrErr. A blank or non-numeric field in a numeric
		' column makes CInt, CLng or CDec throw InvalidCastException out of this method.
		Dim rtnFnc As Boolean = True
		' Column name used as the prefix of error fragments. It stays empty when intXml is 190 or
		' more, because gudt項目Data is only read below that code.
		Dim strName As String = ""
		' A value of 1 enables the master-table lookups on the columns that test it. The default
		' of 0, which also applies to codes 190 and 191, skips them. The JAN checks and the
		' fixed-range checks run either way.
		Dim intCheck As Integer = 0

		'項目名称・チェックの区分の設定
		If intXml < 190 Then
			strName = Trim(gudt項目Data(intXml).strName)
			intCheck = gudt項目Data(intXml).intCheck
		End If


		'項目毎に設定データの妥当性チェック後データセットする。
		With gudtSYOHN(intLine)
			' Repeated calls for the same intLine fill one row, so members stored by earlier
			' columns are visible to the checks of later ones.
			Select Case intXml
				' CInt rounds fractional text to the nearest integer with ties to even, so "2.5"
				' is stored as 2 before any check sees it.
				Case 2
					'店舗名称
					.mintTENPO = CInt(Trim(strData))
					' Example: with an empty mstrErr, a column name of "Store" and a value of 12
					' that fails FncTenpo_Check, mstrErr becomes ",Store(12)" and mintERR becomes
					' 1. A second failure on the same row appends a second fragment.
					If intCheck = 1 Then
						If Not FncTenpo_Check(.mintTENPO) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(" & .mintTENPO & ")"
						End If
					End If

				Case 3
					'品番コードの場合
					.mlngCD = CLng(Trim(strData))
					' gobjJan is shared state. The code must be written to mlngInJAN before
					' fncＪＡＮ_Chk runs, because the check reads it from there. This check is not
					' gated by intCheck.
					gobjJan.mlngInJAN = .mlngCD
					If Not gobjJan.fncＪＡＮ_Chk() Then
						.mintERR = 1
						.mstrErr = .mstrErr & "," & strName & "(" & .mlngCD & ")"
					End If

				Case 4
					'補助コードの場合
					.mlngSCD = CLng(Trim(strData))
					' Uses the same shared checker as code 3 and overwrites its input, so each
					' code is checked right after it is assigned.
					gobjJan.mlngInJAN = .mlngSCD
					If Not gobjJan.fncＪＡＮ_Chk() Then
						.mintERR = 1
						.mstrErr = .mstrErr & "," & strName & "(" & .mlngSCD & ")"
					End If

				' Text columns are only trimmed and stored, with no length or content check here.
				Case 5
					'商品名称
					.mstrNM = Trim(strData)
				Case 6
					'ｶﾅ名称
					.mstrKANA = Trim(strData)
				Case 7
					'規格
					.mstrKIKAKU = Trim(strData)
				Case 8
					'部門
					.mintBUMON = CInt(Trim(strData))
					' The department, maker and class lookups follow the store pattern: they run
					' only when intCheck is 1 and append the stored value in parentheses.
					If intCheck = 1 Then
						If Not FncBumon_Check(.mintBUMON) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(" & .mintBUMON & ")"
						End If
					End If
				Case 9
					'メーカー
					.mintMAKER = CInt(Trim(strData))
					If intCheck = 1 Then
						If Not FncMaker_Check(.mintMAKER) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(" & .mintMAKER & ")"
						End If
					End If
				Case 10
					'クラス
					.mintCLASS = CInt(Trim(strData))
					If intCheck = 1 Then
						If Not FncClass_Check(.mintCLASS) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(" & .mintCLASS & ")"
						End If
					End If
				Case 11
					'レポート名称コード
					.mintREPOT = CInt(Trim(strData))
				Case 12
					'品番
					.mstrHINBAN = Trim(strData)
					If intCheck = 1 Then
						' The part number is checked against the maker held in mintMAKER. Column 9
						' must already be stored for this row, or the check uses whatever maker
						' value the row already held.
						If Not FncHinban_Check(.mintMAKER, .mstrHINBAN) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(" & .mstrHINBAN & ")"
						End If
					End If
				Case 13
					'色
					.mstrCOLOR = Trim(strData)
				Case 14
					'サイズ
					.mstrSSIZE = Trim(strData)
				Case 15
					'売上
					.mintURITAX = CInt(Trim(strData))
					' Only 0, 1, 2 and 9 pass. Any other value, for example 3, appends the name
					' followed by "(C)" instead of the value. This range test ignores intCheck.
					If (.mintURITAX = 0) Or _
					   (.mintURITAX = 1) Or _
					   (.mintURITAX = 2) Or _
					   (.mintURITAX = 9) Then
					Else
						.mintERR = 1
						.mstrErr = .mstrErr & "," & strName & "(C)"
					End If
					' gintURITAX is set to 99 every time this column is processed, whether or not
					' the value passed, so it does not reflect the stored code.
					gintURITAX = 99

				Case 16
					'仕入
					.mintSIRTAX = CInt(Trim(strData))
					If (.mintSIRTAX = 0) Or _
					   (.mintSIRTAX = 1) Or _
					   (.mintSIRTAX = 2) Or _
					   (.mintSIRTAX = 9) Then
					Else
						.mintERR = 1
						.mstrErr = .mstrErr & "," & strName & "(C)"
					End If
					' Same pattern for the purchase code: the same allowed set, and gintSIRTAX is
					' set to 99 unconditionally.
					gintSIRTAX = 99

				Case 17
					'移管
					.mintITAK = CInt(Trim(strData))
				Case 18
					'セット区分
					.mintSETKUB = CInt(Trim(strData))
					' Only 0 and 1 pass, even when intCheck is 0.
					If (.mintSETKUB = 0) Or _
					   (.mintSETKUB = 1) Then
					Else
						.mintERR = 1
						.mstrErr = .mstrErr & "," & strName & "(C)"
					End If
				Case 19
					'入数１区分
					.mintNKUBN1 = CInt(Trim(strData))
				Case 20
					'入数２区分
					.mintNKUBN2 = CInt(Trim(strData))
				Case 21
					'パレット単位
					.mintPBAISU = CInt(Trim(strData))
					' gintPBAISU is set to 99 whenever this column is seen, regardless of the
					' value stored.
					gintPBAISU = 99
				Case 22
					'ミックス引率
					.mintMIX = CInt(Trim(strData))
				Case 23
					'棚番
					.mintTANABAN = CInt(Trim(strData))
				Case 24
					'担当者
					.mlngTANTO = CLng(Trim(strData))
					If intCheck = 1 Then
						If Not FncTanto_Check(.mlngTANTO) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(" & .mlngTANTO & ")"
						End If
					End If
				Case 25
					'出荷単位名称コード
					.mintSYUKYU = CInt(Trim(strData))
					If intCheck = 1 Then
						' FncSName_Check takes the category number first and the code second. This
						' and the later lookups each pass a fixed category.
						If Not FncSName_Check(21, .mintSYUKYU) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(" & .mintSYUKYU & ")"
						End If
					End If
				Case 26
					'売上桁数
					.mdecDOSUU = CDec(Trim(strData))
				Case 27
					'売上容量名称コード
					.mdecYOURYOU = CDec(Trim(strData))
					If intCheck = 1 Then
						If Not FncSName_Check(17, .mdecYOURYOU) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(" & .mdecYOURYOU & ")"
						End If
					End If
				Case 28
					'売上入数
					.mdecIRISUU = CDec(Trim(strData))
				Case 29
					'売上単位名称コード
					.mintTANI = CInt(Trim(strData))
				Case 30
					'定価
					.mdecTEIKA = CDec(Trim(strData))
				Case 31
					'掛け率
					.mdecIDKIN = CDec(Trim(strData))
				Case 32
					'仕入先１
					.mintSIIRE = CInt(Trim(strData))
					If intCheck = 1 Then
						If Not FncSiire_Check(.mintSIIRE) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(" & .mintSIIRE & ")"
						End If
					End If
				Case 33
					'売買単価１
					.mdecUKINS = CDec(Trim(strData))
				Case 34
					'売買値引１
					.mdecUKIN = CDec(Trim(strData))
				Case 35
					'代表係数１
					.mdecDKINS = CDec(Trim(strData))
				Case 36
					'代表金額１
					.mdecDKIN = CDec(Trim(strData))
				Case 37
					'調整係数１
					.mdecTUKINS = CDec(Trim(strData))
				Case 38
					'調整金額１
					.mdecTUKIN = CDec(Trim(strData))
				Case 39
					'特売係数１
					.mdecTDKINS = CDec(Trim(strData))
				Case 40
					'特売金額１
					.mdecTDKIN = CDec(Trim(strData))
				Case 41
					'仕入先２
					.mintSIIRE1 = CInt(Trim(strData))
					If intCheck = 1 Then
						If Not FncSiire_Check(.mintSIIRE1) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(" & .mintSIIRE1 & ")"
						End If
					End If
				Case 42
					'売買単価２
					.mdecUKINS1 = CDec(Trim(strData))
				Case 43
					'売買値引２
					.mdecUKIN1 = CDec(Trim(strData))
				Case 44
					'代表係数２
					.mdecDKINS1 = CDec(Trim(strData))
				Case 45
					'代表金額２
					.mdecDKIN1 = CDec(Trim(strData))
				Case 46
					'仕入先３
					.mintSIIRE2 = CInt(Trim(strData))
					If intCheck = 1 Then
						If Not FncSiire_Check(.mintSIIRE2) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(" & .mintSIIRE2 & ")"
						End If
					End If
				Case 47
					'売買単価３
					.mdecUKINS2 = CDec(Trim(strData))
				Case 48
					'売買値引３
					.mdecUKIN2 = CDec(Trim(strData))
				Case 49
					'代表係数３
					.mdecDKINS2 = CDec(Trim(strData))
				Case 50
					'代表金額３
					.mdecDKIN2 = CDec(Trim(strData))
				Case 51
					'売金額１
					.mdecKUKIN1 = CDec(Trim(strData))
				Case 52
					'売金額２
					.mdecKUKIN2 = CDec(Trim(strData))
				Case 53
					'売金額３
					.mdecKUKIN3 = CDec(Trim(strData))
				Case 54
					'更新日付
					.mintUDATE = CInt(Trim(strData))
					' Date columns 54 to 56 set mintERR to 1 on failure and append "(DATE)"
					' instead of the value. FncDate_Check receives the whole converted integer.
					If intCheck = 1 Then
						If Not FncDate_Check(.mintUDATE) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(DATE)"
						End If
					End If
				Case 55
					'セール開始日付
					.mintSSDATE = CInt(Trim(strData))
					If intCheck = 1 Then
						If Not FncDate_Check(.mintSSDATE) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(DATE)"
						End If
					End If
				Case 56
					'セール終了日付
					.mintESDATE = CInt(Trim(strData))
					If intCheck = 1 Then
						If Not FncDate_Check(.mintESDATE) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(DATE)"
						End If
					End If
				Case 57
					'色名称ｺｰﾄﾞの場合
					.mintCOLONO = CInt(Trim(strData))
					' blnCheck starts True, so the colour name is still filled when intCheck is 0
					' and no lookup is done. Only a failed lookup stops it.
					Dim blnCheck As Boolean = True
					If intCheck = 1 Then
						If Not FncSName_Check(8, .mintCOLONO) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(" & .mintCOLONO & ")"
							blnCheck = False
						End If
					End If
					If blnCheck Then
						' The colour text is derived from the code only when item 13's intFlag is
						' 0. In that case mbln有効(13) is set True, and mstrCOLOR is overwritten
						' with the trimmed name from GetSNameNm for category 8, passed through
						' gFncバイトカット with 10. This replaces anything code 13 stored earlier for
						' the row.
						If gudt項目Data(13).intFlag = 0 Then
							gobjSyohn.mbln有効(13) = True
							.mstrCOLOR = GetSNameNm(8, .mintCOLONO).Trim()
							.mstrCOLOR = gFncバイトカット(.mstrCOLOR, 10)
						End If
					End If
				Case 58
					'サイズ名称ｺｰﾄﾞの場合
					.mintSIZENO = CInt(Trim(strData))
					Dim blnCheck As Boolean = True
					If intCheck = 1 Then
						If Not FncSName_Check(6, .mintSIZENO) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(" & .mintSIZENO & ")"
							blnCheck = False
						End If
					End If
					If blnCheck Then
						' Mirrors the colour case for size: item 14, category 6, the same limit of
						' 10, and it overwrites mstrSSIZE.
						If gudt項目Data(14).intFlag = 0 Then
							gobjSyohn.mbln有効(14) = True
							.mstrSSIZE = GetSNameNm(6, .mintSIZENO).Trim()
							.mstrSSIZE = gFncバイトカット(.mstrSSIZE, 10)
						End If
					End If
				Case 59
					'季節名称コード
					.mintKISETU = CInt(Trim(strData))
					If intCheck = 1 Then
						If Not FncSName_Check(3, .mintKISETU) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(" & .mintKISETU & ")"
						End If
					End If
				Case 60
					'原価
					.mintGENKA = CInt(Trim(strData))
				Case 61
					'プレスコード
					.mintPRES = CInt(Trim(strData))
				Case 62
					'企画コード１
					.mintKIKAKCD1 = CInt(Trim(strData))
					If intCheck = 1 Then
						If Not FncSName_Check(61, .mintKIKAKCD1) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(" & .mintKIKAKCD1 & ")"
						End If
					End If
				Case 63
					'企画コード２
					.mintKIKAKCD2 = CInt(Trim(strData))
					If intCheck = 1 Then
						If Not FncSName_Check(62, .mintKIKAKCD2) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(" & .mintKIKAKCD2 & ")"
						End If
					End If
				Case 64
					'企画コード３
					.mintKIKAKCD3 = CInt(Trim(strData))
					If intCheck = 1 Then
						If Not FncSName_Check(63, .mintKIKAKCD3) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(" & .mintKIKAKCD3 & ")"
						End If
					End If
				Case 65
					'企画コード４
					.mintKIKAKCD4 = CInt(Trim(strData))
					If intCheck = 1 Then
						If Not FncSName_Check(64, .mintKIKAKCD4) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(" & .mintKIKAKCD4 & ")"
						End If
					End If
				Case 66
					'企画コード５
					.mintKIKAKCD5 = CInt(Trim(strData))
					If intCheck = 1 Then
						If Not FncSName_Check(65, .mintKIKAKCD5) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(" & .mintKIKAKCD5 & ")"
						End If
					End If
				Case 67
					'企画コード６
					.mintKIKAKCD6 = CInt(Trim(strData))
					If intCheck = 1 Then
						If Not FncSName_Check(66, .mintKIKAKCD6) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(" & .mintKIKAKCD6 & ")"
						End If
					End If
				Case 68
					'販売管理区分１
					.mintHINKUBN1 = CInt(Trim(strData))
				Case 69
					'販売管理区分２
					.mintHINKUBN2 = CInt(Trim(strData))
					If intCheck = 1 Then
						' The value stored by column 68 is used as the category for this lookup,
						' so column 68 must be stored first. For example, HINKUBN1 = 5 and
						' HINKUBN2 = 2 checks code 2 within category 5.
						If Not FncSName_Check(.mintHINKUBN1, .mintHINKUBN2) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(" & .mintHINKUBN2 & ")"
						End If
					End If
				Case 70
					'前回本部金額
					.mdecZKOSU = CDec(Trim(strData))
				Case 71
					'前回値入げ金額
					.mdecZDKEI = CDec(Trim(strData))
				Case 72
					'前回上代
					.mdecZUKEI = CDec(Trim(strData))
				Case 73
					'予約状態情報_OPEN
					.mstrOPEN1 = Trim(strData)
				Case 74
					'発注区分
					.mintKINKYU = CInt(Trim(strData))
					' Accepts 0 through 4 only, without regard to intCheck.
					If (.mintKINKYU = 0) Or _
					   (.mintKINKYU = 1) Or _
					   (.mintKINKYU = 2) Or _
					   (.mintKINKYU = 3) Or _
					   (.mintKINKYU = 4) Then
					Else
						.mintERR = 1
						.mstrErr = .mstrErr & "," & strName & "(C)"
					End If
				Case 75
					'最終入荷日（緊急連絡）
					.mintKDATE = CInt(Trim(strData))
					If intCheck = 1 Then
						If Not FncDate_Check(.mintKDATE) Then
							' Date failures here and in codes 96, 97 and 108 set mintERR to 9
							' instead of 1. mintERR keeps only the last value assigned, so a later
							' failing column can turn 9 into 1 or 1 into 9. mstrErr keeps every
							' fragment.
							.mintERR = 9
							.mstrErr = .mstrErr & "," & strName & "(DATE)"
						End If
					End If


				' Codes 76 to 95 alternate between pairs: even codes hold the amounts and odd
				' codes hold the matching counts. All of them are stored as Decimal without
				' checks.
				Case 76
					'本部売金額１
					.mdecHUkin1 = CDec(Trim(strData))
				Case 77
					'本部売数１　ADD 2016/5/20
					.mdecHUkin1S = CDec(Trim(strData))
				Case 78
					'本部売金額２
					.mdecHUkin2 = CDec(Trim(strData))
				Case 79
					'本部売数２　ADD 2016/5/20
					.mdecHUkin2S = CDec(Trim(strData))
				Case 80
					'本部売金額３
					.mdecHUkin3 = CDec(Trim(strData))
				Case 81
					'本部売数３　ADD 2016/5/20
					.mdecHUkin3S = CDec(Trim(strData))
				Case 82
					'本部売金額４
					.mdecHUkin4 = CDec(Trim(strData))
				Case 83
					'本部売数４　ADD 2016/5/20
					.mdecHUkin4S = CDec(Trim(strData))
				Case 84
					'本部売金額５
					.mdecHUkin5 = CDec(Trim(strData))
				Case 85
					'本部売数５　ADD 2016/5/20
					.mdecHUkin5S = CDec(Trim(strData))
				Case 86
					'本部売金額６
					.mdecHUkin6 = CDec(Trim(strData))
				Case 87
					'本部売数６　ADD 2016/5/20
					.mdecHUkin6S = CDec(Trim(strData))
				Case 88
					'本部売金額７
					.mdecHUkin7 = CDec(Trim(strData))
				Case 89
					'本部売数７　ADD 2016/5/20
					.mdecHUkin7S = CDec(Trim(strData))
				Case 90
					'本部売金額８
					.mdecHUkin8 = CDec(Trim(strData))
				Case 91
					'本部売数８　ADD 2016/5/20
					.mdecHUkin8S = CDec(Trim(strData))
				Case 92
					'本部売金額９
					.mdecHUkin9 = CDec(Trim(strData))
				Case 93
					'本部売数９　ADD 2016/5/20
					.mdecHUkin9S = CDec(Trim(strData))
				Case 94
					'本部売金額10
					.mdecHUkin10 = CDec(Trim(strData))
				Case 95
					'本部売数10　ADD 2016/5/20
					.mdecHUkin10S = CDec(Trim(strData))

				Case 96
					'取得日付
					.mintHTDATE = CInt(Trim(strData))
					If intCheck = 1 Then
						If Not FncDate_Check(.mintHTDATE) Then
							.mintERR = 9
							.mstrErr = .mstrErr & "," & strName & "(DATE)"
						End If
					End If
				Case 97
					'店舗メンテ日付
					.mintSMDATE = CInt(Trim(strData))
					If intCheck = 1 Then
						If Not FncDate_Check(.mintSMDATE) Then
							.mintERR = 9
							.mstrErr = .mstrErr & "," & strName & "(DATE)"
						End If
					End If
				Case 98
					'備考
					.mstrMEMO = Trim(strData)
				Case 99
					'入数
					.mintNBRITU = CInt(Trim(strData))
				Case 100
					'発注最低数
					.mintHMINSUU = CInt(Trim(strData))
				Case 101
					'発注最大数
					.mintHMAXSUU = CInt(Trim(strData))
				Case 102
					'画像有無
					.mstrGAZOU = Trim(strData)
				Case 103
					'面区分
					.mintMenKubn = CInt(Trim(strData))
					If intCheck = 1 Then
						If Not FncSName_Check(60, .mintMenKubn) Then
							.mintERR = 1
							.mstrErr = .mstrErr & "," & strName & "(" & .mintMenKubn & ")"
						End If
					End If
				Case 104
					'ポイント区分
					.mintFPOINT = CInt(Trim(strData))
				Case 106
					'発注区分
					.mintHKUBN = CInt(Trim(strData))
					' Only 0 and 1 pass, regardless of intCheck.
					If (.mintHKUBN = 0) Or _
					   (.mintHKUBN = 1) Then
					Else
						.mintERR = 1
						.mstrErr = .mstrErr & "," & strName & "(C)"
					End If
				Case 107
					'発注数量
					.mdecHALOT = CDec(Trim(strData))
				Case 108
					'発注日付
					.mintHATDATE = CInt(Trim(strData))
					If intCheck = 1 Then
						If Not FncDate_Check(.mintHATDATE) Then
							.mintERR = 9
							.mstrErr = .mstrErr & "," & strName & "(DATE)"
						End If
					End If
				Case 109
					'ハンディ区分
					.mintHATEN = CInt(Trim(strData))
				Case 110
					'移動在庫数
					.mdecTZAIKO = CDec(Trim(strData))

				Case 111
					'歩留率
					.mdecBUDUMI_P = CDec(Trim(strData))

				Case 112
					'歩留入数
					.mintBUDUMI_KIN = CInt(Trim(strData))

				Case 113
					'歩留フラグ
					.mintBUDUMI_FLG = CInt(Trim(strData))

				' Codes 114 to 119 form three coefficient and amount pairs, and 120 and 121 form
				' one more pair. All are stored as Decimal without validation.
				Case 114
					'処理取引係数１
					.mdecSDKINS = CDec(Trim(strData))

				Case 115
					'処理取引金額１
					.mdecSDKIN = CDec(Trim(strData))

				Case 116
					'処理取引係数２　ADD 2017/4/14
					.mdecSDKINS1 = CDec(Trim(strData))

				Case 117
					'処理取引金額２　ADD 2017/4/14
					.mdecSDKIN1 = CDec(Trim(strData))

				Case 118
					'処理取引係数３　ADD 2017/4/14
					.mdecSDKINS2 = CDec(Trim(strData))

				Case 119
					'処理取引金額３　ADD 2017/4/14
					.mdecSDKIN2 = CDec(Trim(strData))

				Case 120
					'ストアコンピュータ連携用（処理取引係数）
					.mdecTSDKINS = CDec(Trim(strData))
				Case 121
					'ストアコンピュータ連携用（処理取引金額）
					.mdecTSDKIN = CDec(Trim(strData))


				' Marks the row as failed without adding a message, so mintERR can be 1 while
				' mstrErr stays empty.
				Case 190
					'項目数のコード
					.mintERR = 1
				' strData is appended untrimmed and unchecked after a comma. This lets the caller
				' add its own message text to the row's error list.
				Case 191
					'エラーがあった場合にエラー内容を格納
					.mstrErr = .mstrErr & "," & strData
				' Unlisted codes, such as 0, 1, 105, 122 to 189 and anything above 191, leave the
				' row unchanged and record no error.
				Case Else
					'処理無し
			End Select
		End With

		Return rtnFnc
	End Function

End Class
