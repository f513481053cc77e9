Imports Oracle.DataAccess.Client

Namespace Global.clsBUMON

    ''' <summary>部門マスタ (gobjBumon)</summary>
    Public Class mclsBUMON
        Inherits Global.ProductCsvImport.clsDataBase

        Public Structure Data
            Public mintKAISYA As Integer                ''//会社
            Public mintCD As Integer                    ''//部門コード
            Public mdecBUDUMIP As Decimal               ''//％歩積み
            Public mdecBUDUMIKIN As Decimal             ''//歩積み金額
        End Structure

        ''' <summary>
        ''' Element 0 is the single working record: set company and department code, then call
        ''' fnc部門_get.
        ''' </summary>
        Public mudtBUMON(0) As Data

        ''' <summary>mudtBUMON(0) の会社・部門で読み、歩積みを設定して True</summary>
        Public Function fnc部門_get() As Boolean
            Dim blnRET As Boolean = False
            With mudtBUMON(0)
                ' NVL turns NULL rates into 0, so the CDec conversions never meet DBNull.
                Dim drdMate As OracleDataReader = fncSQL_Read("SELECT NVL(BUDUMIP,0) AS BUDUMIP, NVL(BUDUMIKIN,0) AS BUDUMIKIN FROM BUMON WHERE KAISYA = :KAISYA AND CD = :CD",
                                                              "KAISYA", .mintKAISYA, "CD", .mintCD)
                ' Nothing means the query failed and was logged; the result is False, as for a
                ' missing department.
                If drdMate Is Nothing Then Return False
                ' When no row matches, the two rates keep their previous values.
                If drdMate.Read() Then
                    .mdecBUDUMIP = CDec(drdMate("BUDUMIP"))
                    .mdecBUDUMIKIN = CDec(drdMate("BUDUMIKIN"))
                    blnRET = True
                End If
                drdMate.Close()
            End With
            Return blnRET
        End Function

    End Class

End Namespace
