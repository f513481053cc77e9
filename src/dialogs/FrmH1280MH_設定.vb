Imports System.Drawing.Printing

''' <summary>設定画面 (Shift+F5): ＣＳＶ読込・書出フォルダ、ＰＤＦフォルダ、プリンター</summary>
Public Class FrmH1280MH_設定
    Inherits Form

    Private mtxtCSV_READ_PATH As New TextBox
    Private mtxtCSV_WRITE_PATH As New TextBox
    Private mtxtPDF_PATH As New TextBox
    Private mcmbプリンター As New ComboBox
    Private WithEvents mbtnOK As New Button
    Private WithEvents mbtnCancel As New Button

    Public Sub New()
        ' The two arrays are matched by index: label i captions input control i, and the loop
        ' below lays the four rows out 30 pixels apart, each label 4 pixels lower than its input
        ' so the text lines up.
        Dim strName() As String = {"ＣＳＶ読込フォルダ", "ＣＳＶ書出フォルダ", "ＰＤＦフォルダ", "プリンター"}
        Dim ctlInput() As Control = {mtxtCSV_READ_PATH, mtxtCSV_WRITE_PATH, mtxtPDF_PATH, mcmbプリンター}
        Dim i As Integer

        Me.Text = "設定"
        Me.ClientSize = New Size(480, 170)
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        For i = 0 To 3
            Dim lblName As New Label
            lblName.SetBounds(10, 14 + i * 30, 120, 20)
            lblName.Text = strName(i)
            ctlInput(i).SetBounds(135, 10 + i * 30, 335, 20)
            Me.Controls.Add(lblName)
            Me.Controls.Add(ctlInput(i))
        Next
        mbtnOK.SetBounds(290, 132, 85, 28)
        mbtnOK.Text = "ＯＫ"
        mbtnCancel.SetBounds(385, 132, 85, 28)
        mbtnCancel.Text = "キャンセル"
        Me.Controls.AddRange(New Control() {mbtnOK, mbtnCancel})
        Me.AcceptButton = mbtnOK
        Me.CancelButton = mbtnCancel
    End Sub

    ''' <summary>
    ''' The inputs start from the current gstrIni globals, and the printer list from the printers
    ''' installed on this machine.
    ''' </summary>
    Private Sub FrmH1280MH_設定_Load(sender As Object, e As EventArgs) Handles Me.Load
        mtxtCSV_READ_PATH.Text = gstrIniCSV_READ_PATH
        mtxtCSV_WRITE_PATH.Text = gstrIniCSV_WRITE_PATH
        mtxtPDF_PATH.Text = gstrIniPDF_PATH
        For Each strPrinter As String In PrinterSettings.InstalledPrinters
            mcmbプリンター.Items.Add(strPrinter)
        Next
        ' The combo box keeps its default editable style, so setting Text shows the saved printer
        ' name even when it is not among the installed printers.
        mcmbプリンター.Text = gstrIniプリンター
    End Sub

    ''' <summary>入力を有効にし、終了時に書き出す初期設定へも入れる</summary>
    Private Sub mbtnOK_Click(sender As Object, e As EventArgs) Handles mbtnOK.Click
        ' The globals are changed first so the running program uses the new folders and printer at
        ' once; the same values then go into gobjCommDB.Xml初期設定, which is what carries them into
        ' the stored settings.
        gstrIniCSV_READ_PATH = mtxtCSV_READ_PATH.Text
        gstrIniCSV_WRITE_PATH = mtxtCSV_WRITE_PATH.Text
        gstrIniPDF_PATH = mtxtPDF_PATH.Text
        gstrIniプリンター = mcmbプリンター.Text

        With gobjCommDB.Xml初期設定
            .XmlCSV_READ_PATH = gstrIniCSV_READ_PATH
            .XmlCSV_WRITE_PATH = gstrIniCSV_WRITE_PATH
            .XmlPDF_PATH = gstrIniPDF_PATH
            .Xmlプリンター = gstrIniプリンター
        End With
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel only closes: nothing typed is copied, so the globals and the stored settings stay as
    ''' they were.
    ''' </summary>
    Private Sub mbtnCancel_Click(sender As Object, e As EventArgs) Handles mbtnCancel.Click
        Me.Close()
    End Sub

End Class
