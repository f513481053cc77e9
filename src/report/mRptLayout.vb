Imports System.IO
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts

''' <summary>帳票の描画先 (プレビュー・印刷は System.Drawing、ＰＤＦは PDFsharp)　単位はポイント</summary>
Public Interface IRptCanvas
    ''' <summary>
    ''' Coordinates and font size are in points from the page's top-left corner; each implementation
    ''' converts them to its own units.
    ''' </summary>
    Sub DrawText(ByVal strText As String, ByVal sngX As Single, ByVal sngY As Single, ByVal sngSize As Single)
    Sub DrawLine(ByVal sngX1 As Single, ByVal sngY1 As Single, ByVal sngX2 As Single, ByVal sngY2 As Single)
End Interface

''' <summary>エラーリストのレイアウト (gudtSYOHN の mintERR &lt;&gt; 0 の行、Ａ４縦)</summary>
Public Class mRptLayout

    ''' <summary>
    ''' A4 (210 × 297 mm) in points; the PDF pages are created with exactly these sizes.
    ''' </summary>
    Public Const C_PageW As Single = 595.3F                 ''//Ａ４幅 (pt)
    Public Const C_PageH As Single = 841.9F                 ''//Ａ４高さ (pt)
    Public Const C_PageRows As Integer = 50                 ''//１頁の明細行数
    Private Const C_Left As Single = 36
    Private Const C_Top As Single = 36
    Private Const C_RowTop As Single = 90                   ''//明細１行目
    Private Const C_LineH As Single = 14                    ''//行の高さ

    ''' <summary>
    ''' Element 0 is a placeholder so that mintRow(k) is the k-th error row; the values are indices
    ''' into gudtSYOHN.
    ''' </summary>
    Public mintRow() As Integer                             ''//エラー行 (gudtSYOHN の添字、1〜mintRow_Max)
    Public mintRow_Max As Integer
    Public mintPage_Max As Integer

    Public Sub New()
        Dim intI As Integer

        ReDim mintRow(0)
        mintRow_Max = 0
        ' Scans from index 1, so gudtSYOHN(0) is never listed; gudtSYOHN must already be
        ' allocated.
        For intI = 1 To gudtSYOHN.Length - 1
            If gudtSYOHN(intI).mintERR <> 0 Then
                mintRow_Max = mintRow_Max + 1
                ReDim Preserve mintRow(mintRow_Max)
                mintRow(mintRow_Max) = intI
            End If
        Next
        ' Ceiling division with at least one page: 0 error rows still give one page with headings
        ' only, 50 rows give 1 page and 51 give 2.
        mintPage_Max = Math.Max(1, (mintRow_Max + C_PageRows - 1) \ C_PageRows)
    End Sub

    ''' <summary>１頁を描く (列は fncCSV_Write_Title / fncCSV_Write_Item と同じ)</summary>
    Public Sub subPage_Draw(ByVal objCanvas As IRptCanvas, ByVal intPage As Integer)
        ' Six columns: array index, mintTENPO (shown when item 2 has intFlag 1), mintBUMON (item
        ' 8), mlngCD, mstrNM and mstrErr. The last width is 0 because no column follows it.
        Dim blnOn() As Boolean = {True, gudt項目Data(2).intFlag = 1, gudt項目Data(8).intFlag = 1, True, True, True}
        Dim sngW() As Single = {40, 40, 40, 90, 170, 0}
        Dim sngX(5) As Single
        Dim strData() As String
        Dim intI As Integer
        Dim intJ As Integer
        Dim intRow As Integer
        Dim sngY As Single

        sngX(0) = C_Left
        For intJ = 1 To 5
            ' A hidden column adds no width, so later columns move left. With item 2 off the x
            ' positions are 36, 76, 76, 116, 206, 376; with all columns on they are 36, 76, 116,
            ' 156, 246, 416.
            sngX(intJ) = sngX(intJ - 1) + IIf(blnOn(intJ - 1), sngW(intJ - 1), 0)
        Next

        ''//ヘッダー
        objCanvas.DrawText(gHeaderTitle & "", C_Left, C_Top, 14)
        ' The right-hand block starts 110 pt in from the right margin, at x = 449.3.
        objCanvas.DrawText(gstrPGMID & "   P." & Format(intPage, "#0") & " / " & Format(mintPage_Max, "#0"), C_PageW - C_Left - 110, C_Top + 4, 9)
        With gudt帳票ヘッダー項目Data(0)
            strData = New String() {.mstrHeaderNm1, .mstrHeaderNm2, .mstrHeaderNm3, .mstrHeaderNm4, .mstrHeaderNm5, .mstrHeaderNm6}
        End With
        For intJ = 0 To 5
            ' Captions come from mstrHeaderNm1 to mstrHeaderNm6 of element 0 in column order; & ""
            ' turns Nothing into a blank.
            If blnOn(intJ) Then objCanvas.DrawText(strData(intJ) & "", sngX(intJ), C_RowTop - 20, 9)
        Next
        objCanvas.DrawLine(C_Left, C_RowTop - 5, C_PageW - C_Left, C_RowTop - 5)

        ''//明細
        For intI = 1 To C_PageRows
            ' Page p shows error rows (p−1)×50+1 to p×50, and the loop stops early on a shorter
            ' last page. Example: with 73 errors, page 2 draws rows 51 to 73.
            If (intPage - 1) * C_PageRows + intI > mintRow_Max Then Exit For
            intRow = mintRow((intPage - 1) * C_PageRows + intI)
            ' Row 1 sits at y = 90 and row 50 at 90 + 49 × 14 = 776 pt.
            sngY = C_RowTop + (intI - 1) * C_LineH
            With gudtSYOHN(intRow)
                strData = New String() {Format(intRow, "#0"), Format(.mintTENPO, "#0"), Format(.mintBUMON, "#0"), Format(.mlngCD, "#0"), .mstrNM & "", .mstrErr & ""}
            End With
            For intJ = 0 To 5
                If blnOn(intJ) Then objCanvas.DrawText(strData(intJ), sngX(intJ), sngY, 9)
            Next
        Next
    End Sub

