' Fills one report form from three tables in the output data: a single-row table of form values
' and two detail tables of addition and subtraction items. OutputEdit copies each table into its
' own typed dataset, opens the form, sets its layers and position, then hands each dataset to its
' own edit routine in a fixed order. FormClose and disposal of the datasets run in Finally, so the
' form is closed even when an edit step throws. Money and rate fields go through SetMoneyValue or
' SetRateValue. These read the column whose name matches the form object unless a column name is
' passed, so form object names and column names must agree.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025


Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' ＨｔｓＢ０６ｘ０．２の出力用EditBase実装クラス
    ''' </summary>
    <ClassVersion("11.4.0")>
    Public Class HtsB06x02Edit
        Inherits EditBase

        ''' <summary>
        ''' ＨｔｓＢ０６ｘ０．２用の帳票表示処理
        ''' </summary>
        ''' <param name="report">帳票オブジェクト</param>
        ''' <param name="info">出力情報オブジェクト</param>
        Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)

            ' The datasets are declared and created before Try so that the Finally block can reach
            ' and dispose all three.
            Dim chohyoData As New HtsB06x02Data
            Dim kasanMeisaiData As New HtsB06x02KasanMeisaiData
            Dim genzanMeisaiData As New HtsB06x02GenzanMeisaiData
            Try
                '帳票固有のデータを退避
                chohyoData.Merge(info.Data.Tables("M_HtsB06x02"))
                ' Merging a DataTable into a DataSet matches tables by name. The names used here
                ' must match the typed datasets' own table names, or the rows land in a new table
                ' that the edit routines never read.
                kasanMeisaiData.Merge(info.Data.Tables("M_HtsB06x02KasanMeisai"))
                genzanMeisaiData.Merge(info.Data.Tables("M_HtsB06x02GenzanMeisai"))

                'エンジン制御
                report.FormOpen("CORHT620", False)
                ' The form must be open, with its layers and position set, before any Text or
                ' Visible call below writes to it.
                report.LayerSet("A,B,C")
                MyBase.PositionSetting(report, info)

                '帳票への表示処理
                EditData(report, chohyoData)
                ' The detail routines number their rows from 01 independently, so the order of
                ' these three calls does not change which objects receive which values.
                EditKasanMeisaiData(report, kasanMeisaiData)
                EditGenzanMeisaiData(report, genzanMeisaiData)
            Finally
                'エンジン制御
                report.FormClose()

                ' Each dataset is disposed and released whether the edit succeeded or failed.
                chohyoData.Dispose()
                chohyoData = Nothing
                kasanMeisaiData.Dispose()
                kasanMeisaiData = Nothing
                genzanMeisaiData.Dispose()
                genzanMeisaiData = Nothing
            End Try
        End Sub

        ''' <summary>
        ''' 帳票出力処理（様式データ）
        ''' </summary>
        ''' <param name="report">エンジンオブジェクト</param>
        ''' <param name="chohyoData">帳票出力データ</param>
        Private Sub EditData(ByVal report As Framework.Report.Engine.EngineBase, ByVal chohyoData As HtsB06x02Data)

            Dim outputRow As DataRow
            ' Only the first row of the form table is read. An empty table makes this index throw,
            ' and OutputEdit's Finally then closes the form.
            outputRow = chohyoData.M_HtsB06x02(0)

            '##########################
            ' フッダー情報の設定
            '##########################

            '自～至事業年度
            report.Text("FromJigyoNendo", HtsReportCommon.CreateDateString(Me.UserContext.Komonsaki.FromJigyoNendo, False, False))
            ' The period bounds and the company name come from the user context, not from the
            ' dataset.
            report.Text("ToJigyoNendo", HtsReportCommon.CreateDateString(Me.UserContext.Komonsaki.ToJigyoNendo, False, False))
            '法人名
            report.Text("KomonsakiName", Me.UserContext.Komonsaki.Name)

            '##########################
            ' 所得金額の設定
            '##########################

            '当期所得
            SetMoneyValue(report, "TokiKojoForeignHojinZei", outputRow)
            ' Each of these calls writes the column of the same name as the form object, using the
            ' format without a forced zero digit.
            SetMoneyValue(report, "TokiHojinzeigaku", outputRow)
            SetMoneyValue(report, "ShotokuKingaku", outputRow)
            SetMoneyValue(report, "KessonKinTokiKojogaku", outputRow)
            SetMoneyValue(report, "SenpakuSonkinSannyugaku", outputRow)
            SetMoneyValue(report, "SenpakuEkikinSannyugaku", outputRow)
            SetMoneyValue(report, "UnionLossSonkinFusannyugaku", outputRow)
            SetMoneyValue(report, "UnionLossExcessSonkinSannyugaku", outputRow)
            SetMoneyValue(report, "TokiShotoku", outputRow)

            '控除限度額の計算
            SetMoneyValue(report, "KojoGendoCalcChoseiForeignJigyoshoShotoku", outputRow)
            SetMoneyValue(report, "KojoGendoCalcChoseiForeignGensenShotoku", outputRow)
            SetMoneyValue(report, "KojoGendoCalcChoseiForeignShotokuTotal", outputRow)
            SetMoneyValue(report, "KojoGendoCalcChoseiForeignHiKazeiShotoku", outputRow)
            SetMoneyValue(report, "KojoGendoCalcChoseiForeignSashihikiShotoku", outputRow)
            SetMoneyValue(report, "KojoGendoCalcShotokuGendogaku", outputRow)
            SetMoneyValue(report, "KojoGendoCalcHikakuForeignShotoku", outputRow)

            SetMoneyValue(report, "HojinzeiKojoGendogaku", outputRow)
            SetMoneyValue(report, "Ho69jyo1KoKojoKingaku", outputRow)
            SetMoneyValue(report, "Ho69jyo2KoKojoKingaku", outputRow)
            SetMoneyValue(report, "Ho69jyo3KoKojoKingaku", outputRow)
            SetMoneyValue(report, "HojinToshoShinkokuKojoGaku", outputRow)

            ' These four line objects are made visible on every output, because no value in the
            ' row is checked before showing them.
            report.Visible("DelLineTsusanHojin1-O", True)
            report.Visible("DelLineTsusanHojin1-U", True)
            report.Visible("DelLineTsusanHojin2-O", True)
            report.Visible("DelLineTsusanHojin2-U", True)

            '所得金額
            SetMoneyValue(report, "TokiKojoKingaku", outputRow)
            SetMoneyValue(report, "ForeignTokiRiekiForeign", outputRow)
            SetMoneyValue(report, "ForeignTokiRiekiHikazei", outputRow)

            SetMoneyValue(report, "KojoForeignHojinZeiForeign", outputRow)

            SetMoneyValue(report, "KousaihiSonkinFusannyuForeign", outputRow)
            SetMoneyValue(report, "KousaihiSonkinFusannyuHikazei", outputRow)

            SetMoneyValue(report, "KashidaoreModoshiireForeign", outputRow)
            SetMoneyValue(report, "KashidaoreModoshiireHikazei", outputRow)

            SetMoneyValue(report, "KasanSubForeignShotoku", outputRow)
            SetMoneyValue(report, "KasanSubHikazeiShotoku", outputRow)

            SetMoneyValue(report, "KashidaoreKuriireForeign", outputRow)
            SetMoneyValue(report, "KashidaoreKuriireHikazei", outputRow)

            SetMoneyValue(report, "GenzanSubForeignShotoku", outputRow)
            SetMoneyValue(report, "GenzanSubHikazeiShotoku", outputRow)

            SetMoneyValue(report, "ForeignShotoku", outputRow)
            SetMoneyValue(report, "HikazeiShotoku", outputRow)

            '地方税
            SetMoneyValue(report, "ChihoTokiKojoForeignHojinZei", outputRow)
            SetMoneyValue(report, "ChihoHojinzeiKojoGendogaku", outputRow)
            SetMoneyValue(report, "ChihoSashihikiKojoForeignHojinZei", outputRow)
            ' This is the only field in the form that passes showZero = True, so it alone gets the
            ' format ending in a 0 digit placeholder.
            SetMoneyValue(report, "ChihoKazeiHojinZei", outputRow, True)
            ' The rate is read from the column of the same name and written with one decimal
            ' place, for example 10.35 → "10.4" under .NET custom formatting rules.
            SetRateValue(report, "ChihoChihoHojinZeiZeritsu", outputRow)
            SetMoneyValue(report, "ChihoChihoHojinZei", outputRow)
            SetMoneyValue(report, "ChihoChihoHojinzeiKojoGendogaku", outputRow)
            SetMoneyValue(report, "ChihoKojoGaku", outputRow)
            SetMoneyValue(report, "ChihoToshoShinkokuKojoGaku", outputRow)

            ' Like the earlier pair, these line objects are shown unconditionally.
            report.Visible("DelLineTsusanHojin3-O", True)
            report.Visible("DelLineTsusanHojin3-U", True)

            SetMoneyValue(report, "ChihoForeignZeiKojogaku", outputRow)

            ' The fixed text is written only when the shared ReportCommonInfo instance has its
            ' Etax flag set.
            If ReportCommonInfo.Instance.Etax Then
                '(DEN)TEKIYONENDO
                report.Text("DEN-TEKIYONENDO", "令七・四・一")
            End If
        End Sub

        ''' <summary>
        ''' 加算科目明細書データの出力
        ''' </summary>
        ''' <param name="report">エンジンオブジェクト</param>
        ''' <param name="kasanMeisaiData">加算科目明細書データセット</param>
        Private Sub EditKasanMeisaiData(ByVal report As EngineBase, ByVal kasanMeisaiData As HtsB06x02KasanMeisaiData)

            ' Rows map to numbered form objects starting at 1. The "00" format pads the number, so
            ' row 1 → "K-Kbn(01)" and row 12 → "K-Kbn(12)". From 100 on, the number grows to three
            ' digits, as in "K-Kbn(100)".
            Dim rowIndex As Integer = 1
            For Each row As HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisaiRow In kasanMeisaiData.M_HtsB06x02KasanMeisai.Rows

                ' The category value is passed to the form as is, without any number formatting.
                report.Text(String.Format("K-Kbn({0:00})", rowIndex), row("Kbn"))
                ' The column name is passed explicitly because the form object names carry the row
                ' prefix and number. showZero is left at its default of False.
                SetMoneyValue(report, String.Format("K-ForeignShotoku({0:00})", rowIndex), row, , "ForeignShotoku")
                SetMoneyValue(report, String.Format("K-HikazeiShotoku({0:00})", rowIndex), row, , "HikazeiShotoku")

                rowIndex = rowIndex + 1
            Next
        End Sub

        ''' <summary>
        ''' 減算科目明細書データの出力
        ''' </summary>
        ''' <param name="report">エンジンオブジェクト</param>
        ''' <param name="genzanMeisaiData">減算科目明細書データセット</param>
        Private Sub EditGenzanMeisaiData(ByVal report As EngineBase, ByVal genzanMeisaiData As HtsB06x02GenzanMeisaiData)

            ' Uses the same numbering scheme as the addition details, with the "G-" prefix, and
            ' counts from 1 independently of them.
            Dim rowIndex As Integer = 1
            For Each row As HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisaiRow In genzanMeisaiData.M_HtsB06x02GenzanMeisai.Rows

                report.Text(String.Format("G-Kbn({0:00})", rowIndex), row("Kbn"))
                SetMoneyValue(report, String.Format("G-ForeignShotoku({0:00})", rowIndex), row, , "ForeignShotoku")
                SetMoneyValue(report, String.Format("G-HikazeiShotoku({0:00})", rowIndex), row, , "HikazeiShotoku")

                rowIndex = rowIndex + 1
            Next
        End Sub

        ''' <summary>
        ''' 帳票の書式を指定して帳票へ設定を行う（数値用）
        ''' </summary>
        ''' <param name="report">レポートクラスオブジェクト</param>
        ''' <param name="targetObjectName">変更するオブジェクトの設定内容</param>
        ''' <param name="sourceRow">読み込み元となるDataSet</param>
        ''' <param name="showZero">0を表示する場合はTrue. 省略時はFalse. </param>
        ''' <param name="columnName">設定に使用するDataTableのカラム名</param>
        ''' <remarks>
        ''' 指定されたオブジェクトにカンマ区切りの数値を設定する
        ''' </remarks>
        Private Sub SetMoneyValue(ByVal report As Framework.Report.Engine.EngineBase, _
                                  ByVal targetObjectName As String, _
                                  ByVal sourceRow As DataRow, _
                                  Optional ByVal showZero As Boolean = False, _
                                  Optional ByVal columnName As String = "")

            '0表示の指定がある場合は使用するフォーマットを変更
            Dim formatString As String = "#,###,###,###,###"
            ' The two formats differ only in their last digit placeholder. A "0" forces at least
            ' one digit, while the all-"#" format lets a zero value render without digits under
            ' .NET custom formatting.
            If showZero Then
                formatString = "#,###,###,###,##0"
            End If

            If String.IsNullOrEmpty(columnName) Then
                ' When no column name is given, the form object name doubles as the column name,
                ' which is how EditData calls this method.
                columnName = targetObjectName
            End If

            '設定処理
            report.Text(targetObjectName, HtsReportCommon.NRSetFormat(NullReplace.NDec(sourceRow(columnName)), formatString, 19, True))
        End Sub

        ''' <summary>
        ''' 帳票の書式を指定して帳票へ設定を行う（率用）
        ''' </summary>
        ''' <param name="report">レポートクラスオブジェクト</param>
        ''' <param name="targetObjectName">変更するオブジェクトの設定内容</param>
        ''' <param name="sourceRow">読み込み元となるDataSet</param>
        ''' <remarks>
        ''' 指定されたオブジェクトに小数点以下1桁の率を設定する
        ''' </remarks>
        Private Sub SetRateValue(ByVal report As Framework.Report.Engine.EngineBase, _
                                 ByVal targetObjectName As String, _
                                 ByVal sourceRow As DataRow)
            ' The column name is always the form object name here, with no override parameter. The
            ' value is formatted with "#0.0", a width of 4 and the flag False.
            report.Text(targetObjectName, HtsReportCommon.NRSetFormat(NullReplace.NDec(sourceRow(targetObjectName)), "#0.0", 4, False))
        End Sub

    End Class
End Namespace '--- EOF ---
