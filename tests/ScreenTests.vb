Imports System.IO

''' <summary>Each job of the main screen, started from its key, its result read from the screen, files or tables.</summary>
Public Class ScreenTests

    ''' <summary>
    ''' Both rows pass every check. In the F10 test they make the two accepted rows beside one bad
    ''' row.
    ''' </summary>
    Private Shared ReadOnly GoodRows As String() = {
        ScreenDriver.Row(1, "4901234567894", 3, "りんご", 7, 10, 104, 1, 27, 130, 28, 120, 30, 80),
        ScreenDriver.Row(1, "4902102072618", 3, "みかん", 7, 20, 104, 1, 28, 200)}

    ''' <summary>The staff lookup: this code picked, ＯＫ.</summary>
    Private Shared Function PickStaff(ByVal strCD As String) As Action(Of Form)
        Return Sub(f)
                   ' The item whose text equals the code is selected. First throws if the lookup
                   ' does not list it.
                   f.Controls.OfType(Of ListView)().First().Items.Cast(Of ListViewItem)().First(Function(x) x.Text = strCD).Selected = True
                   f.Controls.OfType(Of Button)().First(Function(b) b.Text = "ＯＫ").PerformClick()
               End Sub
    End Function

    ''' <summary>The password dialog: this password, ＯＫ.</summary>
    Private Shared Function Password(ByVal strPass As String) As Action(Of Form)
        Return Sub(f)
                   f.Controls.OfType(Of TextBox)().First().Text = strPass
                   f.Controls.OfType(Of Button)().First(Function(b) b.Text = "ＯＫ").PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub StartShowsHeaderAndKeysAndWritesDefaultDefinition()
        Using s As New ScreenDriver
            With s.Form.CntHP
                ' At start, the header shows title, program id, version, then the values at
                ' indexes 4, 6, 8 and 9.
                Assert.Equal({"商品ＣＳＶ取込  処理", "H1280MH", "Ver 1.0.0.0", "1", "1", "1", "山田"},
                             { .mcntHP_NAME(0), .mcntHP_NAME(1), .mcntHP_NAME(2), .mcntHP_NAME(4), .mcntHP_NAME(6), .mcntHP_NAME(8), .mcntHP_NAME(9)})
            End With
            ' Before a file is read, only F11, F9 and F1 are on; F10, F12 and F5 wait for a read.
            Assert.True(s.Key(11) AndAlso s.Key(9) AndAlso s.Key(1))
            Assert.False(s.Key(10) OrElse s.Key(12) OrElse s.Key(5))
            ' The driver deleted the definition, so the start has just written the default one.
            Assert.True(File.Exists(ScreenDriver.DefinitionFile))
            Assert.Equal("商品ＣＳＶ取込オリジナル", s.Form.lblTitle.Text)
            Assert.Equal(20, gintJAN_Head)      ' option 999/83
        End Using
    End Sub

    <Fact>
    Public Sub F11CountsTheRowsAndF10GivesOkAndNgCounts()
        Dim strFile = ScreenDriver.WriteCsv("f10.csv", GoodRows.Concat({ScreenDriver.Row(1, "4901234567890", 3, "check digit", 7, 10, 104, 1)}).ToArray())
        Using s As New ScreenDriver
            ' Automatic numbering (set on the definition form) and the dialog cancelled: nothing to read.
            gudt項目Data(3).intSyohnAuto = 1
            s.Answer(Sub(f) f.Close())
            s.Press(11)
            Assert.False(s.Key(10))
            gudt項目Data(3).intSyohnAuto = 0
            s.AnswerFile(strFile)
            s.Press(11)
            ' WriteCsv adds the type and header lines, so 3 counts only the data rows.
            Assert.Equal("3", s.Form.lblRead_Co.Text)
            Assert.True(s.Key(10))
            s.Press(10)
            Assert.Equal({"2", "1"}, {s.Form.lblOK_Co.Text, s.Form.lblNG_Co.Text})
            ' After F10 with rejected rows, the run, print preview and error CSV keys are on.
            Assert.True(s.Key(12) AndAlso s.Key(5) AndAlso s.Key(8))
        End Using
    End Sub

    <Fact>
    Public Sub ChecksMarkNumericZeroByteAndClassErrorsAndDuplicates()
        Dim strFile = ScreenDriver.WriteCsv("checks.csv",
            GoodRows(0),
            ScreenDriver.Row(1, "49ABC", 3, "数字でない", 7, 10, 104, 1),
            ScreenDriver.Row(1, "4902102072618", 3, "部門ゼロ", 7, 0, 104, 1),
            ScreenDriver.Row(1, "4902102072618", 3, New String("あ"c, 26), 7, 10, 104, 1),
            ScreenDriver.Row(1, "123456789012345", 3, "桁あふれ", 7, 10, 104, 1),
            ScreenDriver.Row(1, "4902102072618", 3, "税区分", 7, 10, 11, 5, 104, 1),
            ScreenDriver.Row(1, "4902102072618", 3, "部門なし", 7, 99, 104, 1),
            GoodRows(0))
        Using s As New ScreenDriver
            s.Read(strFile)
            ' Element 0 is unused. A row's error text is " " when clean and gains ",item(reason)"
            ' parts when rejected.
            Assert.Equal({" ,(重複:8)", " ,商品(N)", " ,部門(Z)", " ,商品名漢字(B)", " ,商品(B)", " ,税(売上)(C)", " ,部門(99)", " "},
                         gudtSYOHN.Skip(1).Select(Function(x) x.mstrErr).ToArray())
            ' Only the last row is accepted, so the count is 1 against 7.
            Assert.Equal({"1", "7"}, {s.Form.lblOK_Co.Text, s.Form.lblNG_Co.Text})
        End Using
    End Sub

    <Fact>
    Public Sub ShiftF1ChangesStaffOnlyWithTheRightPassword()
        Using s As New ScreenDriver
            ' The first pass gives a wrong password, the second the right one.
            For Each strPass In {"1", "1234"}
                s.Answer(PickStaff("2"))
                s.Answer(Password(strPass))
                If strPass = "1" Then s.Answer(Sub(f) f.Close()) : s.Answer(Sub(f) f.Close()) ' the message, then the lookup again: cancelled
                s.Press(13)
                ' After the wrong password the staff global and the header name are unchanged.
                If strPass = "1" Then Assert.Equal({"1", "山田"}, {CStr(glngIni担当者), s.Form.CntHP.mcntHP_NAME(9)})
            Next
            ' Once changed, the header shows the staff code zero-padded to five digits.
            Assert.Equal({"00002", "佐藤"}, {s.Form.CntHP.mcntHP_NAME(8), s.Form.CntHP.mcntHP_NAME(9)})
            Assert.Equal(2L, glngIni担当者)
        End Using
    End Sub

    <Fact>
    Public Sub StartTakesTheBuiltInDefinitionOfAMissingEntry()
        ' The 素原価2 entry is replaced by nothing. The start must fill in its built-in entry, whose
        ' column 118 differs from the removed text's 120.
        Using ScreenDriver.Defined("<Xml素原価2>Dummy,              素原価2(税抜),0001,120,00000,001,0000,0011,,</Xml素原価2>", "")
            Assert.Equal({"素原価2(税抜)", "118"}, {gudt項目Data(119).strName.Trim(), CStr(gudt項目Data(119).intColam)})
        End Using
    End Sub

    <Fact>
    Public Sub StartGoesOnWhenTheDepartmentsCannotBeRead()
        Try
            ' Renaming the table makes the department read fail during the start. The Finally
            ' block renames it back only if the renamed table exists.
            Using s As New ScreenDriver(strSql:="ALTER TABLE BUMON RENAME TO BUMON_OFF;")
                Assert.True(s.Key(11))
                ' The department table comes up empty, while the tax table still has its one row.
                Assert.Equal({0, 1}, {gdtbBumon.Rows.Count, gdtbTax.Rows.Count})
            End Using
        Finally
            ScreenDriver.Sql("ALTER TABLE IF EXISTS BUMON_OFF RENAME TO BUMON")
        End Try
    End Sub

    <Fact>
    Public Sub StartWithAnUnregisteredStaffAsksUntilAStaffIsAccepted()
        Dim strSettings = File.ReadAllText(TestDatabase.SettingsPath())
        Dim cancel As Action(Of Form) = Sub(f) f.Close()
        ' Code 00099 is not a registered staff member, so the start opens the staff lookup.
        File.WriteAllText(TestDatabase.SettingsPath(), strSettings.Replace("<Xml担当者>00001<", "<Xml担当者>00099<"))
        Try
            ' Lookup cancelled; staff 2 with a wrong password, the message, lookup cancelled; staff 1.
            Using s As New ScreenDriver(actStart:={cancel, PickStaff("2"), Password("1"), cancel, cancel, PickStaff("1")})
                Assert.Equal({"1", "山田"}, {s.Form.CntHP.mcntHP_NAME(8), s.Form.CntHP.mcntHP_NAME(9)})
                Assert.Equal(1L, glngIni担当者)
            End Using
        Finally
            File.WriteAllText(TestDatabase.SettingsPath(), strSettings)
        End Try
    End Sub

    <Fact>
    Public Sub F3ClearsTheScreenAndResetsTheKeys()
        Using s As New ScreenDriver
            s.Read(ScreenDriver.WriteCsv("f3.csv", GoodRows))
            s.Press(3)
            Assert.Equal({"", "", ""}, {s.Form.lblRead_Co.Text, s.Form.lblOK_Co.Text, s.Form.txtCSV_File.Text})
            ' F3 returns the keys to their state at start.
            Assert.True(s.Key(11) AndAlso Not s.Key(10) AndAlso Not s.Key(12))
        End Using
    End Sub

    <Fact>
    Public Sub F1ClosesAndSavesTheSettings()
        Using s As New ScreenDriver
            ' The global is set directly. F1 must write it as the five-digit code 00002.
            glngIni担当者 = 2
            s.Press(1)
            ' After F1 the form is either disposed or hidden.
            Assert.True(s.Form.IsDisposed OrElse Not s.Form.Visible)
            Assert.Contains("<Xml担当者>00002</Xml担当者>", File.ReadAllText(TestDatabase.SettingsPath()))
        End Using
    End Sub

End Class
