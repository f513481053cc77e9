''' <summary>パスワード入力画面 (gobjPassWord): 入力した番号を mintPassWord に返す</summary>
Public Class FrmPassWord
    Inherits Form

    ''' <summary>
    ''' Reset to 0 each time the form is shown, so closing it with the title-bar button, which has
    ''' no handler here, leaves 0.
    ''' </summary>
    Public mintPassWord As Integer                          ''//入力パスワード

    Private WithEvents mtxtPassWord As New TextBox
    Private WithEvents mbtnOK As New Button

    Public Sub New()
        Dim lblPassWord As New Label
        Me.Text = "パスワード入力"
        Me.ClientSize = New Size(260, 80)
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        lblPassWord.SetBounds(10, 14, 80, 20)
        lblPassWord.Text = "パスワード"
        mtxtPassWord.SetBounds(95, 10, 150, 20)
        mtxtPassWord.PasswordChar = "*"c
        ' Nine characters keep any all-digit entry below Integer.MaxValue, so the CInt in
        ' mbtnOK_Click cannot overflow on digits alone.
        mtxtPassWord.MaxLength = 9
        mbtnOK.SetBounds(160, 44, 85, 28)
        mbtnOK.Text = "ＯＫ"
        Me.Controls.AddRange(New Control() {lblPassWord, mtxtPassWord, mbtnOK})
        Me.AcceptButton = mbtnOK
    End Sub

    ''' <summary>表示の度に入力をクリア</summary>
    Private Sub FrmPassWord_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible = False Then Exit Sub
        mintPassWord = 0
        mtxtPassWord.Text = ""
        mtxtPassWord.Focus()
    End Sub

    Private Sub mbtnOK_Click(sender As Object, e As EventArgs) Handles mbtnOK.Click
        ' Val reads leading digits and stops at the first non-digit: "123abc" gives 123, and empty
        ' or non-numeric text gives 0.
        mintPassWord = CInt(Val(mtxtPassWord.Text))
        Me.Close()
    End Sub

End Class
