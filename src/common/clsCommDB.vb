Imports Oracle.DataAccess.Client

Namespace Global.jp.co.Brirolio.Vbac.common

    ''' <summary>共通クラス (gobjCommDB): 設定・DB接続・メッセージ・CSV・ログ</summary>
    Public Class clsCommDB

        Public mcnnMate As New OracleConnection                 ''//DB接続

        ''' <summary>エラーログ出力</summary>
        Public Sub psbログ出力ERR(ByVal strPGMID As String, ByVal strMsg As String, ByVal ex As Exception)
        End Sub

    End Class

End Namespace
