Imports Oracle.DataAccess.Client

''' <summary>データクラス共通 (接続・共通クラス・ＳＱＬ読込)</summary>
Public Class clsDataBase

    ''' <summary>
    ''' Must hold an open connection before any query, and mobjcommDB must be set for error logging.
    ''' </summary>
    Public mcnnMate As OracleConnection                                 ''//DB接続
    Public mobjcommDB As jp.co.Brirolio.Vbac.common.clsCommDB           ''//共通クラス

    ''' <summary>
    ''' ＳＱＬ実行 (パラメータは 名前,値 の順)。失敗はログに出して Nothing を返す。
    ''' 呼び出し側でリーダーを閉じる。
    ''' </summary>
    Protected Function fncSQL_Read(ByVal strSQL As String, ByVal ParamArray aryPrm() As Object) As OracleDataReader
        Try
            Dim cmdMate As New OracleCommand(strSQL, mcnnMate)
            ' Arguments are read as name and value pairs; ODP.NET binds by position by default, so
            ' the pairs must follow the placeholder order in strSQL.
            For i As Integer = 0 To aryPrm.Length - 1 Step 2
                cmdMate.Parameters.Add(CStr(aryPrm(i)), aryPrm(i + 1))
            Next
            ' The open reader is handed to the caller, who must close it.
            Return cmdMate.ExecuteReader()
        Catch ex As Exception
            ' Any failure, including a missing value in the last pair, is logged and returned as
            ' Nothing.
            mobjcommDB.psbログ出力ERR(gstrPGMID, strSQL, Nothing)
            Return Nothing
        End Try
    End Function

    ''' <summary>会社の行を画面側で用意した表 (キー設定済み) へ読込む</summary>
    Protected Function fncSQL_Table_Load(ByVal strSQL As String, ByVal intKAISYA As Integer, ByVal dtbTable As DataTable) As Boolean
        Dim drdMate As OracleDataReader = fncSQL_Read(strSQL, "KAISYA", intKAISYA)
        If drdMate Is Nothing Then Return False
        Try
            ' If dtbTable has a primary key, a loaded row whose key already exists updates that
            ' row instead of adding a duplicate.
            dtbTable.Load(drdMate)
            Return True
        Catch ex As Exception
            mobjcommDB.psbログ出力ERR(gstrPGMID, strSQL, Nothing)
            Return False
        Finally
            ' The reader is closed on both the success and failure paths.
            drdMate.Close()
        End Try
    End Function

End Class
