' Drives a product CSV import screen through its function keys. When shown, it clears the valid
' flags and loads the screen definition. It then fills the header and function-key panels and
' keeps the user in a staff check until a code above zero is accepted. Fkey is the form's own copy
' of which of the 24 key slots are enabled: handlers edit it and subFkey_Function pushes it to the
' panel. After F11 search only F1, F3 and F10 stay enabled, and after F10 read F12 is enabled only
' when some rows passed. subTANTO_Get and subHome_Key_Down call each other until a staff code is
' accepted or the lookup is cancelled, and both share mblnChk_Cancel and mblnERR_On.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Imports System.Drawing.Printing

Partial Public Class ProductCsvImportForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the passed and failed row counts from gintOK_Co and gintNG_Co after an F10 read. Both
    ''' use the "#0" format, so a count of zero shows as "0" rather than blank.
    ''' </summary>
    Friend WithEvents lblOK_Co As System.Windows.Forms.Label
    Friend WithEvents lblNG_Co As System.Windows.Forms.Label

    Private Sub FrmH1280MH_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

        Dim i As Integer
        ' Clears entries 0 to 80 of gobjSyohn.mbln有効 each time the form is shown.
        For i = 0 To 80
            gobjSyohn.mbln有効(i) = False
        Next i

        ' The definition is loaded before the item 2 label test and the panel setup that follow.
        Call subXml_画面定義_Read()

        ' When item 2 has flag 1 and a column above zero, the store label pair is hidden. The same
        ' test runs again after Shift+F9 changes the definition, so both places must stay alike.
        If gudt項目Data(2).intFlag = 1 And gudt項目Data(2).intColam > 0 Then
            lblTenpo.Visible = False
            lblTenpoNM.Visible = False
        Else
            lblTenpo.Visible = True
            lblTenpoNM.Visible = True
        End If

        Call CntHP.mcntHP_Init()
        Call CntFP.mcntFP_Init()

        ' Header slots 0 to 2 hold the title, program ID and version, and slots 3 to 8 hold label
        ' and value pairs for store, terminal and staff. "####0" drops leading zeros, so 7 becomes
        ' "7". Slot 8 is read back later with CLng as the staff code to check, and slot 9 takes
        ' the staff name.
        CntHP.mcntHP_NAME(0) = gHeaderTitle
        CntHP.mcntHP_NAME(1) = gstrPGMID
        CntHP.mcntHP_NAME(2) = gstrVER
        CntHP.mcntHP_NAME(3) = "店舗番号:"
        CntHP.mcntHP_NAME(4) = Format(gintIni店舗, "####0")
        CntHP.mcntHP_NAME(5) = "端末番号:"
        CntHP.mcntHP_NAME(6) = Format(gintIni端末, "####0")
        CntHP.mcntHP_NAME(7) = "担当者:"
        CntHP.mcntHP_NAME(8) = Format(glngIni担当者, "####0")
        CntHP.mcntHP_Disp()

        ' Slots 1 to 12 are the plain keys, and slots 13 to 24 are a second page that is drawn
        ' while Shift is held. The labels "F1 ", "F5 " and "F9 " sit in slots 13, 17 and 21, so a
        ' second-page slot is the key number plus 12 (F9 maps to 21). Slot 0 is also set here but
        ' is never copied into Fkey.
        CntFP.mcntFPintF_FUNC(0) = True
        CntFP.mcntFPintF_FUNC(1) = True
        CntFP.mcntFPstrL_NAME(1) = "F1"
        CntFP.mcntFPstrB_NAME(1) = "終了"
        CntFP.mcntFPcolBColor(1) = System.Drawing.Color.LightCoral
        CntFP.mcntFPcolFColor(1) = System.Drawing.Color.Black

        CntFP.mcntFPintF_FUNC(3) = True
        CntFP.mcntFPstrL_NAME(3) = "F3"
        CntFP.mcntFPstrB_NAME(3) = "中止"
        CntFP.mcntFPcolBColor(3) = System.Drawing.Color.LightPink
        CntFP.mcntFPcolFColor(3) = System.Drawing.Color.Red

        CntFP.mcntFPintF_FUNC(5) = True
        CntFP.mcntFPstrL_NAME(5) = "F5"
        CntFP.mcntFPstrB_NAME(5) = "ｴﾗｰ表示"
        CntFP.mcntFPcolBColor(5) = gcolBフリー
        CntFP.mcntFPcolFColor(5) = gcolFフリー

        CntFP.mcntFPintF_FUNC(6) = True
        CntFP.mcntFPstrL_NAME(6) = "F6"
        CntFP.mcntFPstrB_NAME(6) = "ｴﾗｰ印字"
        CntFP.mcntFPcolBColor(6) = gcolB新規
        CntFP.mcntFPcolFColor(6) = gcolF新規

        CntFP.mcntFPintF_FUNC(7) = True
        CntFP.mcntFPstrL_NAME(7) = "F7"
        CntFP.mcntFPstrB_NAME(7) = "ｴﾗｰＰＤＦ"
        CntFP.mcntFPcolBColor(7) = gcolB変更
        CntFP.mcntFPcolFColor(7) = gcolF変更

        CntFP.mcntFPintF_FUNC(8) = True
        CntFP.mcntFPstrL_NAME(8) = "F8"
        CntFP.mcntFPstrB_NAME(8) = "ｴﾗｰＣＳＶ"
        CntFP.mcntFPcolBColor(8) = gcolB削除
        CntFP.mcntFPcolFColor(8) = gcolF削除

        CntFP.mcntFPintF_FUNC(9) = True
        CntFP.mcntFPstrL_NAME(9) = "F9"
        CntFP.mcntFPstrB_NAME(9) = "定義確認"
        CntFP.mcntFPcolBColor(9) = gcolB印字
        CntFP.mcntFPcolFColor(9) = gcolF印字

        CntFP.mcntFPintF_FUNC(10) = True
        CntFP.mcntFPstrL_NAME(10) = "F10"
        CntFP.mcntFPstrB_NAME(10) = "読込"
        CntFP.mcntFPcolBColor(10) = System.Drawing.Color.LightGray
        CntFP.mcntFPcolFColor(10) = System.Drawing.Color.Black

        CntFP.mcntFPintF_FUNC(11) = True
        CntFP.mcntFPstrL_NAME(11) = "F11"
        CntFP.mcntFPstrB_NAME(11) = "検索"
        CntFP.mcntFPcolBColor(11) = System.Drawing.Color.LightGray
        CntFP.mcntFPcolFColor(11) = System.Drawing.Color.Black

        CntFP.mcntFPintF_FUNC(12) = True
        CntFP.mcntFPstrL_NAME(12) = "F12"
        CntFP.mcntFPstrB_NAME(12) = "実行"
        CntFP.mcntFPcolBColor(12) = System.Drawing.Color.WhiteSmoke
        CntFP.mcntFPcolFColor(12) = System.Drawing.Color.DarkGreen

        CntFP.mcntFPintF_FUNC(13) = True
        CntFP.mcntFPstrL_NAME(13) = "F1 "
        CntFP.mcntFPstrB_NAME(13) = "担当者"
        CntFP.mcntFPcolBColor(13) = System.Drawing.Color.LightGray
        CntFP.mcntFPcolFColor(13) = System.Drawing.Color.Black

        CntFP.mcntFPintF_FUNC(21) = True
        CntFP.mcntFPstrL_NAME(21) = "F9 "
        CntFP.mcntFPstrB_NAME(21) = "定義変更"
        CntFP.mcntFPcolBColor(21) = System.Drawing.Color.LightPink
        CntFP.mcntFPcolFColor(21) = System.Drawing.Color.Red

        CntFP.mcntFPintF_FUNC(17) = True
        CntFP.mcntFPstrL_NAME(17) = "F5 "
        CntFP.mcntFPstrB_NAME(17) = "設定"
        CntFP.mcntFPcolBColor(17) = System.Drawing.Color.LightGray
        CntFP.mcntFPcolFColor(17) = System.Drawing.Color.Black

        ' Snapshots the enabled state of slots 1 to 24 into Fkey. From here on the handlers change
        ' Fkey and call subFkey_Function, not the panel flags directly.
        Dim Index As Integer
        For Index = 1 To 24
            Fkey(Index) = CntFP.mcntFPintF_FUNC(Index)
        Next
        ' Page 1 is the plain key layout, and page 2 is the Shift layout.
        Call CntFP.cntsubFP_Disp(1)
        '画面クリア
        Call sub画面初期化()

        '初期値設定、外部呼出以外の場合の処理
        mblnChk_Cancel = False

        '担当者チェック
        Call subTANTO_Get(False)

        ' The loop ends only once slot 8 holds a code above zero that the check accepted. A
        ' cancelled lookup leaves the staff unaccepted, so the check repeats. There is no other way
        ' out of it.
        CntHP.mcntHP_NAME(8) = Format(glngIni担当者, "####0")
        ' With False no password is asked here. A code picked through the lookup is checked with
        ' True inside subHome_Key_Down, which asks for the password. Slot 8 is set back to the staff
        ' in force each time, so a picked code that was rejected is not checked again without it.
        Do While CLng(CntHP.mcntHP_NAME(8)) <= 0 OrElse mblnERR_On
            ' Each pass can open the staff lookup from inside subTANTO_Get when the code is
            ' rejected. mblnChk_Cancel is False again on every pass because subTANTO_Get clears it
            ' on exit.
            Call subTANTO_Get(False)
            CntHP.mcntHP_NAME(8) = Format(glngIni担当者, "####0")
        Loop
        ' Redraws the header once an accepted staff code and name are in slots 8 and 9.
        CntHP.mcntHP_Disp()

        chkNEW.Checked = True
        chkUPDATE.Checked = True

        ' Runs last, only after the staff loop has accepted a code.
        SubDataTable_set()

    End Sub

    ''' <summary>
    ''' Copies Fkey slots 1 to 24 back to the panel and redraws page 1. Changes to Fkey have no
    ''' visible effect until this runs.
    ''' </summary>
    Private Sub subFkey_Function()
        Dim i As Integer
        For i = 1 To 24
            CntFP.mcntFPintF_FUNC(i) = Fkey(i)
        Next
        CntFP.cntsubFP_Disp(1)

    End Sub

    ''' <summary>
    ''' Stores whatever control is active when the Leave event fires into mconCONTROL.
    ''' </summary>
    Private Sub subTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

        mconCONTROL = Me.ActiveControl

    End Sub

    '********************************************************************************
    '　機能：キーが押された
    '********************************************************************************
    Private Sub FrmH1280MH_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim intWork As Integer

        ' Shift toggles the drawn page. Function keys are turned into a slot number and passed to
        ' the panel, which raises cntFkey_Down, handled below.
        Select Case e.KeyCode
            Case Keys.ShiftKey
                Call CntFP.cntsubFP_Disp(2)

            Case Keys.F1 To Keys.F24
                ' Keys.F1 is 112, so F1 gives 1, F5 (116) gives 5 and F24 (135) gives 24, which
                ' are the panel slot numbers.
                intWork = e.KeyCode - (Keys.F1 - 1)
                CntFP.cntFkey_Down_Chk(intWork)

            Case Keys.Home

        End Select

    End Sub

    Private Sub subForcus実行(intTabIndex As Integer)
        Exit Sub

    End Sub

    '********************************************************************************
    '　機能：キーが離された
    '********************************************************************************
    Private Sub FrmH1280MH_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        ' Releasing Shift puts back page 1, which pairs with the page 2 drawn on KeyDown.
        Select Case e.KeyCode
            Case Keys.ShiftKey
                Call CntFP.cntsubFP_Disp(1)

        End Select
        ' Marks every released key as handled, not only Shift.
        e.Handled = True

    End Sub

    Private Sub CntFP_cntFkey_Mouse(ByVal e As Boolean, ByVal intI As Integer) Handles CntFP.cntFkey_Mouse

    End Sub

    '********************************************************************************
    '　機能：ファンクションキーが押された
    '********************************************************************************
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down
        ' Shared by the three report keys. F5 and F6 always show it, and F7 shows it only when the
        ' PDF step succeeds.
        Dim frmRpt As mFrmRptPrint

        '#################################################################################################################
        '### CntFP
        '#################################################################################################################
        Select Case e
            Case 1
                ' F1 closes the form from any state.
                Me.Close()

            Case 3
                ' F3 resets the screen through sub画面初期化, the same call used when search or read
                ' fails.
                Call sub画面初期化()

            Case 5
                frmRpt = New mFrmRptPrint
                ' F5, F6 and F7 each set gintPrintType before the shared report dialog opens: 1
                ' for preview, 2 for A4 and 3 for PDF.
                gintPrintType = 1   'PREVIEW
                frmRpt.ShowDialog()
                frmRpt.Dispose()
                frmRpt = Nothing

            Case 6
                frmRpt = New mFrmRptPrint
                gintPrintType = 2   'A4
                With gobjCommDB
                    ' Message 24 is shown on the panel before printing. If FncGET_MSG returns
                    ' False, the panel keeps its previous message.
                    If .FncGET_MSG(24, 24) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                CntFP.cntsubFP_Disp(5)
                ' Forces the panel to repaint now, because the modal ShowDialog that follows
                ' blocks further painting of this form until it closes.
                CntFP.Refresh()
                frmRpt.ShowDialog()
                frmRpt.Dispose()
                frmRpt = Nothing

                With gobjCommDB
                    ' Message 25 replaces the earlier text once the print dialog has closed.
                    If .FncGET_MSG(25, 25) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                CntFP.cntsubFP_Disp(5)


            Case 7
                frmRpt = New mFrmRptPrint

                With gobjCommDB
                    ' Message 28 is shown before FncPDFFile_Out runs, so it stays on screen while
                    ' the PDF step works.
                    If .FncGET_MSG(28, 28) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                CntFP.cntsubFP_Disp(5)

                ' The report dialog opens only when FncPDFFile_Out returns 0. Otherwise the form
                ' is created, never shown, and released.
                If FncPDFFile_Out() = 0 Then
                    gintPrintType = 3   'PDF
                    frmRpt.ShowDialog()
                    frmRpt.Dispose()
                    frmRpt = Nothing
                Else
                    frmRpt.Dispose()
                End If

            Case 8
                ' F8 writes the rows through subＣＳＶ書出処理. The key is enabled after a read only when
                ' some rows failed.
                Call subＣＳＶ書出処理()

                '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
            Case 9  '定義確認
                ' Read-only view. Unlike Shift+F9, no definition fields are copied into this form.
                Dim newFrm変更 As New FrmH1280MH_変更
                ' Read-only mode, so nothing in this form changes and no reset follows.
                newFrm変更.gblnRead_only = True
                newFrm変更.ShowDialog()
                newFrm変更 = Nothing

                ' Redraws page 1 after the dialog closes.
                CntFP.cntsubFP_Disp(1)

            Case 11
                'F11:検索
                If FncCSV検索処理() = False Then
                    ' A failed or cancelled search resets the screen instead of changing the key
                    ' set.
                    Call sub画面初期化()

                Else
                    ' gstrCSV_File_Name is set by the search and read back by F10. The count uses
                    ' "#,##0", so 1234 shows as "1,234".
                    txtCSV_File.Text = gstrCSV_File_Name
                    lblRead_Co.Text = Format(gintCSV_File_Co, "#,##0")

                    ' Leaves only F1, F3 and F10 enabled. The second-page keys 13, 17 and 21 are
                    ' switched off as well, so staff, settings and definition cannot be opened
                    ' until a reset.
                    Fkey(1) = True      '終了
                    Fkey(3) = True      'T[中止]
                    Fkey(5) = False     'F5
                    Fkey(6) = False     'F6
                    Fkey(7) = False     'F7
                    Fkey(8) = False     'F8
                    Fkey(9) = False
                    Fkey(10) = True     '読込
                    Fkey(9) = False
                    Fkey(11) = False    '検索
                    Fkey(12) = False    '実行
                    Fkey(13) = False    '担当者
                    Fkey(21) = False    '定義変更
                    Fkey(17) = False    '設定
                    Call subFkey_Function()

                    ' Moves focus to the F10 button as the next step.
                    CntFP.cntsubFP_Focus(10)
                End If

                '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
            Case 10 '読込

                ' Reads the file that the F11 search chose.
                If FncCSV読込処理(gstrCSV_File_Name) = False Then
                    Call sub画面初期化()

                Else
                    lblOK_Co.Text = Format(gintOK_Co, "#0")
                    lblNG_Co.Text = Format(gintNG_Co, "#0")

                    Fkey(1) = True      '終了
                    Fkey(3) = True      'T[中止]

                    ' The error output keys follow the NG count. With OK 10 and NG 0, keys 5 to 8
                    ' are off and 12 is on. With OK 0 and NG 3, keys 5 to 8 are on and 12 is off.
                    If gintNG_Co = 0 Then
                        Fkey(5) = False     'F5
                        Fkey(6) = False     'F6
                        Fkey(7) = False     'F7
                        Fkey(8) = False     'F8
                    Else
                        Fkey(5) = True      'F5
                        Fkey(6) = True      'F6
                        Fkey(7) = True      'F7
                        Fkey(8) = True      'F8
                    End If

                    ' Search, read and definition view stay off after a read, so a second file
                    ' cannot be read over the first without a reset.
                    Fkey(10) = False    '読込
                    Fkey(9) = False     '定義確認
                    Fkey(11) = False    '検索

                    If gintOK_Co = 0 Then
                        Fkey(12) = False    '実行
                    Else
                        Fkey(12) = True     '実行
                    End If

                    Fkey(13) = False    '担当者
                    Fkey(21) = False    '定義変更
                    Fkey(17) = False    '設定
                    Call subFkey_Function()

                    ' Moves focus to F12, whether or not that key ended up enabled.
                    CntFP.cntsubFP_Focus(12)
                End If

            Case 12 '実行
                ' F12 runs the import through sub実行処理.
                Call sub実行処理()

            Case 13 '担当者
                'F1:担当者
                mblnChk_Cancel = True
                ' Tag 0 takes the lookup's master kind from gudt項目Data(0). subHome_Key_Down also
                ' sets mblnChk_Cancel itself.
                Call subHome_Key_Down(0)

            Case 17  '設定

                ' The settings dialog is modal. Afterwards the plain page is redrawn, and this
                ' form is not reset.
                Dim newFrm設定 As New FrmH1280MH_設定
                newFrm設定.ShowDialog()
                newFrm設定 = Nothing

                CntFP.cntsubFP_Disp(1)
            Case 21  '定義変更

                ' Copies every definition field of mXml画面定義 into the dialog's hXml画面定義 before
                ' showing it. A field added to the definition needs its own line here, or the
                ' dialog sees it unset.
                Dim newFrm変更 As New FrmH1280MH_変更
                newFrm変更.hXml画面定義.Xml名称 = mXml画面定義.Xml名称
                newFrm変更.hXml画面定義.Xmlタイトル = mXml画面定義.Xmlタイトル
                newFrm変更.hXml画面定義.Xml種別 = mXml画面定義.Xml種別
                newFrm変更.hXml画面定義.Xmlヘダー = mXml画面定義.Xmlヘダー
                newFrm変更.hXml画面定義.Xml店舗 = mXml画面定義.Xml店舗
                newFrm変更.hXml画面定義.Xml商品 = mXml画面定義.Xml商品
                newFrm変更.hXml画面定義.Xmlサブ = mXml画面定義.Xmlサブ
                newFrm変更.hXml画面定義.Xml漢字 = mXml画面定義.Xml漢字
                newFrm変更.hXml画面定義.Xmlカナ = mXml画面定義.Xmlカナ
                newFrm変更.hXml画面定義.Xml規格 = mXml画面定義.Xml規格
                newFrm変更.hXml画面定義.Xml部門 = mXml画面定義.Xml部門
                newFrm変更.hXml画面定義.Xmlメーカー = mXml画面定義.Xmlメーカー
                newFrm変更.hXml画面定義.Xmlクラス = mXml画面定義.Xmlクラス
                newFrm変更.hXml画面定義.Xmlレポ = mXml画面定義.Xmlレポ
                newFrm変更.hXml画面定義.Xml品番 = mXml画面定義.Xml品番
                newFrm変更.hXml画面定義.Xmlカラー = mXml画面定義.Xmlカラー
                newFrm変更.hXml画面定義.Xmlサイズ = mXml画面定義.Xmlサイズ
                newFrm変更.hXml画面定義.Xml税売上 = mXml画面定義.Xml税売上
                newFrm変更.hXml画面定義.Xml税仕入 = mXml画面定義.Xml税仕入
                newFrm変更.hXml画面定義.Xml委託 = mXml画面定義.Xml委託
                newFrm変更.hXml画面定義.Xmlセット = mXml画面定義.Xmlセット
                newFrm変更.hXml画面定義.Xml値引1 = mXml画面定義.Xml値引1
                newFrm変更.hXml画面定義.Xml値引2 = mXml画面定義.Xml値引2
                newFrm変更.hXml画面定義.Xmlポイント = mXml画面定義.Xmlポイント
                newFrm変更.hXml画面定義.Xmlミックス = mXml画面定義.Xmlミックス
                newFrm変更.hXml画面定義.Xml棚番 = mXml画面定義.Xml棚番
                newFrm変更.hXml画面定義.Xml担当者 = mXml画面定義.Xml担当者
                newFrm変更.hXml画面定義.Xml酒級 = mXml画面定義.Xml酒級
                newFrm変更.hXml画面定義.Xml度数 = mXml画面定義.Xml度数
                newFrm変更.hXml画面定義.Xml容量 = mXml画面定義.Xml容量
                newFrm変更.hXml画面定義.Xml入り数 = mXml画面定義.Xml入り数
                newFrm変更.hXml画面定義.Xml単位 = mXml画面定義.Xml単位
                newFrm変更.hXml画面定義.Xml定価 = mXml画面定義.Xml定価
                newFrm変更.hXml画面定義.Xml移動平均 = mXml画面定義.Xml移動平均
                newFrm変更.hXml画面定義.Xml仕入先 = mXml画面定義.Xml仕入先
                newFrm変更.hXml画面定義.Xml売価込 = mXml画面定義.Xml売価込
                newFrm変更.hXml画面定義.Xml売価 = mXml画面定義.Xml売価
                newFrm変更.hXml画面定義.Xml原価込 = mXml画面定義.Xml原価込
                newFrm変更.hXml画面定義.Xml原価 = mXml画面定義.Xml原価
                newFrm変更.hXml画面定義.Xml特売価込 = mXml画面定義.Xml特売価込
                newFrm変更.hXml画面定義.Xml特売価 = mXml画面定義.Xml特売価
                newFrm変更.hXml画面定義.Xml特原価込 = mXml画面定義.Xml特原価込
                newFrm変更.hXml画面定義.Xml特原価 = mXml画面定義.Xml特原価
                newFrm変更.hXml画面定義.Xml仕入先1 = mXml画面定義.Xml仕入先1
                newFrm変更.hXml画面定義.Xml売価1込 = mXml画面定義.Xml売価1込
                newFrm変更.hXml画面定義.Xml売価1 = mXml画面定義.Xml売価1
                newFrm変更.hXml画面定義.Xml原価1込 = mXml画面定義.Xml原価1込
                newFrm変更.hXml画面定義.Xml原価1 = mXml画面定義.Xml原価1
                newFrm変更.hXml画面定義.Xml仕入先2 = mXml画面定義.Xml仕入先2
                newFrm変更.hXml画面定義.Xml売価2込 = mXml画面定義.Xml売価2込
                newFrm変更.hXml画面定義.Xml売価2 = mXml画面定義.Xml売価2
                newFrm変更.hXml画面定義.Xml原価2込 = mXml画面定義.Xml原価2込
                newFrm変更.hXml画面定義.Xml原価2 = mXml画面定義.Xml原価2
                newFrm変更.hXml画面定義.Xml顧客単価1 = mXml画面定義.Xml顧客単価1
                newFrm変更.hXml画面定義.Xml顧客単価2 = mXml画面定義.Xml顧客単価2
                newFrm変更.hXml画面定義.Xml顧客単価3 = mXml画面定義.Xml顧客単価3
                newFrm変更.hXml画面定義.Xml最終売上 = mXml画面定義.Xml最終売上
                newFrm変更.hXml画面定義.Xml最初仕入 = mXml画面定義.Xml最初仕入
                newFrm変更.hXml画面定義.Xml最終仕入 = mXml画面定義.Xml最終仕入
                newFrm変更.hXml画面定義.Xmlカラー番 = mXml画面定義.Xmlカラー番
                newFrm変更.hXml画面定義.Xmlサイズ番 = mXml画面定義.Xmlサイズ番
                newFrm変更.hXml画面定義.Xml季節 = mXml画面定義.Xml季節
                newFrm変更.hXml画面定義.Xml原価金額 = mXml画面定義.Xml原価金額
                newFrm変更.hXml画面定義.Xmlプレス = mXml画面定義.Xmlプレス
                newFrm変更.hXml画面定義.Xml企画1 = mXml画面定義.Xml企画1
                newFrm変更.hXml画面定義.Xml企画2 = mXml画面定義.Xml企画2
                newFrm変更.hXml画面定義.Xml企画3 = mXml画面定義.Xml企画3
                newFrm変更.hXml画面定義.Xml企画4 = mXml画面定義.Xml企画4
                newFrm変更.hXml画面定義.Xml企画5 = mXml画面定義.Xml企画5
                newFrm変更.hXml画面定義.Xml企画6 = mXml画面定義.Xml企画6
                newFrm変更.hXml画面定義.Xml品番1 = mXml画面定義.Xml品番1
                newFrm変更.hXml画面定義.Xml品番2 = mXml画面定義.Xml品番2
                newFrm変更.hXml画面定義.Xml在庫数量 = mXml画面定義.Xml在庫数量
                newFrm変更.hXml画面定義.Xml在庫下代 = mXml画面定義.Xml在庫下代
                newFrm変更.hXml画面定義.Xml在庫上代 = mXml画面定義.Xml在庫上代
                newFrm変更.hXml画面定義.Xml自由1 = mXml画面定義.Xml自由1
                newFrm変更.hXml画面定義.Xml緊急登録 = mXml画面定義.Xml緊急登録
                newFrm変更.hXml画面定義.Xml決済日付 = mXml画面定義.Xml決済日付
                newFrm変更.hXml画面定義.Xml顧客売価1 = mXml画面定義.Xml顧客売価1
                newFrm変更.hXml画面定義.Xml顧客売価2 = mXml画面定義.Xml顧客売価2
                newFrm変更.hXml画面定義.Xml顧客売価3 = mXml画面定義.Xml顧客売価3
                newFrm変更.hXml画面定義.Xml顧客売価4 = mXml画面定義.Xml顧客売価4
                newFrm変更.hXml画面定義.Xml顧客売価5 = mXml画面定義.Xml顧客売価5
                newFrm変更.hXml画面定義.Xml顧客売価6 = mXml画面定義.Xml顧客売価6
                newFrm変更.hXml画面定義.Xml顧客売価7 = mXml画面定義.Xml顧客売価7
                newFrm変更.hXml画面定義.Xml顧客売価8 = mXml画面定義.Xml顧客売価8
                newFrm変更.hXml画面定義.Xml顧客売価9 = mXml画面定義.Xml顧客売価9
                newFrm変更.hXml画面定義.Xml顧客売価10 = mXml画面定義.Xml顧客売価10
                newFrm変更.hXml画面定義.Xml顧客売価1S = mXml画面定義.Xml顧客売価1S
                newFrm変更.hXml画面定義.Xml顧客売価2S = mXml画面定義.Xml顧客売価2S
                newFrm変更.hXml画面定義.Xml顧客売価3S = mXml画面定義.Xml顧客売価3S
                newFrm変更.hXml画面定義.Xml顧客売価4S = mXml画面定義.Xml顧客売価4S
                newFrm変更.hXml画面定義.Xml顧客売価5S = mXml画面定義.Xml顧客売価5S
                newFrm変更.hXml画面定義.Xml顧客売価6S = mXml画面定義.Xml顧客売価6S
                newFrm変更.hXml画面定義.Xml顧客売価7S = mXml画面定義.Xml顧客売価7S
                newFrm変更.hXml画面定義.Xml顧客売価8S = mXml画面定義.Xml顧客売価8S
                newFrm変更.hXml画面定義.Xml顧客売価9S = mXml画面定義.Xml顧客売価9S
                newFrm変更.hXml画面定義.Xml顧客売価10S = mXml画面定義.Xml顧客売価10S
                newFrm変更.hXml画面定義.Xml発売日 = mXml画面定義.Xml発売日
                newFrm変更.hXml画面定義.Xml締切日 = mXml画面定義.Xml締切日
                newFrm変更.hXml画面定義.Xmlメモ = mXml画面定義.Xmlメモ
                newFrm変更.hXml画面定義.Xml売上値引率 = mXml画面定義.Xml売上値引率
                newFrm変更.hXml画面定義.Xml最小発注数 = mXml画面定義.Xml最小発注数                'H26/06/04
                newFrm変更.hXml画面定義.Xml最大発注数 = mXml画面定義.Xml最大発注数                'H26/06/04
                newFrm変更.hXml画面定義.Xml画像ファイル名 = mXml画面定義.Xml画像ファイル名            'H27/02/15
                newFrm変更.hXml画面定義.Xml免税区分 = mXml画面定義.Xml免税区分                      'H27/02/26
                newFrm変更.hXml画面定義.Xml付与ポイント = mXml画面定義.Xml付与ポイント              'H27/06/23
                newFrm変更.hXml画面定義.Xml発注区分 = mXml画面定義.Xml発注区分
                newFrm変更.hXml画面定義.Xml発注単位 = mXml画面定義.Xml発注単位
                newFrm変更.hXml画面定義.Xml発注停止 = mXml画面定義.Xml発注停止
                newFrm変更.hXml画面定義.Xml発注点 = mXml画面定義.Xml発注点
                newFrm変更.hXml画面定義.Xml適正在庫 = mXml画面定義.Xml適正在庫
                newFrm変更.hXml画面定義.Xmlパーセント歩積み = mXml画面定義.Xmlパーセント歩積み          'H27/12/02
                newFrm変更.hXml画面定義.Xml金額歩積み = mXml画面定義.Xml金額歩積み                  'H27/12/02
                newFrm変更.hXml画面定義.Xml歩積みフラグ = mXml画面定義.Xml歩積みフラグ              'H27/12/02
                newFrm変更.hXml画面定義.Xml素原価込 = mXml画面定義.Xml素原価込                      'H27/12/02
                newFrm変更.hXml画面定義.Xml素原価 = mXml画面定義.Xml素原価                          'H27/12/02
                newFrm変更.hXml画面定義.Xml素原価1込 = mXml画面定義.Xml素原価1込                      'H27/12/02
                newFrm変更.hXml画面定義.Xml素原価1 = mXml画面定義.Xml素原価1                          'H27/12/02
                newFrm変更.hXml画面定義.Xml素原価2込 = mXml画面定義.Xml素原価2込                      'H27/12/02
                newFrm変更.hXml画面定義.Xml素原価2 = mXml画面定義.Xml素原価2                          'H27/12/02
                newFrm変更.hXml画面定義.Xml特素原価込 = mXml画面定義.Xml特素原価込                      'H27/12/02
                newFrm変更.hXml画面定義.Xml特素原価 = mXml画面定義.Xml特素原価                          'H27/12/02
                newFrm変更.hXml画面定義.Xml帳票ヘッダーA = mXml画面定義.Xml帳票ヘッダーA
                newFrm変更.hXml画面定義.Xmlプリンター = mXml画面定義.Xmlプリンター
                ' Editable mode, unlike the F9 view.
                newFrm変更.gblnRead_only = False
                newFrm変更.ShowDialog()
                ' Resets the screen only when the dialog reports that it saved a definition, so a
                ' closed dialog leaves the loaded file and counts in place.
                If newFrm変更.gblnSetFlag = True Then
                    Call sub画面初期化()
                End If

                ' Repeats the store label test from the Shown handler against the definition as it
                ' stands after the dialog.
                If gudt項目Data(2).intFlag = 1 And gudt項目Data(2).intColam > 0 Then
                    lblTenpo.Visible = False
                    lblTenpoNM.Visible = False
                Else
                    lblTenpo.Visible = True
                    lblTenpoNM.Visible = True
                End If

                newFrm変更 = Nothing

                ' Redraws page 1 after the dialog closes.
                CntFP.cntsubFP_Disp(1)

                '#################################################################################################################
        End Select
        '#################################################################################################################

        e = 0

    End Sub

    '#####################################################################################
    '処理名　：処理区分画面設定
    '#####################################################################################
    Private Sub sub処理区分画面設定()

    End Sub

    ''' <summary>
    ''' Opens the master lookup for the item at intTag, and acts on a staff pick by running the
    ''' password check. Cancelling restores the key panel.
    ''' </summary>
    Private Sub subHome_Key_Down(ByVal intTag As Integer)


        Dim intWork As Integer

        ' The master kind comes from the item's column value. Only kind 14, the staff master, has
        ' any action below.
        intWork = gudt項目Data(intTag).intColam

        ' Both condition filters are turned off and zeroed, and the company comes from gintIni会社,
        ' so the lookup lists that company's whole master.
        Dim frmSUB As New frmMASTER_GET.mfrmMASTER_GET
        With frmSUB
            .mobjCmn = gobjCommDB
            .mcnnMate = gobjCommDB.mcnnMate
            .mblnInCond1_Flag = False
            .mstrInCond1_Name = ""
            .mlngInCond1_From = 0
            .mlngInCond1_To = 0
            .mblnInCond2_Flag = False
            .mstrInCond2_Name = ""
            .mlngInCond2_From = 0
            .mlngInCond2_To = 0
            .mintInMaster = intWork
            .mintInKaisya = gintIni会社
        End With

        ' Set before the dialog opens. If the lookup is cancelled it stays True, which makes the
        ' next subTANTO_Get skip its check.
        mblnChk_Cancel = True

        If frmSUB.mblnInCond1_Flag = True Then
            frmSUB.Height = 500
            If frmSUB.mblnInCond2_Flag = True Then
                frmSUB.Height = 525
            End If
        End If
        frmSUB.ShowDialog()

        If frmSUB.mblnOutFlag = True Then
            Select Case frmSUB.mintInMaster

                Case 14 '担当者マスタ

                    ' "0000" pads the picked code, so 42 becomes "0042". CLng reads it back as 42
                    ' in subTANTO_Get.
                    CntHP.mcntHP_NAME(8) = Format(frmSUB.mlngOutCD, "0000")

                    mblnChk_Cancel = False
                    ' Clears the cancel flag first so that the check runs. True then asks for the
                    ' password when the staff has one.
                    Call subTANTO_Get(True)

                    ' Moves focus to the next tab-stop control after the pick.
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                    Call subFkey_Function()

                Case 25 'その他

            End Select
        Else
            ' A cancelled staff lookup restores the key panel. Other tags leave it alone.
            If intTag = 0 Then
                Call subFkey_Function()
            End If
        End If

        frmSUB = Nothing

    End Sub

    '########################################################################################################################
    '　機能　： 担当者チェック
    '　返値　： 無し
    '########################################################################################################################
    Private Sub subTANTO_Get(ByVal blnCheck As Boolean)
        ' Checks the staff code in header slot 8 against the staff master. Only subTANTO_OK clears
        ' mblnERR_On, so a skipped check, an unknown code or a wrong password all leave it True.
        Dim blnRET As Boolean
        Dim lngTANTO As Long

        ' Set first so that every path that does not reach subTANTO_OK reports failure to the
        ' Shown loop.
        mblnERR_On = True

        'キャンセル時は担当者チェックしない
        If mblnChk_Cancel = False Then

            ' Slot text such as "00042" becomes 42.
            lngTANTO = CLng(CntHP.mcntHP_NAME(8))

            gobjTanto.mintKAISYA = gintIni会社
            gobjTanto.mlngCD = lngTANTO
            ' The code is checked together with the company from gintIni会社.
            blnRET = gobjTanto.fncTANTO_Check()
            If blnRET = True Then

                ' False means the code is accepted without a password, as in the startup check.
                If blnCheck = False Then
                    ' 初期起動の担当者ＯＫ  'H27/4/22

                    Call subTANTO_OK(lngTANTO)
                Else
                    'パスワードチェック
                    If gobjTanto.mintPassWord = 0 Then

                        ' A stored password of 0 means the staff has none, so the code is accepted
                        ' directly.
                        Call subTANTO_OK(lngTANTO)

                    Else
                        ' The dialog's value is compared with the stored one after it closes.
                        gobjPassWord.ShowDialog()
                        'パスワードチェック
                        If gobjTanto.mintPassWord = gobjPassWord.mintPassWord Then

                            Call subTANTO_OK(lngTANTO)

                        Else

                            ' A wrong password reopens the lookup, so the user can pick again or
                            ' cancel.
                            MsgBox("パスワードが違います。担当者入力できません")

                            mblnERR_On = True

                            Call subHome_Key_Down(0)

                        End If

                    End If

                End If
            Else
                ' An unknown code puts a notice in the name slot and reopens the lookup.
                CntHP.mcntHP_NAME(9) = "担当者未登録"

                mblnERR_On = True

                Call subHome_Key_Down(0)

            End If
        End If
        ' Redraws the header on every path, including a skipped check.
        CntHP.mcntHP_Disp()

        ' Cleared on exit so the next call checks again unless the cancel flag is set once more.
        mblnChk_Cancel = False

    End Sub

    ''' <summary>
    ''' Makes lngTANTO the staff in force. It writes the code as five digits (42 becomes "00042")
    ''' with the name beside it, and sets the global staff code and level. Clearing mblnERR_On is
    ''' what ends the Shown loop.
    ''' </summary>
    Private Sub subTANTO_OK(ByVal lngTANTO As Long)

        CntHP.mcntHP_NAME(8) = Format(lngTANTO, "00000")

        CntHP.mcntHP_NAME(9) = gobjTanto.mstrTANTO_Name

        glngIni担当者 = lngTANTO
        gintIni担当Level = gobjTanto.mintLevel

        mblnERR_On = False

    End Sub

End Class
