Namespace Global.cntHaedPanel

    ''' <summary>ヘッダーパネル (0:タイトル 1:PGMID 2:版 3/4:店舗 5/6:端末 7/8:担当者 9:担当者名)</summary>
    Public Class cntHeadPanel
        Inherits UserControl

        Public mcntHP_NAME(9) As String
        Private mlblName(9) As Label

        Public Sub New()
            ' Each row gives x, y, width and height for label i; row 0 is the large title across
            ' the middle, rows 1 and 2 sit at the left, and 3 to 9 form the right-hand block.
            Dim intPos(,) As Integer = {{264, 10, 380, 44}, {8, 10, 200, 22}, {8, 34, 200, 22}, {650, 8, 120, 22}, {770, 8, 70, 22},
                                        {650, 32, 120, 22}, {770, 32, 70, 22}, {650, 56, 120, 22}, {770, 56, 70, 22}, {840, 56, 168, 22}}
            Size = New Size(1012, 96)
            BackColor = Color.SteelBlue
            ForeColor = Color.White
            Font = New Font("MS UI Gothic", 11.25!)
            For i As Integer = 0 To 9
                ' Labels 3, 5 and 7 are right-aligned, so their text ends against labels 4, 6 and
                ' 8 placed directly to their right.
                mlblName(i) = New Label With {.TextAlign = If(i = 3 Or i = 5 Or i = 7, ContentAlignment.MiddleRight, ContentAlignment.MiddleLeft)}
                mlblName(i).SetBounds(intPos(i, 0), intPos(i, 1), intPos(i, 2), intPos(i, 3))
                Controls.Add(mlblName(i))
            Next
            ' The title overrides the loop's left alignment and takes a larger bold font.
            mlblName(0).TextAlign = ContentAlignment.MiddleCenter
            mlblName(0).Font = New Font("MS UI Gothic", 20.25!, FontStyle.Bold)
        End Sub

        Public Sub mcntHP_Init()
            ' Clears all ten texts to Nothing; the screen keeps the old text until mcntHP_Disp
            ' runs.
            ReDim mcntHP_NAME(9)
        End Sub

        Public Sub mcntHP_Disp()
            For i As Integer = 0 To 9
                ' Copies all ten entries; a Nothing entry shows as blank.
                mlblName(i).Text = mcntHP_NAME(i)
            Next
        End Sub

    End Class

End Namespace
