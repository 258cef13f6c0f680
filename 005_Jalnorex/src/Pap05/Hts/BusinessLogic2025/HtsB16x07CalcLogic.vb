Option Strict On
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
''' <summary>
''' As in the neighbouring class, CalcControl and CalcBeppyo both hand the DataSet to Calc and
''' return it unchanged.
''' </summary>
<ClassVersionAttribute("1.0.1")> _
Public Class HtsB16x07CalcLogic
    Inherits BusinessLogicBase

    Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        Return Calc(UserContext, ds)
    End Function


    Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        Return Calc(UserContext, ds)
    End Function


    ''' <summary>
    ''' Only the first header row is updated, and UserContext is not read.
    ''' </summary>
    Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        Dim row As DataRow = ds.Tables("M_HtsB16x07").Rows(0)
        Dim dt As DataTable = ds.Tables("M_HtsB16x07Meisai")
        Dim i As Integer

        '当期取得額計
        row("TokiShutokuGakuTotal") = DBNull.Value

        ' Example: an acquisition of 1,000 with a 300 compression reserve gives 700 for that row.
        ' A second row of 500 and 0 brings the header total to 1,200. Nothing is clamped, so a
        ' reserve above cost makes the row negative and lowers the total. With no rows, the header
        ' total stays DBNull.
        For i = 0 To dt.Rows.Count - 1

            '当期取得差引額 = 当期取得額－圧縮引当額
            dt.Rows(i)("SashihikiShutokuGaku") = NDec(dt.Rows(i)("ShutokuGaku")) - NDec(dt.Rows(i)("AsshukuHikiateGaku"))

            '当期取得差引額集計
            row("TokiShutokuGakuTotal") = NDec(row("TokiShutokuGakuTotal")) + NDec(dt.Rows(i)("SashihikiShutokuGaku"))

        Next

        Return ds
    End Function


End Class
End Namespace
