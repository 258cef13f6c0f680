' Prints a list of locations onto form CORHT63f1, 25 slots per page, with grand totals on page
' one. Each location shows a name, an address, a year-end employee count, prefectural and
' municipal tax rates, and deduction limit amounts. OutputEdit copies the header and detail tables
' into typed datasets. It then works out the page count and the subtotal of the rows that do not
' fit on page one, and opens one form per page. Those values live in fields that EditData and
' EditSubTotal read, so they must be set before the page loop runs.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Public
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Report2025
<ClassVersion("10.1.0")> Public Class HtsB06x03fx01Edit
    Inherits EditBase
#Region " メンバー変数 "
    Private Const DetailMaxCount As Integer = 25
    ''' <summary>
    ''' Stays 1 unless OutputEdit finds more rows than fit on one page. EditData reads it to decide
    ''' whether page one keeps its last slot for the subtotal.
    ''' </summary>
    Dim m_PageCount As Integer = 1
#End Region

#Region " Dataset "
    Private Sub EditDataFirstPageOnly(ByVal report As EngineBase, ByVal b06x03fx01Data As HtsB06x03fx01Data)
        ' Only the first header row is read, so at least one row must exist.
        Dim row As DataRow = b06x03fx01Data.M_HtsB06x03fx01.Rows(0)
        SetMoneyValue(report, "HojinzeiKojoGendogaku", row)
        SetJugyoshaSuValue(report, "KimatsuJugyoshaSu", row)
        SetJugyoshaSuValue(report, "TotalKimatsuJugyoshaSu", row)
        SetMoneyValue(report, "TotalDofukenZei", row)
        SetMoneyValue(report, "TotalShichosonZei", row)
    End Sub
    Private Sub EditData(ByVal report As EngineBase, ByVal b06x03fx01MeisaiData As HtsB06x03fx01MeisaiData, ByVal page As Integer)
        '頭
        report.Text("FromJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
        report.Text("ToJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
        report.Text("KomonsakiName", UserContext.Komonsaki.Name)

        'ヘッドエリア(縦) 明細
        Dim row As HtsB06x03fx01MeisaiData.M_HtsB06x03fx01MeisaiRow = Nothing
        Dim meisaiIdx As Integer = 0
        ' Page one prints only 24 rows because slot 25 holds the subtotal. So page p starts at row
        ' (p-1)*25-1: page 2 at row 24, page 3 at row 49.
        If page > 1 Then meisaiIdx = (page - 1) * DetailMaxCount - 1
        For idx As Integer = 1 To DetailMaxCount
            row = Nothing
            ' The subtotal takes slot 25 of page one when there are more pages. On later pages it
            ' takes the first slot after the rows run out. With 30 rows, page two prints rows 24
            ' to 29 in slots 1 to 6 and the subtotal in slot 7.
            If (m_PageCount > 1 AndAlso page = 1 AndAlso idx = DetailMaxCount) OrElse (page > 1 AndAlso meisaiIdx > b06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.Count - 1) Then
                EditSubTotal(report, idx)
            ElseIf meisaiIdx < b06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.Count Then
                row = b06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.Item(meisaiIdx)
                report.Text(String.Format("JigyoshoName({0:00})", idx), row.NJigyoshoName)
                report.Text(String.Format("Address({0:00})", idx), row.NAddress)
                SetJugyoshaSuValue(report, "KimatsuJugyoshaSu", row, idx)
                SetRateValue(report, "ZeiritsuDofukenZei", row, "#0.00", idx)
                SetRateValue(report, "ZeiritsuShichosonZei", row, "#0.000", idx)
                SetMoneyValue(report, "KojoGendogakuDofukenZei", row, idx)
                SetMoneyValue(report, "KojoGendogakuShichosonZei", row, idx)
            End If
            ' Row stays Nothing after a subtotal or when the rows run out, which ends the page.
            If row Is Nothing Then Exit For
            meisaiIdx += 1
        Next
        ' When ReportCommonInfo.Instance.Etax is set, a fixed date text is written to the
        ' attachment date object.
        If ReportCommonInfo.Instance.Etax Then
            ' 電子添付用日付
            report.Text("DEN-TEKIYONENDO", "令七・四・一")
        End If
    End Sub

    ''' <summary>
    ''' Sums of the two deduction limit amounts over the rows from index 24 on. OutputEdit fills
    ''' them before any page is edited.
    ''' </summary>
    Private m_SubTotalDofukenZei As Decimal = 0
    Private m_SubTotalShichosonZei As Decimal = 0

    Private Sub EditSubTotal(ByVal report As EngineBase, idx As Integer)
        report.Text(String.Format("JigyoshoName({0:00})", idx), "別紙小計")
        SetMoneyValue(report, "KojoGendogakuDofukenZei", m_SubTotalDofukenZei, idx)
        SetMoneyValue(report, "KojoGendogakuShichosonZei", m_SubTotalShichosonZei, idx)
    End Sub

    Private Sub SetMoneyValue(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal sourceRow As DataRow, Optional ByVal idx As Integer = -1)
        SetMoneyValue(report, targetObjectName, NullReplace.NDec(sourceRow(targetObjectName)), idx)
    End Sub

    ''' <summary>
    ''' An idx of -1 means a single object. Otherwise the name gets a two-digit slot suffix, such as
    ''' KojoGendogakuDofukenZei(07).
    ''' </summary>
    Private Sub SetMoneyValue(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal val As Decimal, Optional ByVal idx As Integer = -1)
        Dim objectName As String = targetObjectName
        If idx <> -1 Then
            objectName = String.Format("{0}({1:00})", targetObjectName, idx)
        End If
        report.Text(objectName, Strings.RSetFormat(val, "#,###,###,###,###", 19, True))
    End Sub

    Private Sub SetJugyoshaSuValue(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal sourceRow As DataRow, Optional ByVal idx As Integer = -1)
        Dim objectName As String = targetObjectName
        If idx <> -1 Then
            objectName = String.Format("{0}({1:00})", targetObjectName, idx)
        End If
        report.Text(objectName, Strings.RSetFormat(NullReplace.NDec(sourceRow(targetObjectName)), "###,###", 7, False))
    End Sub

    Private Sub SetRateValue(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal sourceRow As DataRow, ByVal format As String, ByVal idx As Integer)
        Dim value As Decimal = NullReplace.NDec(sourceRow(targetObjectName))
        ' Zero rates are left blank. The length of the format string is the field width: 5 for
        ' #0.00 and 6 for #0.000.
        If value <> Decimal.Zero Then
            Dim objectName As String = String.Format("{0}({1:00})", targetObjectName, idx)
            report.Text(objectName, Strings.RSetFormat(value, format, format.Length, False))
        End If
    End Sub
#End Region

    ''' <summary>
    ''' 帳票出力処理を実行します
    ''' </summary>
    ''' <param name="report">基底帳票クラス</param>
    ''' <param name="info">出力情報</param>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        Dim b06x03fx01Data As New HtsB06x03fx01Data()
        Dim b06x03fx01MeisaiData As New HtsB06x03fx01MeisaiData()
        Try
            b06x03fx01Data.Merge(info.Data.Tables("M_HtsB06x03fx01"))
            b06x03fx01MeisaiData.Merge(info.Data.Tables("M_HtsB06x03fx01Meisai"))

            ''●合計行有の場合,合計行も含めた件数でのページ数とする
            Dim iDetailCount As Integer = b06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.Count
            ' On overflow, two extra slots are counted for the subtotal, which appears at the foot
            ' of page one and again after the last row. 30 rows count as 32 and give 2 pages; 49
            ' rows count as 51 and give 3 pages.
            If DetailMaxCount < b06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.Count Then iDetailCount = iDetailCount + 2
            '１ページ目だけは項目が少ないのでここでは考慮中
            If iDetailCount > 0 Then
                m_PageCount = Math.RoundUp(iDetailCount / DetailMaxCount, 0)
            End If

            If m_PageCount > 1 Then
                ' Starts at index 24, the first row not printed on page one, so the subtotal
                ' covers exactly the rows carried to later pages.
                For idx As Integer = 24 To b06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.Count - 1

                    m_SubTotalDofukenZei += b06x03fx01MeisaiData.M_HtsB06x03fx01Meisai(idx).KojoGendogakuDofukenZei
                    m_SubTotalShichosonZei += b06x03fx01MeisaiData.M_HtsB06x03fx01Meisai(idx).KojoGendogakuShichosonZei

                Next
            End If


            For i As Integer = 1 To m_PageCount
                Try
                    '帳票オープン
                    report.FormOpen("CORHT63f1", False)

                    'セクションの設定（ヘッダ：A、ボディ：B、フッタ：C、見出し：D、空白ページ用見出し及び改頁時見出し：E、空白ページ用フッタ：F）
                    report.LayerSet("A,B")

                    'レイアウト設定ファイルの内容を設定する
                    Me.PositionSetting(report, info)
                    If i = 1 Then
                        '1ページ目のみ出力
                        Me.EditDataFirstPageOnly(report, b06x03fx01Data)
                    End If
                    Me.EditData(report, b06x03fx01MeisaiData, i)
                Finally
                    ' The form is closed even when editing a page throws, before the exception
                    ' leaves the loop.
                    report.FormClose()
                End Try
            Next
        Finally
            b06x03fx01Data.Dispose()
            b06x03fx01Data = Nothing
            b06x03fx01MeisaiData.Dispose()
            b06x03fx01MeisaiData = Nothing
        End Try
    End Sub
End Class
End Namespace
