' Part of a Windows form's class. It holds the form's labels, check boxes and group box, the
' Oracle connection, command, reader and transaction that its methods share, and settings for an
' XML screen definition file. The constructor calls InitializeComponent first, so the control
' fields are set before any other code uses them. Dispose releases the designer's component
' container before the base form cleans up.
Imports System.Text
Imports System.Threading.Thread
Imports Microsoft.VisualBasic.FileIO

Imports Oracle.DataAccess.Client
Imports System.Xml.Serialization

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ProductCsvImportForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblTenpo As System.Windows.Forms.Label
    Friend WithEvents lblTenpoNM As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkUPDATE As System.Windows.Forms.CheckBox
    Friend WithEvents chkNEW As System.Windows.Forms.CheckBox
    Friend WithEvents lbl種別 As System.Windows.Forms.Label
    Friend WithEvents lblヘッド As System.Windows.Forms.Label
    Friend WithEvents lblRead_Co As System.Windows.Forms.Label
    Friend WithEvents lblSyori_Co As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblTouroku_ICo As System.Windows.Forms.Label
    Friend WithEvents lblTouroku_i As System.Windows.Forms.Label
    Friend WithEvents lblTouroku_UCo As System.Windows.Forms.Label
    Friend WithEvents lblTouroku_u As System.Windows.Forms.Label
    Friend WithEvents lblHinbanCo As System.Windows.Forms.Label
    Friend WithEvents lblHinban As System.Windows.Forms.Label
    Friend WithEvents lblLastSiireCo As System.Windows.Forms.Label
    Friend WithEvents lblLastSiire As System.Windows.Forms.Label

#Region "  クラス内 共通変数  "

    ''///オラクル関連 定義
    Private mblnDBOpen As Boolean                           ''//DBオープンフラグ
    ''' <summary>
    ''' These are public and shared across the form, so every method that uses them works on the
    ''' same connection and on whatever transaction mtrnOracle holds.
    ''' </summary>
    Public mcnnMate As New OracleConnection                ''//DB変数
    Public mtrnOracle As OracleTransaction  ''//トランザクション
    Public mcmdMate As New OracleCommand                   ''//共通コマンド
    Public mdrdMate As OracleDataReader                    ''//共通データリーダー

    Public mXml画面定義 As XmlData = Nothing

    ''' <summary>
    ''' VB array bounds are inclusive, so Fkey(24) gives 25 flags, indexed 0 through 24.
    ''' </summary>
    Private Fkey(24) As Boolean                             '//ファンクションキー制御

    Private mblnChk_Cancel As Boolean '非表示項目チェック
    Private mblnERR_On As Boolean   ''//エラー発生時 
    Private mblnFButton_On As Boolean
    Private mconCONTROL As New Control                    ''//コントロール判別用
    Private mlbl処理区分 As New Label

    Private mintBumon As Integer                            '↓各ValidatingEventへの進入を防ぐ為のもの
#End Region

#Region " 初期情報 "
    Public mstr画面定義_File As String = "\INI\H1280MH_商品CSV取込.xml"
    Public mstrXml画面定義_File As String
    Public Shift_JIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
    ''' <summary>
    ''' Created once per form instance and bound to the XmlData type.
    ''' </summary>
    Public serializer As New XmlSerializer(GetType(XmlData))
#End Region

    Private mintHasu As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only when disposing is True. On the finalizer path, managed
        ' components are left alone. The base form's Dispose runs in both cases.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
