Option Explicit On

Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports System.Text.RegularExpressions

''' <summary>
''' 資本金等の額 集計クラス
''' </summary>
''' <remarks>財務会計の科目情報（C_ZaiInyoKamokuInfo）のうち、内部コードが対象の行の残高を合計する。</remarks>
Public Class ShihonJoyokinAccumulator

    ''' <summary>集計対象の内部コード</summary>
    Public Property NaibuCodes As List(Of Integer)

    ''' <summary>対象行の残高合計</summary>
    Public Property ZandakaTotal As Decimal

    ''' <summary>
    ''' 科目行の内部コードが集計対象か
    ''' </summary>
    ''' <remarks>数字だけの内部コードだけを対象とする（frmHtsZaiInyo.ReadDs と同じ判定）。</remarks>
    Public Function MatchesNaibuCode(ByVal kamokuRow As DataRow) As Boolean
        Dim naibuCode As String = NStr(kamokuRow.Item("NaibuCode"))
        ' Only codes made entirely of digits qualify, so a value such as "-5" or "12A" returns
        ' False here before any integer conversion is attempted.
        If Not Regex.IsMatch(naibuCode, "^[0-9]+$") Then
            Return False
        End If
        ' When NaibuCodes is Nothing, no row matches; otherwise the digit string is compared as an
        ' integer against the list.
        Return NaibuCodes IsNot Nothing AndAlso NaibuCodes.Contains(NInt(naibuCode))
    End Function

    ''' <summary>
    ''' 科目行の残高を合計に加える
    ''' </summary>
    Public Sub AddZandaka(ByVal kamokuRow As DataRow)
        ' This does not check MatchesNaibuCode, so every row passed in is added, and the total
        ' keeps growing across calls from its Decimal default of zero.
        ZandakaTotal += NDec(kamokuRow.Item("Zandaka"))
    End Sub

End Class
