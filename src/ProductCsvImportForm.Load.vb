' When the form loads, its handler prepares the whole program before any import work. It fixes the
' window style, runs common startup, and then either opens a database connection or reuses one
' that is already open. It passes that single connection and the common DB object to every
' master-access object, copies the XML initial settings into globals, and reads a series of
' company option values. The order matters: the connection must be handed out and the company code
' read before any master lookup runs. If startup or the connection fails, a message is shown and
' End stops the process.
Partial Class ProductCsvImportForm
    Inherits System.Windows.Forms.Form

    Private Sub mFrmH1280MH_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'バージョン表示用グローバル変数設定  2003/02/06
        gstrVER = "Ver " & Me.ProductVersion

        '最大化ボックスを無効
        Me.ControlBox = False
        Me.Text = " "

        'サイズ変更グリップを表示しない
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        ' A fixed 3D border together with the hidden size grip keeps the user from resizing the
        ' form.
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D

        ' ======================================================================================================
        gstrAPL_PATH = System.Windows.Forms.Application.StartupPath     'アプリケーションパスを取得
        ' The startup path must be set before pfc共通開始 runs on the next step.
        gobjCommDB.mstrPATH = gstrAPL_PATH                              'アプリパスを設定

        ' End stops the application at once, without the normal form closing sequence, so nothing
        ' after a failed start is reached.
        If gobjCommDB.pfc共通開始() = False Then                        '初期処理正常？
            MsgBox("プログラム開始できませんでした。強制終了いたします。")
            End
        End If

        ' An already open mcnnMate is reused. mblnDBOpen records whether this form opened the
        ' connection itself (True) or borrowed it (False), which decides whether it must
        ' disconnect on exit.
        If mcnnMate.State = ConnectionState.Closed Then                 'データベース未接続

            If gobjCommDB.pfcDBOpen() = False Then                      ' データベース接続処理失敗
                MsgBox("データベースに接続できませんでした。強制終了いたします。")
                End
            End If

            ' The newly opened connection is copied back into the form field, so both references
            ' point to the same connection.
            mcnnMate = gobjCommDB.mcnnMate

            mblnDBOpen = True       'データベース接続フラグをTRUE

        Else

            ' In the borrowed case the copy goes the other way: the form's open connection is
            ' pushed into the common DB object.
            gobjCommDB.mcnnMate = mcnnMate    'SBTnnサブシステムのデータベース接続を使用
            mblnDBOpen = False                '終了時の切断不要

        End If

        ' Every master object shares the one connection and, below, the one common DB object. This
        ' must happen before any fncその他名_get or fncシステム_get call further down. gFrm店舗選択 takes the
        ' DB object through gobjcommDB instead of mobjcommDB.
        gobjTenpo.mcnnMate = gobjCommDB.mcnnMate
        gobjBumon.mcnnMate = gobjCommDB.mcnnMate
        gobjTanto.mcnnMate = gobjCommDB.mcnnMate
        gobjSiire.mcnnMate = gobjCommDB.mcnnMate
        gobjSystm.mcnnMate = gobjCommDB.mcnnMate
        gobjMaker.mcnnMate = gobjCommDB.mcnnMate
        gobjClass.mcnnMate = gobjCommDB.mcnnMate
        gobjHinban.mcnnMate = gobjCommDB.mcnnMate
        gobjSname.mcnnMate = gobjCommDB.mcnnMate
        gobjSyohn.mcnnMate = gobjCommDB.mcnnMate
        gobjSyohnpr.mcnnMate = gobjCommDB.mcnnMate
        gobjLastSiire.mcnnMate = gobjCommDB.mcnnMate
        gobjSyohn_H.mcnnMate = gobjCommDB.mcnnMate
        gobjTaxMF.mcnnMate = gobjCommDB.mcnnMate
        gFrm店舗選択.mcnnMate = gobjCommDB.mcnnMate
        gobjSyohn配列.mcnnMate = gobjCommDB.mcnnMate
        gobjTenpo.mobjcommDB = gobjCommDB
        gobjBumon.mobjcommDB = gobjCommDB
        gobjTanto.mobjcommDB = gobjCommDB
        gobjSiire.mobjcommDB = gobjCommDB
        gobjSystm.mobjcommDB = gobjCommDB
        gobjMaker.mobjcommDB = gobjCommDB
        gobjClass.mobjcommDB = gobjCommDB
        gobjHinban.mobjcommDB = gobjCommDB
        gobjSname.mobjcommDB = gobjCommDB
        gobjSyohn.mobjcommDB = gobjCommDB
        gobjSyohnpr.mobjcommDB = gobjCommDB
        gobjLastSiire.mobjcommDB = gobjCommDB
        gobjTaxMF.mobjcommDB = gobjCommDB
        gobjSyohn_H.mobjcommDB = gobjCommDB
        gFrm店舗選択.gobjcommDB = gobjCommDB
        gobjSyohn配列.mobjcommDB = gobjCommDB

        ' pfcGetSysdate fills mintSYSDATE and mintSYSDATE_Time, which are read on the next two
        ' lines.
        gobjCommDB.pfcGetSysdate()
        gintSTART_Date = gobjCommDB.mintSYSDATE
        gintSTART_Time = gobjCommDB.mintSYSDATE_Time
        ' gintIni会社 becomes the company key for every option lookup below, so these copies must
        ' come first.
        gintIni会社 = gobjCommDB.Xml初期設定.Xml会社
        gintIni店舗 = gobjCommDB.Xml初期設定.Xml店舗
        gstrIni名称 = gobjCommDB.Xml初期設定.Xml名称
        gintIni端末 = gobjCommDB.Xml初期設定.Xml端末
        gstrIni端末名称 = gobjCommDB.Xml初期設定.Xml端末名称
        glngIni担当者 = gobjCommDB.Xml初期設定.Xml担当者
        gintInt複数起動 = gobjCommDB.Xml初期設定.Xml複数起動
        gstrIniオラクル = gobjCommDB.Xml初期設定.Xmlオラクル
        gstrIniCSV_READ_PATH = gobjCommDB.Xml初期設定.XmlCSV_READ_PATH
        gstrIniCSV_READ_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_READ_PATHLast
        gintIniCSV_READ_Last = gobjCommDB.Xml初期設定.XmlCSV_READ_Last
        gstrIniCSV_WRITE_PATH = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATH
        gstrIniCSV_WRITE_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast
        gintIniCSV_WRITE_Last = gobjCommDB.Xml初期設定.XmlCSV_WRITE_Last
        gstrIniEXCEL_PATH = gobjCommDB.Xml初期設定.XmlEXCEL_PATH
        gstrIniPDF_PATH = gobjCommDB.Xml初期設定.XmlPDF_PATH
        gstrIniLOG_PATH = gobjCommDB.Xml初期設定.XmlLOG_PATH
        gstrIniLOG = gobjCommDB.Xml初期設定.XmlLOG
        gintIni端末Level = gobjCommDB.Xml初期設定.Xml端末Level
        gintIni担当Level = gobjCommDB.Xml初期設定.Xml担当Level
        gintIniメンテMode = gobjCommDB.Xml初期設定.XmlメンテMode
        gblnIni実行chk = gobjCommDB.Xml初期設定.Xml実行チェック
        gintIniSuperPassWord = gobjCommDB.Xml初期設定.XmlSuperPassWord
        gintIniPrintNo = gobjCommDB.Xml初期設定.XmlPrintNo
        gintIni検索 = gobjCommDB.Xml初期設定.Xml検索
        gintIni処理店舗 = gobjCommDB.Xml初期設定.Xml処理店舗
        gstrIniプリンター = gobjCommDB.Xml初期設定.Xmlプリンター
        gintIni週開始曜日 = gobjCommDB.Xml初期設定.Xml週開始曜日
        gintIni下代表示 = gobjCommDB.Xml初期設定.Xml下代表示
        gintIniTotalPage = gobjCommDB.Xml初期設定.XmlTotalPage
        gintIni最終仕入Set = gobjCommDB.Xml初期設定.Xml最終仕入Set
        ' Each option follows the same pattern: reset to 0, then look up with company, main 999
        ' and a sub number. The value stays 0 when the lookup returns False. Convert.ToInt32
        ' rounds a Decimal to the nearest integer with ties to even, so 1.5 gives 2 and 2.5 gives
        ' 2.
        gintInI商品変更履歴 = 0
        With gobjSname
            .mudtSNAME(0).mintKAISYA = gintIni会社
            .mudtSNAME(0).mintMAIN = 999
            .mudtSNAME(0).mlngSUB = 32
            If .fncその他名_get() = True Then
                gintInI商品変更履歴 = Convert.ToInt32(.mudtSNAME(0).mdecVALUE1)    '商品変更履歴 0:処理しない  1:処理する
            End If
        End With
        ' Sub 83 uses only VALUE1.
        gintJAN_Head = 0
        With gobjSname
            .mudtSNAME(0).mintKAISYA = gintIni会社
            .mudtSNAME(0).mintMAIN = 999
            .mudtSNAME(0).mlngSUB = 83
            If .fncその他名_get() = True Then
                gintJAN_Head = Convert.ToInt32(.mudtSNAME(0).mdecVALUE1)
            End If
        End With
        ' Sub 227 feeds two settings, one from VALUE1 and one from VALUE2, and both stay 0 if the
        ' row is missing.
        gintAutoTaxInOut_In = 0
        gintAutoTaxInOut_Up = 0
        With gobjSname
            .mudtSNAME(0).mintKAISYA = gintIni会社
            .mudtSNAME(0).mintMAIN = 999
            .mudtSNAME(0).mlngSUB = 227
            If .fncその他名_get() = True Then
                gintAutoTaxInOut_In = Convert.ToInt32(.mudtSNAME(0).mdecVALUE1)
                gintAutoTaxInOut_Up = Convert.ToInt32(.mudtSNAME(0).mdecVALUE2)
            End If
        End With
        ' Unlike the name lookups, the system record is cleared with subシステム_Clear_All before the
        ' company key is set, and mintHasu keeps its reset value of 0 if no row is found.
        mintHasu = 0
        With gobjSystm
            .subシステム_Clear_All()
            .mudtSYSTM(0).mintKAISYA = gintIni会社
            If .fncシステム_get() = True Then
                mintHasu = .mudtSYSTM(0).mintHASU
            End If
        End With
        gintUpCommaSyori = 0
        With gobjSname
            .mudtSNAME(0).mintKAISYA = gintIni会社
            .mudtSNAME(0).mintMAIN = 999
            .mudtSNAME(0).mlngSUB = 228
            If .fncその他名_get() = True Then
                gintUpCommaSyori = Convert.ToInt32(.mudtSNAME(0).mdecVALUE1)    '上代カンマ処理   0:処理しない  1:処理する
            End If
        End With
        ' Sub 275 gives both the on/off switch (VALUE1) and the update scope (VALUE2).
        gintHinban_Syori = 0
        gintHinban_Update = 0
        With gobjSname
            .mudtSNAME(0).mintKAISYA = gintIni会社
            .mudtSNAME(0).mintMAIN = 999
            .mudtSNAME(0).mlngSUB = 275
            If .fncその他名_get() = True Then
                gintHinban_Syori = Convert.ToInt32(.mudtSNAME(0).mdecVALUE1)    '品番更新について 0:しない  1:する
                gintHinban_Update = Convert.ToInt32(.mudtSNAME(0).mdecVALUE2)    '品番更新について 0:売変変更のみ  1:不再以外  2:不再含む
            End If
        End With
        ' Sub 284 supplies the defaults used for new department tax settings.
        gintBUMON_TAX = 0
        gintBUMON_PBAISU = 0
        With gobjSname
            .mudtSNAME(0).mintKAISYA = gintIni会社
            .mudtSNAME(0).mintMAIN = 999
            .mudtSNAME(0).mlngSUB = 284
            If .fncその他名_get() = True Then
                gintBUMON_TAX = Convert.ToInt32(.mudtSNAME(0).mdecVALUE1)    '新規のとき部門マスタの消費税区分0:なし  1:内税  2:外税
                gintBUMON_PBAISU = Convert.ToInt32(.mudtSNAME(0).mdecVALUE2)    '新規のとき部門マスタの消費税率の%
            End If
        End With
        ' Sub 40 is the last lookup; gint店舗固定 stays 0 unless that row exists.
        gint店舗固定 = 0
        With gobjSname
            .mudtSNAME(0).mintKAISYA = gintIni会社
            .mudtSNAME(0).mintMAIN = 999
            .mudtSNAME(0).mlngSUB = 40
            If .fncその他名_get() = True Then
                gint店舗固定 = Convert.ToInt32(.mudtSNAME(0).mdecVALUE1)    '0:店舗固定でない 1:商品入力から開始
            End If
        End With
    End Sub


End Class
