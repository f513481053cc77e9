''' <summary>店舗マスタ (gobjTenpo)</summary>
Public Class clsTENPO
    Inherits clsDataBase

    ''' <summary>
    ''' Set before calling; it fills the :KAISYA parameter.
    ''' </summary>
    Public mintKAISYA As Integer                        ''//会社

    ''' <summary>会社の店舗を表へ (キー CD)</summary>
    Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
        ' Loads code and name columns; a company with no stores still returns True with no rows
        ' added.
        Return fncSQL_Table_Load("SELECT CD, NM FROM TENPO WHERE KAISYA = :KAISYA", mintKAISYA, dtbTable)
    End Function

End Class

''' <summary>メーカーマスタ (gobjMaker)</summary>
Public Class clsMAKER
    Inherits clsDataBase

    Public mintKaisya As Integer                        ''//会社

    ''' <summary>会社のメーカーを表へ (キー CD)</summary>
    Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
        ' Same pattern as the store table: the caller's DataTable decides the key, and only CD and
        ' NM are read.
        Return fncSQL_Table_Load("SELECT CD, NM FROM MAKER WHERE KAISYA = :KAISYA", mintKaisya, dtbTable)
    End Function

End Class

''' <summary>クラスマスタ (gobjClass)</summary>
Public Class clsCLASS
    Inherits clsDataBase

    Public mintKaisya As Integer                        ''//会社

    ''' <summary>会社のクラスを表へ (キー CD)</summary>
    Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
        ' Rows from CLASS go into the caller's table; the keys come from that table's own setup.
        Return fncSQL_Table_Load("SELECT CD, NM FROM CLASS WHERE KAISYA = :KAISYA", mintKaisya, dtbTable)
    End Function

End Class

''' <summary>仕入先マスタ (gobjSiire)</summary>
Public Class clsSIIRE
    Inherits clsDataBase

    Public mintKAISYA As Integer                        ''//会社

    ''' <summary>会社の仕入先を表へ (キー CD)</summary>
    Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
        ' Only CD and NM are loaded, so the caller's table must accept those column names.
        Return fncSQL_Table_Load("SELECT CD, NM FROM SIIRE WHERE KAISYA = :KAISYA", mintKAISYA, dtbTable)
    End Function

End Class

''' <summary>品番マスタ (gobjHinban)</summary>
Public Class clsHINBAN
    Inherits clsDataBase

    Public mintKAISYA As Integer                        ''//会社

    ''' <summary>会社の品番を表へ (キー MAKER + HINBAN)</summary>
    Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
        ' Two key columns are read, so the caller's table needs a primary key over MAKER and
        ' HINBAN for reloads to update rather than duplicate.
        Return fncSQL_Table_Load("SELECT MAKER, HINBAN, NM FROM HINBAN WHERE KAISYA = :KAISYA", mintKAISYA, dtbTable)
    End Function

End Class

''' <summary>消費税マスタ (gobjTaxMF): 表は画面側で読む</summary>
Public Class clsTAXMF
    Inherits clsDataBase
End Class

''' <summary>商品変更履歴 (gobjSyohnpr): 書込みは gobjSyohn配列</summary>
Public Class clsSYOHNPR
    Inherits clsDataBase
End Class

''' <summary>最終仕入先 (gobjLastSiire): 書込みは gobjSyohn配列</summary>
Public Class clsLASTSIIRE
    Inherits clsDataBase
End Class

''' <summary>商品発注情報 (gobjSyohn_H): 書込みは gobjSyohn配列</summary>
Public Class clsSYOHN_H
    Inherits clsDataBase
End Class
