Namespace Global.NnsTextBox

    ''' <summary>入力制限付きテキストボックス (数字モード・バイト数制限・入場時全選択・Enter で次へ)</summary>
    Public Class NnsTextBox
        Inherits TextBox

        Public Enum CHAR_MODE
            All
            FULL_CHAR
            HankakuOnly
            NUM_ONLY
            Single_Byte
            ZENKAKU
        End Enum

        ''//MODE_HANKAKU_SURYAL 以降は数字モード
        Public Enum USE_MODE
            ''' <summary>
            ''' The numeric check compares by ordinal, so MODE_HANKAKU_SURYAL through SUJI (values 2
            ''' to 6) are digit-only; inserting or reordering members changes which modes accept
            ''' letters.
            ''' </summary>
            ALL_CHAR
            All
            MODE_HANKAKU_SURYAL
            NUMBER_SIGN
            Numeric
            NumericOnly
            SUJI
        End Enum

        Private Shared ReadOnly mencSJIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")

        Public Property NnsCharMode As CHAR_MODE
        Public Property NnsMode As USE_MODE
        Public Property NnsDecimal As Integer
        Public Property NnsDefault As String
        Public Property NnsErrValue As Boolean
        Public Property NnsExitCheck As Boolean
        Public Property NnsFormat As String
        Public Property NnsMaxByte As Integer                   ''//Shift_JIS バイト数上限 (0:制限なし)
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsMsg As String
        Public Property NnsNextFocus As Boolean                 ''//Enter で次の項目へ
        Public Property NnsOnlyChar As String
        Public Property NnsSelAll As Boolean                    ''//入場時に全選択
        Public Property Nnsﾏｲﾅｽ As Boolean

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            ' Control characters such as Backspace always pass, so editing keys keep working in
            ' every mode.
            If Not Char.IsControl(e.KeyChar) Then
                ''//数字モードは 0～9 のみ
                If (NnsMode >= USE_MODE.MODE_HANKAKU_SURYAL OrElse NnsCharMode = CHAR_MODE.NUM_ONLY) AndAlso (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) Then
                    e.Handled = True
                ElseIf NnsMaxByte > 0 AndAlso mencSJIS.GetByteCount(Text.Remove(SelectionStart, SelectionLength) & e.KeyChar) > NnsMaxByte Then
                    e.Handled = True
                End If
            End If
            ' The base is called even for rejected keys, so KeyPress subscribers still see
            ' e.Handled.
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            MyBase.OnEnter(e)
            ' SelectAll runs after the base Enter, so it follows any Enter event handlers.
            If NnsSelAll Then SelectAll()
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Enter AndAlso NnsNextFocus Then
                ' SuppressKeyPress keeps Enter from reaching the box; the arguments move forward
                ' through tab-stop controls, including nested ones, and wrap to the first after
                ' the last.
                e.SuppressKeyPress = True
                FindForm().SelectNextControl(Me, True, True, True, True)
            End If
        End Sub

    End Class

End Namespace
