Imports Oracle.DataAccess.Client

Namespace Global.ProductTable

    ''' <summary>商品マスタ (gobjSyohn)</summary>
    Public Class ProductRecords
        Inherits Global.ProductCsvImport.clsDataBase

        Public Structure Data
            Public mintKAISYA As Integer                ''//会社
            Public mintTENPO As Integer                 ''//店舗
            Public mlngCD As Long                       ''//商品コード
            Public mintBUMON As Integer                 ''//部門
            Public mintURITAX As Integer                ''//消費税区分(売上)
            Public mdecBUDUMI_P As Decimal              ''//％歩積み
            Public mdecBUDUMI_KIN As Decimal            ''//歩積み金額
            Public mintBUDUMI_FLG As Integer            ''//歩積みフラグ
            Public mdecSDKIN As Decimal                 ''//素原価
            Public mdecSDKINS As Decimal                ''//素原価込
        End Structure

        ''' <summary>
        ''' Element 0 is the single working record: the caller sets company, store and code, and
        ''' fnc商品_get fills the other fields.
        ''' </summary>
        Public mudtSYOHN(0) As Data
        Public mbln有効(121) As Boolean                 ''//項目番号毎の有効
        Public mintKaisya As Integer                    ''//会社 (自動採番)

        ''' <summary>商品データ クリア</summary>
        Public Sub sub商品_Clear_All()
            ' ReDim also zeroes the key fields, so they must be set again before the next lookup.
            ReDim mudtSYOHN(0)
        End Sub

        ''' <summary>mudtSYOHN(0) の会社・店舗・コードで読み、商品データを設定して True</summary>
        Public Function fnc商品_get() As Boolean
            Dim blnRET As Boolean = False
            ' NVL turns NULL columns into 0, so CInt and CDec never receive DBNull.
            Dim strSQL As String = "SELECT NVL(BUMON,0) AS BUMON, NVL(URITAX,0) AS URITAX, NVL(BUDUMI_P,0) AS BUDUMI_P, NVL(BUDUMI_KIN,0) AS BUDUMI_KIN," &
                                   " NVL(BUDUMI_FLG,0) AS BUDUMI_FLG, NVL(SDKIN,0) AS SDKIN, NVL(SDKINS,0) AS SDKINS" &
                                   " FROM SYOHN WHERE KAISYA = :KAISYA AND TENPO = :TENPO AND CD = :CD"
            With mudtSYOHN(0)
                ' Name and value pairs follow the placeholder order expected by fncSQL_Read.
                Dim drdMate As OracleDataReader = fncSQL_Read(strSQL, "KAISYA", .mintKAISYA, "TENPO", .mintTENPO, "CD", .mlngCD)
                ' Nothing means the query failed and was already logged; the caller gets False,
                ' the same as for a missing product.
                If drdMate Is Nothing Then Return False
                ' When no row matches, the non-key fields keep whatever an earlier lookup left.
                If drdMate.Read() Then
                    .mintBUMON = CInt(drdMate("BUMON"))
                    .mintURITAX = CInt(drdMate("URITAX"))
                    .mdecBUDUMI_P = CDec(drdMate("BUDUMI_P"))
                    .mdecBUDUMI_KIN = CDec(drdMate("BUDUMI_KIN"))
                    .mintBUDUMI_FLG = CInt(drdMate("BUDUMI_FLG"))
                    .mdecSDKIN = CDec(drdMate("SDKIN"))
                    .mdecSDKINS = CDec(drdMate("SDKINS"))
                    blnRET = True
                End If
                drdMate.Close()
            End With
            Return blnRET
        End Function

        ''' <summary>
        ''' インストアＪＡＮ自動採番: 頭 + SYOHNSEQ_888 の次の値 (12桁まで０埋め) + チェックデジット。
        ''' 採番できないときは 0。
        ''' </summary>
        Public Function FncAuto_JAN_Get(ByVal intHead As Integer) As Long
            Dim lngSEQ As Long = 0
            ' NEXTVAL consumes a sequence number on every call, even when the result is later
            ' discarded.
            Dim drdMate As OracleDataReader = fncSQL_Read("SELECT SYOHNSEQ_888.NEXTVAL AS SEQ FROM DUAL")
            If drdMate Is Nothing Then Return 0
            If drdMate.Read() Then lngSEQ = CLng(drdMate("SEQ"))
            drdMate.Close()
            If lngSEQ = 0 Then Return 0

            Dim strHead As String = CStr(intHead)
            ' The head is padded to 12 digits: head 20 and sequence 123 give "20" plus
            ' "0000000123", that is 200000000123.
            Dim lngCD As Long = CLng(strHead & Format(lngSEQ, New String("0"c, 12 - strHead.Length)))
            ' Continuing the example, the weighted sum is 3×3 + 2×1 + 1×3 + 2×1 = 16, so the check
            ' digit is 4 and the result is 2000000001234.
            Return lngCD * 10 + Global.ProductCsvImport.clsJAN.fncCD_Get(lngCD)
        End Function

    End Class

End Namespace
