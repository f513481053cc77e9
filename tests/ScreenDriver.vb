Imports System.IO
Imports System.Reflection
Imports Oracle.DataAccess.Client

''' <summary>
''' Runs ProductCsvImportForm as the program does (fresh globals, the form shown under Xvfb), presses
''' its function keys and answers the modal windows it opens: queued answers first, any other
''' message box is noted and closed with OK.
''' </summary>
Public Class ScreenDriver
    Implements IDisposable

    Public ReadOnly Form As ProductCsvImportForm
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly mAnswers As New Queue(Of Action(Of Form))
    Private WithEvents mTimer As New Timer With {.Interval = 150}
    Public Shared ReadOnly Dir As String = AppDomain.CurrentDomain.BaseDirectory

    Private ReadOnly mstrSettings As String = File.ReadAllText(TestDatabase.SettingsPath())

    ''' <param name="actStart">Answers to the modal windows that the start opens.</param>
    ''' <param name="strSql">Run after the masters are loaded, before the start.</param>
    Public Sub New(Optional ByVal blnKeepDefinition As Boolean = False, Optional ByVal actStart As Action(Of Form)() = Nothing, Optional ByVal strSql As String = "")
        NewGlobals()
        Sql(File.ReadAllText(Path.Combine(Dir, "data", "masters.sql")) & strSql)
        If Not blnKeepDefinition Then File.Delete(DefinitionFile)
        If actStart IsNot Nothing Then Array.ForEach(actStart, AddressOf Answer)
        mTimer.Start()
        Form = New ProductCsvImportForm
        Form.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>The form's FormClosed releases the global objects: make them anew as the program starts them.</summary>
    Private Shared Sub NewGlobals()
        For Each fld As FieldInfo In GetType(modH1280MH).GetFields(BindingFlags.Public Or BindingFlags.Static)
            If fld.Name.StartsWith("gobj") OrElse fld.Name.StartsWith("gFrm") OrElse fld.Name.StartsWith("gdtb") Then
                fld.SetValue(Nothing, Activator.CreateInstance(fld.FieldType))
            End If
        Next
    End Sub

    Public Shared ReadOnly Property DefinitionFile As String
        Get
            Return Path.Combine(Dir, "INI", "H1280MH_商品CSV取込.xml")
        End Get
    End Property

    ''' <summary>Starts once with the default definition, edits its entries (text → text) and starts again on it.</summary>
    Public Shared Function Defined(ParamArray strEdits() As String) As ScreenDriver
        Using New ScreenDriver : End Using
        Dim enc = Text.Encoding.GetEncoding("shift_jis")
        Dim strXml As String = File.ReadAllText(DefinitionFile, enc)
        For i = 0 To strEdits.Length - 1 Step 2
            Assert.Contains(strEdits(i), strXml)
            strXml = strXml.Replace(strEdits(i), strEdits(i + 1))
        Next
        File.WriteAllText(DefinitionFile, strXml, enc)
        Return New ScreenDriver(blnKeepDefinition:=True)
    End Function

    ''' <summary>The next modal window is answered by this action.</summary>
    Public Sub Answer(ByVal act As Action(Of Form))
        mAnswers.Enqueue(act)
    End Sub

    ''' <summary>The next file dialog gets this file name and Open/Save.</summary>
    Public Sub AnswerFile(ByVal strFile As String)
        Answer(Sub(f)
                   f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = strFile
                   f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
               End Sub)
    End Sub

    ''' <summary>A function key as the panel raises it (13 to 24 are the Shift row).</summary>
    Public Sub Press(ByVal intKey As Integer)
        Form.CntFP.cntFkey_Down_Chk(intKey)
        Application.DoEvents()
    End Sub

    Public Function Key(ByVal intKey As Integer) As Boolean
        Return Form.CntFP.mcntFPintF_FUNC(intKey)
    End Function

    Private Sub mTimer_Tick(sender As Object, e As EventArgs) Handles mTimer.Tick
        ' The top visible form: Mono leaves its hidden print status dialog among the open forms.
        Dim frmTop As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible)
        If frmTop Is Nothing OrElse frmTop Is Form Then Exit Sub
        If mAnswers.Count > 0 Then
            mAnswers.Dequeue()(frmTop)
        ElseIf frmTop.GetType().Name = "MessageBoxForm" Then
            Messages.Add(CStr(frmTop.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frmTop)))
            frmTop.Controls.OfType(Of Button)().First().PerformClick()
        End If
    End Sub

    ''' <summary>A CSV in the tests' CSV folder: the type line, the header line, then the rows.</summary>
    Public Shared Function WriteCsv(ByVal strName As String, ParamArray strRows() As String) As String
        Dim strFile As String = Path.Combine(Dir, "CSV", strName)
        Directory.CreateDirectory(Path.GetDirectoryName(strFile))
        File.WriteAllLines(strFile, {"種別", "ヘッダー"}.Concat(strRows))
        Return strFile
    End Function

    ''' <summary>One row of the default definition (122 columns): column number → value, the rest empty.</summary>
    Public Shared Function Row(ParamArray colValues() As Object) As String
        Dim strField(121) As String
        For i = 0 To colValues.Length - 1 Step 2
            strField(CInt(colValues(i)) - 1) = CStr(colValues(i + 1))
        Next
        Return String.Join(",", strField)
    End Function

    ''' <summary>F11 on the file, then F10.</summary>
    Public Sub Read(ByVal strFile As String)
        AnswerFile(strFile)
        Press(11)
        Press(10)
    End Sub

    Public Shared Sub Sql(ByVal strSQL As String)
        Using cnn = TestDatabase.OpenConnection()
            TestDatabase.Exec(cnn, strSQL)
        End Using
    End Sub

    Public Shared Function Scalar(ByVal strSQL As String) As Object
        Using cnn = TestDatabase.OpenConnection()
            Dim rdr = New OracleCommand(strSQL, cnn).ExecuteReader()
            rdr.Read()
            Scalar = rdr(0)
            rdr.Close()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        mTimer.Stop()
        If Not Form.IsDisposed Then Form.Close()
        Form.Dispose()
        File.WriteAllText(TestDatabase.SettingsPath(), mstrSettings)    ' closing the form wrote them
        NewGlobals()        ' and again for the tests that use the globals without the form
    End Sub

End Class
