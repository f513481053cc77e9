Imports System.Reflection

Public Class ControlsTests

    <Fact>
    Public Sub DisabledFunctionKeyRaisesNoDown()
        Dim fp As New cntFkeyPanel.cntFkeyPanel, got As New List(Of Integer)
        AddHandler fp.cntFkey_Down, Sub(n) got.Add(n)
        ' Only slot 3 is enabled, so key 5 is dropped and key 3 raises cntFkey_Down once.
        fp.mcntFPintF_FUNC(3) = True
        fp.cntsubFP_Disp(1)
        fp.cntFkey_Down_Chk(5)
        fp.cntFkey_Down_Chk(3)
        Assert.Equal({3}, got)
    End Sub

    <Fact>
    Public Sub ShiftRowTurnsKeyNineIntoSlotTwentyOne()
        Dim fp As New cntFkeyPanel.cntFkeyPanel, got As New List(Of Integer)
        AddHandler fp.cntFkey_Down, Sub(n) got.Add(n)
        fp.mcntFPintF_FUNC(9) = True
        fp.mcntFPintF_FUNC(21) = True
        ' With row 2 shown, key 9 raises slot 21, which is 9 plus 12. After switching back to row
        ' 1, the same key raises 9.
        fp.cntsubFP_Disp(2)
        fp.cntFkey_Down_Chk(9)
        fp.cntsubFP_Disp(1)
        fp.cntFkey_Down_Chk(9)
        Assert.Equal({21, 9}, got)
    End Sub

    <Fact>
    Public Sub HeaderShowsSlotsAndInitClearsThem()
        Dim hp As New cntHaedPanel.cntHeadPanel
        ' mlblName is private, so reflection reads the label array in order to check what
        ' mcntHP_Disp shows.
        Dim lbl As Label() = hp.GetType().GetField("mlblName", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(hp)
        hp.mcntHP_NAME(0) = "商品CSV取込"
        hp.mcntHP_NAME(9) = "担当者未登録"
        hp.mcntHP_Disp()
        Assert.Equal("商品CSV取込", lbl(0).Text)
        Assert.Equal("担当者未登録", lbl(9).Text)
        hp.mcntHP_Init()
        hp.mcntHP_Disp()
        Assert.Equal("", lbl(9).Text)
    End Sub

    ''' <summary>キー入力 1 文字を渡し、拒否されたら True</summary>
    Private Shared Function Refused(ByVal txt As NnsTextBox.NnsTextBox, ByVal ch As Char) As Boolean
        Dim e As New KeyPressEventArgs(ch)
        ' OnKeyPress is protected, so it is invoked by reflection. Handled set to True means the
        ' control refused the character.
        GetType(NnsTextBox.NnsTextBox).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(txt, {e})
        Return e.Handled
    End Function

    <Fact>
    Public Sub NumericModeTakesDigitsOnly()
        Dim txt As New NnsTextBox.NnsTextBox With {.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.SUJI, .NnsMaxByte = 3}
        Assert.True(Refused(txt, "a"c))
        ' The full-width digit is refused like a letter, while backspace, ChrW(8), passes.
        Assert.True(Refused(txt, "１"c))
        Assert.False(Refused(txt, "5"c))
        Assert.False(Refused(txt, ChrW(8)))
    End Sub

    <Fact>
    Public Sub MaxByteCountsShiftJisBytesAndSelectedTextIsReplaced()
        Dim txt As New NnsTextBox.NnsTextBox With {.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ALL_CHAR, .NnsMaxByte = 3, .Text = "ab"}
        txt.Select(2, 0)
        ' "ab" is two bytes and あ takes two in Shift_JIS, making four against the limit of three,
        ' while c makes exactly three.
        Assert.True(Refused(txt, "あ"c))
        Assert.False(Refused(txt, "c"c))
        ' With b selected, あ replaces it, so a plus あ is three bytes and is accepted.
        txt.Select(1, 1)
        Assert.False(Refused(txt, "あ"c))
    End Sub

End Class
