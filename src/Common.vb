''' <summary>
''' State that the calculation (MainForm), the result window and the report share.
''' </summary>
Public Module Common

    ''' <summary>計算結果テーブル: row 0 holds the tf values, row 1 the kN values. Reset after each use.</summary>
    Public tb As New DataTable

    ''' <summary>計算行</summary>
    Public intGyo As Integer

    ''' <summary>引揚力の判定 ("OK" / "NOT OK") and its sign (">" / "&lt;")</summary>
    Public strInHandan As String
    Public strInFugou As String

    ''' <summary>水平力の判定 ("OK" / "NOT OK") and its sign (">" / "&lt;")</summary>
    Public strSuiHandan As String
    Public strSuiFugou As String

    ''' <summary>The unit shown in the result window and printed: 0 tf, 1 kN.</summary>
    Public ResultrdoFlg As Integer

    ''' <summary>柱書: the heading note printed on the report.</summary>
    Public Ipbox As String = ""

    ''' <summary>Cuts value to the given number of decimals: 22.555295 to 3 gives 22.555.</summary>
    Public Function ToRoundDown(ByVal value As Decimal, ByVal digits As Integer) As Decimal
        Dim scale As Decimal = CDec(10 ^ digits)
        Return Decimal.Truncate(value * scale) / scale
    End Function

End Module
