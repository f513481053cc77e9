Imports System.IO

''' <summary>Each job of the main screen, started from its key, its result read from the screen, files or tables.</summary>
Public Class ScreenTests

    Private Shared ReadOnly GoodRows As String() = {
        ScreenDriver.Row(1, "4901234567894", 3, "りんご", 7, 10, 104, 1, 27, 130, 28, 120, 30, 80),
        ScreenDriver.Row(1, "4902102072618", 3, "みかん", 7, 20, 104, 1, 28, 200)}

    <Fact>
    Public Sub StartShowsHeaderAndKeysAndWritesDefaultDefinition()
        Using s As New ScreenDriver
            With s.Form.CntHP
                Assert.Equal({"商品ＣＳＶ取込  処理", "H1280MH", "Ver 1.0.0.0", "1", "1", "1", "山田"},
                             { .mcntHP_NAME(0), .mcntHP_NAME(1), .mcntHP_NAME(2), .mcntHP_NAME(4), .mcntHP_NAME(6), .mcntHP_NAME(8), .mcntHP_NAME(9)})
            End With
            Assert.True(s.Key(11) AndAlso s.Key(9) AndAlso s.Key(1))
            Assert.False(s.Key(10) OrElse s.Key(12) OrElse s.Key(5))
            Assert.True(File.Exists(ScreenDriver.DefinitionFile))
            Assert.Equal("商品ＣＳＶ取込オリジナル", s.Form.TitleLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub F11CountsTheRowsAndF10GivesOkAndNgCounts()
        Dim strFile = ScreenDriver.WriteCsv("f10.csv", GoodRows.Concat({ScreenDriver.Row(1, "4901234567890", 3, "check digit", 7, 10, 104, 1)}).ToArray())
        Using s As New ScreenDriver
            s.AnswerFile(strFile)
            s.Press(11)
            Assert.Equal("3", s.Form.lblRead_Co.Text)
            Assert.True(s.Key(10))
            s.Press(10)
            Assert.Equal({"2", "1"}, {s.Form.lblOK_Co.Text, s.Form.lblNG_Co.Text})
            Assert.True(s.Key(12) AndAlso s.Key(5) AndAlso s.Key(8))
        End Using
    End Sub

End Class