End Class

''' <summary>System.Drawing への描画 (プレビュー・印刷)</summary>
''' <remarks>
''' 単位は印刷の既定 (1/100 インチ) のまま pt を換算する。Mono は DrawString の位置と大きさを
''' プレビューと印刷とで違えて換算するので、文字は線と同じ換算を受けるパスで描く。
''' </remarks>
Public Class mRptCanvasGDI
    Implements IRptCanvas

    ''' <summary>
    ''' 100 / 72 is floating division, about 1.389; a 9 pt font becomes 12.5 units and the 36 pt
    ''' margin becomes 50.
    ''' </summary>
    Private Const C_K As Single = 100 / 72                  ''//pt → 1/100 インチ
    Private mgrpG As Graphics

    Public Sub New(ByVal grpG As Graphics)
        mgrpG = grpG
        mgrpG.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
    End Sub

    Public Sub DrawText(ByVal strText As String, ByVal sngX As Single, ByVal sngY As Single, ByVal sngSize As Single) Implements IRptCanvas.DrawText
        ' Text is filled as a path so that it is scaled exactly like the lines;
        ' GraphicsPath.AddString takes its size in world units, hence the same factor. The
        ' FontFamily constructor throws if MS UI Gothic is not installed.
        Using pthP As New Drawing2D.GraphicsPath, ffmF As New FontFamily("MS UI Gothic")
            pthP.AddString(strText, ffmF, FontStyle.Regular, sngSize * C_K, New PointF(sngX * C_K, sngY * C_K), StringFormat.GenericDefault)
            mgrpG.FillPath(Brushes.Black, pthP)
        End Using
    End Sub

    Public Sub DrawLine(ByVal sngX1 As Single, ByVal sngY1 As Single, ByVal sngX2 As Single, ByVal sngY2 As Single) Implements IRptCanvas.DrawLine
        ' A 0.5 pt pen, about 0.69 units.
        Using penP As New Pen(Color.Black, 0.5F * C_K)
            mgrpG.DrawLine(penP, sngX1 * C_K, sngY1 * C_K, sngX2 * C_K, sngY2 * C_K)
        End Using
    End Sub

End Class

''' <summary>PDFsharp への描画 (ＰＤＦ)</summary>
Public Class mRptCanvasPDF
    Implements IRptCanvas

    Private mxgrG As XGraphics

    Public Sub New(ByVal xgrG As XGraphics)
        mxgrG = xgrG
    End Sub

    Public Sub DrawText(ByVal strText As String, ByVal sngX As Single, ByVal sngY As Single, ByVal sngSize As Single) Implements IRptCanvas.DrawText
        ' TopLeft alignment makes Y the top of the text, matching the GDI path origin so that both
        ' outputs line up.
        mxgrG.DrawString(strText, New XFont(mRptFontResolver.C_Face, sngSize, XFontStyleEx.Regular), XBrushes.Black, sngX, sngY, XStringFormats.TopLeft)
    End Sub

    Public Sub DrawLine(ByVal sngX1 As Single, ByVal sngY1 As Single, ByVal sngX2 As Single, ByVal sngY2 As Single) Implements IRptCanvas.DrawLine
        mxgrG.DrawLine(New XPen(XColors.Black, 0.5), sngX1, sngY1, sngX2, sngY2)
    End Sub

End Class

''' <summary>PDFsharp のフォント：すべて IPA ゴシック (Debian fonts-ipafont-gothic) を埋め込む</summary>
Public Class mRptFontResolver
    Implements IFontResolver

    Public Const C_Face As String = "IPAGothic"
    Public Const C_File As String = "/usr/share/fonts/opentype/ipafont-gothic/ipag.ttf"

    Public Function ResolveTypeface(ByVal familyName As String, ByVal bold As Boolean, ByVal italic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
        ' Every family, bold and italic request maps to the one regular face, so bold or italic
        ' text comes out regular.
        Return New FontResolverInfo(C_Face)
    End Function

    Public Function GetFont(ByVal faceName As String) As Byte() Implements IFontResolver.GetFont
        ' Reads the whole file on each call; if the file is absent, the read throws and the PDF
        ' cannot be written.
        Return File.ReadAllBytes(C_File)
    End Function

End Class
