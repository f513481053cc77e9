Imports System.Reflection
Imports System.Text.RegularExpressions
Imports Oracle.DataAccess.Client
Imports ProductCsvImport

Namespace Global.clsSYOHN配列

    ''' <summary>
    ''' 商品配列 (gobjSyohn配列): 画面が行ごとに詰めた配列を、渡されたトランザクション mtrnOracle の中で
    ''' SYOHN・SSYOHN・SYOHNPR・SYOHN_H・LASTSIIRE・HINBAN・TANAKAN へ１行１文で書く。
    ''' </summary>
    Public Class mclsSYOHN配列

#Region " 状態 "
        Public mcnnMate As OracleConnection                         ''//DB接続
        Public mobjcommDB As jp.co.Brirolio.Vbac.common.clsCommDB   ''//共通クラス
        ''' <summary>
        ''' Every command built here joins this transaction; no method commits or rolls back, so the
        ''' caller owns the outcome of all statements run through this object.
        ''' </summary>
        Public mtrnOracle As OracleTransaction                      ''//画面のトランザクション
        ''' <summary>
        ''' gintKAISYA, gintTENPO and gintTNMTNO are bound only by FncSQL_Work; the per-row methods
        ''' take their keys from the arrays instead, so the two are separate inputs.
        ''' </summary>
        Public gintKAISYA As Integer                                ''//会社  (作業行のキー)
        Public gintTENPO As Integer                                 ''//店舗  (作業行のキー)
        Public gintTNMTNO As Integer                                ''//端末  (作業行のキー)
        ''' <summary>
        ''' FncSQL_配列 runs its statement for indexes 0 to gintMax-1, so every array it names must
        ''' have at least gintMax elements; with 0 no statement runs and the call returns True.
        ''' </summary>
        Public gintMax As Integer                                   ''//詰めた行数
        ''' <summary>
        ''' Indexed by the slot numbers in the column lists (highest 132); FncUpdate includes a
        ''' slotted column only while its slot is True.
        ''' </summary>
        Public mbln有効(132) As Boolean                             ''//変更する項目 (スロット番号)

        ''//変更履歴
        Public mintPR_MODE, mintPR_TNMTNO, mintPR_DATE, mintPR_TIME As Integer
        Public mlngPR_TANTO As Long
        Public mstrPR_PGMID As String
#End Region

