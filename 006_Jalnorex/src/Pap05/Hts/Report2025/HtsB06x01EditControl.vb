' Prints a statement's detail sheets by one of two paths, e-Tax or paper. For e-Tax,
' HtsB06x01EditControl hands the whole job to a single editor. On paper it first runs the main
' editor, telling it which of three detail tables hold enough rows to need their own sheets. It
' then runs HtsB06x01KobetsuEdit, HtsB06x01KambenEdit and HtsB06x01SonotaEdit, in that order, for
' just those tables. Each sheet editor copies its table sorted by MeisaiID and opens one form page
' per 45 rows, with its detail method returning the next unprinted row index so the next page
' resumes there.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
''' <summary>
''' Entry editor that decides which editors run and with which flags; it writes nothing to the form
''' itself.
''' </summary>
<ClassVersion("11.1.0")>
Public Class HtsB06x01EditControl
    Inherits EditBase
    ''' <summary>
    ''' 出力処理を行います。
    ''' </summary>
    ''' <param name="report">レポートエンジン</param>
    ''' <param name="info">出力情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As Jalnorex.Pap05.Framework.Report.Engine.EngineBase, ByVal info As Jalnorex.Pap05.Framework.Report.Engine.OutputInfoItem)
        ' e-Tax output goes only to HtsB06x01DenEdit, and none of the row-count checks below
        ' apply.
        If ReportCommonInfo.Instance.Etax Then
            'NOTE:e-Tax用別表16(7)の14
            Dim edit As New HtsB06x01DenEdit
            ' Each child editor gets the shared UserContext before its OutputEdit runs; the sheet
            ' editors below read the company name and fiscal-year dates from it.
            edit.UserContext = UserContext
            edit.OutputEdit(report, info)

        Else
            '別表一六(六)の一二葉～一五葉出力
            '紙別表出力の時
            Dim kobetsuOutput As Boolean = If(5 < info.Data.Tables(New HtsB06x01KobetsuMeisaiData().M_HtsB06x01KobetsuMeisai.TableName).Rows.Count, True, False)
            Dim kambenOutput As Boolean = If(5 < info.Data.Tables(New HtsB06x01KambenMeisaiData().M_HtsB06x01KambenMeisai.TableName).Rows.Count, True, False)
            Dim otherOutput As Boolean = If(5 < info.Data.Tables(New HtsB06x01OtherMeisaiData().M_HtsB06x01OtherMeisai.TableName).Rows.Count, True, False)
            Dim edit As New HtsB06x01_2Edit
            edit.UserContext = UserContext
            edit.BesshiMeisaiOutputKobetsu = kobetsuOutput
            edit.BesshiMeisaiOutputKamben = kambenOutput
            edit.BesshiMeisaiOutputOther = otherOutput
            ' The main editor is called before any sheet editor, so its pages are produced first.
            edit.OutputEdit(report, info)
            If kobetsuOutput Then
                Dim kobetsu As New HtsB06x01KobetsuEdit
                kobetsu.UserContext = UserContext
                kobetsu.OutputEdit(report, info)
            End If

            If kambenOutput Then
                Dim kamben As New HtsB06x01KambenEdit
                kamben.UserContext = UserContext
                kamben.OutputEdit(report, info)
            End If

            If otherOutput Then
                Dim other As New HtsB06x01SonotaEdit
                other.UserContext = UserContext
                other.OutputEdit(report, info)
            End If
        End If
    End Sub

End Class

''' <summary>
''' Prints the table's rows 45 to a page on its own form, choosing the print layers once from the
''' value ranges found across all rows.
''' </summary>
<ClassVersion("11.1.1")>
Public Class HtsB06x01KambenEdit
    Inherits EditBase

    ''' <summary>
    ''' Rows per page; numbered field names run "01" to "45" through ToString("0#").
    ''' </summary>
    Private Const MeisaiCnt As Integer = 45
    Private Const FormID As String = "CORHT610Kamben"

    ''' <summary>
    ''' 出力処理を行います。
    ''' </summary>
    ''' <param name="report">レポートエンジン</param>
    ''' <param name="info">出力情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' laysyou stays Nothing until the first printed page sets it, so the range scan runs at
        ' most once and every page uses the same layers.
        Dim laysyou As String = Nothing
        Dim kambenMeisaiID As Integer = 0
        Dim kambenMeisai As New HtsB06x01KambenMeisaiData
        ' Select with an empty filter and a "MeisaiID" sort copies all rows in MeisaiID order into
        ' a private dataset; paging below uses position in this copy, not MeisaiID values.
        kambenMeisai.Merge(info.Data.Tables(New HtsB06x01KambenMeisaiData().M_HtsB06x01KambenMeisai.TableName).Select("", "MeisaiID"))

        ' The loop ends once the index passes the last row, so an empty table opens no form.
        ' Example: 100 rows give pages of 45, 45 and 10 as the index moves 0, 45, 90, 100.
        Do Until kambenMeisai.M_HtsB06x01KambenMeisai.Count - 1 < kambenMeisaiID
            report.FormOpen(FormID, False)

            ' Try/Finally closes the form even when filling a page throws, so the engine is not
            ' left with a form open.
            Try
                Select Case ReportCommonInfo.Instance.PrintSyurui
                    ' PDF output sets no layers; only the Print case does.
                    Case PrintSyurui.Pdf
                        Exit Select
                    Case PrintSyurui.Print
                        If IsNothing(laysyou) Then
                            ' Example: one row with ShunyuKin 123,456,789 exceeds 99,999,999, so
                            ' layers become "B,C,D"; with every value in range they are "A,C,D".
                            If IsShukushoLayer(kambenMeisai) Then
                                laysyou = "B,C,D"
                            Else
                                laysyou = "A,C,D"
                            End If
                        End If
                        report.LayerSet(laysyou)
                End Select

                '出力位置設定
                PositionSetting(report, info, "HtsB06x01EditControl")

                '自由ヘッダー
                OutPutPageJiyoHeader(report, kambenMeisai)
                '＜数字が入る項目＞
                kambenMeisaiID = OutPutPageKambenDetail(report, kambenMeisai, kambenMeisaiID)

            Finally
                report.FormClose()
            End Try
        Loop

        kambenMeisai.Dispose()
    End Sub

    ''' <summary>
    ''' Header fields are written again on every page. The four strike-line shapes follow only row
    ''' 0's PrintDelLineKbnLeft and PrintDelLineKbnRight; row 0 exists here because this runs only
    ''' inside the page loop, which needs at least one row.
    ''' </summary>
    Private Sub OutPutPageJiyoHeader(ByVal report As EngineBase, ByVal igoKamben As HtsB06x01KambenMeisaiData)
        ReportText(report, "FromJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
        ReportText(report, "ToJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
        ReportText(report, "HojinName", UserContext.Komonsaki.Name)
        report.Visible("PrintDelLineKbnLeft-O", Convert.ToBoolean(igoKamben.M_HtsB06x01KambenMeisai(0).PrintDelLineKbnLeft))
        report.Visible("PrintDelLineKbnLeft-U", Convert.ToBoolean(igoKamben.M_HtsB06x01KambenMeisai(0).PrintDelLineKbnLeft))
        report.Visible("PrintDelLineKbnRight-O", Convert.ToBoolean(igoKamben.M_HtsB06x01KambenMeisai(0).PrintDelLineKbnRight))
        report.Visible("PrintDelLineKbnRight-U", Convert.ToBoolean(igoKamben.M_HtsB06x01KambenMeisai(0).PrintDelLineKbnRight))
        If ReportCommonInfo.Instance.Etax Then ReportText(report, "DEN-TEKIYONENDO", "令七・四・一")
    End Sub

    ''' <summary>
    ''' Fills at most MeisaiCnt rows starting at kambenMeisaiID, numbering fields from 1 on each
    ''' page, and stops at the table end or after slot 45.
    ''' </summary>
    Private Function OutPutPageKambenDetail(ByVal report As EngineBase, ByVal igoKamben As HtsB06x01KambenMeisaiData, ByVal kambenMeisaiID As Integer) As Integer
        Dim meisaiNo As Integer = 1
        Do Until igoKamben.M_HtsB06x01KambenMeisai.Count - 1 < kambenMeisaiID OrElse MeisaiCnt < meisaiNo
            Dim kambenMeisai As HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow = igoKamben.M_HtsB06x01KambenMeisai(kambenMeisaiID)

            '銘柄種類名
            ReportText(report, "MeigaraName(" & meisaiNo.ToString("0#") & ")", kambenMeisai.MeigaraName)
            '収入金額
            ReportText(report, "ShunyuKin(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.NRSetFormat(kambenMeisai.NShunyuKin, "###,###,###", 11, False))
            '課税標準額に対する法人税額又は地方法人税額
            ReportText(report, "KazeiShotokuZei(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.NRSetFormat(kambenMeisai.NKazeiShotokuZei, "###,###,###", 11, False))
            '決算期末現在の額面株式　数又は出資口数
            ReportText(report, "KimatsuGamponSu(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.NRSetFormat(kambenMeisai.NKimatsuGamponSu, "###,###,###", 11, False))
            '決算期首現在の額面株式　数又は出資口数
            ReportText(report, "KishuGamponSu(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.NRSetFormat(kambenMeisai.NKishuGamponSu, "###,###,###", 11, False))
            '差引額面株式数の月割額
            Dim work As Decimal = Jalnorex.Pap05.Framework.Library.Math.RoundDown(NullReplace.NDec(kambenMeisai.NSashihikiGamponTsukiwari), 1)
            ' A zero value is printed only for a row with positive ShunyuKin and KojoShotokuZeiKbn
            ' off; otherwise the field is left blank. work is the nullable value passed through
            ' NullReplace.NDec and RoundDown with 1.
            If kambenMeisai.SashihikiGamponTsukiwari = 0 Then
                If Not kambenMeisai.KojoShotokuZeiKbn AndAlso kambenMeisai.ShunyuKin > 0 Then
                    ReportText(report, "SashihikiGamponTsukiwari(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.NRSetFormat(work, "########0.0", 11, False))
                End If
            Else
                ' Values below 1,000,000 get thousands separators in a 9-wide field; larger ones
                ' drop separators to fit 11 characters. Example: 1,500,000 takes the "########0.0"
                ' branch.
                If kambenMeisai.SashihikiGamponTsukiwari < 1000000.0 Then
                    ReportText(report, "SashihikiGamponTsukiwari(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.NRSetFormat(work, "###,##0.0", 9, False))
                Else
                    ReportText(report, "SashihikiGamponTsukiwari(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.NRSetFormat(work, "########0.0", 11, False))

                End If
            End If
            '所有期間に係る割合
            If kambenMeisai.ShoyuKikanRate = 0 Then
                ' The rate follows the same rule: a zero rate appears only for a row with positive
                ' ShunyuKin and KojoShotokuZeiKbn off, while nonzero rates always print.
                If Not kambenMeisai.KojoShotokuZeiKbn AndAlso kambenMeisai.ShunyuKin > 0 Then
                    ReportText(report, "ShoyuKikanRate(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.NRSetFormat(kambenMeisai.NShoyuKikanRate, "#0.000", 6, False))

                End If
            Else
                ReportText(report, "ShoyuKikanRate(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.NRSetFormat(kambenMeisai.NShoyuKikanRate, "#0.000", 6, False))

            End If
            '控除所得税額等
            If kambenMeisai.KojoShotokuZeiKbn Then
                '控除所得税額等が入っている場合、'-'で2ゲタ
                ReportText(report, "KojoShotokuZei(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.NRSetFormat(kambenMeisai.NKojoShotokuZei, "#,###,###,###,###", 19, True))
            Else
                ' Only this branch's pattern ends in "0", which in a .NET custom numeric format
                ' forces a digit for zero; the other two branches pass the same all-"#" pattern.
                If kambenMeisai.ShunyuKin > 0 Then
                    '収入金額が入力されていて、控除所得税額等が未入力の場合、'-'で2ゲタ
                    ReportText(report, "KojoShotokuZei(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.NRSetFormat(kambenMeisai.NKojoShotokuZei, "#,###,###,###,##0", 19, True))
                Else
                    ReportText(report, "KojoShotokuZei(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.NRSetFormat(kambenMeisai.NKojoShotokuZei, "#,###,###,###,###", 19, True))
                End If
            End If

            kambenMeisaiID += 1
            meisaiNo += 1

            kambenMeisai = Nothing

        Loop
        Return kambenMeisaiID
    End Function

    ''' <summary>
    ''' Returns True at the first row whose ShunyuKin, KazeiShotokuZei, KimatsuGamponSu or
    ''' KishuGamponSu is above 99,999,999 or below -9,999,999, or whose SashihikiGamponTsukiwari is
    ''' above 99,999.999; that result picks layer B over A. Example: -10,000,000 trips the lower
    ''' bound.
    ''' </summary>
    Private Function IsShukushoLayer(ByVal igoKamben As HtsB06x01KambenMeisaiData) As Boolean
        For i As Integer = 0 To igoKamben.M_HtsB06x01KambenMeisai.Count - 1
            With igoKamben.M_HtsB06x01KambenMeisai(i)
                If 99999999 < .ShunyuKin OrElse .ShunyuKin < -9999999 Then Return True
                If 99999999 < .KazeiShotokuZei OrElse .KazeiShotokuZei < -9999999 Then Return True
                If 99999999 < .KimatsuGamponSu OrElse .KimatsuGamponSu < -9999999 Then Return True
                If 99999999 < .KishuGamponSu OrElse .KishuGamponSu < -9999999 Then Return True
                If 99999.999D < .SashihikiGamponTsukiwari Then Return True
            End With
        Next
        Return False
    End Function

    ''' <summary>
    ''' Writes the value to objName and to its "-S" twin so both objects on the form carry the same
    ''' text; every text write in this class goes through here.
    ''' </summary>
    Private Sub ReportText(ByVal report As EngineBase, ByVal objName As String, ByVal value As Object)
        report.Text(objName, value)
        report.Text(objName & "-S", value)
    End Sub

End Class

''' <summary>
''' Pages its table just as HtsB06x01KambenEdit does, but with fixed layers, no range scan and no
''' strike-line flags.
''' </summary>
<ClassVersion("11.1.0")>
Public Class HtsB06x01KobetsuEdit
    Inherits EditBase

    Private Const MeisaiCnt As Integer = 45
    Private Const FormID As String = "CORHT610Kobetsu"

    ''' <summary>
    ''' 出力処理を行います。
    ''' </summary>
    ''' <param name="report">レポートエンジン</param>
    ''' <param name="info">出力情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        Dim kobetsuMeisaiID As Integer = 0
        Dim kobetsuMeisai As New HtsB06x01KobetsuMeisaiData
        ' Sorted private copy of the table, as in HtsB06x01KambenEdit; paging below follows row
        ' position in it.
        kobetsuMeisai.Merge(info.Data.Tables(New HtsB06x01KobetsuMeisaiData().M_HtsB06x01KobetsuMeisai.TableName).Select("", "MeisaiID"))

        Do Until kobetsuMeisai.M_HtsB06x01KobetsuMeisai.Count - 1 < kobetsuMeisaiID
            report.FormOpen(FormID, False)

            Try
                Select Case ReportCommonInfo.Instance.PrintSyurui
                    Case PrintSyurui.Pdf
                        Exit Select
                    Case PrintSyurui.Print
                        ' Print output always uses layers "A,B" in this class.
                        report.LayerSet("A,B")
                End Select

                '出力位置設定
                PositionSetting(report, info, "HtsB06x01EditControl") '呼出元のEdit名を引数に入れてください

                '自由ヘッダー
                OutPutPageJiyoHeader(report)
                '＜数字が入る項目＞
                kobetsuMeisaiID = OutPutPageKobetsuDetail(report, kobetsuMeisai, kobetsuMeisaiID)

            Finally
                report.FormClose()
            End Try
        Loop

        kobetsuMeisai.Dispose()
    End Sub

    Private Sub OutPutPageJiyoHeader(ByVal report As EngineBase)
        ReportText(report, "FromJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
        ReportText(report, "ToJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
        ReportText(report, "HojinName", UserContext.Komonsaki.Name)
        If ReportCommonInfo.Instance.Etax Then ReportText(report, "DEN-TEKIYONENDO", "令七・四・一")
    End Sub

    Private Function OutPutPageKobetsuDetail(ByVal report As EngineBase, ByVal igoKobetsu As HtsB06x01KobetsuMeisaiData, ByVal kobetsuMeisaiID As Integer) As Integer
        Dim meisaiNo As Integer = 1
        ' Fills at most MeisaiCnt rows from kobetsuMeisaiID onward and returns the next unprinted
        ' index.
        Do Until igoKobetsu.M_HtsB06x01KobetsuMeisai.Count - 1 < kobetsuMeisaiID OrElse MeisaiCnt < meisaiNo
            Dim kobetsuMeisai As HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow = igoKobetsu.M_HtsB06x01KobetsuMeisai(kobetsuMeisaiID)

            '銘柄種類名
            ReportText(report, "MeigaraName(" & meisaiNo.ToString("0#") & ")", kobetsuMeisai.MeigaraName)
            '収入金額
            ReportText(report, "ShunyuKin(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.NRSetFormat(kobetsuMeisai.NShunyuKin, "#,###,###,###,###", 19, False))
            '課税標準額に対する法人税額又は地方法人税額
            ReportText(report, "KazeiShotokuZei(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.NRSetFormat(kobetsuMeisai.NKazeiShotokuZei, "#,###,###,###,###", 19, False))
            '計算基礎の月数
            ReportText(report, "CalcBasicTsuki(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.NRSetFormat(kobetsuMeisai.NCalcBasicTsuki, "##", 2, False))
            '額面株式等又は無額面株式を所有していた月数
            ReportText(report, "GamponShoyuTsuki(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.NRSetFormat(kobetsuMeisai.NGamponShoyuTsuki, "##", 2, False))
            '所有期間に係る割合
            If kobetsuMeisai.ShoyuKikanRate <> 0 OrElse (kobetsuMeisai.ShoyuKikanRate = 0 AndAlso kobetsuMeisai.ShunyuKin > 0) Then
                ' The rate prints when nonzero, or when zero on a row with positive ShunyuKin; a
                ' zero rate on a row without income leaves the field blank.
                ReportText(report, "ShoyuKikanRate(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.NRSetFormat(kobetsuMeisai.NShoyuKikanRate, "#0.000", 6, False))
            End If
            '控除所得税額等
            If kobetsuMeisai.ShunyuKin > 0 Then
                '収入金額が入力されていて、控除所得税額等が未入力の場合、'-'で2ゲタ
                ReportText(report, "KojoShotokuZei(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.NRSetFormat(kobetsuMeisai.NKojoShotokuZei, "#,###,###,###,##0", 19, True))
            Else
                ' Without positive income the all-"#" pattern is used, unlike the "##0" pattern
                ' above, which has a forced zero digit.
                ReportText(report, "KojoShotokuZei(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.NRSetFormat(kobetsuMeisai.NKojoShotokuZei, "#,###,###,###,###", 19, True))
            End If

            kobetsuMeisaiID += 1
            meisaiNo += 1

            kobetsuMeisai = Nothing
        Loop
        Return kobetsuMeisaiID
    End Function

    Private Sub ReportText(ByVal report As EngineBase, ByVal objName As String, ByVal value As Object)
        report.Text(objName, value)
        report.Text(objName & "-S", value)
    End Sub

End Class

''' <summary>
''' Prints the table's rows plus a closing total row built from the summary table, 45 rows to a
''' page.
''' </summary>
<ClassVersion("11.1.1")>
Public Class HtsB06x01SonotaEdit
    Inherits EditBase

    Private Const MeisaiCnt As Integer = 45
    Private Const FormID As String = "CORHT610Sonota"

    ''' <summary>
    ''' 出力処理を行います。
    ''' </summary>
    ''' <param name="report">レポートエンジン</param>
    ''' <param name="info">出力情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        Dim otherMeisaiID As Integer = 0
        Dim otherMeisaiData As New HtsB06x01OtherMeisaiData
        ' beppyo holds the summary table; only its row 0 is read, to supply the totals.
        Dim beppyo As New HtsB06x01Data
        otherMeisaiData.Merge(info.Data.Tables(New HtsB06x01OtherMeisaiData().M_HtsB06x01OtherMeisai.TableName).Select("", "MeisaiID"))
        beppyo.Merge(info.Data.Tables(New HtsB06x01Data().M_HtsB06x01.TableName))

        '集計別表から、集計行のデータ作成
        SetShokeiMeisaiData(beppyo, otherMeisaiData)

        ' When this is reached the loop runs at least once, since SetShokeiMeisaiData has just
        ' added a row. Example: 45 detail rows plus the total make 46, so a second page holds only
        ' the total.
        Do Until otherMeisaiData.M_HtsB06x01OtherMeisai.Count - 1 < otherMeisaiID
            report.FormOpen(FormID, False)

            Try
                Select Case ReportCommonInfo.Instance.PrintSyurui
                    Case PrintSyurui.Pdf
                        Exit Select
                    Case PrintSyurui.Print
                        report.LayerSet("A,B")
                End Select

                '出力位置設定
                PositionSetting(report, info, "HtsB06x01EditControl")

                '自由ヘッダー
                OutPutPageJiyoHeader(report)
                '＜数字が入る項目＞
                otherMeisaiID = OutPutPageOtherDetail(report, otherMeisaiData, otherMeisaiID)

            Finally
                report.FormClose()
            End Try
        Loop

        beppyo.Dispose()
        otherMeisaiData.Dispose()
    End Sub

    Private Sub OutPutPageJiyoHeader(ByVal report As EngineBase)
        ReportText(report, "FromJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
        ReportText(report, "ToJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
        ReportText(report, "HojinName", UserContext.Komonsaki.Name)
        If ReportCommonInfo.Instance.Etax Then ReportText(report, "DEN-TEKIYONENDO", "令七・四・一")
    End Sub

    Private Function OutPutPageOtherDetail(ByVal report As EngineBase, ByVal igoOther As HtsB06x01OtherMeisaiData, ByVal otherMeisaiID As Integer) As Integer
        Dim meisaiNo As Integer = 1
        Do Until igoOther.M_HtsB06x01OtherMeisai.Count - 1 < otherMeisaiID OrElse MeisaiCnt < meisaiNo
            Dim otherMeisai As HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisaiRow = igoOther.M_HtsB06x01OtherMeisai(otherMeisaiID)
            ' Position decides which row is the total: every row before the last prints as detail,
            ' and the last row, the one SetShokeiMeisaiData appended, prints as a total line with
            ' a label and two amounts only.
            If igoOther.M_HtsB06x01OtherMeisai.Count - 1 > otherMeisaiID Then
                '法人の名称
                ReportText(report, "HojinName(" & meisaiNo.ToString("0#") & ")", otherMeisai.NHojinName)
                '法人の所在地
                ReportText(report, "Address(" & meisaiNo.ToString("0#") & ")", otherMeisai.NAddress)
                '支払を受けた年月
                If otherMeisai.NShiharaiDate Is DBNull.Value Then
                    ' A missing payment date prints the placeholder from CreateNDateString instead
                    ' of passing DBNull to CreateDateString.
                    ReportText(report, "ShiharaiDate(" & meisaiNo.ToString("0#") & ")", CreateNDateString())
                Else
                    ReportText(report, "ShiharaiDate(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.CreateDateString(otherMeisai.NShiharaiDate, True, False))
                End If
                '収入金額
                ReportText(report, "ShunyuKin(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.NRSetFormat(otherMeisai.NShunyuKin, "#,###,###,###,###", 19, False))
                '控除所得税額等
                ReportText(report, "KojoShotokuZei(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.NRSetFormat(otherMeisai.NKojoShotokuZei, "#,###,###,###,###", 19, False))
                '参考事項
                ReportText(report, "Sanko(" & meisaiNo.ToString("0#") & ")", otherMeisai.Sanko)
            Else
                '法人の所在地
                ReportText(report, "Address(" & meisaiNo.ToString("0#") & ")", "         計")
                '収入金額
                ReportText(report, "ShunyuKin(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.NRSetFormat(otherMeisai.NShunyuKin, "#,###,###,###,###", 19, False))
                '控除所得税額等
                ReportText(report, "KojoShotokuZei(" & meisaiNo.ToString("0#") & ")", HtsReportCommon.NRSetFormat(otherMeisai.NKojoShotokuZei, "#,###,###,###,###", 19, False))
            End If

            otherMeisaiID += 1
            meisaiNo += 1

            otherMeisai = Nothing
        Loop
        Return otherMeisaiID
    End Function

    ''' <summary>
    ''' Appends the total row; this must run before the paging loop so the total ends up last. Its
    ''' MeisaiID is one above the last row's, or 1 on an empty table, and its two amounts come from
    ''' the summary table's row 0. Example: rows with MeisaiID 1 to 7 give the total MeisaiID 8.
    ''' </summary>
    Private Sub SetShokeiMeisaiData(ByVal beppyo As HtsB06x01Data, ByVal igoOther As HtsB06x01OtherMeisaiData)

        Dim shokeiMeisai As HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisaiRow = igoOther.M_HtsB06x01OtherMeisai.NewM_HtsB06x01OtherMeisaiRow
        Dim maxMeisaiID As Integer = 0
        If 0 < igoOther.M_HtsB06x01OtherMeisai.Count Then
            ' The rows were copied in MeisaiID order, so the last one carries the largest
            ' MeisaiID.
            maxMeisaiID = igoOther.M_HtsB06x01OtherMeisai(igoOther.M_HtsB06x01OtherMeisai.Count - 1).MeisaiID
        End If
        shokeiMeisai.JimushoID = UserContext.JimushoID
        shokeiMeisai.NaibuID = UserContext.Komonsaki.NaibuID
        shokeiMeisai.MeisaiID = maxMeisaiID + 1
        shokeiMeisai.ShunyuKin = beppyo.M_HtsB06x01(0).OtherMeisaiShunyuTotal1
        shokeiMeisai.KojoShotokuZei = beppyo.M_HtsB06x01(0).OtherShotokuTotal1
        ' The added row goes to the end of the table, which is the position OutPutPageOtherDetail
        ' treats as the total.
        igoOther.M_HtsB06x01OtherMeisai.AddM_HtsB06x01OtherMeisaiRow(shokeiMeisai)
    End Sub

    Private Sub ReportText(ByVal report As EngineBase, ByVal objName As String, ByVal value As Object)
        report.Text(objName, value)
        report.Text(objName & "-S", value)
    End Sub

    ''' <summary>
    ''' Constant placeholder holding the date separators but no digits, for rows whose payment date
    ''' is DBNull.
    ''' </summary>
    Private Function CreateNDateString() As String
        Return "　  .  ."
    End Function

End Class
End Namespace
