' Fills a second report form from the first row of the M_HtsB06x02x02 table in the output data,
' reading it directly instead of copying it into a typed dataset. OutputEdit opens the form, sets
' layers and position, and calls EditDataSet, with FormClose in Finally. EditDataSet writes the
' period and company name from the user context, then writes money fields through SetMoneyValue
' and prior-period dates through SetDateValue. Both helpers look up the column named like the form
' object.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine

Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' ＨｔｓＢ０６ｘ０２ｘ０２の出力用EditBase実装クラス。
    ''' </summary>
    <ClassVersion("10.1.0")>
    Public Class HtsB06x02x02Edit
        Inherits EditBase

        Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
            ' FormOpen sits inside Try, so FormClose runs even when opening or editing the form
            ' throws.
            Try
                'エンジン制御
                report.FormOpen("CORHT622", False)
                report.LayerSet("A,B")
                MyBase.PositionSetting(report, info)

                EditDataSet(report, info)

            Finally
                'エンジン制御
                report.FormClose()
            End Try
        End Sub

        ''' <summary>
        ''' 帳票の出力データ設定処理
        ''' </summary>
        Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

            Dim outputRow As DataRow
            ' Only the first row is read. An empty table makes this index throw before any field
            ' is written.
            outputRow = info.Data.Tables("M_HtsB06x02x02").Rows(0)

            '自～至事業年度
            report.Text("FromJigyoNendo", HtsReportCommon.CreateDateString(Me.UserContext.Komonsaki.FromJigyoNendo, False, False))
            report.Text("ToJigyoNendo", HtsReportCommon.CreateDateString(Me.UserContext.Komonsaki.ToJigyoNendo, False, False))
            '法人名
            report.Text("KomonsakiName", Me.UserContext.Komonsaki.Name)

            SetMoneyValue(report, "NofuKojoForeignHojinZei", outputRow)
            SetMoneyValue(report, "NofuRishiKojoForeignHojinZei", outputRow)
            SetMoneyValue(report, "MinashiKojoForeignHojinZei", outputRow)
            SetMoneyValue(report, "MinashiRishiKojoForeignHojinZei", outputRow)
            SetMoneyValue(report, "TokiNofu1", outputRow)
            SetMoneyValue(report, "SpecialKojoForeignHojinZei", outputRow)
            SetMoneyValue(report, "NofuKojoForeignHojinZeiTotal", outputRow)
            SetMoneyValue(report, "MinashiKojoForeignHojinZeiTotal", outputRow)
            SetMoneyValue(report, "TokiNofu2", outputRow)

            SetMoneyValue(report, "TokiGengakuNofuGengaku", outputRow)
            SetMoneyValue(report, "TokiGengakuMinashiGengaku", outputRow)
            SetMoneyValue(report, "TokiGengakuSpecialGengaku", outputRow)
            SetMoneyValue(report, "TokiGengakuTotal", outputRow)

            ' The four prior-period blocks each write a From date, a To date and an amount. A null
            ' date leaves its three date parts unwritten, while the amount is still written.
            SetDateValue(report, "ZenkiGengaku1KiNendoFrom", outputRow)
            SetDateValue(report, "ZenkiGengaku1KiNendoTo", outputRow)
            SetMoneyValue(report, "ZenkiGengaku1Ki", outputRow)
            SetDateValue(report, "ZenkiGengaku2KiNendoFrom", outputRow)
            SetDateValue(report, "ZenkiGengaku2KiNendoTo", outputRow)
            SetMoneyValue(report, "ZenkiGengaku2Ki", outputRow)
            SetDateValue(report, "ZenkiGengaku3KiNendoFrom", outputRow)
            SetDateValue(report, "ZenkiGengaku3KiNendoTo", outputRow)
            SetMoneyValue(report, "ZenkiGengaku3Ki", outputRow)
            SetDateValue(report, "ZenkiGengaku4KiNendoFrom", outputRow)
            SetDateValue(report, "ZenkiGengaku4KiNendoTo", outputRow)
            SetMoneyValue(report, "ZenkiGengaku4Ki", outputRow)
            SetMoneyValue(report, "ZenkiGengakuTotal", outputRow)
            SetMoneyValue(report, "TokiZenkiGengakuTotal", outputRow)
            SetMoneyValue(report, "GengakuForeignHojinZeigakuCalc", outputRow)

            SetMoneyValue(report, "TokiKojoForeignHojinZeigakuCalc", outputRow)

            If ReportCommonInfo.Instance.Etax Then
                '(DEN)TEKIYONENDO
                report.Text("DEN-TEKIYONENDO", "令七・四・一")
            End If
        End Sub

        ''' <summary>
        ''' 帳票の書式を指定して帳票へ設定を行う（数値用）
        ''' </summary>
        ''' <param name="report">レポートクラスオブジェクト</param>
        ''' <param name="targetObjectName">変更するオブジェクトの設定内容</param>
        ''' <param name="sourceRow">読み込み元となるDataSet</param>
        ''' <remarks>
        ''' ここのフォーマット名を変えると数値変換方法が変わる。
        ''' </remarks>
        Private Sub SetMoneyValue(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal sourceRow As DataRow)
            ' Unlike the other form, this method formats through Strings.RSetFormat with the same
            ' all-"#" format and width 19, and it offers no showZero or column-name override.
            report.Text(targetObjectName, Strings.RSetFormat(NullReplace.NDec(sourceRow(targetObjectName)), "#,###,###,###,###", 19, True))
        End Sub

        ''' <summary>
        ''' 帳票の書式を指定して帳票へ設定を行う（日付用）
        ''' </summary>
        ''' <param name="report">レポートクラスオブジェクト</param>
        ''' <param name="targetObjectName">変更するオブジェクトの設定内容</param>
        ''' <param name="sourceRow">読み込み元となるDataSet</param>
        ''' <remarks>
        ''' ここのフォーマット名を変えると変換方法が変わる。
        ''' </remarks>
        Private Sub SetDateValue(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal sourceRow As DataRow)
            ' VB evaluates this left to right as (value Is DBNull.Value) = False, so the block
            ' runs only for non-null cells.
            If sourceRow(targetObjectName) Is DBNull.Value = False Then
                ' For a column such as ZenkiGengaku1KiNendoFrom, the date is split across the
                ' objects "ZenkiGengaku1KiNendoFrom-Year", "-Month" and "-Day", each filled with
                ' its own format code.
                report.Text(String.Format("{0}-Year", targetObjectName), HtsReportCommon.CreateDateStringYmd(sourceRow(targetObjectName), "gy"))
                report.Text(String.Format("{0}-Month", targetObjectName), HtsReportCommon.CreateDateStringYmd(sourceRow(targetObjectName), "m"))
                report.Text(String.Format("{0}-Day", targetObjectName), HtsReportCommon.CreateDateStringYmd(sourceRow(targetObjectName), "d"))
            End If
        End Sub
    End Class
End Namespace
