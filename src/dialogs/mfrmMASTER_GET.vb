Imports Oracle.DataAccess.Client
Imports ProductCsvImport

Namespace Global.frmMASTER_GET

    ''' <summary>マスタ検索画面: mintInMaster のマスタ一覧から１件選ぶ (14:担当者 25:その他名)</summary>
    Public Class mfrmMASTER_GET
        Inherits Form

        Public mobjCmn As jp.co.Brirolio.Vbac.common.clsCommDB  ''//共通クラス
        Public mcnnMate As OracleConnection                 ''//DB接続
        Public mintInKaisya As Integer                      ''//会社
        Public mintInMaster As Integer                      ''//マスタ番号
        Public mblnInCond1_Flag As Boolean                  ''//条件１ (呼出側は未使用)
        Public mstrInCond1_Name As String
        Public mlngInCond1_From As Long
        Public mlngInCond1_To As Long
        Public mblnInCond2_Flag As Boolean                  ''//条件２ (呼出側は未使用)
        Public mstrInCond2_Name As String
        Public mlngInCond2_From As Long
        Public mlngInCond2_To As Long
        ''' <summary>
        ''' Holds the code column of the chosen row; for master 25 that is the SUB value only, so
        ''' the MAIN of the chosen row is not returned.
        ''' </summary>
        Public mlngOutCD As Long                            ''//選択コード
        Public mblnOutFlag As Boolean                       ''//True:選択あり

        Private WithEvents mlvwList As New ListView
        Private WithEvents mbtnOK As New Button
        Private WithEvents mbtnCancel As New Button

        Public Sub New()
            Me.ClientSize = New Size(360, 440)
            Me.StartPosition = FormStartPosition.CenterScreen
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            mlvwList.SetBounds(10, 10, 340, 380)
            mlvwList.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            mlvwList.View = View.Details
            mlvwList.FullRowSelect = True
            mlvwList.MultiSelect = False
            mlvwList.HideSelection = False
            mlvwList.Columns.Add("コード", 80)
            mlvwList.Columns.Add("名称", 230)
            mbtnOK.SetBounds(170, 400, 85, 28)
            mbtnOK.Text = "ＯＫ"
            mbtnCancel.SetBounds(265, 400, 85, 28)
            mbtnCancel.Text = "キャンセル"
            mbtnOK.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
            mbtnCancel.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
            Me.Controls.AddRange(New Control() {mlvwList, mbtnOK, mbtnCancel})
            Me.AcceptButton = mbtnOK
            Me.CancelButton = mbtnCancel
        End Sub

        ''' <summary>マスタ読込・一覧表示</summary>
        Private Sub mfrmMASTER_GET_Load(sender As Object, e As EventArgs) Handles Me.Load
            Dim strSQL As String = ""
            Dim dtbList As New DataTable

            ' Cleared before the master is chosen, so every exit path, including an unknown master
            ' number, starts from "no selection".
            mblnOutFlag = False
            Select Case mintInMaster
                Case 14
                    Me.Text = "担当者検索"
                    strSQL = "SELECT CD, NM FROM TANTO WHERE KAISYA = :KAISYA ORDER BY CD"
                Case 25
                    Me.Text = "その他名検索"
                    ' SUB is renamed CD so the loading and listing code below serves both masters
                    ' with the same column names; the same SUB can appear under several MAIN
                    ' values.
                    strSQL = "SELECT SUB AS CD, NM FROM SNAME WHERE KAISYA = :KAISYA ORDER BY MAIN, SUB"
                Case Else
                    ' Any master number other than 14 or 25 leaves the title and the list empty.
                    Exit Sub
            End Select

            Try
                Dim cmd As New OracleCommand(strSQL, mcnnMate)
                cmd.Parameters.Add("KAISYA", mintInKaisya)
                dtbList.Load(cmd.ExecuteReader)
            Catch ex As Exception
                ' A failed query is logged and the list is left empty; the form still opens.
                mobjCmn.psbログ出力ERR(gstrPGMID, strSQL, Nothing)
            End Try

            For Each row As DataRow In dtbList.Rows
                ' Column 0, the item's Text, holds the code that mbtnOK_Click reads back.
                mlvwList.Items.Add(New ListViewItem(New String() {row("CD").ToString, row("NM").ToString}))
            Next
        End Sub

        ''' <summary>
        ''' Also handles a double-click on the list, so a double-click acts exactly like OK.
        ''' </summary>
        Private Sub mbtnOK_Click(sender As Object, e As EventArgs) Handles mbtnOK.Click, mlvwList.DoubleClick
            ' With no row selected the dialog stays open and mblnOutFlag stays False.
            If mlvwList.SelectedItems.Count = 0 Then Exit Sub
            ' CLng turns the code text shown in the first column back into a number.
            mlngOutCD = CLng(mlvwList.SelectedItems(0).Text)
            mblnOutFlag = True
            Me.Close()
        End Sub

        Private Sub mbtnCancel_Click(sender As Object, e As EventArgs) Handles mbtnCancel.Click
            mblnOutFlag = False
            Me.Close()
        End Sub

    End Class

End Namespace
