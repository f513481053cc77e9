Imports System.IO
Imports System.Text
Imports System.Xml.Serialization
Imports Oracle.DataAccess.Client

Namespace Global.jp.co.Brirolio.Vbac.common

    ''' <summary>初期設定ファイル (INI\Setting.xml) の内容。値はすべて文字列。</summary>
    <XmlRoot("Xml初期設定")>
    Public Class Xml初期設定Data
        ''' <summary>
        ''' XmlSerializer maps each public field to a child element of the same name under the
        ''' Xml初期設定 root, so renaming a field changes the file format; an element missing from the
        ''' file leaves its field Nothing, and a check such as XmlLOG = "1" then simply evaluates
        ''' False.
        ''' </summary>
        Public Xml会社 As String
        Public Xml店舗 As String
        Public Xml名称 As String
        Public Xml端末 As String
        Public Xml端末名称 As String
        Public Xml担当者 As String
        Public Xml複数起動 As String
        Public Xmlオラクル As String                        ''//DB接続文字列
        Public XmlCSV_READ_PATH As String                   ''//フォルダは相対ならプログラムの場所から
        Public XmlCSV_READ_PATHLast As String
        Public XmlCSV_READ_Last As String                   ''//1:前回のフォルダを使う
        Public XmlCSV_WRITE_PATH As String
        Public XmlCSV_WRITE_PATHLast As String
        Public XmlCSV_WRITE_Last As String
        Public XmlEXCEL_PATH As String
        Public XmlPDF_PATH As String
        Public XmlLOG_PATH As String
        Public XmlLOG As String                             ''//1:開始・終了ログを出す
        Public Xml端末Level As String
        Public Xml担当Level As String
        Public XmlメンテMode As String
        Public Xml実行チェック As String
        Public XmlSuperPassWord As String
        Public XmlPrintNo As String
        Public Xml検索 As String
        Public Xml処理店舗 As String
        Public Xmlプリンター As String
        Public Xml週開始曜日 As String
        Public Xml下代表示 As String
        Public XmlTotalPage As String
        Public Xml最終仕入Set As String
    End Class

    ''' <summary>共通クラス (gobjCommDB): 設定・DB接続・メッセージ・CSV・ログ</summary>
    Public Class clsCommDB

        ''' <summary>
        ''' Connection used by pfcGetSysdate and FncGET_MSG; pfcDBOpen must succeed before either is
        ''' called.
        ''' </summary>
        Public mcnnMate As New OracleConnection                 ''//DB接続
        ''' <summary>
        ''' Base folder for the settings file and every configured folder, combined in fncフォルダ and
        ''' fnc設定ファイル; it must be set before pfc共通開始, because with an empty value the relative paths
        ''' resolve against the process's current directory.
        ''' </summary>
        Public mstrPATH As String = ""                          ''//アプリケーションパス
        Public Xml初期設定 As New Xml初期設定Data                ''//初期設定
        Public mbln起動終了No_Log As Boolean                    ''//True:終了ログを出さない
        Public gintSYS_TYPE As Integer                          ''//システム種別 (1:水産)

        ''' <summary>
        ''' Eight digits always fit in Integer, so the yyyyMMdd text converts without overflow.
        ''' </summary>
        Public mintSYSDATE As Integer                           ''//DB日付 yyyyMMdd
        Public mintSYSDATE_Time As Integer                      ''//DB時刻 HHmmss
        Public mstrMsg_1 As String = ""                         ''//メッセージ

        ''//ＣＳＶ読込 (mintCSV_Read_Status 0:選択 1:ファイルなし 2:取消 3:例外)
        Public mstrCSV_Read_Title As String = ""
        Public mstrCSV_Read_Path As String = ""
        Public mstrCSV_Read_File_Name As String = ""            ''//入力:絞込み 出力:選んだファイル
        Public mstrCSV_Raed_Name As String = ""                 ''//初期ファイル名
        Public mintCSV_Read_Status As Integer

        ''//ＣＳＶ書込 (mintCSV_Write_Status 0:選択 1:ファイルなし 2:取消 3:例外)
        Public mstrCSV_Write_Title As String = ""
        Public mstrCSV_Write_Path As String = ""                ''//出力:選んだフォルダ
        Public mstrCSV_Write_Name As String = ""
        Public mstrCSV_Write_Filter As String = ""
        Public mstrCSV_Write_Filter_Chk As String = ""          ''//拡張子 (".CSV")
        Public mstrCSV_Write_File_Name As String = ""
        Public mintCSV_Write_Status As Integer

        ''' <summary>
        ''' The same encoding is used by pfcCSV_Write_Item and the log writer, so both CSV and log
        ''' files are written in Shift_JIS.
        ''' </summary>
        Private ReadOnly Shift_JIS As Encoding = Encoding.GetEncoding("Shift_JIS")

        ''' <summary>初期設定を読み、フォルダを用意する。読めなければ False。</summary>
        Public Function pfc共通開始() As Boolean
            ' Reading the settings and creating folders share one Try; any failure returns False
            ' without a log line, since the log folder itself comes from the settings being read.
            Try
                Dim serializer As New XmlSerializer(GetType(Xml初期設定Data))
                Using sr As New StreamReader(fnc設定ファイル(), Encoding.UTF8)
                    Xml初期設定 = CType(serializer.Deserialize(sr), Xml初期設定Data)
                End Using
                With Xml初期設定
                    ' CreateDirectory does nothing for an existing folder; if one of these four
                    ' elements is absent from the XML, Path.Combine receives Nothing and throws,
                    ' so startup returns False.
                    For Each strPath As String In New String() {.XmlCSV_READ_PATH, .XmlCSV_WRITE_PATH, .XmlPDF_PATH, .XmlLOG_PATH}
                        Directory.CreateDirectory(fncフォルダ(strPath))
                    Next
                End With
            Catch ex As Exception
                Return False
            End Try
            ' The start log is written only after the settings loaded and all four folders exist.
            If Xml初期設定.XmlLOG = "1" Then psbログ出力("開始", Application.ProductName, "", Nothing)
            Return True
        End Function

        ''' <summary>初期設定を書き戻し、終了ログを出す。</summary>
        Public Sub psb共通終了()
            ' The whole Xml初期設定 object is written back, so whatever values it holds at exit are
            ' saved to Setting.xml; a write failure is logged, and the end log is still attempted.
            Try
                Dim serializer As New XmlSerializer(GetType(Xml初期設定Data))
                Dim ns As New XmlSerializerNamespaces                  ''//xmlns は書かない
                ns.Add("", "")
                ' Append is False, so the file is rewritten each time; UTF8Encoding(False) writes
                ' no byte order mark, and the StreamReader in pfc共通開始 reads the file either way.
                Using sw As New StreamWriter(fnc設定ファイル(), False, New UTF8Encoding(False))
                    serializer.Serialize(sw, Xml初期設定, ns)
                End Using
            Catch ex As Exception
                psbログ出力ERR(Application.ProductName, fnc設定ファイル(), ex)
            End Try
            If Xml初期設定.XmlLOG = "1" AndAlso Not mbln起動終了No_Log Then
                psbログ出力("終了", Application.ProductName, "", Nothing)
            End If
        End Sub

        ''' <summary>設定の接続文字列で mcnnMate を開く。</summary>
        Public Function pfcDBOpen() As Boolean
            Try
                ' On failure the error is logged under "DB接続" and False is returned, so callers
                ' must check the result before any query.
                mcnnMate.ConnectionString = Xml初期設定.Xmlオラクル
                mcnnMate.Open()
                Return True
            Catch ex As Exception
                psbログ出力ERR(Application.ProductName, "DB接続", ex)
                Return False
            End Try
        End Function

        ''' <summary>DBの日付・時刻を mintSYSDATE / mintSYSDATE_Time へ。</summary>
        Public Function pfcGetSysdate() As Boolean
            ' Both values arrive as text and pass through CInt, which drops leading zeros: a time
            ' of "093005" becomes 93005, so format with "000000" to restore six digits.
            Dim strSQL As String = "SELECT TO_CHAR(SYSDATE,'YYYYMMDD') AS SDATE, TO_CHAR(SYSDATE,'HH24MISS') AS STIME FROM DUAL"
            Try
                Dim cmd As New OracleCommand(strSQL, mcnnMate)
                Dim rdr As OracleDataReader = cmd.ExecuteReader()
                ' DUAL yields exactly one row, so the result of Read is not checked.
                rdr.Read()
                mintSYSDATE = CInt(rdr.Item("SDATE"))
                mintSYSDATE_Time = CInt(rdr.Item("STIME"))
                rdr.Close()
                Return True
            Catch ex As Exception
                psbログ出力ERR(Application.ProductName, strSQL, ex)
                Return False
            End Try
        End Function

        ''' <summary>MESSAGE の番号 intFrom〜intTo の最初の文を mstrMsg_1 へ。あれば True。</summary>
        Public Function FncGET_MSG(ByVal intFrom As Integer, ByVal intTo As Integer) As Boolean
            ' BETWEEN includes both ends and ORDER BY NO makes the lowest number win;
            ' FncGET_MSG(100, 100) fetches message 100 alone. ODP.NET binds by position by
            ' default, so the parameters are added in placeholder order.
            Dim strSQL As String = "SELECT MSG FROM MESSAGE WHERE NO BETWEEN :NO_FROM AND :NO_TO ORDER BY NO"
            ' Cleared first, so a miss or an error leaves an empty message rather than the
            ' previous one.
            mstrMsg_1 = ""
            Try
                Dim cmd As New OracleCommand(strSQL, mcnnMate)
                cmd.Parameters.Add("NO_FROM", intFrom)
                cmd.Parameters.Add("NO_TO", intTo)
                Dim rdr As OracleDataReader = cmd.ExecuteReader()
                ' Assigning to the function name sets the return value, so a range with no rows
                ' returns False.
                FncGET_MSG = rdr.Read()
                If FncGET_MSG Then mstrMsg_1 = CStr(rdr.Item("MSG"))
                rdr.Close()
            Catch ex As Exception
                psbログ出力ERR(Application.ProductName, strSQL, ex)
                Return False
            End Try
        End Function

        ''' <summary>ＣＳＶ読込ファイルを選ぶ (結果は mintCSV_Read_Status)。</summary>
        Public Function pfcCSV_READ_Main() As Boolean
            Dim dlg As New OpenFileDialog
            Try
                dlg.Title = mstrCSV_Read_Title
                dlg.InitialDirectory = fncフォルダ(mstrCSV_Read_Path)
                ' The pattern in mstrCSV_Read_File_Name fills the filter in both cases: "*.CSV"
                ' gives "CSVファイル(*.CSV)|*.CSV;*.csv".
                dlg.Filter = "CSVファイル(" & mstrCSV_Read_File_Name & ")|" & mstrCSV_Read_File_Name & ";" & LCase(mstrCSV_Read_File_Name)
                ' Only a plain name with no wildcard is preset as the file name.
                If InStr(mstrCSV_Raed_Name, "*") = 0 Then dlg.FileName = mstrCSV_Raed_Name
                ' A typed name that does not exist is accepted here and reported as status 1
                ' instead of being refused by the dialog.
                dlg.CheckFileExists = False
                If dlg.ShowDialog() = DialogResult.OK Then
                    ' The pattern field is overwritten with the chosen full path, so callers must
                    ' set the pattern again before the next call.
                    mstrCSV_Read_File_Name = dlg.FileName
                    mstrCSV_Read_Path = Path.GetDirectoryName(dlg.FileName)
                    mintCSV_Read_Status = If(File.Exists(dlg.FileName), 0, 1)
                Else
                    mintCSV_Read_Status = 2
                End If
            Catch ex As Exception
                psbログ出力ERR(Application.ProductName, mstrCSV_Read_Title, ex)
                mintCSV_Read_Status = 3
            End Try
            ' Disposed after the Try, so it runs on the OK, cancel and exception paths; only
            ' status 0 returns True.
            dlg.Dispose()
            Return mintCSV_Read_Status = 0
        End Function

        ''' <summary>書込ファイルを選ぶ (結果は mstrCSV_Write_File_Name / mintCSV_Write_Status)。</summary>
        Public Function pfcCSV_Write_Main() As Boolean
            Dim dlg As New SaveFileDialog
            Try
                dlg.Title = mstrCSV_Write_Title
                dlg.InitialDirectory = fncフォルダ(mstrCSV_Write_Path)
                dlg.FileName = mstrCSV_Write_Name
                dlg.Filter = mstrCSV_Write_Filter
                If dlg.ShowDialog() = DialogResult.OK Then
                    mstrCSV_Write_File_Name = dlg.FileName
                    If mstrCSV_Write_File_Name = "" Then
                        mintCSV_Write_Status = 1
                    Else
                        ' The extension is compared case-insensitively: "out" becomes "out.CSV",
                        ' "out.csv" is kept, and "data.txt" becomes "data.txt.CSV".
                        If UCase(Path.GetExtension(mstrCSV_Write_File_Name)) <> UCase(mstrCSV_Write_Filter_Chk) Then
                            mstrCSV_Write_File_Name = mstrCSV_Write_File_Name & mstrCSV_Write_Filter_Chk
                        End If
                        ' The folder is remembered, so the next dialog opens where the last file
                        ' was saved.
                        mstrCSV_Write_Path = Path.GetDirectoryName(mstrCSV_Write_File_Name)
                        mintCSV_Write_Status = 0
                    End If
                Else
                    mintCSV_Write_Status = 2
                End If
            Catch ex As Exception
                psbログ出力ERR(Application.ProductName, mstrCSV_Write_Title, ex)
                mintCSV_Write_Status = 3
            End Try
            dlg.Dispose()
            Return mintCSV_Write_Status = 0
        End Function

        ''' <summary>mstrCSV_Write_File_Name へ１行 (Shift_JIS)。blnAppend False で上書き。</summary>
        Public Function pfcCSV_Write_Item(ByVal strPGMID As String, ByVal blnAppend As Boolean, ByVal strData As String) As Boolean
            Try
                ' Each call opens and closes the file; pass False on the first line to create or
                ' truncate it and True for the following lines.
                Using sw As New StreamWriter(mstrCSV_Write_File_Name, blnAppend, Shift_JIS)
                    sw.NewLine = vbCrLf
                    sw.WriteLine(strData)
                End Using
                Return True
            Catch ex As Exception
                ' Failures are logged under the caller's program ID with the target file name.
                psbログ出力ERR(strPGMID, mstrCSV_Write_File_Name, ex)
                Return False
            End Try
        End Function

        ''' <summary>エラーログ出力</summary>
        Public Sub psbログ出力ERR(ByVal strPGMID As String, ByVal strMsg As String, ByVal ex As Exception)
            psbログ出力("ERR", strPGMID, strMsg, ex)
        End Sub

        ''' <summary>ログフォルダの日別ファイルへ１行追記 (書けなくても処理は続ける)。</summary>
        Private Sub psbログ出力(ByVal str種別 As String, ByVal strPGMID As String, ByVal strMsg As String, ByVal ex As Exception)
            ' Every error is swallowed, so a missing or locked log folder never interrupts the
            ' caller.
            Try
                ' One file per day, named LOG_ followed by yyyyMMdd and .txt, in the configured
                ' log folder.
                Dim strFile As String = Path.Combine(fncフォルダ(Xml初期設定.XmlLOG_PATH), "LOG_" & Format(Now, "yyyyMMdd") & ".txt")
                ' Line layout: timestamp, kind (開始, 終了 or ERR), program ID, message, then the
                ' exception message when ex is given.
                Dim strLine As String = Format(Now, "yyyy/MM/dd HH:mm:ss") & "," & str種別 & "," & strPGMID & "," & strMsg
                If ex IsNot Nothing Then strLine = strLine & "," & ex.Message
                ' AppendAllText creates the day's file on its first line.
                File.AppendAllText(strFile, strLine & vbCrLf, Shift_JIS)
            Catch
            End Try
        End Sub

        ''' <summary>設定のフォルダ (相対ならプログラムの場所から)。</summary>
        Private Function fncフォルダ(ByVal strPath As String) As String
            ' Path.Combine returns a rooted strPath unchanged, so "LOG" becomes mstrPATH\LOG,
            ' while an absolute folder in the settings is used as written.
            Return Path.Combine(mstrPATH, strPath)
        End Function

        Private Function fnc設定ファイル() As String
            ' The same path is used for reading at start and writing at end.
            Return Path.Combine(mstrPATH, "INI", "Setting.xml")
        End Function

    End Class

End Namespace
