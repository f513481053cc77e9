Imports Oracle.DataAccess.Client

''' <summary>店舗選択画面 (gFrm店舗選択): 店舗マスタの店舗にチェックを付けて選ぶ</summary>
Public Class Frm店舗選択
    Inherits Form

    ''' <summary>選択店舗１件分</summary>
    Public Structure Data
        Public intCd As Integer                             ''//店舗コード
        Public strTNM As String                             ''//店舗名
        Public blnTSEL As Boolean                           ''//選択 True:選択
    End Structure

    Public gobjcommDB As jp.co.Brirolio.Vbac.common.clsCommDB  ''//共通クラス
    Public mcnnMate As OracleConnection                     ''//DB接続
    Public mint店舗選択 As Integer                          ''//店舗選択区分 (10:自由選択)
    Public mintGroup_S As Integer                           ''//グループ (0:全店舗)
    ''' <summary>
    ''' Upper bound for the store query; it is read only when the list is loaded, so changing it
    ''' later has no effect until mintTenpo_Max is set back to 0.
    ''' </summary>
    Public mintTenpo_E As Integer                           ''//終了店舗 (これ以下の店舗を表示)
    Public mstr名称 As String = ""                          ''//画面名称
    Public mintTenpo_Max As Integer                         ''//店舗数
    ''' <summary>
    ''' Kept in the same order as the rows of the list box, so item i of mlstTenpo and element i
    ''' here describe the same store; blnTSEL survives between showings of the form.
    ''' </summary>
    Public mudtTENPO_SET() As Data                          ''//店舗一覧 (0〜mintTenpo_Max-1)
    Public mblnOutFlag As Boolean                           ''//True:ＯＫで終了

    Private WithEvents mlstTenpo As New CheckedListBox
    Private WithEvents mbtnOK As New Button
    Private WithEvents mbtnCancel As New Button

    Public Sub New()
        Me.Text = "店舗選択"
        Me.ClientSize = New Size(320, 420)
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        mlstTenpo.SetBounds(10, 10, 300, 360)
        mlstTenpo.CheckOnClick = True
        mbtnOK.SetBounds(130, 380, 85, 28)
        mbtnOK.Text = "ＯＫ"
        mbtnCancel.SetBounds(225, 380, 85, 28)
        mbtnCancel.Text = "キャンセル"
        Me.Controls.AddRange(New Control() {mlstTenpo, mbtnOK, mbtnCancel})
        Me.AcceptButton = mbtnOK
        Me.CancelButton = mbtnCancel
    End Sub

    ''' <summary>全店舗の選択を解除する</summary>
    Public Sub subProc_Ｇ全解除()
        ' Clears only the stored selections; the checks on screen change the next time the form is
        ' shown, because the list is rebuilt on VisibleChanged.
        Dim i As Integer
        For i = 0 To mintTenpo_Max - 1
            mudtTENPO_SET(i).blnTSEL = False
        Next
    End Sub

    ''' <summary>表示の度に選択状態を一覧へ出す (店舗は初回表示で読込)</summary>
    Private Sub Frm店舗選択_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        Dim i As Integer
        If Me.Visible = False Then Exit Sub

        If mstr名称 <> "" Then Me.Text = mstr名称
        ' Reset on every show so that closing with the title-bar button reads as a cancel.
        mblnOutFlag = False
        ' Stores are read once and kept; if the query yields no stores the count stays 0 and the
        ' read is tried again on the next show.
        If mintTenpo_Max = 0 Then Call subTENPO_Read()

        mlstTenpo.Items.Clear()
        For i = 0 To mintTenpo_Max - 1
            ' Format pads the code to three digits, e.g. store 5 shows as "005"; the second
            ' argument sets the initial check from blnTSEL.
            mlstTenpo.Items.Add(Format(mudtTENPO_SET(i).intCd, "000") & "  " & mudtTENPO_SET(i).strTNM, mudtTENPO_SET(i).blnTSEL)
        Next
    End Sub

    ''' <summary>店舗マスタ読込 (会社の店舗で mintTenpo_E 以下)</summary>
    Private Sub subTENPO_Read()
        Dim strSQL As String = "SELECT CD, NM FROM TENPO WHERE KAISYA = :KAISYA AND CD <= :TENPO_E ORDER BY CD"
        Dim dtbTenpo As New DataTable
        Dim i As Integer

        Try
            Dim cmd As New OracleCommand(strSQL, mcnnMate)
            ' The company comes from the global gintIni会社, not from a field of this form.
            cmd.Parameters.Add("KAISYA", gintIni会社)
            cmd.Parameters.Add("TENPO_E", mintTenpo_E)
            dtbTenpo.Load(cmd.ExecuteReader)
        Catch ex As Exception
            ' On failure the error is logged and dtbTenpo stays empty, so the form opens with no
            ' stores.
            gobjcommDB.psbログ出力ERR(gstrPGMID, strSQL, Nothing)
        End Try

        mintTenpo_Max = dtbTenpo.Rows.Count
        ' With no rows this is ReDim to -1, which makes an empty array, so the loops bounded by
        ' mintTenpo_Max run zero times.
        ReDim mudtTENPO_SET(mintTenpo_Max - 1)
        For i = 0 To mintTenpo_Max - 1
            mudtTENPO_SET(i).intCd = CInt(dtbTenpo.Rows(i)("CD"))
            mudtTENPO_SET(i).strTNM = dtbTenpo.Rows(i)("NM").ToString
            mudtTENPO_SET(i).blnTSEL = False
        Next
    End Sub

    Private Sub mbtnOK_Click(sender As Object, e As EventArgs) Handles mbtnOK.Click
        Dim i As Integer
        ' Checks are copied back only on OK; Cancel leaves every blnTSEL as it was before the form
        ' opened.
        For i = 0 To mintTenpo_Max - 1
            mudtTENPO_SET(i).blnTSEL = mlstTenpo.GetItemChecked(i)
        Next
        mblnOutFlag = True
        Me.Close()
    End Sub

    Private Sub mbtnCancel_Click(sender As Object, e As EventArgs) Handles mbtnCancel.Click
        mblnOutFlag = False
        Me.Close()
    End Sub

End Class
