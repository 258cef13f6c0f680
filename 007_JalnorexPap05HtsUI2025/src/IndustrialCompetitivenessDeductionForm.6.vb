' Zeroes the amounts on a meisai row whose business-year range is incomplete, and runs two
' aggregations through HtsB06x06fCalcLogicGW. Both aggregations convert ShinkokushoInputData into
' a DataSet and send it with UserContext. HtsCommon.SetCalcData then copies the returned DataSet
' back into ShinkokushoInputData, so that object is the state shared by every step. CalcBeppyo
' calls GetData(False) before the round trip and SetData after it, while CalcControl calls
' neither.
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsB06x06f
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' 事業年度（自・至）のいずれかが未入力の場合、該当する金額を0にクリア
    ''' </summary>
    Private Sub CheckBlankJigyoNendo(ByVal row As HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisaiRow)

        ' Each block tests one numbered From/To pair and clears only the amounts with the same
        ' group and number. If either end is DBNull.Value, the amounts become 0. For example,
        ' From1 set and To1 null zeroes ChushoKikaiShutokuChokaKoseigaku1 and leaves group 2 as it
        ' is. When both ends are present, nothing is written, and a value already zeroed is never
        ' restored here.
        If row.NChushoKikaiShutokuJigyonendoFrom1 Is System.DBNull.Value OrElse row.NChushoKikaiShutokuJigyonendoTo1 Is System.DBNull.Value Then
            row.ChushoKikaiShutokuChokaKoseigaku1 = 0
        End If
        ' The pairs are independent, so one missing year clears only that pair's amounts and not
        ' the rest of the row.
        If row.NChushoKikaiShutokuJigyonendoFrom2 Is System.DBNull.Value OrElse row.NChushoKikaiShutokuJigyonendoTo2 Is System.DBNull.Value Then
            row.ChushoKikaiShutokuChokaKoseigaku2 = 0
        End If
        ' The Okinawa, ChushoTokuteiKeieiKojo, SangyoKyosoryoku and FukkoSangyoKikaiShutoku groups
        ' clear two amounts per pair, the TokiKojoKanogaku or KojoKanogaku amount and the
        ' ChokaKoseigaku amount. ChushoKikai and KyuyoUp clear only one.
        If row.NOkinawaKikaishutokuJigyonendoFrom1 Is System.DBNull.Value OrElse row.NOkinawaKikaishutokuJigyonendoTo1 Is System.DBNull.Value Then
            row.OkinawaKikaishutokuTokiKojoKanogaku1 = 0
            row.OkinawaKikaishutokuChokaKoseigaku1 = 0
        End If
        If row.NOkinawaKikaishutokuJigyonendoFrom2 Is System.DBNull.Value OrElse row.NOkinawaKikaishutokuJigyonendoTo2 Is System.DBNull.Value Then
            row.OkinawaKikaishutokuTokiKojoKanogaku2 = 0
            row.OkinawaKikaishutokuChokaKoseigaku2 = 0
        End If
        If row.NOkinawaKikaishutokuJigyonendoFrom3 Is System.DBNull.Value OrElse row.NOkinawaKikaishutokuJigyonendoTo3 Is System.DBNull.Value Then
            row.OkinawaKikaishutokuTokiKojoKanogaku3 = 0
            row.OkinawaKikaishutokuChokaKoseigaku3 = 0
        End If
        If row.NOkinawaKikaishutokuJigyonendoFrom4 Is System.DBNull.Value OrElse row.NOkinawaKikaishutokuJigyonendoTo4 Is System.DBNull.Value Then
            row.OkinawaKikaishutokuTokiKojoKanogaku4 = 0
            row.OkinawaKikaishutokuChokaKoseigaku4 = 0
        End If
        If row.NChushoTokuteiKeieiKojoJigyonendoFrom1 Is System.DBNull.Value OrElse row.NChushoTokuteiKeieiKojoJigyonendoTo1 Is System.DBNull.Value Then
            row.ChushoTokuteiKeieiKojoTokiKojoKanogaku1 = 0
            row.ChushoTokuteiKeieiKojoChokaKoseigaku1 = 0
        End If
        ' For pair 2 this group clears the field named ChushoTokuteiKeieiKojoTokiChokaKoseigaku2,
        ' whose name differs from ChushoTokuteiKeieiKojoChokaKoseigaku1 in pair 1.
        If row.NChushoTokuteiKeieiKojoJigyonendoFrom2 Is System.DBNull.Value OrElse row.NChushoTokuteiKeieiKojoJigyonendoTo2 Is System.DBNull.Value Then
            row.ChushoTokuteiKeieiKojoTokiKojoKanogaku2 = 0
            row.ChushoTokuteiKeieiKojoTokiChokaKoseigaku2 = 0
        End If
        ' KyuyoUp checks pairs 2 through 10, each clearing only its KyuyoUpKojoChokaKoseigaku
        ' amount with the same number.
        If row.NKyuyoUpKojoJigyonendoFrom2 Is System.DBNull.Value OrElse row.NKyuyoUpKojoJigyonendoTo2 Is System.DBNull.Value Then
            row.KyuyoUpKojoChokaKoseigaku2 = 0
        End If
        If row.NKyuyoUpKojoJigyonendoFrom3 Is System.DBNull.Value OrElse row.NKyuyoUpKojoJigyonendoTo3 Is System.DBNull.Value Then
            row.KyuyoUpKojoChokaKoseigaku3 = 0
        End If
        If row.NKyuyoUpKojoJigyonendoFrom4 Is System.DBNull.Value OrElse row.NKyuyoUpKojoJigyonendoTo4 Is System.DBNull.Value Then
            row.KyuyoUpKojoChokaKoseigaku4 = 0
        End If
        If row.NKyuyoUpKojoJigyonendoFrom5 Is System.DBNull.Value OrElse row.NKyuyoUpKojoJigyonendoTo5 Is System.DBNull.Value Then
            row.KyuyoUpKojoChokaKoseigaku5 = 0
        End If
        If row.NKyuyoUpKojoJigyonendoFrom6 Is System.DBNull.Value OrElse row.NKyuyoUpKojoJigyonendoTo6 Is System.DBNull.Value Then
            row.KyuyoUpKojoChokaKoseigaku6 = 0
        End If
        If row.NKyuyoUpKojoJigyonendoFrom7 Is System.DBNull.Value OrElse row.NKyuyoUpKojoJigyonendoTo7 Is System.DBNull.Value Then
            row.KyuyoUpKojoChokaKoseigaku7 = 0
        End If
        If row.NKyuyoUpKojoJigyonendoFrom8 Is System.DBNull.Value OrElse row.NKyuyoUpKojoJigyonendoTo8 Is System.DBNull.Value Then
            row.KyuyoUpKojoChokaKoseigaku8 = 0
        End If
        If row.NKyuyoUpKojoJigyonendoFrom9 Is System.DBNull.Value OrElse row.NKyuyoUpKojoJigyonendoTo9 Is System.DBNull.Value Then
            row.KyuyoUpKojoChokaKoseigaku9 = 0
        End If
        If row.NKyuyoUpKojoJigyonendoFrom10 Is System.DBNull.Value OrElse row.NKyuyoUpKojoJigyonendoTo10 Is System.DBNull.Value Then
            row.KyuyoUpKojoChokaKoseigaku10 = 0
        End If
        ' The Handotai pairs run 1 to 3 and the Tokutei pairs run 1 to 4, using the same rule as
        ' above.
        If row.NSangyoKyosoryokuHandotaiJigyonendoFrom1 Is System.DBNull.Value OrElse row.NSangyoKyosoryokuHandotaiJigyonendoTo1 Is System.DBNull.Value Then
            row.SangyoKyosoryokuHandotaiKojoKanogaku1 = 0
            row.SangyoKyosoryokuHandotaiChokaKoseigaku1 = 0
        End If
        If row.NSangyoKyosoryokuHandotaiJigyonendoFrom2 Is System.DBNull.Value OrElse row.NSangyoKyosoryokuHandotaiJigyonendoTo2 Is System.DBNull.Value Then
            row.SangyoKyosoryokuHandotaiKojoKanogaku2 = 0
            row.SangyoKyosoryokuHandotaiChokaKoseigaku2 = 0
        End If
        If row.NSangyoKyosoryokuHandotaiJigyonendoFrom3 Is System.DBNull.Value OrElse row.NSangyoKyosoryokuHandotaiJigyonendoTo3 Is System.DBNull.Value Then
            row.SangyoKyosoryokuHandotaiKojoKanogaku3 = 0
            row.SangyoKyosoryokuHandotaiChokaKoseigaku3 = 0
        End If
        If row.NSangyoKyosoryokuTokuteiJigyonendoFrom1 Is System.DBNull.Value OrElse row.NSangyoKyosoryokuTokuteiJigyonendoTo1 Is System.DBNull.Value Then
            row.SangyoKyosoryokuTokuteiKojoKanogaku1 = 0
            row.SangyoKyosoryokuTokuteiChokaKoseigaku1 = 0
        End If
        If row.NSangyoKyosoryokuTokuteiJigyonendoFrom2 Is System.DBNull.Value OrElse row.NSangyoKyosoryokuTokuteiJigyonendoTo2 Is System.DBNull.Value Then
            row.SangyoKyosoryokuTokuteiKojoKanogaku2 = 0
            row.SangyoKyosoryokuTokuteiChokaKoseigaku2 = 0
        End If
        If row.NSangyoKyosoryokuTokuteiJigyonendoFrom3 Is System.DBNull.Value OrElse row.NSangyoKyosoryokuTokuteiJigyonendoTo3 Is System.DBNull.Value Then
            row.SangyoKyosoryokuTokuteiKojoKanogaku3 = 0
            row.SangyoKyosoryokuTokuteiChokaKoseigaku3 = 0
        End If
        If row.NSangyoKyosoryokuTokuteiJigyonendoFrom4 Is System.DBNull.Value OrElse row.NSangyoKyosoryokuTokuteiJigyonendoTo4 Is System.DBNull.Value Then
            row.SangyoKyosoryokuTokuteiKojoKanogaku4 = 0
            row.SangyoKyosoryokuTokuteiChokaKoseigaku4 = 0
        End If
        ' The FukkoSangyoKikaiShutoku group runs pairs 1 to 4 and is the last group the method
        ' checks.
        If row.NFukkoSangyoKikaiShutokuJigyonendoFrom1 Is System.DBNull.Value OrElse row.NFukkoSangyoKikaiShutokuJigyonendoTo1 Is System.DBNull.Value Then
            row.FukkoSangyoKikaiShutokuTokiKojoKanogaku1 = 0
            row.FukkoSangyoKikaiShutokuChokaKoseigaku1 = 0
        End If
        If row.NFukkoSangyoKikaiShutokuJigyonendoFrom2 Is System.DBNull.Value OrElse row.NFukkoSangyoKikaiShutokuJigyonendoTo2 Is System.DBNull.Value Then
            row.FukkoSangyoKikaiShutokuTokiKojoKanogaku2 = 0
            row.FukkoSangyoKikaiShutokuChokaKoseigaku2 = 0
        End If
        If row.NFukkoSangyoKikaiShutokuJigyonendoFrom3 Is System.DBNull.Value OrElse row.NFukkoSangyoKikaiShutokuJigyonendoTo3 Is System.DBNull.Value Then
            row.FukkoSangyoKikaiShutokuTokiKojoKanogaku3 = 0
            row.FukkoSangyoKikaiShutokuChokaKoseigaku3 = 0
        End If
        If row.NFukkoSangyoKikaiShutokuJigyonendoFrom4 Is System.DBNull.Value OrElse row.NFukkoSangyoKikaiShutokuJigyonendoTo4 Is System.DBNull.Value Then
            row.FukkoSangyoKikaiShutokuTokiKojoKanogaku4 = 0
            row.FukkoSangyoKikaiShutokuChokaKoseigaku4 = 0
        End If
    End Sub

    ''' <summary>
    ''' 集計１
    ''' </summary>
    Private Sub CalcControl()
        ' The gateway is created for a single call and not kept. It receives the current
        ' ShinkokushoInputData as a DataSet, together with UserContext.
        Dim dsCalc As DataSet
        dsCalc = New HtsB06x06fCalcLogicGW().CalcControl(UserContext, _
                                                                    HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        ' The aggregated values are written back into ShinkokushoInputData, and only then is the
        ' returned DataSet disposed, because it is read by SetCalcData up to this point.
        ' CalcControl does not call GetData or SetData.
        HtsCommon.SetCalcData(dsCalc, ShinkokushoInputData)   '集計された値をセットする
        dsCalc.Dispose()
    End Sub

    ''' <summary>
    ''' 集計２
    ''' </summary>
    Private Sub CalcBeppyo()
        '別表用データを集計前に取得
        GetData(False)
        ' GetData(False) has already run at this point, so the DataSet built from
        ' ShinkokushoInputData below reflects whatever GetData changed in it before the
        ' calculation.
        Dim dsCalc As System.Data.DataSet
        ' Same gateway round trip as CalcControl, but it calls the CalcBeppyo operation.
        dsCalc = New HtsB06x06fCalcLogicGW().CalcBeppyo(UserContext, _
                                                                    HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(dsCalc, ShinkokushoInputData)   '集計された値をセットする
        ' SetData runs after SetCalcData has updated ShinkokushoInputData, not before it, so it
        ' follows the calculated values.
        SetData()
        ' Disposal comes last, after both SetCalcData and SetData have run.
        dsCalc.Dispose()
    End Sub

End Class
