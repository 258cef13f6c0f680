' Fills a report form from two typed tables: a single header table and a detail table with one row
' per period. OutputEdit merges the incoming tables into typed copies and adds a default row to
' either copy if it is empty. It merges those copies back into the input DataSet and opens one of
' two forms, chosen by the client's fiscal-year end. For the submission print type, it then picks
' a layer set depending on whether any detail amount falls outside fixed bounds. Header values are
' written once and detail values once per row with a two-digit suffix. Most go through ReportText,
' which writes each value both to the named object and to its "-S" counterpart.
Option Explicit On
Option Infer Off
Imports System.Data
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Report2025

Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' Only OutputEdit is public; every other member is a private helper that OutputEdit drives,
    ''' directly or through EditDataSet.
    ''' </summary>
    <ClassVersionAttribute("11.1.0")> _
    Public Class HtsB16x10Edit
        Inherits EditBase

        ''' <summary>合計行出力時設定可能な限度額の最大値</summary>
        Private Const LimitMaxVal As Decimal = 999999999

        ''' <summary>合計行出力時設定可能な限度額の最小値</summary>
        Private Const LimitMinVal As Decimal = -99999999


        ''' <summary>基底メソッド"帳票編集イベント"メソッドの実装</summary>
        ''' <param name="Report">帳票インスタンス</param>
        ''' <param name="info">出力情報</param>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            ' Typed working copies of the incoming tables; all later steps read these rather than
            ' the untyped tables in info.Data.
            Dim B16x10 As New HtsB16x10Data
            Dim B16x10Meisai As New HtsB16x10MeisaiData

            'データテーブルマージ
            B16x10.Merge(info.Data.Tables("M_HtsB16x10"))
            ' CheckDataSet must run after these merges and before EditDataSet, because
            ' EditDataSetb16x10 reads header row 0 without checking that it exists.
            B16x10Meisai.Merge(info.Data.Tables("M_HtsB16x10Meisai"))

            ' データチェック
            CheckDataSet(info.Data, B16x10, B16x10Meisai)

            ' フォームオープン
            If UserContext.Komonsaki.ToJigyoNendo < DateValue("2015/10/01") Then
                ' Fiscal years ending before the cutoff date use the older form; EditDataSetb16x10
                ' tests the same cutoff to decide whether to write one extra field.
                Report.FormOpen("Corhtga0", False)
            Else
                Report.FormOpen("Corhtga0_2", False)
            End If

            ' FormOpen sits outside the Try, so FormClose in the Finally block runs only after a
            ' form has actually been opened.
            Try

                ' 印刷種類
                Select Case ReportCommonInfo.Instance.PrintSyurui

                    ' 提出用
                    Case PrintSyurui.Teishutsuyo

                        ' 少額表示レイヤーを表示するかどうかを設定
                        If IsShukushoLayer(info.Data, B16x10Meisai) Then
                            ' If any detail amount is outside the bounds, layers B and C are set;
                            ' otherwise A and C. For print types other than the submission type,
                            ' no layer is set here.
                            Report.LayerSet("B,C")
                        Else
                            Report.LayerSet("A,C")
                        End If
                End Select
                '位置設定
                PositionSetting(Report, info)

                ' データセット
                EditDataSet(Report, B16x10, B16x10Meisai)

                ' データセットクラスの破棄
                B16x10.Dispose()
                B16x10Meisai.Dispose()

                B16x10 = Nothing
                B16x10Meisai = Nothing

            Finally
                Report.FormClose()
            End Try
        End Sub

        ''' <summary>
        ''' 少額表示レイヤーを表示するかどうかを設定する
        ''' </summary>
        ''' <remarks>
        ''' True:表示
        ''' False:非表示
        ''' </remarks>
        Private Function IsShukushoLayer(ByVal ds As DataSet, ByVal b16x10Meisai As HtsB16x10MeisaiData) As Boolean

            ' 金額がしきい値を超えている場合
            If IsKingakuLimitOver(LimitMaxVal, LimitMinVal, b16x10Meisai) Then
                ' The result depends only on IsKingakuLimitOver with the class bounds 999,999,999
                ' and -99,999,999; the ds argument is not read.
                Return True
            End If

            Return False

        End Function

        ''' <summary>
        ''' 明細の金額が限度額の範囲を超えているかどうかを判定する
        ''' </summary>
        ''' <returns>True:しきい値を超えている。False:しきい値を超えていない。</returns>
        Private Function IsKingakuLimitOver(ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal, ByVal b16x10Meisai As HtsB16x10MeisaiData) As Boolean

            ' Scans the detail rows in order and returns on the first amount out of range,
            ' checking eight columns per row; an empty table gives False.
            For iRecord As Integer = 0 To b16x10Meisai.M_HtsB16x10Meisai.Count - 1

                ' レコード取得
                With b16x10Meisai.M_HtsB16x10Meisai(iRecord)

                    ' Compare(max, v) < 0 means v is above the maximum, and Compare(v, min) < 0
                    ' means v is below the minimum, so both bounds are inclusive. For example,
                    ' 999,999,999 passes, 1,000,000,000 returns True, -99,999,999 passes and
                    ' -100,000,000 returns True.
                    If Decimal.Compare(limitMaxVal, .KurinobeShohizegaku) < 0 OrElse _
                        Decimal.Compare(.KurinobeShohizegaku, limitMinVal) < 0 Then
                        Return True
                    End If
                    If Decimal.Compare(limitMaxVal, .TokiSonkinSanyuGendogaku) < 0 OrElse _
                        Decimal.Compare(.TokiSonkinSanyuGendogaku, limitMinVal) < 0 Then
                        Return True
                    End If
                    If Decimal.Compare(limitMaxVal, .TokiSonkinKeirigaku) < 0 OrElse _
                        Decimal.Compare(.TokiSonkinKeirigaku, limitMinVal) < 0 Then
                        Return True
                    End If
                    If Decimal.Compare(limitMaxVal, .SashihikiSonkinSanyuFusokugaku) < 0 OrElse _
                        Decimal.Compare(.SashihikiSonkinSanyuFusokugaku, limitMinVal) < 0 Then
                        Return True
                    End If
                    If Decimal.Compare(limitMaxVal, .SashihikiSonkinSanyuChokagaku) < 0 OrElse _
                        Decimal.Compare(.SashihikiSonkinSanyuChokagaku, limitMinVal) < 0 Then
                        Return True
                    End If
                    If Decimal.Compare(limitMaxVal, .SonkinChokaZenkiKurikoshigaku) < 0 OrElse _
                        Decimal.Compare(.SonkinChokaZenkiKurikoshigaku, limitMinVal) < 0 Then
                        Return True
                    End If
                    If Decimal.Compare(limitMaxVal, .SonkinChokaNinyogaku) < 0 OrElse _
                        Decimal.Compare(.SonkinChokaNinyogaku, limitMinVal) < 0 Then
                        Return True
                    End If
                    If Decimal.Compare(limitMaxVal, .SonkinChokaYokukiKurikoshigaku) < 0 OrElse _
                        Decimal.Compare(.SonkinChokaYokukiKurikoshigaku, limitMinVal) < 0 Then
                        Return True
                    End If

                End With

            Next

            ' Reached only when every checked amount of every row lies between the minimum and
            ' maximum, bounds included.
            Return False
        End Function

