Imports System.Drawing.Printing
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf

''' <summary>
''' エラーリスト帳票 (gintPrintType 1:プレビュー 2:Ａ４印刷 3:ＰＤＦ → gobjCommDB.mstrCSV_Write_File_Name)
''' 印刷・ＰＤＦは終わると自分で閉じる。プレビューは PageUp/PageDown で頁送り、Esc で閉じる。
''' </summary>
Public Class mFrmRptPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets BeginPrint and PrintPage below serve both the preview control's page
    ''' rendering and real printing of this one document.
    ''' </summary>
    Private WithEvents mprtDoc As New PrintDocument
    Private mctlPreview As PrintPreviewControl
    Private mobjLayout As mRptLayout
    Private mintPage As Integer                             ''//印刷中の頁

    Public Sub New()
        Me.Text = gHeaderTitle
        Me.ClientSize = New Size(640, 700)
        Me.StartPosition = FormStartPosition.CenterParent
        ' KeyPreview lets the form see keys before the preview control does, which the PageUp,
        ' PageDown and Escape handling needs.
        Me.KeyPreview = True
    End Sub

    Private Sub mFrmRptPrint_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Dim pszA4 As PaperSize

        ' The layout collects error rows from gudtSYOHN here, once; rows changed after the form
        ' loads are not reflected in the preview, the print or the PDF.
        mobjLayout = New mRptLayout
        If gintPrintType = 2 Then
            ''//設定のプリンター → 定義のプリンター → 通常使うプリンター
            If gstrIniプリンター <> "" Then
                mprtDoc.PrinterSettings.PrinterName = gstrIniプリンター
            ElseIf gstrPrinterNm <> "" Then
                mprtDoc.PrinterSettings.PrinterName = gstrPrinterNm
            End If
        End If
        ' Picks an A4 entry from the chosen printer's list (the last one if there are several); if
        ' none is listed, the printer's default paper stays. The PDF path sets its own page size
        ' and ignores this.
        For Each pszA4 In mprtDoc.PrinterSettings.PaperSizes
            If pszA4.Kind = PaperKind.A4 Then mprtDoc.DefaultPageSettings.PaperSize = pszA4
        Next

        If gintPrintType = 1 Then
            mctlPreview = New PrintPreviewControl
            mctlPreview.Dock = DockStyle.Fill
            mctlPreview.Document = mprtDoc
            Me.Controls.Add(mctlPreview)
        End If
    End Sub

    Private Sub mFrmRptPrint_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        ' The preview stays open for the user. Print and PDF run once the form is shown and log
        ' any exception, and the form closes either way. Every value other than 1 and 2 goes to
        ' PDF.
        If gintPrintType = 1 Then Exit Sub
        Try
            If gintPrintType = 2 Then
                mprtDoc.Print()
            Else
                Call subPDF_Write(gobjCommDB.mstrCSV_Write_File_Name)
            End If
        Catch ex As Exception
            gobjCommDB.psbログ出力ERR(gstrPGMID, ex.Message, ex)
        End Try
        Me.Close()
    End Sub

    Private Sub mFrmRptPrint_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.PageDown
                ' Keeps StartPage within 0 to mintPage_Max − 1; for example, with 3 pages PageDown
                ' stops at page index 2.
                If mctlPreview.StartPage < mobjLayout.mintPage_Max - 1 Then mctlPreview.StartPage += 1
            Case Keys.PageUp
                If mctlPreview.StartPage > 0 Then mctlPreview.StartPage -= 1
        End Select
    End Sub

    Private Sub mprtDoc_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles mprtDoc.BeginPrint
        ' Reset at each print run: the preview control also renders by printing, so without this a
        ' second run would continue numbering past the last page.
        mintPage = 0
    End Sub

    Private Sub mprtDoc_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles mprtDoc.PrintPage
        mintPage = mintPage + 1
        mobjLayout.subPage_Draw(New mRptCanvasGDI(e.Graphics), mintPage)
        ' With 120 error rows mintPage_Max is 3, so pages 1 and 2 ask for more and page 3 ends the
        ' job.
        e.HasMorePages = (mintPage < mobjLayout.mintPage_Max)
    End Sub

    ''' <summary>同じレイアウトを PDFsharp で描いてファイルに書く</summary>
    Private Sub subPDF_Write(ByVal strFile_Name As String)
        Dim pdfDoc As New PdfDocument
        Dim pdfPage As PdfPage
        Dim intPage As Integer

        ' The resolver is process-wide and is installed only if none is set, so the first PDF
        ' installs it and a resolver set elsewhere is kept.
        If GlobalFontSettings.FontResolver Is Nothing Then
            GlobalFontSettings.FontResolver = New mRptFontResolver
        End If
        pdfDoc.Info.Title = gHeaderTitle
        For intPage = 1 To mobjLayout.mintPage_Max
            pdfPage = pdfDoc.AddPage()
            ' The page size in points equals the layout constants, so layout coordinates need no
            ' conversion on the PDF side, unlike on the GDI canvas.
            pdfPage.Width = XUnit.FromPoint(mRptLayout.C_PageW)
            pdfPage.Height = XUnit.FromPoint(mRptLayout.C_PageH)
            Using xgrG As XGraphics = XGraphics.FromPdfPage(pdfPage)
                mobjLayout.subPage_Draw(New mRptCanvasPDF(xgrG), intPage)
            End Using
        Next
        pdfDoc.Save(strFile_Name)
    End Sub

End Class
