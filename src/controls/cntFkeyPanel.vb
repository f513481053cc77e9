Namespace Global.cntFkeyPanel

    ''' <summary>ファンクションキーパネル (F1～F12 / Shift 段 13～24、メッセージ行、プログレスバー)</summary>
    Public Class cntFkeyPanel
        Inherits UserControl

        ''' <summary>
        ''' Carries the logical key 1 to 24, already shifted when the Shift row is shown.
        ''' </summary>
        Public Event cntFkey_Down(ByVal e As Integer)                       ''//キー押下 (1～24)
        Public Event cntFkey_Mouse(ByVal e As Boolean, ByVal intI As Integer) ''//ポインタ出入 (True:上 False:外)

        ''' <summary>
        ''' All five arrays use indices 1 to 24, where 1 to 12 are the normal row and 13 to 24 the
        ''' Shift row; index 0 is not used by the panel.
        ''' </summary>
        Public mcntFPintF_FUNC(24) As Boolean                               ''//使用可否
        Public mcntFPstrL_NAME(24) As String                                ''//キー名 (F1 等)
        Public mcntFPstrB_NAME(24) As String                                ''//機能名
        Public mcntFPcolBColor(24) As Color                                 ''//背景色
        Public mcntFPcolFColor(24) As Color                                 ''//文字色
        Public mcntFPintPbar(1) As Integer                                  ''//0:最大値 1:現在値
        Public mcntFPstrMsg As String = ""                                  ''//メッセージ

        ''' <summary>
        ''' Only twelve buttons exist (index 0 unused); they are relabelled for whichever row
        ''' cntsubFP_Disp last showed.
        ''' </summary>
        Private mbtnKey(12) As Button
        Private mlblMsg As New Label
        Private mpbrBar As New ProgressBar
        ''' <summary>
        ''' Set only by cntsubFP_Disp modes 1 and 2; the click and mouse handlers use it to turn a
        ''' button index into a key number.
        ''' </summary>
        Private mintRow As Integer = 1                                      ''//表示中の段 (1:通常 2:Shift)

        Public Sub New()
            Size = New Size(1012, 100)
            mlblMsg.SetBounds(2, 2, 760, 22)
            mlblMsg.TextAlign = ContentAlignment.MiddleLeft
            mlblMsg.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Bold)
            mlblMsg.ForeColor = Color.Blue
            mpbrBar.SetBounds(766, 4, 242, 18)
            Controls.Add(mlblMsg)
            Controls.Add(mpbrBar)
            For i As Integer = 1 To 12
                ' Buttons start disabled until cntsubFP_Disp copies mcntFPintF_FUNC onto them.
                mbtnKey(i) = New Button With {.Tag = i, .Enabled = False, .Font = New Font("MS UI Gothic", 11.25!)}
                mbtnKey(i).SetBounds(2 + (i - 1) * 84, 26, 82, 66)
                ' Clicks pass the button index 1 to 12; cntFkey_Down_Chk adds the row offset and
                ' checks the enable flag.
                AddHandler mbtnKey(i).Click, Sub(s, e) cntFkey_Down_Chk(CInt(s.Tag))
                ' The offset is added here directly: button 3 while row 2 is shown reports 15.
                AddHandler mbtnKey(i).MouseEnter, Sub(s, e) RaiseEvent cntFkey_Mouse(True, CInt(s.Tag) + (mintRow - 1) * 12)
                AddHandler mbtnKey(i).MouseLeave, Sub(s, e) RaiseEvent cntFkey_Mouse(False, CInt(s.Tag) + (mintRow - 1) * 12)
                Controls.Add(mbtnKey(i))
            Next
        End Sub

        ''' <summary>配列 (0～24) の初期化</summary>
        Public Sub mcntFP_Init()
            ' ReDim replaces every array with defaults (False, Nothing, empty colours), so fill
            ' them in and call cntsubFP_Disp afterwards to show anything.
            ReDim mcntFPintF_FUNC(24), mcntFPstrL_NAME(24), mcntFPstrB_NAME(24), mcntFPcolBColor(24), mcntFPcolFColor(24), mcntFPintPbar(1)
            mcntFPstrMsg = ""
        End Sub

        ''' <summary>表示 1:F1～F12 2:Shift 段 5:メッセージ 6:プログレスバー</summary>
        Public Sub cntsubFP_Disp(ByVal intMode As Integer)
            Select Case intMode
                Case 1, 2
                    mintRow = intMode
                    For i As Integer = 1 To 12
                        ' Row 1 maps button i to key i and row 2 to key i + 12, e.g. button 1
                        ' shows key 13.
                        Dim n As Integer = i + (intMode - 1) * 12
                        mbtnKey(i).Text = mcntFPstrL_NAME(n) & vbCrLf & mcntFPstrB_NAME(n)
                        mbtnKey(i).BackColor = mcntFPcolBColor(n)
                        mbtnKey(i).ForeColor = mcntFPcolFColor(n)
                        mbtnKey(i).Enabled = mcntFPintF_FUNC(n)
                    Next
                Case 5
                    ' Modes 5 and 6 leave the key row alone; any other mode value does nothing.
                    mlblMsg.Text = mcntFPstrMsg
                Case 6
                    mpbrBar.Maximum = mcntFPintPbar(0)
                    ' The value is capped at the maximum: maximum 100 with current 120 shows 100.
                    mpbrBar.Value = Math.Min(mcntFPintPbar(1), mpbrBar.Maximum)
            End Select
        End Sub

        ''' <summary>キー n の押下 (Shift 段表示中の 1～12 は 13～24)。使用可のときだけ cntFkey_Down</summary>
        Public Sub cntFkey_Down_Chk(ByVal intKey As Integer)
            ' Callers may pass 1 to 24; a value of 1 to 12 is moved to the Shift row only while
            ' that row is displayed, so the same call can yield different keys.
            If intKey <= 12 AndAlso mintRow = 2 Then intKey += 12
            ' intKey must end in 0 to 24, or the array index throws.
            If mcntFPintF_FUNC(intKey) Then RaiseEvent cntFkey_Down(intKey)
        End Sub

        ''' <summary>キー n のボタンへフォーカス</summary>
        Public Sub cntsubFP_Focus(ByVal intKey As Integer)
            ' Maps 13 to 24 onto buttons 1 to 12 (key 15 focuses button 3), whichever row is on
            ' screen.
            mbtnKey((intKey - 1) Mod 12 + 1).Focus()
        End Sub

    End Class

End Namespace
