Imports System.IO

''' <summary>
''' 画面定義の確認 (F9 読取専用) と変更 (Shift+F9)。行 nn は項目番号 nn の定義 (対象・列・ＭＦﾁｪｯｸ)。
''' </summary>
Partial Public Class FrmH1280MH_変更
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The check boxes, labels and text boxes for each definition row follow one naming rule: a
    ''' prefix (ChkT, ChkM, lblM, TxtC) plus the row number. The rule matters because fnc行Control
    ''' finds them by name, not through these fields. A row with no ChkM control keeps its stored MF
    ''' value.
    ''' </summary>
    Friend WithEvents CheckBox1, CheckBox28, ChkHeder, ChkM01, ChkM02, ChkM03, ChkM04, ChkM05, ChkM06, ChkM07 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkM08, ChkM09, ChkM10, ChkM11, ChkM12, ChkM13, ChkM14, ChkM15, ChkM16, ChkM17 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkM18, ChkM19, ChkM20, ChkM21, ChkM22, ChkM23, ChkM24, ChkM25, ChkM26, ChkM27 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkM29, ChkM30, ChkM31, ChkM32, ChkM33, ChkM34, ChkM35, ChkM36, ChkM37, ChkM38 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkM39, ChkM40, ChkM41, ChkM42, ChkM43, ChkM44, ChkM45, ChkM46, ChkM47, ChkM48 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkM49, ChkM50, ChkM51, ChkM52, ChkM53, ChkM54, ChkM55, ChkM56, ChkM57, ChkM58 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkM59, ChkM60, ChkM61, ChkM62, ChkM63, ChkM64, ChkM65, ChkM66, ChkM67, ChkM68 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkM69, ChkM70, ChkM71, ChkM72, ChkM73, ChkM74, ChkM75, ChkM76, ChkM77, ChkM78 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkM79, ChkM80, ChkM81, ChkM82, ChkM83, ChkM84, ChkM85, ChkM86, ChkM87, ChkM88 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkM89, ChkM90, ChkM91, ChkM92, ChkM93, ChkM94, ChkM95, ChkM96, ChkM97, ChkM98 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkM99, ChkM100, ChkM101, ChkM102, ChkM103, ChkM104, ChkM105, ChkM106, ChkM107, ChkM108 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkM109, ChkM110, ChkM111, ChkM112, ChkM113, ChkM114, ChkM115, ChkM116, ChkM117, ChkM118 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkM119, ChkM120, ChkM121, ChkSyobetu, chkSyohnAuto, ChkT01, ChkT02, ChkT03, ChkT04, ChkT05 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT06, ChkT07, ChkT08, ChkT09, ChkT10, ChkT11, ChkT12, ChkT13, ChkT14, ChkT15 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT16, ChkT17, ChkT18, ChkT19, ChkT20, ChkT21, ChkT22, ChkT23, ChkT24, ChkT25 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT26, ChkT27, ChkT28, ChkT29, ChkT30, ChkT31, ChkT32, ChkT33, ChkT34, ChkT35 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT36, ChkT37, ChkT38, ChkT39, ChkT40, ChkT41, ChkT42, ChkT43, ChkT44, ChkT45 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT46, ChkT47, ChkT48, ChkT49, ChkT50, ChkT51, ChkT52, ChkT53, ChkT54, ChkT55 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT56, ChkT57, ChkT58, ChkT59, ChkT60, ChkT61, ChkT62, ChkT63, ChkT64, ChkT65 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT66, ChkT67, ChkT68, ChkT69, ChkT70, ChkT71, ChkT72, ChkT73, ChkT74, ChkT75 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT76, ChkT77, ChkT78, ChkT79, ChkT80, ChkT81, ChkT82, ChkT83, ChkT84, ChkT85 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT86, ChkT87, ChkT88, ChkT89, ChkT90, ChkT91, ChkT92, ChkT93, ChkT94, ChkT95 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT96, ChkT97, ChkT98, ChkT99, ChkT100, ChkT101, ChkT102, ChkT103, ChkT104, ChkT105 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT106, ChkT107, ChkT108, ChkT109, ChkT110, ChkT111, ChkT112, ChkT113, ChkT114, ChkT115 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT116, ChkT117, ChkT118, ChkT119, ChkT120, ChkT121 As System.Windows.Forms.CheckBox
    Friend WithEvents CntFP As cntFkeyPanel.cntFkeyPanel
    Friend WithEvents CntHP As cntHaedPanel.cntHeadPanel
    Friend WithEvents Label1, Label2, Label3, Label4, Label5, Label6, Label23, Label24, Label25, Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27, Label28, Label30, Label31, Label32, Label34, Label35, Label36, lblH1, lblM01 As System.Windows.Forms.Label
    Friend WithEvents lblM02, lblM03, lblM04, lblM05, lblM06, lblM07, lblM08, lblM09, lblM10, lblM11 As System.Windows.Forms.Label
    Friend WithEvents lblM12, lblM13, lblM14, lblM15, lblM16, lblM17, lblM18, lblM19, lblM20, lblM21 As System.Windows.Forms.Label
    Friend WithEvents lblM22, lblM23, lblM24, lblM25, lblM26, lblM27, lblM28, lblM29, lblM30, lblM31 As System.Windows.Forms.Label
    Friend WithEvents lblM32, lblM33, lblM34, lblM35, lblM36, lblM37, lblM38, lblM39, lblM40, lblM41 As System.Windows.Forms.Label
    Friend WithEvents lblM42, lblM43, lblM44, lblM45, lblM46, lblM47, lblM48, lblM49, lblM50, lblM51 As System.Windows.Forms.Label
    Friend WithEvents lblM52, lblM53, lblM54, lblM55, lblM56, lblM57, lblM58, lblM59, lblM60, lblM61 As System.Windows.Forms.Label
    Friend WithEvents lblM62, lblM63, lblM64, lblM65, lblM66, lblM67, lblM68, lblM69, lblM70, lblM71 As System.Windows.Forms.Label
    Friend WithEvents lblM72, lblM73, lblM74, lblM75, lblM76, lblM77, lblM78, lblM79, lblM80, lblM81 As System.Windows.Forms.Label
    Friend WithEvents lblM82, lblM83, lblM84, lblM85, lblM86, lblM87, lblM88, lblM89, lblM90, lblM91 As System.Windows.Forms.Label
    Friend WithEvents lblM92, lblM93, lblM94, lblM95, lblM96, lblM97, lblM98, lblM99, lblM100, lblM101 As System.Windows.Forms.Label
    Friend WithEvents lblM102, lblM103, lblM104, lblM105, lblM106, lblM107, lblM108, lblM109, lblM110, lblM111 As System.Windows.Forms.Label
    Friend WithEvents lblM112, lblM113, lblM114, lblM115, lblM116, lblM117, lblM118, lblM119, lblM120, lblM121 As System.Windows.Forms.Label
    Friend WithEvents lblSyohnAuto As System.Windows.Forms.Label
    ''' <summary>
    ''' TxtC holds each row's column number. On save it passes through Val and a three-digit format,
    ''' so any text is accepted: "7" is stored as "007" and "abc" as "000".
    ''' </summary>
    Friend WithEvents TxtC01, TxtC02, TxtC03, TxtC04, TxtC05, TxtC06, TxtC07, TxtC08, TxtC09, TxtC10 As NnsTextBox.NnsTextBox
    Friend WithEvents TxtC11, TxtC12, TxtC13, TxtC14, TxtC15, TxtC16, TxtC17, TxtC18, TxtC19, TxtC20 As NnsTextBox.NnsTextBox
    Friend WithEvents TxtC21, TxtC22, TxtC23, TxtC24, TxtC25, TxtC26, TxtC27, TxtC28, TxtC29, TxtC30 As NnsTextBox.NnsTextBox
    Friend WithEvents TxtC31, TxtC32, TxtC33, TxtC34, TxtC35, TxtC36, TxtC37, TxtC38, TxtC39, TxtC40 As NnsTextBox.NnsTextBox
    Friend WithEvents TxtC41, TxtC42, TxtC43, TxtC44, TxtC45, TxtC46, TxtC47, TxtC48, TxtC49, TxtC50 As NnsTextBox.NnsTextBox
    Friend WithEvents TxtC51, TxtC52, TxtC53, TxtC54, TxtC55, TxtC56, TxtC57, TxtC58, TxtC59, TxtC60 As NnsTextBox.NnsTextBox
    Friend WithEvents TxtC61, TxtC62, TxtC63, TxtC64, TxtC65, TxtC66, TxtC67, TxtC68, TxtC69, TxtC70 As NnsTextBox.NnsTextBox
    Friend WithEvents TxtC71, TxtC72, TxtC73, TxtC74, TxtC75, TxtC76, TxtC77, TxtC78, TxtC79, TxtC80 As NnsTextBox.NnsTextBox
    Friend WithEvents TxtC81, TxtC82, TxtC83, TxtC84, TxtC85, TxtC86, TxtC87, TxtC88, TxtC89, TxtC90 As NnsTextBox.NnsTextBox
    Friend WithEvents TxtC91, TxtC92, TxtC93, TxtC94, TxtC95, TxtC96, TxtC97, TxtC98, TxtC99, TxtC100 As NnsTextBox.NnsTextBox
    Friend WithEvents TxtC101, TxtC102, TxtC103, TxtC104, txtC105, txtC106, TxtC107, TxtC108, txtC109, txtC110 As NnsTextBox.NnsTextBox
    Friend WithEvents txtC111, txtC112, txtC113, txtC114, txtC115, txtC116, txtC117, txtC118, txtC119, txtC120 As NnsTextBox.NnsTextBox
    Friend WithEvents txtC121, txtName, txtSyubetu_Nm As NnsTextBox.NnsTextBox

    ''' <summary>
    ''' The definition is a structure, so this form edits its own copy. The main form sees the
    ''' changes only when sub確定処理 assigns the copy back.
    ''' </summary>
    Public hXml画面定義 As ProductCsvImportForm.XmlData     ''//変更する定義 (呼出し元が設定)
    ''' <summary>
    ''' True also makes Load replace any caller-set definition with the main form's current one, and
    ''' it turns off the 確定 key.
    ''' </summary>
    Public gblnRead_only As Boolean                         ''//True:定義確認 (読取専用)
    ''' <summary>
    ''' Only sub確定処理 sets this, just before it closes the form, so the caller can tell a saved close
    ''' from an F1 close.
    ''' </summary>
    Public gblnSetFlag As Boolean                           ''//True:確定して保存した

    ''' <summary>行番号 (=項目番号) ごとの定義フィールド名。空は定義なし。</summary>
    Private Shared ReadOnly mstr行Field() As String = {
        "", "", "Xml店舗", "Xml商品", "Xmlサブ", "Xml漢字",
        "Xmlカナ", "Xml規格", "Xml部門", "Xmlメーカー", "Xmlクラス", "Xmlレポ",
        "Xml品番", "Xmlカラー", "Xmlサイズ", "Xml税売上", "Xml税仕入", "Xml委託",
        "Xmlセット", "Xml値引1", "Xml値引2", "Xmlポイント", "Xmlミックス", "Xml棚番",
        "Xml担当者", "Xml酒級", "Xml度数", "Xml容量", "Xml入り数", "Xml単位",
        "Xml定価", "Xml移動平均", "Xml仕入先", "Xml売価込", "Xml売価", "Xml原価込",
        "Xml原価", "Xml特売価込", "Xml特売価", "Xml特原価込", "Xml特原価", "Xml仕入先1",
        "Xml売価1込", "Xml売価1", "Xml原価1込", "Xml原価1", "Xml仕入先2", "Xml売価2込",
        "Xml売価2", "Xml原価2込", "Xml原価2", "Xml顧客単価1", "Xml顧客単価2", "Xml顧客単価3",
        "Xml最終売上", "Xml最初仕入", "Xml最終仕入", "Xmlカラー番", "Xmlサイズ番", "Xml季節",
        "Xml原価金額", "Xmlプレス", "Xml企画1", "Xml企画2", "Xml企画3", "Xml企画4",
        "Xml企画5", "Xml企画6", "Xml品番1", "Xml品番2", "Xml在庫数量", "Xml在庫下代",
        "Xml在庫上代", "Xml自由1", "Xml緊急登録", "Xml決済日付", "Xml顧客売価1", "Xml顧客売価1S",
        "Xml顧客売価2", "Xml顧客売価2S", "Xml顧客売価3", "Xml顧客売価3S", "Xml顧客売価4", "Xml顧客売価4S",
        "Xml顧客売価5", "Xml顧客売価5S", "Xml顧客売価6", "Xml顧客売価6S", "Xml顧客売価7", "Xml顧客売価7S",
        "Xml顧客売価8", "Xml顧客売価8S", "Xml顧客売価9", "Xml顧客売価9S", "Xml顧客売価10", "Xml顧客売価10S",
        "Xml発売日", "Xml締切日", "Xmlメモ", "Xml売上値引率", "Xml最小発注数", "Xml最大発注数",
        "Xml画像ファイル名", "Xml免税区分", "Xml付与ポイント", "", "Xml発注区分", "Xml発注単位",
        "Xml発注停止", "Xml発注点", "Xml適正在庫", "Xmlパーセント歩積み", "Xml金額歩積み", "Xml歩積みフラグ",
        "Xml素原価込", "Xml素原価", "Xml素原価1込", "Xml素原価1", "Xml素原価2込", "Xml素原価2",
        "Xml特素原価込", "Xml特素原価"
    }

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Load fills every control from the definition, locks the inputs in read-only mode, and then
    ''' sets up the header and function-key panels.
    ''' </summary>
    Private Sub FrmH1280MH_変更_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim frmMain As ProductCsvImportForm = fncMainForm()
        Dim intI As Integer
        Dim pSpritData() As String

        ' 定義確認は現在有効な定義を表示する
        If gblnRead_only = True AndAlso frmMain IsNot Nothing Then hXml画面定義 = frmMain.mXml画面定義

        ' Definition values are comma-separated strings, and element 1 is the display name. The
        ' value needs at least two elements or the indexing fails.
        txtName.Text = Trim(Split(hXml画面定義.Xml名称, ",")(1))
        pSpritData = Split(hXml画面定義.Xml種別, ",")
        txtSyubetu_Nm.Text = Trim(pSpritData(1))
        ' Element 2 holds a flag written as "0001" or "0000". CInt turns "0001" into 1, so only a
        ' value equal to 1 checks the box.
        ChkSyobetu.Checked = (CInt(pSpritData(2)) = 1)
        ChkHeder.Checked = (CInt(Split(hXml画面定義.Xmlヘダー, ",")(2)) = 1)
        ' This setting lives in item 3 of the in-memory item data, not in the definition
        ' structure, so it is read and written apart from the XML.
        chkSyohnAuto.Checked = (gudt項目Data(3).intSyohnAuto = 1)

        ' Rows run from 2 to the last table index, 121. Indexes 0, 1 and 105 have no field name,
        ' so they are skipped and their controls stay untouched.
        For intI = 2 To mstr行Field.Length - 1
            If mstr行Field(intI) = "" Then Continue For
            ' Each row's elements are: 1 the label text, 2 the target flag, 3 the column number
            ' and 4 the MF flag. For elements 1 to 4 of 売価, 0001, 012 and 00000, the row shows 売価,
            ' checks ChkT, puts "12" in TxtC (CInt drops the zeros) and clears ChkM.
            pSpritData = Split(fncField(intI), ",")
            fnc行Control("lblM", intI).Text = Trim(pSpritData(1))
            ' Unlike the header flags, any value above zero counts as checked here.
            CType(fnc行Control("ChkT", intI), CheckBox).Checked = (CInt(pSpritData(2)) > 0)
            fnc行Control("TxtC", intI).Text = CStr(CInt(pSpritData(3)))
            If fnc行Control("ChkM", intI) IsNot Nothing Then
                CType(fnc行Control("ChkM", intI), CheckBox).Checked = (CInt(pSpritData(4)) > 0)
            End If
        Next

        ' 読取専用は入力不可
        If gblnRead_only = True Then
            ' Only the form's direct children are visited, so controls inside a container keep
            ' their enabled state.
            For Each con As Control In Me.Controls
                If TypeOf con Is TextBox OrElse TypeOf con Is CheckBox Then con.Enabled = False
            Next
        End If

        ' Each panel is initialised first, then its arrays are filled, and the display call comes
        ' last.
        CntHP.mcntHP_Init()
        CntHP.mcntHP_NAME(0) = If(gblnRead_only, "定義確認", "定義変更")
        CntHP.mcntHP_NAME(1) = gstrPGMID
        CntHP.mcntHP_NAME(2) = gstrVER
        CntHP.mcntHP_Disp()
        CntFP.mcntFP_Init()
        CntFP.mcntFPintF_FUNC(1) = True
        CntFP.mcntFPstrL_NAME(1) = "F1"
        CntFP.mcntFPstrB_NAME(1) = "終了"
        CntFP.mcntFPcolBColor(1) = Color.LightCoral
        CntFP.mcntFPcolFColor(1) = Color.Black
        ' In read-only mode the 確定 key is turned off, which leaves only F1 (終了).
        CntFP.mcntFPintF_FUNC(C_F確定) = Not gblnRead_only
        CntFP.mcntFPstrL_NAME(C_F確定) = "F" & C_F確定
        CntFP.mcntFPstrB_NAME(C_F確定) = "確定"
        CntFP.mcntFPcolBColor(C_F確定) = gcolB変更
        CntFP.mcntFPcolFColor(C_F確定) = gcolF変更
        CntFP.cntsubFP_Disp(1)
    End Sub

    Private Sub FrmH1280MH_変更_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        ' F1 to F12 map to 1 to 12. For example, F9 gives F9 − (F1 − 1) = 9, the number used in
        ' the cases of CntFP_cntFkey_Down.
        If e.KeyCode >= Keys.F1 AndAlso e.KeyCode <= Keys.F12 Then CntFP.cntFkey_Down_Chk(e.KeyCode - (Keys.F1 - 1))
    End Sub

    ''' <summary>
    ''' e is the key number. Key 1 closes without saving, so gblnSetFlag stays as it was.
    ''' </summary>
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down
        Select Case e
            Case 1
                Me.Close()
            Case C_F確定
                Call sub確定処理()
        End Select
    End Sub

    ''' <summary>変更した行を定義に戻し、定義ファイルを保存して現在の定義を更新する。</summary>
    Private Sub sub確定処理()
        ' The main form must be open, because its file path, encoding and serializer are used for
        ' the save.
        Dim frmMain As ProductCsvImportForm = fncMainForm()
        Dim intI As Integer
        Dim pSpritData() As String

        ' Each header value is split, only the edited elements are replaced, and the array is
        ' joined back. The other elements keep their stored text.
        pSpritData = Split(hXml画面定義.Xml名称, ",")
        pSpritData(1) = txtName.Text
        hXml画面定義.Xml名称 = Join(pSpritData, ",")
        pSpritData = Split(hXml画面定義.Xml種別, ",")
        pSpritData(1) = txtSyubetu_Nm.Text
        ' Flags are written in the four-digit form that Load reads with CInt.
        pSpritData(2) = If(ChkSyobetu.Checked, "0001", "0000")
        hXml画面定義.Xml種別 = Join(pSpritData, ",")
        pSpritData = Split(hXml画面定義.Xmlヘダー, ",")
        pSpritData(2) = If(ChkHeder.Checked, "0001", "0000")
        hXml画面定義.Xmlヘダー = Join(pSpritData, ",")

        For intI = 2 To mstr行Field.Length - 1
            If mstr行Field(intI) = "" Then Continue For
            ' The row is re-read from the definition, not rebuilt, so element 0 and any elements
            ' after 4 keep their text. The label text is never written back.
            pSpritData = Split(fncField(intI), ",")
            pSpritData(2) = If(CType(fnc行Control("ChkT", intI), CheckBox).Checked, "0001", "0000")
            ' Val reads the leading number and Format pads it to three digits. So "12" becomes
            ' "012", "12abc" also becomes "012", and "1234" stays "1234".
            pSpritData(3) = Format(Val(fnc行Control("TxtC", intI).Text), "000")
            If fnc行Control("ChkM", intI) IsNot Nothing Then
                ' The MF flag uses five digits, unlike the four-digit target flag. Load reads both
                ' with CInt, so either width works there.
                pSpritData(4) = If(CType(fnc行Control("ChkM", intI), CheckBox).Checked, "00001", "00000")
            End If
            ' The write must go through subField_Set, because changing pSpritData alone leaves the
            ' definition unchanged.
            subField_Set(intI, Join(pSpritData, ","))
        Next

        ' subXML_NoFile と同じ保存 (XmlSerializer, Shift_JIS, 同じファイル)
        Dim sw As StreamWriter = New StreamWriter(frmMain.mstrXml画面定義_File, False, frmMain.Shift_JIS)
        frmMain.serializer.Serialize(sw, hXml画面定義)
        sw.Close()

        ' The main form gets the saved definition and then rebuilds its item data from it, so the
        ' change takes effect without reloading the file.
        frmMain.mXml画面定義 = hXml画面定義
        frmMain.subXml_to_項目Data()
        ' This is set after the rebuild, so the checkbox value is what item 3 holds when the form
        ' closes.
        gudt項目Data(3).intSyohnAuto = If(chkSyohnAuto.Checked, 1, 0)

        gblnSetFlag = True
        Me.Close()
    End Sub

    Private Function fncMainForm() As ProductCsvImportForm
        Return Application.OpenForms.OfType(Of ProductCsvImportForm)().FirstOrDefault()
    End Function

    Private Function fnc行Control(ByVal strHead As String, ByVal intI As Integer) As Control
        ' Format pads to two digits, so row 5 looks for "TxtC05" and row 105 for "TxtC105". Find
        ' compares names without regard to case and searches only the form's direct children. It
        ' returns Nothing when no control has that name.
        Dim con() As Control = Me.Controls.Find(strHead & Format(intI, "00"), False)
        If con.Length = 0 Then Return Nothing
        Return con(0)
    End Function

    Private Function fncField(ByVal intI As Integer) As String
        ' The field whose name is in the table is read by reflection. The table's names must match
        ' the structure's fields exactly, because GetField returns Nothing otherwise and the call
        ' fails.
        Return CStr(GetType(ProductCsvImportForm.XmlData).GetField(mstr行Field(intI)).GetValue(hXml画面定義))
    End Function

    Private Sub subField_Set(ByVal intI As Integer, ByVal strValue As String)
        Dim objData As ValueType = hXml画面定義                 ''//Object だと VB が引数で箱を写すので ValueType
        ' SetValue changes the boxed copy held in objData, not hXml画面定義 itself.
        GetType(ProductCsvImportForm.XmlData).GetField(mstr行Field(intI)).SetValue(objData, strValue)
        ' Unboxing the changed copy back is what stores the new value; without this line the edit
        ' is lost.
        hXml画面定義 = CType(objData, ProductCsvImportForm.XmlData)
    End Sub

End Class
