' Prints the HTCM2000 form as a single form carrying every detail row. OutputEdit first runs
' CheckDataSet, which puts a placeholder row into any empty source table. It then prints the fixed
' amounts through EditDataSet and OutoutKoteiRow, the header text directly, the detail rows
' through OutPutPageC22x02MeisaiDetail and OutoutDetailRow, and the totals through OutoutGokeiRow.
' The detail rows live in the C22Meisai instance dataset, which CheckDataSet loads and OutputEdit
' disposes, so the calls must keep that order.
Imports Jalnorex.Pap05.Framework.Report
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.UserContext

Imports System.Data

Namespace Pap05.Hts.Report2025

    <ClassVersion("11.4.1")>
    Public Class HtsC22x02DenEdit : Inherits EditBase

        Private Enum MeisaiShurui As Integer
            Detail = 1
            Shokei = 2
        End Enum

        Private Structure calcData
            Dim den_chiho As String
            Dim BunkatsuKijunNin As Decimal
            Dim BunkatsuStandard As Decimal
        End Structure

        ''' <summary>
        ''' Numbering state for OutPutPageC22x02MeisaiDetail; Meisai_ID is the running count handed
        ''' back to OutputEdit.
        ''' </summary>
        Private Structure resultData
            Dim Old_SeireiCode As String
            Dim Meisai_ID As Integer
            Dim ShokeiFlag_seirei As Boolean
            Dim ShokeiFlag_tokyo As Boolean
        End Structure

        Const ClassName As String = "HtsC22x02DenEdit"

        Private PAGE_DETAIL_COUNTN As Integer = 12

        ''' <summary>明細データ</summary>
        Dim m_C22Meisai As New HtsC22x02MeisaiData
        ''' <summary>
        ''' Filled by CheckDataSet, read through a DataView when detail rows are printed, and
        ''' disposed at the end of OutputEdit.
        ''' </summary>
        Friend Property C22Meisai() As HtsC22x02MeisaiData
            Get
                Return m_C22Meisai
            End Get
            Set(value As HtsC22x02MeisaiData)
                m_C22Meisai = value
            End Set
        End Property

        ''' <summary>C22メインデータ</summary>
        Dim m_C22 As New HtsC22x02Data

        ''' <summary>
        ''' Set in OutputEdit from the first row of M_HtsChihoBasicInfo.
        ''' </summary>
        Dim KazeiSashihikiTotal As Decimal

        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

            ' The form is opened before the Try, so the Finally always has an open form to close.
            Report.FormOpen("HTCM2000", False)
            Dim rowsChihobasic As DataRow()       ' 地方項目行コレクション
            Dim OutpageCount As Integer = 0     ' 実績Index カウント数

            ' Must run before the Select below. It merges a placeholder row into an empty
            ' M_HtsChihoBasicInfo so index 0 exists, and it loads C22Meisai, which the detail
            ' output reads.
            CheckDataSet(info.Data)

            rowsChihobasic = info.Data.Tables("M_HtsChihoBasicInfo").Select()
            KazeiSashihikiTotal = NDec(rowsChihobasic(0)("KazeiStandardHojinSashihikiTotal"))

            Try
                'ヘッダー部分の出力
                Report.LayerSet("A,B,C")
                Me.PositionSetting(Report, info)
                Me.EditDataSet(Report, info)
                Report.Text("WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

                Report.Text("WA-B000-000-ZGYO-ZGG", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "g"))
                Report.Text("WA-B000-000-ZGYO-ZYY", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "y"))
                Report.Text("WA-B000-000-ZGYO-ZMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
                Report.Text("WA-B000-000-ZGYO-ZDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
                Report.Text("WA-B000-000-ZGYO-IGG", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "g"))
                Report.Text("WA-B000-000-ZGYO-IYY", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "y"))
                Report.Text("WA-B000-000-ZGYO-IMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
                Report.Text("WA-B000-000-ZGYO-IDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

                ' ReportSyurui is matched by number here: 1, 6, 2 and 3 each label the copy, and
                ' any other value leaves WR-YOUTO unwritten.
                Select Case info.ReportSyurui
                    Case 1  ' 1:提出用
                        Report.Text("WR-YOUTO", "提出用")
                    Case 6  ' 6:提出用写
                        Report.Text("WR-YOUTO", "提出用写")
                    Case 2  ' 2：控用
                        Report.Text("WR-YOUTO", "控用")
                    Case 3  ' 3：事務所控用
                        Report.Text("WR-YOUTO", "事務所控用")
                End Select

                'データセットマージ
                m_C22.Merge(info.Data.Tables("M_HtsC22x02"))

                'C22をページ数、明細に分解する
                OutpageCount = Me.OutPutPageC22x02MeisaiDetail(Report, OutpageCount, m_C22)
                '最終頁の最終行に以下を出力
                Me.OutoutGokeiRow(Report, info)    '合計行
            Finally
                ' Cleanup runs even when output fails. C22Meisai is disposed here because
                ' CheckDataSet loaded it for this call.
                Me.C22Meisai.Dispose()
                Report.FormClose()
                Me.m_C22.Dispose()
            End Try
        End Sub

        ''' <summary>
        ''' 出力情報をページに合わせて出力する
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="meisaiId">明細ID(前回出力を引き継ぐ)</param>
        ''' <param name="m_C22"></param>
        Private Function OutPutPageC22x02MeisaiDetail(ByVal report As EngineBase, meisaiId As Integer, m_C22 As HtsC22x02Data) As Integer
            Dim meisaiIdx As Integer
            ' The view works on the rows of C22Meisai itself, so the code replacement below also
            ' changes that dataset's rows.
            Dim ViewMeisai As New DataView(Me.C22Meisai.M_HtsC22x02Meisai)

            Dim Admin_COUNT As Integer      ' 行数のカウンター
            Dim tokyoflg As Boolean
            Dim work As resultData

            '東京都を小計と同じレイアウトで対応するため変換
            For Each rowview As DataRowView In ViewMeisai
                ' Rows with no municipality code get the fixed code 131999, so they take part in
                ' the sort below at that code's position instead of as null.
                If rowview("ShikuchosonCode") Is DBNull.Value Then rowview("ShikuchosonCode") = "131999"
            Next
            ViewMeisai.Sort = "ShikuchosonCode"

            ' First three bytes of the lowest code after sorting. ViewMeisai(0) always exists
            ' because CheckDataSet adds a placeholder row when the table is empty.
            work.Old_SeireiCode = MidB(NStr(ViewMeisai(0).Item("ShikuchosonCode")), 1, 3)
            Admin_COUNT = ViewMeisai.Count
            tokyoflg = False

            work.ShokeiFlag_seirei = False
            work.ShokeiFlag_tokyo = False

            meisaiIdx = 1
            work.Meisai_ID = meisaiId

            '(2)計算結果に従ってナンバリング
            For Each rowMeisai As DataRowView In ViewMeisai
                '明細行出力
                Me.OutoutDetailRow(report, meisaiIdx, rowMeisai, m_C22)
                ' The first row always uses slot 1; after that the slot is Meisai_ID + 1. With the
                ' caller's 0, slots run 1, 2, 3 and so on, written as fields 0001, 0002, and the
                ' return equals the starting value plus the row count.
                work.Meisai_ID += 1
                meisaiIdx = work.Meisai_ID + 1
            Next

            Return work.Meisai_ID
        End Function

        ''' <summary>
        ''' データ編集
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="info"></param>
        ''' <remarks></remarks>
        Public Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

            Dim common As New CmmKomonsakiInfoData
            Dim htsChiho As New HtsChihoBasicInfoData

            common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            htsChiho.Merge(info.Data.Tables("M_HtsChihoBasicInfo"))

            ' OutoutKoteiRow reads row 0 of the basic-info table, which depends on CheckDataSet
            ' having run first.
            Me.OutoutKoteiRow(report, common, htsChiho, info)

            common.Dispose()
            htsChiho.Dispose()
        End Sub

        ''' <summary>
        ''' Ensures each source table has at least one row. An empty table gets a placeholder row
        ''' carrying the office and client IDs from UserContext.
        ''' </summary>
        Private Sub CheckDataSet(ByVal ds As DataSet)
            Dim common As New CmmKomonsakiInfoData
            Dim htsChiho As New HtsChihoBasicInfoData
            Dim c22 As New HtsC22x02Data
            Dim c20 As New HtsC20MeisaiData

            common.Merge(ds.Tables("M_CmmKomonsakiInfo"))
            htsChiho.Merge(ds.Tables("M_HtsChihoBasicInfo"))
            c20.Merge(ds.Tables("M_HtsC20Meisai"))
            c22.Merge(ds.Tables("M_HtsC22x02"))
            ' The detail table goes into the instance dataset rather than a local, so its
            ' placeholder row stays there and is not merged back into ds.
            Me.C22Meisai.Merge(ds.Tables("M_HtsC22x02Meisai"))

            '<M_CmmKomonsakiInfo> 行数０の場合、一行追加
            If 0 = common.M_CmmKomonsakiInfo.Count Then
                Dim newRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow()
                newRow.JimushoID = UserContext.JimushoID
                newRow.NaibuID = UserContext.Komonsaki.NaibuID
                common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(newRow)
            End If

            '<M_HtsChihoBasicInfo> 行数０の場合、一行追加
            If 0 = htsChiho.M_HtsChihoBasicInfo.Count Then
                Dim newRow As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow = htsChiho.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow()
                newRow.JimushoID = UserContext.JimushoID
                newRow.NaibuID = UserContext.Komonsaki.NaibuID
                htsChiho.M_HtsChihoBasicInfo.AddM_HtsChihoBasicInfoRow(newRow)
            End If

            '<M_HtsC20Meisai> 行数０の場合、一行追加
            If 0 = c20.M_HtsC20Meisai.Count Then
                Dim newRow As HtsC20MeisaiData.M_HtsC20MeisaiRow = c20.M_HtsC20Meisai.NewM_HtsC20MeisaiRow()
                newRow.JimushoID = UserContext.JimushoID
                newRow.NaibuID = UserContext.Komonsaki.NaibuID
                newRow.ShikuchosonCode = ""
                c20.M_HtsC20Meisai.AddM_HtsC20MeisaiRow(newRow)
            End If

            '<M_HtsC22x02> 行数０の場合、一行追加
            If 0 = c22.M_HtsC22x02.Count Then
                Dim newRow As HtsC22x02Data.M_HtsC22x02Row = c22.M_HtsC22x02.NewM_HtsC22x02Row()
                newRow.JimushoID = UserContext.JimushoID
                newRow.NaibuID = UserContext.Komonsaki.NaibuID
                c22.M_HtsC22x02.AddM_HtsC22x02Row(newRow)
            End If

            '<HtsC22x02MeisaiData> 行数０の場合、一行追加
            If 0 = Me.C22Meisai.M_HtsC22x02Meisai.Count Then
                Dim newRow As HtsC22x02MeisaiData.M_HtsC22x02MeisaiRow = C22Meisai.M_HtsC22x02Meisai.NewM_HtsC22x02MeisaiRow()
                newRow.JimushoID = UserContext.JimushoID
                newRow.NaibuID = UserContext.Komonsaki.NaibuID
                ' With an empty table, this placeholder still prints as one detail line, whose
                ' null code becomes 131999 in the sort step.
                newRow.MeisaiID = 0
                Me.C22Meisai.M_HtsC22x02Meisai.AddM_HtsC22x02MeisaiRow(newRow)
            End If

            '取得したデータをデータセットに戻す
            ds.Merge(common.M_CmmKomonsakiInfo)
            ds.Merge(htsChiho.M_HtsChihoBasicInfo)
            ds.Merge(c22.M_HtsC22x02)
            ds.Merge(c20.M_HtsC20Meisai)

            common.Dispose()
            htsChiho.Dispose()
            c22.Dispose()
            c20.Dispose()

        End Sub

        ''' <summary>明細行印字\</summary>
        Private Sub OutoutDetailRow(report As EngineBase, detailid As Integer, rowMeisai As DataRowView, m_C22 As HtsC22x02Data)

            ''事業所名称
            report.Text("WA-C000-001-JI-MEI2(" & detailid.ToString("0000") & ")", rowMeisai.Item("JigyoshoName"))
            ''住所
            report.Text("WA-C000-001-SYOZAICHI(" & detailid.ToString("0000") & ")", NStr(rowMeisai.Item("Address")))
            '市区町村コード
            report.Text("DEN-KOKYO-CODE(" & detailid.ToString("0000") & ")", NStr(rowMeisai.Item("ShikuchosonCode")))
            '明細区分
            report.Text("DEN-SHOKEI-KBN(" & detailid.ToString("0000") & ")", NStr(rowMeisai.Item("MeisaiKbn")))
            '分割基準人数
            report.Text("WA-C000-001-KJ-03(" & detailid.ToString("0000") & ")", NRSetFormat(rowMeisai.Item("BunkatsuKijunNin"), "#,###,##0", 9, True))

            '課税標準額に対する税額
            Select Case NStr(rowMeisai.Item("MeisaiKbn"))
                ' Field names end in the slot as four digits, so slot 3 writes to …(0003). Kbn 0
                ' clears the tax field, 1 prints BunkatsuStandard times 1000 (12 prints as
                ' 12,000), and any other value leaves it untouched.
                Case "0"
                    report.Text("DEN-C200-000-KAZEI-07(" & detailid.ToString("0000") & ")", "")
                Case "1"
                    report.Text("DEN-C200-000-KAZEI-07(" & detailid.ToString("0000") & ")", NRSetFormat(NDec(rowMeisai.Item("BunkatsuStandard")) * 1000, "#,###,###,###,###", 19, True))
            End Select

        End Sub

        ''' <summary>
        ''' 【C22x02(1)】3.名儲備温寺の配分基準数の計算
        ''' </summary>
        Private Sub OutoutGokeiRow(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            '【C22x02(1)】2.総計及び　　【C22x02(1)】3.名儲備温寺の配分基準数の計算
            'データセットマージ
            Dim c22 As New HtsC22x02Data
            ' Totals come from row 0 of M_HtsC22x02, which CheckDataSet ensures exists. The tax
            ' total is scaled by 1000 like the detail amounts.
            c22.Merge(info.Data.Tables("M_HtsC22x02"))

            '集計した各項目の配分基準人員
            report.Text("WA-C222-000-KJ", NRSetFormat(c22.M_HtsC22x02(0).BunkatsuKijunJugyoshaTotal, "##,###,###", 10, False))
            '集計した課税標準額に対する税額の合計
            report.Text("WA-C222-000-KAZEI", NRSetFormat(c22.M_HtsC22x02(0).BunkatsuStandardTotal * 1000, "#,###,###,###,###", 19, True))

            ''東京都の場合はレイアウト上の制約のため国税と同じ部分に西暦を設定
            report.Text("DEN-SEIREKI-ZGYMD", NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) & NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) & NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))
            ' Each date is a four-digit year, two-digit month and two-digit day run together, so
            ' month 4 becomes 04 inside an eight-digit string.
            report.Text("DEN-SEIREKI-IGYMD", NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) & NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) & NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))

            c22.Dispose()
        End Sub

        ''' <summary> 最終行印字\</summary>
        Private Sub OutoutKoteiRow(ByVal report As EngineBase, ByVal common As CmmKomonsakiInfoData, ByVal htsChiho As HtsChihoBasicInfoData, info As OutputInfoItem)
            Dim RowChiho As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow
            ' Reads only the first basic-info row; CheckDataSet ensures there is one.
            RowChiho = htsChiho.M_HtsChihoBasicInfo(0)

            report.Text("WA-C000-000-01-O", NRSetFormat(RowChiho.KazeiStandardShitohitokuZeigaku, "#,###,###,###,###", 19, True))
            report.Text("WA-C000-000-01", NRSetFormat(RowChiho.KazeiStandardZeigaku, "#,###,###,###,###", 19, True))
            report.Text("KazeiStandardSpecialKojoGaku", NRSetFormat(RowChiho.KazeiStandardSpecialKojoGaku, "#,###,###,###,###", 19, True))
            report.Text("WA-C000-000-04", NRSetFormat(RowChiho.KazeiStandardKampuKojoGaku, "#,###,###,###,###", 19, True))
            report.Text("WA-C000-000-05", NRSetFormat(RowChiho.KazeiStandardTaishokuNenkinHojinZei, "#,###,###,###,###", 19, True))

            report.Text("KazeiStandardHojinSashihikiTotal", NRSetFormat(RowChiho.KazeiStandardHojinSashihikiTotal, "#,###,###,###,###", 19, True))


            RowChiho = Nothing

        End Sub

    End Class
End Namespace
