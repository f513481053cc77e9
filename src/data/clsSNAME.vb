Imports Oracle.DataAccess.Client

''' <summary>その他名マスタ (gobjSname)</summary>
Public Class clsSNAME
    Inherits clsDataBase

    Public Structure Data
        Public mintKAISYA As Integer                    ''//会社
        Public mintMAIN As Integer                      ''//メイン区分
        Public mlngSUB As Long                          ''//サブ区分
        Public mdecVALUE1 As Decimal                    ''//値１
        Public mdecVALUE2 As Decimal                    ''//値２
    End Structure

    ''' <summary>
    ''' Single-element array used as both the lookup key and the result: callers set mintKAISYA,
    ''' mintMAIN and mlngSUB in element 0, and fncその他名_get writes VALUE1 and VALUE2 back into that
    ''' same element.
    ''' </summary>
    Public mudtSNAME(0) As Data                         ''//キー設定・結果
    ''' <summary>
    ''' Company used only by fncSQL_DataTable_Index_Get; it is separate from
    ''' mudtSNAME(0).mintKAISYA, so each method reads its own company field and both must be set
    ''' when both methods are used.
    ''' </summary>
    Public mintKaisya As Integer                        ''//会社 (表作成)

    ''' <summary>mudtSNAME(0) の会社・メイン・サブで読み、値１・２を設定して True</summary>
    Public Function fncその他名_get() As Boolean
        Dim blnRET As Boolean = False
        With mudtSNAME(0)
            Dim drdMate As OracleDataReader = fncSQL_Read("SELECT NVL(VALUE1,0) AS VALUE1, NVL(VALUE2,0) AS VALUE2 FROM SNAME WHERE KAISYA = :KAISYA AND MAIN = :MAIN AND SUB = :SUB",
                                                          "KAISYA", .mintKAISYA, "MAIN", .mintMAIN, "SUB", .mlngSUB)
            ' When fncSQL_Read gives Nothing the method returns False at once, and the values from
            ' any earlier call stay in mudtSNAME(0).
            If drdMate Is Nothing Then Return False
            ' Only the first matching row is read; when none matches, mdecVALUE1 and mdecVALUE2
            ' keep their previous values and False is returned. NVL in the query turns null values
            ' into 0, so CDec never sees DBNull.
            If drdMate.Read() Then
                .mdecVALUE1 = CDec(drdMate("VALUE1"))
                .mdecVALUE2 = CDec(drdMate("VALUE2"))
                blnRET = True
            End If
            drdMate.Close()
        End With
        Return blnRET
    End Function

    ''' <summary>会社のその他名を表へ (キー Main + Sub、名称 NM)</summary>
    Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
        Return fncSQL_Table_Load("SELECT MAIN, SUB, NM FROM SNAME WHERE KAISYA = :KAISYA", mintKaisya, dtbTable)
    End Function

End Class

''' <summary>システムマスタ (gobjSystm)</summary>
Public Class clsSYSTM
    Inherits clsDataBase

    Public Structure Data
        Public mintKAISYA As Integer                    ''//会社
        Public mintHASU As Integer                      ''//端数処理 0:切捨て 1:切上げ 2:四捨五入
    End Structure

    ''' <summary>
    ''' Element 0 carries the company key set by the caller and the rounding mode read back by
    ''' fncシステム_get.
    ''' </summary>
    Public mudtSYSTM(0) As Data

    ''' <summary>システムデータ クリア</summary>
    Public Sub subシステム_Clear_All()
        ' Re-creating the one-element array resets both the company key and mintHASU to 0, so a
        ' key must be set again before the next fncシステム_get.
        ReDim mudtSYSTM(0)
    End Sub

    ''' <summary>mudtSYSTM(0) の会社で読み、端数を設定して True</summary>
    Public Function fncシステム_get() As Boolean
        Dim blnRET As Boolean = False
        With mudtSYSTM(0)
            Dim drdMate As OracleDataReader = fncSQL_Read("SELECT NVL(HASU,0) AS HASU FROM SYSTM WHERE KAISYA = :KAISYA", "KAISYA", .mintKAISYA)
            If drdMate Is Nothing Then Return False
            ' When no row matches, mintHASU keeps its previous value and False is returned; NVL
            ' makes a null HASU read as 0.
            If drdMate.Read() Then
                .mintHASU = CInt(drdMate("HASU"))
                blnRET = True
            End If
            drdMate.Close()
        End With
        Return blnRET
    End Function

End Class
