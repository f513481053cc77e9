Imports System.IO
Imports System.Text
Imports System.Threading

''' <summary>The output jobs of the main screen (F5–F8 on the rejected rows), the definition form (F9, Shift+F9) and the settings (Shift+F5).</summary>
Public Class ScreenOutputTests

    ''' <summary>One good row and one rejected (check digit) row, read with F11+F10.</summary>
    Private Shared Function ReadWithError() As ScreenDriver
        Dim s As New ScreenDriver
        ' The two codes differ only in the last digit. The second fails its check digit, making it
        ' the rejected row; it is the second data line.
        s.Read(ScreenDriver.WriteCsv("out.csv", ScreenDriver.Row(1, "4901234567894", 3, "りんご", 7, 10, 104, 1),
                                     ScreenDriver.Row(1, "4901234567890", 3, "不良品", 7, 10, 104, 1)))
        Assert.Equal("1", s.Form.lblNG_Co.Text)
        Return s
    End Function

    Private Shared Function PdfText(ByVal strFile As String) As String
        Dim psi As New ProcessStartInfo("pdftotext", "-layout """ & strFile & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Encoding.UTF8}
        Using p = Process.Start(psi)
            ' The result is assigned to the function name, so it is returned after Using has
            ' disposed the process.
            PdfText = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
        End Using
    End Function

    <Fact>
    Public Sub F8WritesTheRejectedRowsToTheChosenCsv()
        ' Deleting first keeps a file from an earlier run from passing the checks.
        Dim strFile = Path.Combine(ScreenDriver.Dir, "CSV", "err_out.CSV")
        File.Delete(strFile)
        Using s = ReadWithError()
            ' The answer is queued before the key because the save dialog is modal; the driver's
            ' timer fills it in.
            s.AnswerFile(strFile)
            s.Press(8)
            Dim strLines = File.ReadAllLines(strFile, Encoding.GetEncoding("Shift_JIS"))
            ' The layout is a title line, a blank line, the caption line, then one line per
            ' rejected row. Four lines in all means only the one rejected row was written, with
            ' its line number 2 first.
            Assert.Equal({"商品ＣＳＶ取込処理(H1280MH)", ""}, strLines.Take(2))
            Assert.StartsWith("ライン,部門,商品,商品名称,,エラー内容", strLines(2))
            Assert.StartsWith("2,10,4901234567890,不良品,", strLines(3))
            Assert.Equal(4, strLines.Length)
            Assert.Equal("ＣＳＶ書出しが終了しました。", s.Form.CntFP.mcntFPstrMsg)
        End Using
    End Sub

    <Fact>
    Public Sub F5PreviewsTheRejectedRows()
        Dim frmPreview As Form = Nothing
        Dim intPreviews As Integer = -1
        Using s = ReadWithError()
            s.Answer(Sub(f)
                         frmPreview = f
                         intPreviews = f.Controls.OfType(Of PrintPreviewControl).Count()    ' while it is open: it is released after
                         ' Closing the preview from the answer lets Press(5) return.
                         f.Close()
                     End Sub)
            s.Press(5)
            Assert.IsType(Of mFrmRptPrint)(frmPreview)
            Assert.Equal(1, intPreviews)
        End Using
    End Sub

    <Fact>
    Public Sub F6PrintsToTheStandInPrinter()
        Dim strOut = File.ReadAllLines("/etc/cups/cups-pdf.conf").First(Function(l) l.StartsWith("Out ")).Substring(4).Trim()
        Dim intBefore = Directory.GetFiles(strOut, "*.pdf").Length
        Using s = ReadWithError()
            ' F6 prints with no dialog to answer. The job reaches the folder asynchronously, hence
            ' the polling.
            s.Press(6)
            For i = 1 To 100
                If Directory.GetFiles(strOut, "*.pdf").Length > intBefore Then Exit For
                Thread.Sleep(300)
            Next
            Assert.Equal(intBefore + 1, Directory.GetFiles(strOut, "*.pdf").Length)
            Assert.Equal("印刷が終了しました。", s.Form.CntFP.mcntFPstrMsg)
        End Using
    End Sub

    <Fact>
    Public Sub F7WritesThePdfChosenInTheSaveDialog()
        Dim strFile = Path.Combine(ScreenDriver.Dir, "PDF", "err_out.PDF")
        File.Delete(strFile)
        Using s = ReadWithError()
            s.AnswerFile(strFile)
            s.Press(7)
            Dim strText = PdfText(strFile)
            ' The rejected code, its name and the error text naming it must appear, and the
            ' accepted code must not.
            For Each w In {"4901234567890", "不良品", "商品(4901234567890)"}
                Assert.Contains(w, strText)
            Next
            Assert.DoesNotContain("4901234567894", strText)
            Assert.Equal("ＰＤＦファイルを作成します。", s.Form.CntFP.mcntFPstrMsg)
        End Using
    End Sub

    ''' <summary>Row n of the definition form: name label, 対象 check box, column box.</summary>
    Private Shared Function DefRow(ByVal f As Form, ByVal intRow As Integer) As Control()
        ' Controls are named by prefix plus a two-digit row, so row 8 gives lblM08, ChkT08 and
        ' TxtC08. Find searches direct children only, and Single requires exactly one match.
        Return {"lblM", "ChkT", "TxtC"}.Select(Function(h) f.Controls.Find(h & Format(intRow, "00"), False).Single()).ToArray()
    End Function

    Private Shared Sub PressOn(ByVal f As Form, ByVal intKey As Integer)
        ' The cast only succeeds on the definition form that F9 and Shift+F9 open.
        CType(f, FrmH1280MH_変更).CntFP.cntFkey_Down_Chk(intKey)
    End Sub

    <Fact>
    Public Sub F9ShowsTheDefinitionReadOnlyAndSavesNothing()
        Using s As New ScreenDriver
            Dim strBefore = File.ReadAllText(ScreenDriver.DefinitionFile)
            Dim strShown As String() = Nothing
            s.Answer(Sub(f)
                         Dim con = DefRow(f, 8)
                         ' The values are read while the dialog is open: the row's name, its check
                         ' box, its column, whether the column box can be edited, and the F12
                         ' state.
                         strShown = {con(0).Text, CStr(CType(con(1), CheckBox).Checked), con(2).Text, CStr(con(2).Enabled), CStr(CType(f, FrmH1280MH_変更).CntFP.mcntFPintF_FUNC(12))}
                         ' F12 is pressed although it is off, then F1 closes the form. The file
                         ' comparison afterwards shows nothing was written.
                         PressOn(f, 12)
                         PressOn(f, 1)
                     End Sub)
            s.Press(9)
            ' Row 8 is 部門 in column 7. Its box is disabled and F12 is off, so the form is
            ' read-only.
            Assert.Equal({"部門", "True", "7", "False", "False"}, strShown)
            Assert.Equal(strBefore, File.ReadAllText(ScreenDriver.DefinitionFile))
        End Using
    End Sub

    <Fact>
    Public Sub ShiftF9SavesAChangedColumnAndFlagWithF12AndNothingWithF1()
        ' Both runs make the same edit (row 8's column to 9, row 5's flag off), so only the
        ' closing key differs.
        Dim change As Action(Of Form, Integer) = Sub(f, intKey)
                                                     DefRow(f, 8)(2).Text = "9"
                                                     CType(DefRow(f, 5)(1), CheckBox).Checked = False
                                                     PressOn(f, intKey)
                                                 End Sub
        Using s As New ScreenDriver
            Dim strBefore = File.ReadAllText(ScreenDriver.DefinitionFile)
            s.Answer(Sub(f) change(f, 1))
            ' Key 21 is Shift+F9, since 21 − 12 = 9 in the Shift row.
            s.Press(21)
            Assert.Equal(strBefore, File.ReadAllText(ScreenDriver.DefinitionFile))
            s.Answer(Sub(f) change(f, 12))
            s.Press(21)
            ' After F12 the globals hold the saved values. The next driver keeps the file and must
            ' read them back at start.
            Assert.Equal({9, 0}, {gudt項目Data(8).intColam, gudt項目Data(5).intFlag})
        End Using
        Using s As New ScreenDriver(blnKeepDefinition:=True)
            Assert.Equal({9, 0}, {gudt項目Data(8).intColam, gudt項目Data(5).intFlag})
        End Using
    End Sub

    <Fact>
    Public Sub ShiftF5ChangesTheReadFolderForF11AndF1SavesIt()
        Dim strIni = Path.Combine(ScreenDriver.Dir, "INI", "Setting.xml")
        ' The raw bytes are kept so the Finally block can restore the file exactly.
        Dim bytIni = File.ReadAllBytes(strIni)
        Dim strFolder = Path.Combine(ScreenDriver.Dir, "CSV_in")
        Directory.CreateDirectory(strFolder)
        File.Copy(ScreenDriver.WriteCsv("set.csv", ScreenDriver.Row(1, "4901234567894", 3, "りんご", 7, 10, 104, 1)), Path.Combine(strFolder, "set.csv"), True)
        Try
            Using s As New ScreenDriver
                s.Answer(Sub(f)
                             f.Controls.OfType(Of TextBox)().First().Text = strFolder
                             f.Controls.OfType(Of Button)().First(Function(b) b.Text = "ＯＫ").PerformClick()
                         End Sub)
                ' Key 17 is Shift+F5. Its dialog's first text box takes the folder.
                s.Press(17)
                ' Only the bare name is given, so F11 must resolve it against the new folder.
                s.AnswerFile("set.csv")
                s.Press(11)
                Assert.Equal({Path.Combine(strFolder, "set.csv"), "1"}, {s.Form.txtCSV_File.Text, s.Form.lblRead_Co.Text})
                ' F1 closes the form and writes the settings, including the changed folder.
                s.Press(1)
                Assert.Contains("<XmlCSV_READ_PATH>" & strFolder & "</XmlCSV_READ_PATH>", File.ReadAllText(strIni))
            End Using
        Finally
            File.WriteAllBytes(strIni, bytIni)
        End Try
    End Sub

End Class
