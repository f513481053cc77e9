Imports Oracle.DataAccess.Client

''' <summary>担当者マスタ (gobjTanto)</summary>
Public Class clsTANTO
    Inherits clsDataBase

    Public mintKAISYA As Integer                        ''//会社
    Public mlngCD As Long                               ''//担当者コード
    Public mstrTANTO_Name As String                     ''//担当者名
    Public mintLevel As Integer                         ''//担当レベル
    Public mintPassWord As Integer                      ''//パスワード (0:なし)

    ''' <summary>担当者の存在チェック。有れば名前・レベル・パスワードを設定して True</summary>
    Public Function fncTANTO_Check() As Boolean
        Dim blnRET As Boolean = False
        ' NVL maps a null name to a single space, which Trim below turns into an empty string, and
        ' a null level or password to 0, so the conversions never see DBNull.
        Dim drdMate As OracleDataReader = fncSQL_Read("SELECT NVL(NM,' ') AS NM, NVL(LEVEL,0) AS LEVEL, NVL(PASSWORD,0) AS PASSWORD FROM TANTO WHERE KAISYA = :KAISYA AND CD = :CD",
                                                      "KAISYA", mintKAISYA, "CD", mlngCD)
        If drdMate Is Nothing Then Return False
        ' When no row matches, the name, level and password fields keep whatever the previous call
        ' left in them, and False is returned.
        If drdMate.Read() Then
            mstrTANTO_Name = Trim(CStr(drdMate("NM")))
            mintLevel = CInt(drdMate("LEVEL"))
            mintPassWord = CInt(drdMate("PASSWORD"))
            blnRET = True
        End If
        drdMate.Close()
        Return blnRET
    End Function

    ''' <summary>会社の担当者を表へ (キー CD)</summary>
    Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
        ' Loads with mintKAISYA, the same company field that fncTANTO_Check reads, so one setting
        ' serves both methods.
        Return fncSQL_Table_Load("SELECT CD, NM FROM TANTO WHERE KAISYA = :KAISYA", mintKAISYA, dtbTable)
    End Function

End Class
