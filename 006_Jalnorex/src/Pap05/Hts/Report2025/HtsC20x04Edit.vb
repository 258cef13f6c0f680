' Prints the HTCK4000 form as one or more pages. The four input tables are merged into typed
' tables held in fields, and the paper layer is chosen once from their amounts. A loop then opens
' one form per page and fills it through EditData. The first page carries the totals row, the
' period rows and the municipality detail, while every page lists up to ten C20x04 detail rows;
' m_OutputIndex carries the position across pages so each row is printed once. The tables are
' disposed and cleared when the run ends, so one instance serves a single OutputEdit call.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library
Imports System.Runtime
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' HtsC20x04Editクラス
    ''' </summary>
    <ClassVersionAttribute("11.4.1")> _
    Public Class HtsC20x04Edit
        Inherits EditBase

        'ページ内その他住所数
        Private Const TokubetsukuIgaiCnt As Integer = 10

        ''' <summary>
        ''' Starts at 1 and is increased after each page is filled, so EditData sees 1 only while
        ''' building the first page. It also forces the page loop to make its first pass.
        ''' </summary>
        Private m_CurrentPageCount As Integer = 1       '現在のページ数
        ''' <summary>
        ''' Index in the C20x04 detail table of the next row to print. EditData advances it for each
        ''' printed row, and the page loop stops once it reaches the row count.
        ''' </summary>
        Private m_OutputIndex As Integer = 0            '出力レコードインデックス

        ''' <summary>控えるデータテーブル</summary>
        Private b06x03MeisaiData As New HtsB06x03MeisaiData
        ''' <summary>
        ''' Typed copies of the input tables, filled by the Merge calls in OutputEdit and read by
        ''' EditData and IsShukushoLayer; OutputEdit disposes them and sets them to Nothing when it
        ''' ends.
        ''' </summary>
        Private c07x02Data As New HtsC07x02Data
        Private c07x02MeisaiData As New HtsC07x02MeisaiData
        Private c20x04MeisaiData As New HtsC20x04MeisaiData

        ''' <summary>
        ''' EditDataSet処理 
        ''' </summary>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, _
            ByVal info As OutputInfoItem)

            '中身ｶﾗのテーブル・編集で使用するデータテーブルをコピー
            Try

                ''''ﾒｲﾝDataSetへのMerge
                b06x03MeisaiData.Merge(info.Data.Tables("M_HtsB06x03Meisai"))
                c07x02Data.Merge(info.Data.Tables("M_HtsC07x02"))
                c07x02MeisaiData.Merge(info.Data.Tables("M_HtsC07x02Meisai"))
                c20x04MeisaiData.Merge(info.Data.Tables("M_HtsC20x04Meisai"))

                ''帳票様式にあったレイヤーを設定する

                Dim layer As String = "A,C,D"

                ' The layer is chosen once for all pages from the merged data, so this must follow
                ' the Merge calls; any amount over the limits in IsShukushoLayer swaps base layer
                ' A for B, while C and D stay.
                If IsShukushoLayer() Then
                    '縮小はB用紙
                    layer = "B,C,D"
                End If

                Dim htckEngName As String
                htckEngName = "HTCK4000"

                '1ページ目、または未出力のデータがある間フォームを出力する
                While (m_CurrentPageCount = 1 OrElse m_OutputIndex < c20x04MeisaiData.M_HtsC20x04Meisai.Rows.Count)

                    ' The loop runs at least once, so a form is printed even with no C20x04 rows.
                    ' For example, 23 rows give three pages holding rows 0-9, 10-19 and 20-22,
                    ' while exactly 10 rows give one page because m_OutputIndex reaches 10 on page
                    ' 1.
                    Report.FormOpen(htckEngName, False)

                    Try

                        '台紙イメージを行う
                        Select Case ReportCommonInfo.Instance.PrintSyurui
                            ' Preview sets no layer; only Printing applies the chosen layer, and
                            ' any other print kind also skips it.
                            Case PrintSyurui.Preview
                            Case PrintSyurui.Printing
                                Report.LayerSet(layer)
                        End Select


                        'PositioｎSetting
                        PositionSetting(Report, info)

                        '各帳票への出力
                        EditData(Report, info)

                        ' Increased only after EditData, so the first page's call still sees 1.
                        m_CurrentPageCount += 1

                    Finally
                        ' Closing in Finally keeps every FormOpen paired with a FormClose even
                        ' when filling the page throws.
                        Report.FormClose()
                    End Try

                End While

            Catch ex As Exception
                Throw ex
            Finally
                'データテーブル解放
                b06x03MeisaiData.Dispose()
                ' The fields are set to Nothing after Dispose, so a second OutputEdit call on the
                ' same instance would fail at the first Merge; each output needs a new instance.
                b06x03MeisaiData = Nothing
                c07x02Data.Dispose()
                c07x02Data = Nothing
                c07x02MeisaiData.Dispose()
                c07x02MeisaiData = Nothing
                c20x04MeisaiData.Dispose()
                c20x04MeisaiData = Nothing
            End Try
        End Sub


#Region "EditData"
        ''' <summary>
        ''' データ編集(メインデータ)
        ''' </summary>
        Public Sub EditData(ByVal Report As EngineBase, _
                                   ByVal info As OutputInfoItem)


            '事業年度
            ReportText(Report, "FromJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "ggy"))
            ReportText(Report, "FromJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            ReportText(Report, "FromJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
            ReportText(Report, "ToJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "ggy"))
            ReportText(Report, "ToJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            ReportText(Report, "ToJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

            '顧問先名を出力する
            ReportText(Report, "KomonsakiName", UserContext.Komonsaki.Name)

            ' Stays empty for any ReportSyurui not listed below, so InsatsuYoto then prints blank.
            Dim insatsuYoto As String = String.Empty

            Select Case info.ReportSyurui

                Case ReportSyurui.ToFile    ' 提出用
                    insatsuYoto = "提出用"

                Case ReportSyurui.ToFileGyousei    ' 行政提出用
                    insatsuYoto = "提出用写"

                Case ReportSyurui.Kage    ' 控え
                    insatsuYoto = "控用"

                Case ReportSyurui.Jimusho    ' 事務所用
                    insatsuYoto = "事務所控用"

                Case Else

            End Select

            ReportText(Report, "InsatsuYoto", insatsuYoto)

            '始めの1枚目に、集計結果データを出力する
            If m_CurrentPageCount = 1 Then
                ' Reads row 0 of the C07x02 table, which must therefore hold at least one row;
                ' IsShukushoLayer already relies on the same row.
                Dim row As HtsC07x02Data.M_HtsC07x02Row
                row = c07x02Data.M_HtsC07x02.Item(0)

                ' Exactly one of the two marks is shown: Ari when the flag is True, Nashi
                ' otherwise.
                If row.SeireiShichosonTekiyoUmu = True Then
                    ReportVisible(Report, "SeireiShichosonTekiyoUmu-Ari", True)
                    ReportVisible(Report, "SeireiShichosonTekiyoUmu-Nashi", False)
                Else
                    ReportVisible(Report, "SeireiShichosonTekiyoUmu-Ari", False)
                    ReportVisible(Report, "SeireiShichosonTekiyoUmu-Nashi", True)
                End If

                ReportFormatText(Report, "KojoTaishoTokiKojoForeignZei", row.NKojoTaishoTokiKojoForeignZei)
                ReportFormatText(Report, "KojoTaishoGendoChokaForeignZei", row.NKojoTaishoGendoChokaForeignZei)
                ReportFormatText(Report, "KojoTaishoKei", row.NKojoTaishoKei)
                ReportFormatText(Report, "TokiKokuzeiKojoGendogaku", row.NTokiKokuzeiKojoGendogaku)
                ReportFormatText(Report, "TokiDofukenKojoGendogaku", row.NTokiDofukenKojoGendogaku)
                ReportFormatText(Report, "TokiChokaForeignZeiGedan", row.NTokiChokaForeignZeiGedan)
                ReportFormatText(Report, "TokiShichosonKojoGendogaku", row.NTokiShichosonKojoGendogaku)
                ReportFormatText(Report, "TokiKojoYoyugakuGedan", row.NTokiKojoYoyugakuGedan)
                ReportFormatText(Report, "TokiKeiGedan", row.NTokiKeiGedan)
                ReportFormatText(Report, "TokibunKojoForeignZeiGedan", row.NTokibunKojoForeignZeiGedan)
                ReportFormatText(Report, "ToshoShinkokuZeiGedan", row.NToshoShinkokuZeiGedan)

                ' Called on Report directly, so unlike ReportVisible it does not touch the "-S"
                ' counterparts of these two lines.
                Report.Visible("DelLineTsusanHojin-O", True)

                Report.Visible("DelLineTsusanHojin-U", True)

                ReportFormatText(Report, "KojoMisaiForeignZeiGedan", row.NKojoMisaiForeignZeiGedan)
                ReportFormatText(Report, "TokiHojinzeiWarigakuGedan", row.NTokiHojinzeiWarigakuGedan)
                ReportFormatText(Report, "TokiKojoForeignZeiGedan", row.NTokiKojoForeignZeiGedan)
                ReportFormatText(Report, "YokukiKurikoshigakuTokiGedan", row.NYokukiKurikoshigakuTokiGedan)
                ReportFormatText(Report, "KojoMisaiForeignZeiKeiGedan", row.NKojoMisaiForeignZeiKeiGedan)
                ReportFormatText(Report, "TokiKojogakuKeiGedan", row.NTokiKojogakuKeiGedan)
                ReportFormatText(Report, "YokukiKurikoshigakuYokukiKeiGedan", row.NYokukiKurikoshigakuYokukiKeiGedan)

                ' This total uses the default money mask, unlike the per-row JugyoshaSu below,
                ' which passes False.
                ReportFormatText(Report, "TotalShichosonJugyoshaSu", row.NTotalShichosonJugyoshaSu)
                ReportFormatText(Report, "TotalShichosonKojoSubekiForeignZei", row.NTotalShichosonKojoSubekiForeignZei)
                ReportFormatText(Report, "TotalShichosonHojinzeiWarigaku", row.NTotalShichosonHojinzeiWarigaku)
                ReportFormatText(Report, "TotalShichosonKojoForeignZei", row.NTotalShichosonKojoForeignZei)


                ' Each period row fills slot i in two digits, so the third row fills
                ' JigyoNendoFrom-Year(03). The loop counts from 1, Item takes i - 1, and the row
                ' count alone decides how many slots are written.
                For i As Integer = 1 To b06x03MeisaiData.M_HtsB06x03Meisai.Rows.Count

                    Dim meisaiRow As HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow = b06x03MeisaiData.M_HtsB06x03Meisai.Item(i - 1)

                    ReportText(Report, String.Format("JigyoNendoFrom-Year({0:00})", i), HtsReportCommon.CreateDateStringYmd(meisaiRow.NJigyoNendoFrom, "ggy"))
                    ReportText(Report, String.Format("JigyoNendoFrom-Month({0:00})", i), HtsReportCommon.CreateDateStringYmd(meisaiRow.NJigyoNendoFrom, "m"))
                    ReportText(Report, String.Format("JigyoNendoFrom-Day({0:00})", i), HtsReportCommon.CreateDateStringYmd(meisaiRow.NJigyoNendoFrom, "d"))
                    ReportText(Report, String.Format("JigyoNendoTo-Year({0:00})", i), HtsReportCommon.CreateDateStringYmd(meisaiRow.NJigyoNendoTo, "ggy"))
                    ReportText(Report, String.Format("JigyoNendoTo-Month({0:00})", i), HtsReportCommon.CreateDateStringYmd(meisaiRow.NJigyoNendoTo, "m"))
                    ReportText(Report, String.Format("JigyoNendoTo-Day({0:00})", i), HtsReportCommon.CreateDateStringYmd(meisaiRow.NJigyoNendoTo, "d"))

                Next

                For i As Integer = 1 To c07x02MeisaiData.M_HtsC07x02Meisai.Rows.Count

                    Dim meisaiRow As HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow = c07x02MeisaiData.M_HtsC07x02Meisai.Item(i - 1)

                    ReportFormatText(Report, "ShichosonKojoMisaiGaikokuzei", meisaiRow.NShichosonKojoMisaiGaikokuzei, True, i)
                    ReportFormatText(Report, "ShichosonTokiKojogaku", meisaiRow.NShichosonTokiKojogaku, True, i)
                    ' The carry-forward column is written only from the second row on, so slot 01
                    ' never shows it.
                    If i > 1 Then
                        ReportFormatText(Report, "ShichosonYokukiKurikoshigaku", meisaiRow.NShichosonYokukiKurikoshigaku, True, i)
                    End If

                Next

            Else
                ' Later pages hide both marks and their "-S" objects, so the choice appears on
                ' page 1 only.
                ReportVisible(Report, "SeireiShichosonTekiyoUmu-Ari", False)
                ReportVisible(Report, "SeireiShichosonTekiyoUmu-Nashi", False)


            End If

            '２．その他住所
            Dim jigyoshoName As String
            ' Fills at most TokubetsukuIgaiCnt (10) slots per page, numbered 01-10 on every page,
            ' taking rows from m_OutputIndex onward.
            For i As Integer = 1 To TokubetsukuIgaiCnt
                ' Stops when the index equals the row count; Exit For leaves the remaining slots
                ' on the last page empty.
                If m_OutputIndex <> c20x04MeisaiData.M_HtsC20x04Meisai.Rows.Count Then

                    Dim row As HtsC20x04MeisaiData.M_HtsC20x04MeisaiRow
                    row = c20x04MeisaiData.M_HtsC20x04Meisai.Item(m_OutputIndex)

                    ' A positive location count adds a suffix after a full-width space, with the
                    ' count right-aligned in two characters: 3 gives "外 3箇所" and 12 gives "外12箇所".
                    ' Zero or less prints the name alone.
                    If NInt(row.NameKasho) > 0 Then
                        jigyoshoName = String.Format("{0}　外{1, 2}箇所", row.Name, NInt(row.NameKasho))
                    Else
                        jigyoshoName = row.Name
                    End If
                    ReportText(Report, String.Format("JigyoshoName({0:00})", i), jigyoshoName)
                    ReportText(Report, String.Format("Address({0:00})", i), row.Address)
                    ' Passes False, so the count uses the "###,###" mask with width 7 instead of
                    ' the money mask.
                    ReportFormatText(Report, "JugyoshaSu", row.NJugyoshaSu, False, i)
                    ReportFormatText(Report, "KojoSubekiForeignZei", row.NKojoSubekiForeignZei, True, i)
                    ReportFormatText(Report, "HojinzeiWarigaku", row.NHojinzeiWarigaku, True, i)
                    ReportFormatText(Report, "KojoForeignZei", row.NKojoForeignZei, True, i)

                    ' Advancing here, once per printed row, is what carries the position over to
                    ' the next page.
                    m_OutputIndex += 1
                Else
                    Exit For
                End If
            Next
        End Sub
#End Region

#Region "縮小による出力用判定処理"

        Private Function IsShukushoLayer() As Boolean

            ' Any municipality detail amount, or any of the four carry-forward totals, above
            ' 999,999,999 selects the B layer; the other totals and the per-location amounts do so
            ' only above 999,999,999,999,999. For example, a ShichosonTokiKojogaku of
            ' 1,000,000,000 returns True.
            Dim maxval As Decimal = 999999999
            Dim fromval As Decimal = 999999999999999D

            ' Returns True at the first value over its limit, and False only after every check has
            ' passed.
            For i As Integer = 0 To c07x02MeisaiData.M_HtsC07x02Meisai.Rows.Count - 1
                Dim rowHCM As HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow = c07x02MeisaiData.M_HtsC07x02Meisai.Item(i)
                If maxval < rowHCM.ShichosonKojoMisaiGaikokuzei Then Return True
                If maxval < rowHCM.ShichosonTokiKojogaku Then Return True
                If maxval < rowHCM.ShichosonYokukiKurikoshigaku Then Return True
            Next

            ' Reads row 0 unconditionally, so the C07x02 table must hold at least one row before
            ' OutputEdit runs.
            Dim rowHC As HtsC07x02Data.M_HtsC07x02Row = c07x02Data.M_HtsC07x02.Item(0)

            If fromval < rowHC.KojoTaishoTokiKojoForeignZei Then Return True
            If fromval < rowHC.KojoTaishoGendoChokaForeignZei Then Return True
            If fromval < rowHC.KojoTaishoKei Then Return True
            If fromval < rowHC.TokiKokuzeiKojoGendogaku Then Return True
            If fromval < rowHC.TokiDofukenKojoGendogaku Then Return True
            If fromval < rowHC.TokiChokaForeignZeiGedan Then Return True
            If fromval < rowHC.TokiShichosonKojoGendogaku Then Return True
            If fromval < rowHC.TokiKojoYoyugakuGedan Then Return True
            If fromval < rowHC.TokiKeiGedan Then Return True
            If fromval < rowHC.TokibunKojoForeignZeiGedan Then Return True
            If fromval < rowHC.ToshoShinkokuZeiGedan Then Return True
            If fromval < rowHC.KojoMisaiForeignZeiGedan Then Return True
            If fromval < rowHC.TokiHojinzeiWarigakuGedan Then Return True
            If fromval < rowHC.TokiKojoForeignZeiGedan Then Return True
            If fromval < rowHC.TotalShichosonKojoSubekiForeignZei Then Return True
            If fromval < rowHC.TotalShichosonHojinzeiWarigaku Then Return True
            If fromval < rowHC.TotalShichosonKojoForeignZei Then Return True

            If maxval < rowHC.YokukiKurikoshigakuTokiGedan Then Return True
            If maxval < rowHC.KojoMisaiForeignZeiKeiGedan Then Return True
            If maxval < rowHC.TokiKojogakuKeiGedan Then Return True
            If maxval < rowHC.YokukiKurikoshigakuYokukiKeiGedan Then Return True


            ' Checks every C20x04 row, not only those of one page, because the layer is chosen
            ' once for all pages.
            For i As Integer = 0 To c20x04MeisaiData.M_HtsC20x04Meisai.Rows.Count - 1
                Dim row As HtsC20x04MeisaiData.M_HtsC20x04MeisaiRow
                row = c20x04MeisaiData.M_HtsC20x04Meisai.Item(i)
                If fromval < row.KojoSubekiForeignZei Then Return True
                If fromval < row.HojinzeiWarigaku Then Return True
                If fromval < row.KojoForeignZei Then Return True
            Next
            Return False
        End Function
#End Region

#Region "縮小による出力制御関数"
        ''' <summary>
        ''' An idx of -1 (the default) keeps the name as given; any other value turns it into the
        ''' Name(05) form. kingakuFlag True uses the long money mask with width 19, and False uses
        ''' "###,###" with width 7. The mask, the width and the flag go to NRSetFormat, and
        ''' ReportText writes the result.
        ''' </summary>
        Private Sub ReportFormatText(ByVal report As EngineBase, _
                            ByVal targetObjectName As String,
                            ByVal value As Object,
                            Optional ByVal kingakuFlag As Boolean = True,
                            Optional ByVal idx As Integer = -1)

            If idx <> -1 Then
                targetObjectName = String.Format("{0}({1:00})", targetObjectName, idx)
            End If

            Dim resultString As String
            Dim FORMAT_KINGAKU As String = "#,###,###,###,###"
            Dim SETA_KINGAKU As Integer = 19

            If Not kingakuFlag Then
                FORMAT_KINGAKU = "###,###"
                SETA_KINGAKU = 7
            End If
            resultString = HtsReportCommon.NRSetFormat(value, FORMAT_KINGAKU, SETA_KINGAKU, kingakuFlag)

            ReportText(report, targetObjectName, resultString)

        End Sub

        ''' <summary>
        ''' Sets visibility on the named object and on its "-S" twin so both copies stay in step.
        ''' </summary>
        Private Sub ReportVisible(ByVal report As EngineBase, _
                            ByVal targetObjectName As String,
                            ByVal setting As Boolean)

            report.Visible(targetObjectName, setting)
            report.Visible(targetObjectName & "-S", setting)

        End Sub

        ''' <summary>
        ''' Writes the same value to the named object and to its "-S" twin. Every text write in this
        ''' class goes through here.
        ''' </summary>
        Private Sub ReportText(ByVal report As EngineBase, _
                   ByVal targetObjectName As String, _
                   ByVal value As Object)

            report.Text(targetObjectName, value)
            report.Text(targetObjectName & "-S", value)

        End Sub


#End Region


    End Class

End Namespace