#Region " 行配列 "
        ''//商品
        Public mintKAISYA(), mintTENPO(), mintBUMON(), mintMAKER(), mintCLASS(), mintREPOT(), mintURITAX(), mintSIRTAX(),
               mintITAK(), mintSETKUB(), mintNKUBN1(), mintNKUBN2(), mintPBAISU(), mintMIX(), mintTANABAN(), mintSYUKYU(),
               mintTANI(), mintSIIRE(), mintSIIRE1(), mintSIIRE2(), mintUDATE(), mintSSDATE(), mintESDATE(), mintCOLONO(),
               mintSIZENO(), mintKISETU(), mintGENKA(), mintPRES(), mintKIKAKCD1(), mintKIKAKCD2(), mintKIKAKCD3(),
               mintKIKAKCD4(), mintKIKAKCD5(), mintKIKAKCD6(), mintHINKUBN1(), mintHINKUBN2(), mintKINKYU(), mintKDATE(),
               mintHTDATE(), mintSMDATE(), mintNBRitu(), mintHMINSUU(), mintHMAXSUU(), mintHINBAN_N(), mintCOLOR_N(),
               mintHKOSU(), mintHCDATE(), mintBHDATE(), mintMenKubn(), mintFPOINT(), mintBUDUMI_KIN(), mintBUDUMI_FLG(),
               mintSETDATE(), mintHENDATE(), mintDELDATE(), mintKOSDATE(), mintKOSTIME(), mintTNMTNO(), mintDATE() As Integer
        ''' <summary>
        ''' Field names matter: mdic項目 maps each field by its name without the four-letter prefix,
        ''' upper-cased, and that name must equal a column in the lists below, e.g. mlngCD to CD and
        ''' mdecHUkin1 to HUKIN1.
        ''' </summary>
        Public mlngCD(), mlngSCD(), mlngTANTO() As Long
        Public mstrNM(), mstrKANA(), mstrKIKAKU(), mstrHINBAN(), mstrCOLOR(), mstrSSIZE(), mstrOPEN1(), mstrMEMO(),
               mstrGAZOU(), mstrPGMID() As String
        Public mdecDOSUU(), mdecYOURYOU(), mdecIRISUU(), mdecTEIKA(), mdecIDKIN(), mdecUKINS(), mdecUKIN(), mdecDKINS(),
               mdecDKIN(), mdecTUKINS(), mdecTUKIN(), mdecTDKINS(), mdecTDKIN(), mdecUKINS1(), mdecUKIN1(), mdecDKINS1(),
               mdecDKIN1(), mdecUKINS2(), mdecUKIN2(), mdecDKINS2(), mdecDKIN2(), mdecKUKIN1(), mdecKUKIN2(), mdecKUKIN3(),
               mdecZKOSU(), mdecZDKEI(), mdecZUKEI(), mdecHUkin1(), mdecHUkin1S(), mdecHUkin2(), mdecHUkin2S(), mdecHUkin3(),
               mdecHUkin3S(), mdecHUkin4(), mdecHUkin4S(), mdecHUkin5(), mdecHUkin5S(), mdecHUkin6(), mdecHUkin6S(),
               mdecHUkin7(), mdecHUkin7S(), mdecHUkin8(), mdecHUkin8S(), mdecHUkin9(), mdecHUkin9S(), mdecHUkin10(),
               mdecHUkin10S(), mdecBUDUMI_P(), mdecBUDUMI_PKIN(), mdecBUDUMI_PKIN1(), mdecBUDUMI_PKIN2(), mdecBUDUMI_TPKIN(),
               mdecSDKIN(), mdecSDKINS(), mdecSDKIN1(), mdecSDKINS1(), mdecSDKIN2(), mdecSDKINS2(), mdecTSDKIN(),
               mdecTSDKINS() As Decimal
        ''//発注情報
        Public mintHKUBN(), mintHATEN(), mintZHADATE(), mintHATDATE() As Integer
        Public mdecHALOT(), mdecTZAIKO() As Decimal
        ''//作業行 (TANAKAN)
        Public mintTTENPO(), mintTBUMON(), mintTYOU(), mintTANA() As Integer
        ''' <summary>
        ''' In TANAKAN rows, TTENPO and TJAN are what C_TANA matches against the TENPO and CD of
        ''' SYOHN or SYOHN_H.
        ''' </summary>
        Public mlngTJAN() As Long
#End Region

#Region " 項目表 "
        ''' <summary>
        ''' テーブルの列。「列:スロット」はそのスロットの mbln有効 が True のときだけ変更、「列:*」は変更時に毎回、
        ''' スロットなしは新規のみ。スロットは FncCSV_Data_Set の項目番号 (103→108, 104→121, 111〜121→122〜132)。
        ''' </summary>
        Private Const C_SYOHN As String =
            "KAISYA TENPO CD SCD:4 NM:5 KANA:6 KIKAKU:7 BUMON:8 MAKER:9 CLASS:10 REPOT:11 HINBAN:12 COLOR:13 SSIZE:14 " &
            "URITAX:15 SIRTAX:16 ITAK:17 SETKUB:18 NKUBN1:19 NKUBN2:20 PBAISU:21 MIX:22 TANABAN:23 TANTO:24 SYUKYU:25 " &
            "DOSUU:26 YOURYOU:27 IRISUU:28 TANI:29 TEIKA:30 IDKIN:31 SIIRE:32 UKINS:33 UKIN:34 DKINS:35 DKIN:36 TUKINS:37 " &
            "TUKIN:38 TDKINS:39 TDKIN:40 SIIRE1:41 UKINS1:42 UKIN1:43 DKINS1:44 DKIN1:45 SIIRE2:46 UKINS2:47 UKIN2:48 " &
            "DKINS2:49 DKIN2:50 KUKIN1:51 KUKIN2:52 KUKIN3:53 UDATE:54 SSDATE:55 ESDATE:56 COLONO:57 SIZENO:58 KISETU:59 " &
            "GENKA:60 PRES:61 KIKAKCD1:62 KIKAKCD2:63 KIKAKCD3:64 KIKAKCD4:65 KIKAKCD5:66 KIKAKCD6:67 HINKUBN1:68 " &
            "HINKUBN2:69 ZKOSU:70 ZDKEI:71 ZUKEI:72 OPEN1:73 KINKYU:74 KDATE:75 HUKIN1:76 HUKIN1S:77 HUKIN2:78 HUKIN2S:79 " &
            "HUKIN3:80 HUKIN3S:81 HUKIN4:82 HUKIN4S:83 HUKIN5:84 HUKIN5S:85 HUKIN6:86 HUKIN6S:87 HUKIN7:88 HUKIN7S:89 " &
            "HUKIN8:90 HUKIN8S:91 HUKIN9:92 HUKIN9S:93 HUKIN10:94 HUKIN10S:95 HTDATE:96 SMDATE:97 MEMO:98 NBRITU:99 " &
            "HMINSUU:100 HMAXSUU:101 GAZOU:102 HINBAN_N COLOR_N HKOSU HCDATE BHDATE MENKUBN:108 FPOINT:121 BUDUMI_P:122 " &
            "BUDUMI_PKIN:122 BUDUMI_PKIN1:122 BUDUMI_PKIN2:122 BUDUMI_TPKIN:122 BUDUMI_KIN:123 BUDUMI_FLG:124 SDKINS:125 " &
            "SDKIN:126 SDKINS1:127 SDKIN1:128 SDKINS2:129 SDKIN2:130 TSDKINS:131 TSDKIN:132 " &
            "SETDATE HENDATE DELDATE KOSDATE:* KOSTIME:* TNMTNO:* PGMID:*"
        ''//発注情報のスロットは Fnc商品発注_Update が 4〜9 に立てる
        Private Const C_SYOHN_H As String =
            "KAISYA TENPO CD HKUBN:4 HATEN:5 HALOT:6 TZAIKO:7 HATDATE:8 ZHADATE:9 SETDATE HENDATE KOSDATE:* KOSTIME:* TNMTNO:* PGMID:*"
        ''' <summary>
        ''' These lists have no slots, so they serve only the INSERT statements and the clear and
        ''' resize methods.
        ''' </summary>
        Private Const C_LASTSIIRE As String = "KAISYA TENPO CD DATE SIIRE UKINS UKIN DKINS DKIN KOSDATE KOSTIME TNMTNO PGMID"
        Private Const C_HINBAN As String = "KAISYA MAKER HINBAN NM KISETU UKIN ITAK SETDATE HENDATE KOSDATE KOSTIME TNMTNO PGMID"
        ''' <summary>
        ''' TANAKAN inserts bind KAISYA, TENPO and TNMTNO from the row arrays, while the TANAKAN
        ''' delete binds the scalar gint keys.
        ''' </summary>
        Private Const C_TANAKAN As String = "KAISYA TENPO TNMTNO TTENPO TBUMON TJAN TYOU TANA"

        ''' <summary>
        ''' Row key bound per index from mintKAISYA(i), mintTENPO(i) and mlngCD(i).
        ''' </summary>
        Private Const C_KEY As String = " WHERE KAISYA = :KAISYA AND TENPO = :TENPO AND CD = :CD"
        ''' <summary>
        ''' Work-row key, used only through FncSQL_Work, which binds the three gint scalars.
        ''' </summary>
        Private Const C_WORK As String = " WHERE KAISYA = :KAISYA AND TENPO = :TENPO AND TNMTNO = :TNMTNO"
        ''//作業行にある (店舗, コード) の行 (X は読むテーブル)
        Private Const C_TANA As String = " EXISTS (SELECT 1 FROM TANAKAN T WHERE T.KAISYA = :KAISYA AND T.TENPO = :TENPO" &
            " AND T.TNMTNO = :TNMTNO AND T.TTENPO = X.TENPO AND T.TJAN = X.CD)"

        ''//列名 → 配列 (mint/mlng/mdec/mstr を除いた名前、大文字)
        Private Shared ReadOnly mdic項目 As Dictionary(Of String, FieldInfo) =
            GetType(mclsSYOHN配列).GetFields().Where(Function(f) Regex.IsMatch(f.Name, "^m(int|lng|dec|str)")) _
                .ToDictionary(Function(f) f.Name.Substring(4).ToUpper())
#End Region

#Region " 配列の初期化 "
        Public Sub SubSyohn配列_Clear()
            ' DATE is appended so mintDATE, which C_LASTSIIRE uses but C_SYOHN does not list, is
            ' cleared and sized together with the product arrays.
            SubClear(C_SYOHN & " DATE")
        End Sub

        Public Sub SubSyohn配列_ReDim(ByVal intMax As Integer)
            SubReDim(C_SYOHN & " DATE", intMax)
        End Sub

        Public Sub SubSyohn配列_ClearSyohnH()
            SubClear(C_SYOHN_H)
        End Sub

        Public Sub SubSyohn配列_RedimSyohnH(ByVal intMax As Integer)
            SubReDim(C_SYOHN_H, intMax)
        End Sub

        Public Sub SubSyohn配列_ClearLastSiire()
            SubClear(C_LASTSIIRE)
        End Sub

        Public Sub SubSyohn配列_ReDimLastSiire(ByVal intMax As Integer)
            SubReDim(C_LASTSIIRE, intMax)
        End Sub

        Public Sub SubSyohn配列_ClearHinban()
            SubClear(C_HINBAN)
        End Sub

        Public Sub SubSyohn配列_ReDimHinban(ByVal intMax As Integer)
            SubReDim(C_HINBAN, intMax)
        End Sub

        Private Sub SubClear(ByVal strCols As String)
            For Each strCol As String In Fnc列(strCols)
                ' Sets each listed array to Nothing; FncSQL_配列 would then bind Nothing for that
                ' name on every row, because Nothing is not an Array.
                mdic項目(strCol).SetValue(Me, Nothing)
            Next
        End Sub

        ''' <summary>各配列を 0〜intMax に取り直す (値は初期値)</summary>
        Private Sub SubReDim(ByVal strCols As String, ByVal intMax As Integer)
            For Each strCol As String In Fnc列(strCols)
                Dim fld As FieldInfo = mdic項目(strCol)
                ' Length intMax + 1, so indexes 0 to intMax are valid; e.g. intMax 9 gives 10
                ' elements, enough for gintMax up to 10. The element type comes from the field, so
                ' Integer arrays start at 0 and String arrays at Nothing.
                fld.SetValue(Me, Array.CreateInstance(fld.FieldType.GetElementType(), intMax + 1))
            Next
        End Sub