#Region "データセット"

        ''' <summary>
        ''' データセットメソッド
        ''' </summary>
        ''' <param name="Report">エンジン</param>
        ''' <param name="b16x10">データテーブル</param>
        Private Sub EditDataSet(ByVal Report As EngineBase _
          , ByVal b16x10 As HtsB16x10Data, ByVal b16x10Meisai As HtsB16x10MeisaiData)

            ' Header fields first, then detail rows; both write into the form that OutputEdit
            ' opened.
            EditDataSetb16x10(Report, b16x10)
            EditDataSetb16x10Meisai(Report, b16x10Meisai)
        End Sub

        ''' <summary>
        ''' Guarantees at least one row in each typed table, so header row 0 and the detail loop
        ''' always have data. A placeholder row gets only the office and client IDs (the detail row
        ''' also MeisaiID "0"); no other column is set here.
        ''' </summary>
        Private Sub CheckDataSet(ByVal ds As DataSet, ByVal b16x10 As HtsB16x10Data, ByVal b16x10Meisai As HtsB16x10MeisaiData)

            ' データ
            Dim b16x10New As HtsB16x10Data.M_HtsB16x10Row
            Dim b16x10MeisaiNew As HtsB16x10MeisaiData.M_HtsB16x10MeisaiRow

            ' 行追加
            If 0 = b16x10.M_HtsB16x10.Count Then
                ' Added only when the table is empty; existing rows are never replaced or
                ' supplemented.
                b16x10New = b16x10.M_HtsB16x10.NewM_HtsB16x10Row
                b16x10New.JimushoID = UserContext.JimushoID
                b16x10New.NaibuID = UserContext.Komonsaki.NaibuID
                b16x10.M_HtsB16x10.AddM_HtsB16x10Row(b16x10New)
            End If

            ' 行追加
            If 0 = b16x10Meisai.M_HtsB16x10Meisai.Count Then
                b16x10MeisaiNew = b16x10Meisai.M_HtsB16x10Meisai.NewM_HtsB16x10MeisaiRow
                b16x10MeisaiNew.JimushoID = UserContext.JimushoID
                b16x10MeisaiNew.NaibuID = UserContext.Komonsaki.NaibuID
                ' The placeholder detail row is numbered "0" so that the row still carries a
                ' MeisaiID value.
                b16x10MeisaiNew.MeisaiID = "0"
                b16x10Meisai.M_HtsB16x10Meisai.AddM_HtsB16x10MeisaiRow(b16x10MeisaiNew)
            End If

            ' Merging back updates the caller's DataSet in place, so info.Data also contains any
            ' placeholder rows added above.
            ds.Merge(b16x10.M_HtsB16x10)
            ds.Merge(b16x10Meisai.M_HtsB16x10Meisai)

        End Sub

        ''' <summary>
        ''' データセットメソッド
        ''' </summary>
        ''' <param name="report">エンジン</param>
        ''' <param name="b16x10">データテーブル</param>
        Private Sub EditDataSetb16x10(ByVal report As EngineBase, ByVal b16x10 As HtsB16x10Data)

            ' 単項目

            ' 事業年度From(YY年)
            ReportText(report, "FromJigyoNendo" _
                    , HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))

            ' 事業年度To(YY年)
            ReportText(report, "ToJigyoNendo" _
                    , HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))


            ' 顧問先名
            ReportText(report, "KomonsakiName" _
                    , UserContext.Komonsaki.Name)


            ' Row 0 always exists here because CheckDataSet adds one to an empty table; only this
            ' first header row is printed, even if more exist.
            With b16x10.M_HtsB16x10(0)
                ' 課税標準額に対する消費税額
                ReportText(report, "KazeiHyojyunShohiZeigaku" _
                        , HtsReportCommon.NRSetFormat(.NKazeiHyojyunShohiZeigaku, "#,###,###,###,###", 19, True))

                ' 控除過大税額
                ReportText(report, "KazeiShireZeigaku" _
                        , HtsReportCommon.NRSetFormat(.NKazeiShireZeigaku, "#,###,###,###,###", 19, True))

                ' 低課税仕入れに係る消費税額の控除対象外消費税額等
                ReportText(report, "DojyoShohizeiKojoTaishogai" _
                        , HtsReportCommon.NRSetFormat(.NDojyoShohizeiKojoTaishogai, "#,###,###,###,###", 19, True))

                ' 上記に係る棚卸資産の額
                ReportText(report, "DojyoShisanKingaku" _
                        , HtsReportCommon.NRSetFormat(.NDojyoShisanKingaku, "#,###,###,###,###", 19, True))

                ' 課税売上割合
                ReportText(report, "KazeiUriageWariai" _
                        , HtsReportCommon.NRSetFormat(.KazeiUriageWariai, "##0.000", 7, False))

                ' 当期に係る通算課税売上割合が事業年度の末日において95％以上である場合
                ' の通算純納付額等に係る消費税（第1項第1号）欄
                ReportText(report, "TokiSonkinSanyugaku" _
                        , HtsReportCommon.NRSetFormat(.NTokiSonkinSanyugaku, "#,###,###,###,###", 19, True))

                ' 当期に係る通算課税売上割合が30パーセント以上である場合の通算納付税額等に係る
                ' 消費税の税額の計算上控除する消費税額の内訳
                ' 1.当期に係る課税仕入れ等の税額の80％控除対象外消費税額等
                ReportText(report, "Dojyo80perIjyoKojoTaishogai" _
                        , HtsReportCommon.NRSetFormat(.NDojyo80perIjyoKojoTaishogai, "#,###,###,###,###", 19, True))


                ' 棚卸資産に係る控除対象外消費税額等
                ReportText(report, "DojyoTanaoroshiKojoTaishogai" _
                        , HtsReportCommon.NRSetFormat(.NDojyoTanaoroshiKojoTaishogai, "#,###,###,###,###", 19, True))

                ' 第１項第１号～２号の課税仕入れ等の税額の80％控除対象外消費税額等(2015/10/01以降)
                If DateValue("2015/10/01") <= UserContext.Komonsaki.ToJigyoNendo Then
                    ' This uses the same cutoff as the form choice in OutputEdit, so the field is
                    ' written only when "Corhtga0_2" was opened.
                    ReportText(report, "DojyoSpecialKazeishireKojoTaishogai" _
                            , HtsReportCommon.NRSetFormat(.NDojyoSpecialKazeishireKojoTaishogai, "#,###,###,###,###", 19, True))
                End If

                ' 2.基準期間の課税売上高が５億円以下かつ課売上割合が95％未満である場合の
                ' 課税仕入れ等の税額についての消費税額の計算上控除する対象外消費税額等
                ReportText(report, "Dojyo20perMimanKojoTaishogai" _
                        , HtsReportCommon.NRSetFormat(.NDojyo20perMimanKojoTaishogai, "#,###,###,###,###", 19, True))

                ' 当期において控除しきれなかった額（別表1－ホの計）
                ReportText(report, "TokiKurikoshiShohizeigaku" _
                        , HtsReportCommon.NRSetFormat(.NTokiKurikoshiShohizeigaku, "#,###,###,###,###", 19, True))

            End With

            ' 電子申告時の適用年度

            If ReportCommonInfo.Instance.Etax Then
                ' Written only for e-filing output, and directly through report.Text, so unlike
                ' ReportText it creates no "-S" copy.
                report.Text("DEN-TEKIYONENDO", "令七・四・一")
            End If

        End Sub

        ''' <summary>
        ''' データセットメソッド
        ''' </summary>
        ''' <param name="report">エンジン</param>
        ''' <param name="b16x10Meisai">データテーブル</param>
        Private Sub EditDataSetb16x10Meisai(ByVal report As EngineBase, ByVal b16x10Meisai As HtsB16x10MeisaiData)

            ' i is a 1-based row counter kept beside the 0-based iRecord, so i always equals
            ' iRecord + 1 and supplies the object-name suffix.
            Dim i As Integer = 0

            ' Every detail row in the table is written; the loop does not limit the count to any
            ' number of slots on the form.
            For iRecord As Integer = 0 To b16x10Meisai.M_HtsB16x10Meisai.Count - 1

                i = i + 1

                ' The "00" format pads to two digits: row 1 gives "01" and row 12 gives "12",
                ' while row 100 would give the three-digit "100".
                Dim CntStr As String = i.ToString("00")

                ' レコード取得
                With b16x10Meisai.M_HtsB16x10Meisai(iRecord)

                    ' 2つめ以降のレコードより値を設定する
                    ' (1行目は事業年度(From)と事業年度(To)は共用)
                    If i <> 1 Then
                        ' Row 1 skips its own From/To because the header's FromJigyoNendo and
                        ' ToJigyoNendo already stand for it; row 2 writes "JigyoNendoFrom(02)" and
                        ' "JigyoNendoTo(02)".
                        ReportText(report, "JigyoNendoFrom(" & CntStr & ")" _
                                , HtsReportCommon.CreateDateString(.NJigyoNendoFrom, False, False))

                        ' 事業年度To(YY年)
                        ReportText(report, "JigyoNendoTo(" & CntStr & ")" _
                                , HtsReportCommon.CreateDateString(.NJigyoNendoTo, False, False))
                    End If

                    ' 消費税の納付税額((付表１－２の③又は１－３の③の金額)－2－イ)
                    ReportText(report, "KurinobeShohizegaku(" & CntStr & ")" _
                                , HtsReportCommon.NRSetFormat(.NKurinobeShohizegaku, "#,###,###,###,###", 19, True))

                    ' 当期に係る通算課税売上割合が事業年度の末日において95％未満である場
                    ' 合の通算純納付額等に係る消費税額の計算上控除する消費税額
                    ' 当期に係る課通算税売上高のうち95％以上課税売上割合にあっては当期
                    ' において課税仕入れ等に係る消費税額の総額が当期の通算純納付額等に
                    ' 係る消費税額の計算上控除できることを証する当期に係る消費税額の計算
                    ' 上控除できる消費税額があった場合におけるその消費税額（第１項第１号）欄
                    ReportText(report, "TokiSonkinSanyuGendogaku(" & CntStr & ")" _
                                , HtsReportCommon.NRSetFormat(.NTokiSonkinSanyuGendogaku, "#,###,###,###,###", 19, True))

                    ' 当期に係る通算課税売上割合が事業年度の末日において30％以上である場
                    ' 合の通算純納付額等に係る消費税額の計算上控除する消費税額
                    ' ①当期に係る通算課税仕入れ等の額に係る消費税額
                    ReportText(report, "TokiSonkinKeirigaku(" & CntStr & ")" _
                                , HtsReportCommon.NRSetFormat(.NTokiSonkinKeirigaku, "#,###,###,###,###", 19, True))

                    ' 差引税額かつ納付税額のうちに課税仕入れ等以外の課税に係る消費税額が含まれて
                    ' いる場合のその消費税額（第1項）欄
                    ReportText(report, "SashihikiSonkinSanyuFusokugaku(" & CntStr & ")" _
                                , HtsReportCommon.NRSetFormat(.NSashihikiSonkinSanyuFusokugaku, "#,###,###,###,###", 19, True))

                    ' ②差し引きの通算課税仕入れ等の額に係る消費税額（算表２－イの金額）
                    ReportText(report, "SashihikiSonkinSanyuChokagaku(" & CntStr & ")" _
                                , HtsReportCommon.NRSetFormat(.NSashihikiSonkinSanyuChokagaku, "#,###,###,###,###", 19, True))

                    ' ロ.前期及び当期の課税売上割合が30％未満から30％以上となった場合の
                    ' 調整対象固定資産に係る消費税額に関する計算明細
                    ' 前期及び当期の課税売上割合が30％未満から30％以上となった場合の
                    ' 調整対象固定資産に係る消費税額（第４項第１号）欄
                    ReportText(report, "SonkinChokaZenkiKurikoshigaku(" & CntStr & ")" _
                                , HtsReportCommon.NRSetFormat(.NSonkinChokaZenkiKurikoshigaku, "#,###,###,###,###", 19, True))

                    ' ハ.課税仕入れ等についての消費税額の計算上控除する対象外消費税額に係る調整方式
                    ' 当期において控除しいきれなかった額
                    ReportText(report, "SonkinChokaNinyogaku(" & CntStr & ")" _
                                , HtsReportCommon.NRSetFormat(.NSonkinChokaNinyogaku, "#,###,###,###,###", 19, True))

                    ' 翌期に繰越して控除する対象外税額に係る限度額（４項第２号）
                    ReportText(report, "SonkinChokaYokukiKurikoshigaku(" & CntStr & ")" _
                                , HtsReportCommon.NRSetFormat(.NSonkinChokaYokukiKurikoshigaku, "#,###,###,###,###", 19, True))

                End With

            Next


        End Sub

#End Region

        ''' <summary>
        ''' データセットの編集(Dataset)
        ''' </summary>
        ''' <param name="report">エンジン</param>
        ''' <param name="objname">オブジェクト名</param>
        ''' <param name="value">設定値</param>
        Private Sub ReportText(ByVal report As EngineBase _
                , ByVal objname As String, ByVal value As String)

            ' 値の設定
            report.Text(objname, value)
            ' 少額表示用オブジェクトへの設定
            report.Text(objname & "-S", value)
        End Sub

    End Class
End Namespace
