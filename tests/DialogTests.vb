Imports Oracle.DataAccess.Client

''' <summary>The dialogs, opened as the program opens them; a timer works the open dialog.</summary>
Public Class DialogTests

    ''' <summary>Shows frm modally while act works it once it is up; closes it if act left it open.</summary>
    Private Shared Sub ShowWorked(ByVal frm As Form, ByVal act As Action(Of Form))
        ' ShowDialog blocks until the form closes, so the work is done from a Windows Forms timer
        ' whose Tick runs on the dialog's message loop once the dialog is up.
        Dim failure As Exception = Nothing
        Dim tmr As New Timer With {.Interval = 300}
        AddHandler tmr.Tick, Sub()
                                 ' Stopping first makes act run once, even if it takes longer than
                                 ' the 300 ms interval.
                                 tmr.Stop()
                                 Try
                                     act(frm)
                                 Catch ex As Exception
                                     ' The exception is kept rather than thrown inside the Tick
                                     ' handler, and it is rethrown after ShowDialog returns, so
                                     ' assertion failures reach the test.
                                     failure = ex
                                 Finally
                                     ' Closing a form that act left open ends ShowDialog. Without
                                     ' this, the test would keep waiting on the modal loop.
                                     If frm.Visible Then frm.Close()
                                 End Try
                             End Sub
        tmr.Start()
        frm.ShowDialog()
        tmr.Dispose()
        If failure IsNot Nothing Then Throw failure
    End Sub

    Private Shared Sub Click(ByVal frm As Form, ByVal strText As String)
        ' Searches only the form's direct controls for a button with exactly this text. First
        ' throws if no button matches.
        frm.Controls.OfType(Of Button)().First(Function(b) b.Text = strText).PerformClick()
    End Sub

    <Fact>
    Public Sub StoreSelectionReturnsTickedStoresAndCancelKeepsThem()
        Using cnn = TestDatabase.OpenConnection()
            ' Deletes every TENPO row, not only one company's, and runs outside any transaction.
            TestDatabase.Exec(cnn, "DELETE FROM TENPO")
            TestDatabase.Exec(cnn, "INSERT INTO TENPO (KAISYA, CD, NM) VALUES (1, 1, '本店'), (1, 2, '駅前店'), (1, 3, '港店'), (2, 9, '他社店')")
            ' Company 1 brings up its three stores and leaves out 他社店 of company 2, hence the
            ' mintTenpo_Max of 3.
            gintIni会社 = 1
            gFrm店舗選択 = New Frm店舗選択
            With gFrm店舗選択
                .mcnnMate = cnn
                .gobjcommDB = gobjCommDB
                .mint店舗選択 = 10
                .mintGroup_S = 0
                .mintTenpo_E = 99999
                .mstr名称 = "対象店舗自由"
                ShowWorked(gFrm店舗選択, Sub(f)
                                            Dim lst = f.Controls.OfType(Of CheckedListBox)().First()
                                            ' List positions 0 and 2 are stores 1 and 3, as the
                                            ' ticked codes below confirm.
                                            lst.SetItemChecked(0, True)
                                            lst.SetItemChecked(2, True)
                                            Click(f, "ＯＫ")
                                        End Sub)
                Assert.True(.mblnOutFlag)
                Assert.Equal(3, .mintTenpo_Max)
                Dim ticked = Enumerable.Range(0, .mintTenpo_Max).Where(Function(i) gFrm店舗選択.mudtTENPO_SET(i).blnTSEL).Select(Function(i) gFrm店舗選択.mudtTENPO_SET(i).intCd)
                Assert.Equal({1, 3}, ticked.ToArray())
                Assert.Equal("港店", .mudtTENPO_SET(2).strTNM)

                ' Reopened: the ticks are shown again; unticking and cancelling changes nothing.
                ShowWorked(gFrm店舗選択, Sub(f)
                                            Dim lst = f.Controls.OfType(Of CheckedListBox)().First()
                                            ' The two earlier ticks are shown again on reopening.
                                            Assert.Equal(2, lst.CheckedItems.Count)
                                            lst.SetItemChecked(0, False)
                                            Click(f, "キャンセル")
                                        End Sub)
                Assert.False(.mblnOutFlag)
                ' Cancel leaves the earlier selection in mudtTENPO_SET, so store 1 stays ticked.
                Assert.True(.mudtTENPO_SET(0).blnTSEL)

                ' Clears every tick without showing the dialog.
                .subProc_Ｇ全解除()
                Assert.False(.mudtTENPO_SET.Any(Function(d) d.blnTSEL))
            End With
        End Using
    End Sub

    Private Shared Function NewStaffLookup(ByVal cnn As OracleConnection) As frmMASTER_GET.mfrmMASTER_GET
        ' A new form is built for each showing, so the second run starts without the first run's
        ' result.
        Dim frmSUB As New frmMASTER_GET.mfrmMASTER_GET
        With frmSUB
            .mobjCmn = gobjCommDB
            .mcnnMate = cnn
            .mintInMaster = 14
            .mintInKaisya = 1
        End With
        Return frmSUB
    End Function

    <Fact>
    Public Sub MasterLookupReturnsChosenStaffCodeOnlyOnOk()
        Using cnn = TestDatabase.OpenConnection()
            TestDatabase.Exec(cnn, "DELETE FROM TANTO")
            TestDatabase.Exec(cnn, "INSERT INTO TANTO (KAISYA, CD, NM) VALUES (1, 3, '佐藤'), (1, 7, '鈴木'), (2, 5, '田中')")

            Dim frmSUB = NewStaffLookup(cnn)
            ShowWorked(frmSUB, Sub(f)
                                   Dim lvw = f.Controls.OfType(Of ListView)().First()
                                   ' Only company 1 staff are listed, in code order 3 then 7, and
                                   ' company 2's code 5 is left out.
                                   Assert.Equal({"3", "7"}, lvw.Items.Cast(Of ListViewItem)().Select(Function(x) x.Text).ToArray())
                                   lvw.Items(1).Selected = True
                                   Click(f, "ＯＫ")
                               End Sub)
            Assert.True(frmSUB.mblnOutFlag)
            ' Selecting the second item and pressing OK returns code 7 as a Long.
            Assert.Equal(7L, frmSUB.mlngOutCD)

            frmSUB = NewStaffLookup(cnn)
            ShowWorked(frmSUB, Sub(f)
                                   f.Controls.OfType(Of ListView)().First().Items(0).Selected = True
                                   Click(f, "キャンセル")
                               End Sub)
            ' Cancel leaves mblnOutFlag False even with an item selected.
            Assert.False(frmSUB.mblnOutFlag)
        End Using
    End Sub

    <Fact>
    Public Sub PasswordFormReturnsEnteredNumberAndClearsOnReopen()
        ' gobjPassWord is one shared form shown twice. The second time, OK with no input gives 0,
        ' so the earlier 1234 is not carried over.
        ShowWorked(gobjPassWord, Sub(f)
                                     f.Controls.OfType(Of TextBox)().First().Text = "1234"
                                     Click(f, "ＯＫ")
                                 End Sub)
        Assert.Equal(1234, gobjPassWord.mintPassWord)
        ShowWorked(gobjPassWord, Sub(f) Click(f, "ＯＫ"))
        Assert.Equal(0, gobjPassWord.mintPassWord)
    End Sub

    <Fact>
    Public Sub SettingsOkPutsFoldersInForceAndCancelChangesNothing()
        gstrIniCSV_READ_PATH = "/tmp/in_old"
        gstrIniプリンター = "PDF"
        ShowWorked(New FrmH1280MH_設定, Sub(f)
                                           ' The text boxes are taken in control order as the
                                           ' read, write and PDF folders, matching the order the
                                           ' asserts below check.
                                           Dim txt = f.Controls.OfType(Of TextBox)().ToArray()
                                           Assert.Equal("/tmp/in_old", txt(0).Text)
                                           txt(0).Text = "/tmp/in_new"
                                           txt(1).Text = "/tmp/out_new"
                                           txt(2).Text = "/tmp/pdf_new"
                                           f.Controls.OfType(Of ComboBox)().First().Text = "PRN2"
                                           Click(f, "ＯＫ")
                                       End Sub)
        Dim objXml = gobjCommDB.Xml初期設定
        Assert.Equal({"/tmp/in_new", "/tmp/out_new", "/tmp/pdf_new", "PRN2"}, {gstrIniCSV_READ_PATH, gstrIniCSV_WRITE_PATH, gstrIniPDF_PATH, gstrIniプリンター})
        ' OK updates both the globals and the settings object in gobjCommDB.Xml初期設定.
        Assert.Equal({"/tmp/in_new", "/tmp/out_new", "/tmp/pdf_new", "PRN2"}, {objXml.XmlCSV_READ_PATH, objXml.XmlCSV_WRITE_PATH, objXml.XmlPDF_PATH, objXml.Xmlプリンター})

        ShowWorked(New FrmH1280MH_設定, Sub(f)
                                           f.Controls.OfType(Of TextBox)().First().Text = "/tmp/other"
                                           Click(f, "キャンセル")
                                       End Sub)
        ' Cancel leaves both the global and the settings object at the value set by the earlier
        ' OK.
        Assert.Equal("/tmp/in_new", gstrIniCSV_READ_PATH)
        Assert.Equal("/tmp/in_new", objXml.XmlCSV_READ_PATH)
    End Sub

End Class