#End Region

#Region " 作業行 (TANAKAN) "
        ''' <summary>この会社・店舗・端末の作業行を削除</summary>
        Public Function FncTanakan_Delete() As Boolean
            ' Uses the scalar work-row key, so it removes every TANAKAN row of this company, store
            ' and terminal, whatever was filled into the arrays.
            Return FncSQL_Work("DELETE FROM TANAKAN" & C_WORK, Nothing)
        End Function

        Public Function FncTanakan_Insert配列() As Boolean
            Return FncSQL_配列(FncInsert("TANAKAN", C_TANAKAN))
        End Function

        ''' <summary>作業行の (店舗, コード) にある商品行を dtbSyohn へ読む</summary>
        Public Function FncSyohn_Select_F1280MTA(ByVal dtbSyohn As DataTable) As Boolean
            ' The rows may belong to any store named in the work rows, since C_TANA compares
            ' X.TENPO with TTENPO rather than with gintTENPO.
            Return FncSQL_Work("SELECT X.* FROM SYOHN X WHERE X.KAISYA = :KAISYA AND" & C_TANA, dtbSyohn)
        End Function

        ''' <summary>作業行の (店舗, コード) にある発注情報を dtbSyohnH へ読む</summary>
        Public Function FncSyohnH_Select_F1280MTA(ByVal dtbSyohnH As DataTable) As Boolean
            Return FncSQL_Work("SELECT X.* FROM SYOHN_H X WHERE X.KAISYA = :KAISYA AND" & C_TANA, dtbSyohnH)
        End Function
#End Region

#Region " 商品 (SYOHN・SSYOHN・SYOHNPR) "
        Public Function FncSyohn_InSert配列() As Boolean
            ' Inserts every column of C_SYOHN, slotted or not, as one statement per row.
            Return FncSQL_配列(FncInsert("SYOHN", C_SYOHN))
        End Function

        ''' <summary>mbln有効 の立った列だけを変更 (変更日は今日)</summary>
        Public Function FncSyohn_UpDate配列() As Boolean
            Return FncSQL_配列(FncUpdate("SYOHN", C_SYOHN))
        End Function

        Public Function FncSSyohn_Delete配列() As Boolean
            Return FncSQL_配列("DELETE FROM SSYOHN" & C_KEY)
        End Function

        ''' <summary>店舗別商品を SYOHN の同じ行で作り直す</summary>
        Public Function FncSSyohn_InsertSelect配列() As Boolean
            Dim strCols As String = String.Join(", ", Fnc列(C_SYOHN))
            ' The same column list is used on both sides, so SSYOHN gets a copy of each SYOHN row
            ' as it stands in this transaction, including writes made earlier through mtrnOracle.
            Return FncSQL_配列("INSERT INTO SSYOHN (" & strCols & ") SELECT " & strCols & " FROM SYOHN" & C_KEY)
        End Function

        ''' <summary>店舗 mintTENPO(i) の店舗別商品を全店 (店舗0) の行から作る</summary>
        Public Function FncSSyohn_InsertSelect配列_Ten0() As Boolean
            Dim strCols() As String = Fnc列(C_SYOHN)
            ' In the select list TENPO is replaced by the :TENPO parameter, so the copy takes
            ' store mintTENPO(i) while every other column comes from the store-0 row; e.g.
            ' mintTENPO(i) = 12 and mlngCD(i) = 4901 turn SYOHN row (KAISYA, 0, 4901) into SSYOHN
            ' row (KAISYA, 12, 4901). With no store-0 row nothing is inserted for that index.
            Return FncSQL_配列("INSERT INTO SSYOHN (" & String.Join(", ", strCols) & ") SELECT " &
                               String.Join(", ", strCols.Select(Function(s) If(s = "TENPO", ":TENPO", s))) &
                               " FROM SYOHN WHERE KAISYA = :KAISYA AND TENPO = 0 AND CD = :CD")
        End Function

        ''' <summary>変更履歴: SYOHN の行に PR 項目を付けて SYOHNPR へ</summary>
        Public Function FncSyohnPR_InsertSelect配列() As Boolean
            Dim strCols As String = String.Join(", ", Fnc列(C_SYOHN))
            ' The six PR values come from the scalar fields, so every row written in one call gets
            ' the same mode, terminal, person, program, date and time.
            Return FncSQL_配列("INSERT INTO SYOHNPR (PR_MODE, PR_TNMTNO, PR_TANTO, PR_PGMID, PR_DATE, PR_TIME, " & strCols &
                               ") SELECT :PR_MODE, :PR_TNMTNO, :PR_TANTO, :PR_PGMID, :PR_DATE, :PR_TIME, " & strCols &
                               " FROM SYOHN" & C_KEY)
        End Function
#End Region

#Region " 発注情報・最終仕入・品番 "
        Public Function FncSyohnH_Insert配列() As Boolean
            Return FncSQL_配列(FncInsert("SYOHN_H", C_SYOHN_H))
        End Function

        Public Function FncSyohnH_Update配列() As Boolean
            Return FncSQL_配列(FncUpdate("SYOHN_H", C_SYOHN_H))
        End Function

        Public Function FncLastSiire_Delete配列() As Boolean
            Return FncSQL_配列("DELETE FROM LASTSIIRE" & C_KEY)
        End Function

        Public Function FncLasrSiire_Insert配列() As Boolean
            Return FncSQL_配列(FncInsert("LASTSIIRE", C_LASTSIIRE))
        End Function

        Public Function FncHinban_Insert配列() As Boolean
            Return FncSQL_配列(FncInsert("HINBAN", C_HINBAN))
        End Function
#End Region

#Region " ＳＱＬ "
        ''' <summary>項目表の列名 (スロットを除く)</summary>
        Private Shared Function Fnc列(ByVal strCols As String) As String()
            ' Splits on single spaces and keeps the part before any colon: "NM:5" gives NM,
            ' "KOSDATE:*" gives KOSDATE and "CD" stays CD.
            Return strCols.Split(" "c).Select(Function(s) s.Split(":"c)(0)).ToArray()
        End Function

        Private Shared Function FncInsert(ByVal strTable As String, ByVal strCols As String) As String
            Dim str列() As String = Fnc列(strCols)
            ' Each column becomes a parameter of the same name, e.g. C_TANAKAN gives INSERT INTO
            ' TANAKAN (KAISYA, TENPO, TNMTNO, ...) VALUES (:KAISYA, :TENPO, :TNMTNO, ...), later
            ' bound from the arrays of those names.
            Return "INSERT INTO " & strTable & " (" & String.Join(", ", str列) & ") VALUES (:" & String.Join(", :", str列) & ")"
        End Function

        ''' <summary>スロットの立った列と「*」の列を変更、変更日 HENDATE は KOSDATE (今日)</summary>
        Private Function FncUpdate(ByVal strTable As String, ByVal strCols As String) As String
            Dim strSET As String = ""
            For Each strCol As String In strCols.Split(" "c)
                Dim str() As String = strCol.Split(":"c)
                ' Entries without a colon (the keys, SETDATE, HENDATE) never enter SET; OrElse
                ' short-circuits, so for "*" the CInt on the slot text is never reached.
                If str.Length = 2 AndAlso (str(1) = "*" OrElse mbln有効(CInt(str(1)))) Then
                    strSET &= str(0) & " = :" & str(0) & ", "
                End If
            Next
            ' HENDATE is always set, from the KOSDATE value. For SYOHN_H with only slot 4 on, this
            ' gives SET HKUBN = :HKUBN, KOSDATE = :KOSDATE, KOSTIME = :KOSTIME, TNMTNO = :TNMTNO,
            ' PGMID = :PGMID, HENDATE = :KOSDATE followed by C_KEY.
            Return "UPDATE " & strTable & " SET " & strSET & "HENDATE = :KOSDATE" & C_KEY
        End Function

        ''' <summary>0〜gintMax-1 の各行で strSQL を実行。:名前 は同じ名前の配列 (または PR 項目) の値</summary>
        Private Function FncSQL_配列(ByVal strSQL As String) As Boolean
            ' Collects each parameter name once, in order of first appearance; a name used twice,
            ' such as KOSDATE in an UPDATE, yields a single parameter.
            Dim str名前() As String = Regex.Matches(strSQL, ":(\w+)").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).Distinct().ToArray()
            Try
                For intI As Integer = 0 To gintMax - 1
                    ' A new command is made for each row, each joined to the caller's transaction.
                    Dim cmd As New OracleCommand(strSQL, mcnnMate)
                    cmd.Transaction = mtrnOracle
                    For Each strName As String In str名前
                        Dim objValue As Object = mdic項目(strName).GetValue(Me)
                        ' Array fields give element intI; the scalar PR fields are bound unchanged
                        ' for every row.
                        If TypeOf objValue Is Array Then objValue = CType(objValue, Array).GetValue(intI)
                        cmd.Parameters.Add(strName, objValue)
                    Next
                    cmd.ExecuteNonQuery()
                Next
                Return True
            Catch ex As Exception
                ' The first failure stops the loop, logs the SQL text and returns False; rows
                ' already run are not undone here and stay pending in mtrnOracle.
                gobjCommDB.psbログ出力ERR(gstrPGMID, strSQL, Nothing)
                Return False
            End Try
        End Function

        ''' <summary>作業行キー (gintKAISYA, gintTENPO, gintTNMTNO) で１回実行。dtbTable があれば結果を読み込む</summary>
        Private Function FncSQL_Work(ByVal strSQL As String, ByVal dtbTable As DataTable) As Boolean
            Try
                Dim cmd As New OracleCommand(strSQL, mcnnMate)
                cmd.Transaction = mtrnOracle
                cmd.Parameters.Add("KAISYA", gintKAISYA)
                cmd.Parameters.Add("TENPO", gintTENPO)
                cmd.Parameters.Add("TNMTNO", gintTNMTNO)
                ' Without a table the statement runs only for its effect (the TANAKAN delete);
                ' with one, the reader's rows are loaded into dtbTable.
                If dtbTable Is Nothing Then
                    cmd.ExecuteNonQuery()
                Else
                    Dim drdMate As OracleDataReader = cmd.ExecuteReader()
                    dtbTable.Load(drdMate)
                    drdMate.Close()
                End If
                Return True
            Catch ex As Exception
                gobjCommDB.psbログ出力ERR(gstrPGMID, strSQL, Nothing)
                Return False
            End Try
        End Function
#End Region

    End Class

End Namespace
