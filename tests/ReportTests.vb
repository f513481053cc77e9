Imports System.IO
Imports System.Threading

''' <summary>mFrmRptPrint: PDF, print to the stand-in queue, preview, page breaks.</summary>
Public Class ReportTests

    ''' <summary>Odd rows are rejected (code 49000000000nn, error "(N)単価nn"), even rows accepted.</summary>
    Private Shared Sub SetRows(ByVal intMax As Integer)
        ' Rows run from index 1 and element 0 keeps its default values. For example, SetRows(3)
        ' makes codes 4900000000001 to 4900000000003, and rows 1 and 3 carry errors.
        ReDim gudtSYOHN(intMax)
        For i = 1 To intMax
            gudtSYOHN(i).mlngCD = 4900000000000 + i
            gudtSYOHN(i).mstrNM = "商品" & i
            gudtSYOHN(i).mintTENPO = 7
            ' Both assignments after Then belong to the single-line If, so even rows keep mintERR
            ' 0 and no error text.
            If i Mod 2 = 1 Then gudtSYOHN(i).mintERR = 1 : gudtSYOHN(i).mstrErr = ",(N)単価" & i
        Next
        ' Item 2 is on and item 8 is off. The PDF test relies on this: the 部門 caption is set below
        ' but must not appear.
        gudt項目Data(2).intFlag = 1
        gudt項目Data(8).intFlag = 0
        gHeaderTitle = "商品CSV取込エラーリスト"
        With gudt帳票ヘッダー項目Data(0)
            .mstrHeaderNm1 = "ライン" : .mstrHeaderNm2 = "店舗" : .mstrHeaderNm3 = "部門"
            .mstrHeaderNm4 = "商品" : .mstrHeaderNm5 = "商品名称" : .mstrHeaderNm6 = "エラー内容"
        End With
    End Sub

    ''' <summary>Opens the form; a timer runs onShown and closes it (type 2 and 3 close themselves first).</summary>
    Private Shared Sub Show(ByVal intType As Integer, Optional ByVal onShown As Action(Of mFrmRptPrint) = Nothing)
        Dim frm As New mFrmRptPrint
        ' A preview (type 1) stays open until the timer closes it after 1.5 s. For types 2 and 3,
        ' the 30 s tick only matters if the form has not already closed itself.
        Dim tmr As New Windows.Forms.Timer With {.Interval = If(intType = 1, 1500, 30000)}
        gintPrintType = intType
        ' The tick stops the timer first so the handler runs once. It then hands the still-open
        ' form to onShown, and Close ends ShowDialog.
        AddHandler tmr.Tick, Sub()
                                 tmr.Stop()
                                 If onShown IsNot Nothing Then onShown(frm)
                                 frm.Close()
                             End Sub
        tmr.Start()
        ' ShowDialog blocks but pumps messages, so the Windows Forms timer still ticks on this
        ' thread.
        frm.ShowDialog()
        tmr.Dispose()
    End Sub

    Private Shared Function PdfText(ByVal strFile As String) As String
        ' With "-" as the output name, pdftotext writes the text to standard output. -layout keeps
        ' columns on their lines, and the UTF-8 decoding lets Japanese captions compare.
        Dim psi As New ProcessStartInfo("pdftotext", "-layout """ & strFile & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}
        Using p = Process.Start(psi)
            ' The output is read to the end before WaitForExit, so a full pipe cannot hold the
            ' process.
            Dim s = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return s
        End Using
    End Function

    <Fact>
    Public Sub PdfHoldsCaptionsAndRejectedRowsOnly()
        SetRows(3)
        ' The Guid in "N" format gives each run its own file under the temp folder.
        gobjCommDB.mstrCSV_Write_File_Name = Path.Combine(Path.GetTempPath(), "rpt_" & Guid.NewGuid().ToString("N") & ".PDF")
        Show(3)
        Dim s = PdfText(gobjCommDB.mstrCSV_Write_File_Name)
        ' These are the title, the program id, the captions, the rejected codes 1 and 3 with row
        ' 1's error text, and row 3's name.
        For Each w In {"商品CSV取込エラーリスト", "H1280MH", "ライン", "店舗", "商品名称", "エラー内容", "4900000000001", "(N)単価1", "4900000000003", "商品3"}
            Assert.Contains(w, s)
        Next
        ' Row 2 is even and accepted, so it has no line in the list.
        Assert.DoesNotContain("4900000000002", s)
        Assert.DoesNotContain("部門", s)          ' item 8 off: no department column
        File.Delete(gobjCommDB.mstrCSV_Write_File_Name)
    End Sub

    <Fact>
    Public Sub PrintSendsOneJobToTheDefinedPrinter()
        ' The cups-pdf configuration line starting "Out " names the folder where printed jobs
        ' land. Substring(4) drops that keyword.
        Dim strOut = File.ReadAllLines("/etc/cups/cups-pdf.conf").First(Function(l) l.StartsWith("Out ")).Substring(4).Trim()
        ' Counting the existing PDFs first lets the check ignore jobs from earlier runs.
        Dim intBefore = Directory.GetFiles(strOut, "*.pdf").Length
        SetRows(3)
        gstrIniプリンター = ""
        gstrPrinterNm = "PDF"
        Show(2)
        ' The file appears asynchronously, so the test polls up to 100 × 300 ms = 30 s.
        For i = 1 To 100
            If Directory.GetFiles(strOut, "*.pdf").Length > intBefore Then Exit For
            Thread.Sleep(300)
        Next
        Assert.Equal(intBefore + 1, Directory.GetFiles(strOut, "*.pdf").Length)
    End Sub

    <Fact>
    Public Sub PreviewShowsThePagesUntilDismissed()
        SetRows(3)
        Dim ctl As PrintPreviewControl = Nothing
        ' The lambda runs while the preview is open and stores the control in the captured
        ' variable.
        Show(1, Sub(frm) ctl = frm.Controls.OfType(Of PrintPreviewControl).FirstOrDefault())
        Assert.NotNull(ctl)
    End Sub

    ''' <summary>Records the texts each page draws.</summary>
    Private Class Recorder
        Implements IRptCanvas
        Public Texts As New List(Of String)
        Public Sub DrawText(s As String, x As Single, y As Single, z As Single) Implements IRptCanvas.DrawText
            Texts.Add(s)
        End Sub
        Public Sub DrawLine(x1 As Single, y1 As Single, x2 As Single, y2 As Single) Implements IRptCanvas.DrawLine
        End Sub
    End Class

    <Fact>
    Public Sub PagesBreakAfterTheRowsThatFit()
        ' If C_PageRows were 10, rows 1 to 21 are made and the odd ones, 1 to 21, are rejected.
        ' Page 1 then ends at code 4900000000019 and page 2 holds 4900000000021.
        SetRows(mRptLayout.C_PageRows * 2 + 1)     ' C_PageRows + 1 rejected rows
        Dim objLayout As New mRptLayout
        Dim rec1 As New Recorder, rec2 As New Recorder
        ' Pages are numbered from 1; each page draws on its own recorder.
        objLayout.subPage_Draw(rec1, 1)
        objLayout.subPage_Draw(rec2, 2)
        Assert.Equal(2, objLayout.mintPage_Max)
        ' "#0" formats the code as plain digits, as the page draws it.
        Dim strLast = Format(4900000000000 + mRptLayout.C_PageRows * 2 + 1, "#0")
        Assert.Contains(Format(4900000000000 + mRptLayout.C_PageRows * 2 - 1, "#0"), rec1.Texts)
        Assert.DoesNotContain(strLast, rec1.Texts)
        Assert.Contains(strLast, rec2.Texts)
        ' The captions are drawn again at the top of page 2.
        Assert.Contains("ライン", rec2.Texts)
    End Sub

End Class
