''' <summary>消費税計算 (gobj共通TAX)</summary>
Public Class cls共通TAX

    Public mdecTAXInData As Decimal                     ''//税込額
    Public mdecTAXOutData As Decimal                    ''//税抜額
    Public mintTAX As Integer                           ''//税率 (%)
    Public mintInType As Integer                        ''//端数 0:切捨て 1:切上げ 2:四捨五入
    Public mintInKeta As Integer                        ''//小数桁数

    ''' <summary>税抜額 → 税込額 (税額 = 税抜 × 税率 ÷ 100 を端数処理)</summary>
    Public Sub subTAXIN()
        mdecTAXInData = mdecTAXOutData + fnc端数処理(mdecTAXOutData * mintTAX / 100, mintInType, mintInKeta)
    End Sub

    ''' <summary>税込額 → 税抜額 (税額 = 税込 × 税率 ÷ (100 + 税率) を端数処理)</summary>
    Public Sub subTAXOut()
        mdecTAXOutData = mdecTAXInData - fnc端数処理(mdecTAXInData * mintTAX / (100 + mintTAX), mintInType, mintInKeta)
    End Sub

    ''' <summary>端数処理 (0:切捨て 1:切上げ 2:四捨五入、intKeta は小数桁数)</summary>
    Friend Shared Function fnc端数処理(ByVal decData As Decimal, ByVal intType As Integer, ByVal intKeta As Integer) As Decimal
        Dim decKeta As Decimal = CDec(10 ^ intKeta)
        Select Case intType
            Case 1
                Return Math.Sign(decData) * Math.Ceiling(Math.Abs(decData) * decKeta) / decKeta
            Case 2
                Return Math.Round(decData, intKeta, MidpointRounding.AwayFromZero)
            Case Else
                Return Decimal.Truncate(decData * decKeta) / decKeta
        End Select
    End Function

End Class

''' <summary>％歩積み計算 (gobj共通BUDUMI): 歩積み後 = 歩積み前 × (100 + ％) ÷ 100</summary>
Public Class cls共通BUDUMI

    Public mdecBUDUMIInData As Decimal                  ''//歩積み後 (原価 − 歩積み金額)
    Public mdecBUDUMIOutData As Decimal                 ''//歩積み前 (素原価)
    Public mdecBUDUMIP As Decimal                       ''//％歩積み
    Public mintInType As Integer                        ''//端数 0:切捨て 1:切上げ 2:四捨五入
    Public mintInKeta As Integer                        ''//小数桁数

    ''' <summary>歩積み後 → 歩積み前</summary>
    Public Sub subBUDUMIOut()
        mdecBUDUMIOutData = cls共通TAX.fnc端数処理(mdecBUDUMIInData * 100 / (100 + mdecBUDUMIP), mintInType, mintInKeta)
    End Sub

    ''' <summary>歩積み前 → 歩積み後</summary>
    Public Sub subBUDUMIIN()
        mdecBUDUMIInData = cls共通TAX.fnc端数処理(mdecBUDUMIOutData * (100 + mdecBUDUMIP) / 100, mintInType, mintInKeta)
    End Sub

End Class

''' <summary>ＪＡＮチェックデジット (gobjJan)</summary>
Public Class clsJAN

    Public mlngInJAN As Long                            ''//チェックするコード (末尾がチェックデジット)

    ''' <summary>末尾の桁がモジュラス10 (ウェイト3・1) のチェックデジットと合えば True</summary>
    Public Function fncＪＡＮ_Chk() As Boolean
        Return fncCD_Get(mlngInJAN \ 10) = mlngInJAN Mod 10
    End Function

    ''' <summary>コード (チェックデジット無し) のチェックデジット: 右から 3,1,3,1… を掛けた和</summary>
    Friend Shared Function fncCD_Get(ByVal lngCD As Long) As Integer
        Dim intSum As Integer = 0
        Dim intWeight As Integer = 3
        Do While lngCD > 0
            intSum += CInt(lngCD Mod 10) * intWeight
            intWeight = 4 - intWeight
            lngCD \= 10
        Loop
        Return (10 - intSum Mod 10) Mod 10
    End Function

End Class
