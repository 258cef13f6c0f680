' Fills one or more pages of report form "HTC72002" from four datasets that are merged out of the
' output request. OutputEdit merges the tables and decides once, through IsShukushoLayer, whether
' layer B replaces layer A because some amount or headcount is wider than its digit limit. It then
' opens one form per page and calls EditData on each. Page 1 gets the summary row, the fiscal-year
' rows and the per-region detail rows, and every page gets the header and up to five location rows
' taken from the shared cursor m_OutputIndex. Every text and visibility write goes through helpers
' that also write a twin object whose name ends in "-S".
Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025


Namespace Pap05.Hts.Report2025
''' <summary>
''' Page editor driven by the report engine through the EditBase override OutputEdit. It keeps a
''' page counter and a row cursor as instance state across the pages of one output run, and it owns
''' the four datasets it fills, releasing them when the run ends.
''' </summary>
<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.2")> _
Public Class HtsC07x02Sono2Edit
    Inherits EditBase   'イベント出力処理のため、EditBaseクラスを継承する

#Region "   メンバー定数の宣言"
    ''' <summary>特別なものを除く事業所数</summary>
    Private Const TokubetsukuIgaiCnt As Integer = 5
#End Region

#Region "   内部変数の宣言-------------------------------------------------"
    ''' <summary>現在のページ数</summary>
    Private m_CurrentPageCount As Integer = 1
    ''' <summary>出力用インデックス</summary>
    Private m_OutputIndex As Integer = 0

    'この台帳で使用するデータセットを宣言
    Private b06x03MeisaiData As HtsB06x03MeisaiData = New HtsB06x03MeisaiData()
    ''' <summary>
    ''' These datasets start empty and are filled only by the Merge calls in OutputEdit.
    ''' IsShukushoLayer and EditData read them afterwards, so neither method can run before that
    ''' merge.
    ''' </summary>
    Private c07x02Data As HtsC07x02Data = New HtsC07x02Data()
    Private c07x02MeisaiData As HtsC07x02MeisaiData = New HtsC07x02MeisaiData()
    Private c07x02Sono2MeisaiData As HtsC07x02Sono2MeisaiData = New HtsC07x02Sono2MeisaiData()
#End Region

#Region "   イベントのオーバーライド"
    ''' <summary>
    ''' イベント出力時に該当処理を呼び出す
    ''' 必須
    ''' </summary>
    ''' <param name="report">出力先帳票</param>
    ''' <param name="info">出力パラメータ</param>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        Try
            '事業年度分のデータ
            Me.b06x03MeisaiData.Merge(info.Data.Tables("M_HtsB06x03Meisai"))
            ' All four tables are merged before the layer check, because IsShukushoLayer reads row
            ' 0 of c07x02Data and scans both detail tables. If a table name is absent from
            ' info.Data, the matching dataset stays empty.
            Me.c07x02Data.Merge(info.Data.Tables("M_HtsC07x02"))
            Me.c07x02MeisaiData.Merge(info.Data.Tables("M_HtsC07x02Meisai"))
            Me.c07x02Sono2MeisaiData.Merge(info.Data.Tables("M_HtsC07x02Sono2Meisai"))
            ' The layer string is decided once, before any page is opened, so every page of the
            ' run uses the same layout. "A" is swapped for "B" when some value exceeds its digit
            ' limit, while "C" and "D" are kept in both cases.
            Dim layerName As String = "A,C,D"
            '縮小レイアウト表示フラグを判定
            If Me.IsShukushoLayer() Then
                layerName = "B,C,D"
            End If

            '現在のページ数が移し替えるデータのカウントに満たない場合、レイヤの切替えとデータ出力を行う
            Do While (Me.m_CurrentPageCount = 1) OrElse Me.m_OutputIndex < Me.c07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.Rows.Count
                ' Opening the form inside the loop starts a fresh copy of "HTC72002" for each
                ' page, and the Finally block below closes it.
                report.FormOpen("HTC72002", False)
                Try
                    '印刷種類は１：通常印刷の時のみ帳票を切替える
                    Select Case ReportCommonInfo.Instance.PrintSyurui
                        ' The layer is switched only for the ordinary print type; for every other
                        ' print type LayerSet is not called.
                        Case PrintSyurui.TsujoPrint

                            'レイヤの切替え
                            report.LayerSet(layerName)

                        Case Else

                    End Select
                    'データを移し替える
                    Me.PositionSetting(report, info)
                    ' EditData reads m_CurrentPageCount to decide whether to print the page-1
                    ' block, and it advances m_OutputIndex by up to five rows. The loop condition
                    ' above depends on both values. Example: with 12 location rows, page 1 prints
                    ' rows 0–4, page 2 prints rows 5–9 and page 3 prints rows 10–11, so three
                    ' pages are produced. With 0 rows, only page 1 is printed, because after it
                    ' the page count is 2 and 0 < 0 is false.
                    Me.EditData(report, info)
                    ' The counter is increased only after EditData returns, so the page-1 branch
                    ' runs exactly once, on the first pass.
                    Me.m_CurrentPageCount = Me.m_CurrentPageCount + 1
                Finally
                    ' Closing in Finally pairs every FormOpen with a FormClose, even when
                    ' positioning or data transfer throws.
                    report.FormClose()
                End Try
            Loop
        Catch oExcept As Exception
            Throw oExcept
        Finally
            'データセットリソース解放
            Me.b06x03MeisaiData.Dispose()
            Me.b06x03MeisaiData = Nothing
            ' The datasets are released whether output succeeded or failed, and the fields are set
            ' to Nothing. After this the instance no longer holds any data.
            Me.c07x02Data.Dispose()
            Me.c07x02Data = Nothing
            Me.c07x02MeisaiData.Dispose()
            Me.c07x02MeisaiData = Nothing
            Me.c07x02Sono2MeisaiData.Dispose()
            Me.c07x02Sono2MeisaiData = Nothing
        End Try
    End Sub
#End Region

#Region "   内部関数定義---------------------------------------------------"

    ''' <summary>
    ''' 縮小レイアウトの表示判定処理
    ''' </summary>
    ''' <returns>縮小レイアウト表示フラグ</returns>
    ''' <remarks></remarks>
    Private Function IsShukushoLayer() As Boolean

        'CanRescale（帳票を縮小するかどうか）を判定する
        Const limitInput As Decimal = 9999999999D
        ' The three limits are the widest values that still fit: 10 digits for general amounts, 9
        ' digits for per-location amounts and 4 digits for headcounts. Example: 10,000,000,000 is
        ' greater than 9,999,999,999, so that value alone makes the method return True.
        Const limitInputJugyosho As Decimal = 999999999
        Const limitInputJugyoshaSu As Decimal = 9999

        ' Reads row 0 directly, so c07x02Data must hold at least one summary row. OrElse stops at
        ' the first field that goes over its limit. Ordinary amounts are tested against the
        ' 10-digit limit, the Special/Total location amounts against the 9-digit limit, and the
        ' four headcounts against the 4-digit limit.
        If Me.c07x02Data.M_HtsC07x02(0).KojoTaishoTokiKojoForeignZei > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).KojoTaishoGendoChokaForeignZei > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).KojoTaishoKei > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).TokiKokuzeiKojoGendogaku > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).TokiChokaForeignZeiJodan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).TokiChokaForeignZeiGedan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).TokiDofukenKojoGendogaku > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).TokiShichosonKojoGendogaku > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).TokiKojoYoyugakuJodan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).TokiKojoYoyugakuGedan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).TokiKeiJodan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).TokiKeiGedan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).TokibunKojoForeignZeiJodan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).TokibunKojoForeignZeiGedan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).KojoMisaiForeignZeiJodan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).KojoMisaiForeignZeiGedan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).ToshoShinkokuZeiJodan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).ToshoShinkokuZeiGedan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).TokiHojinzeiWarigakuJodan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).TokiHojinzeiWarigakuGedan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).TokiKojoForeignZeiJodan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).TokiKojoForeignZeiGedan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).KojoMisaiForeignZeiKeiJodan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).KojoMisaiForeignZeiKeiGedan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).TokiKojogakuKeiJodan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).TokiKojogakuKeiGedan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).YokukiKurikoshigakuKeiJodan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).YokukiKurikoshigakuKeiGedan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).YokukiKurikoshigakuTokiJodan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).YokukiKurikoshigakuTokiGedan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).YokukiKurikoshigakuYokukiKeiJodan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).YokukiKurikoshigakuYokukiKeiGedan > limitInput OrElse
            Me.c07x02Data.M_HtsC07x02(0).SpecialgaiShokeiTodofukenKojoSubekiForeignZei > limitInputJugyosho OrElse
            Me.c07x02Data.M_HtsC07x02(0).SpecialgaiShokeiTodofukenHojinzeiWarigaku > limitInputJugyosho OrElse
            Me.c07x02Data.M_HtsC07x02(0).SpecialgaiShokeiTodofukenKojoForeignZei > limitInputJugyosho OrElse
            Me.c07x02Data.M_HtsC07x02(0).SpecialgaiShokeiShichosonKojoSubekiForeignZei > limitInputJugyosho OrElse
            Me.c07x02Data.M_HtsC07x02(0).SpecialgaiShokeiShichosonHojinzeiWarigaku > limitInputJugyosho OrElse
            Me.c07x02Data.M_HtsC07x02(0).SpecialgaiShokeiShichosonKojoForeignZei > limitInputJugyosho OrElse
            Me.c07x02Data.M_HtsC07x02(0).SpecialTodofukenKojoSubekiForeignZei > limitInputJugyosho OrElse
            Me.c07x02Data.M_HtsC07x02(0).SpecialTodofukenHojinzeiWarigaku > limitInputJugyosho OrElse
            Me.c07x02Data.M_HtsC07x02(0).SpecialTodofukenKojoForeignZei > limitInputJugyosho OrElse
            Me.c07x02Data.M_HtsC07x02(0).SpecialShichosonKojoSubekiForeignZei > limitInputJugyosho OrElse
            Me.c07x02Data.M_HtsC07x02(0).SpecialShichosonHojinzeiWarigaku > limitInputJugyosho OrElse
            Me.c07x02Data.M_HtsC07x02(0).SpecialShichosonKojoForeignZei > limitInputJugyosho OrElse
            Me.c07x02Data.M_HtsC07x02(0).TotalTodofukenKojoSubekiForeignZei > limitInputJugyosho OrElse
            Me.c07x02Data.M_HtsC07x02(0).TotalTodofukenHojinzeiWarigaku > limitInputJugyosho OrElse
            Me.c07x02Data.M_HtsC07x02(0).TotalTodofukenKojoForeignZei > limitInputJugyosho OrElse
            Me.c07x02Data.M_HtsC07x02(0).TotalShichosonKojoSubekiForeignZei > limitInputJugyosho OrElse
            Me.c07x02Data.M_HtsC07x02(0).TotalShichosonHojinzeiWarigaku > limitInputJugyosho OrElse
            Me.c07x02Data.M_HtsC07x02(0).TotalShichosonKojoForeignZei > limitInputJugyosho OrElse
            Me.c07x02Data.M_HtsC07x02(0).SpecialTodofukenJugyoshaSu > limitInputJugyoshaSu OrElse
            Me.c07x02Data.M_HtsC07x02(0).SpecialShichosonJugyoshaSu > limitInputJugyoshaSu OrElse
            Me.c07x02Data.M_HtsC07x02(0).TotalTodofukenJugyoshaSu > limitInputJugyoshaSu OrElse
            Me.c07x02Data.M_HtsC07x02(0).TotalShichosonJugyoshaSu > limitInputJugyoshaSu Then
            ' A single oversized summary value is enough to choose layer B, so neither detail
            ' table is scanned.
            Return True
        End If

        ' Every per-region detail row is checked, not only the rows that fit on page 1. All six
        ' amounts in each row use the 10-digit limit.
        For Each M_HtsC07x02MeisaiRow As HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow In
            Me.c07x02MeisaiData.M_HtsC07x02Meisai.Rows
            If M_HtsC07x02MeisaiRow.DofukenKojoMisaiGaikokuzei > limitInput OrElse
                M_HtsC07x02MeisaiRow.DofukenTokiKojogaku > limitInput OrElse
                M_HtsC07x02MeisaiRow.DofukenYokukiKurikoshigaku > limitInput OrElse
                M_HtsC07x02MeisaiRow.ShichosonKojoMisaiGaikokuzei > limitInput OrElse
                M_HtsC07x02MeisaiRow.ShichosonTokiKojogaku > limitInput OrElse
                M_HtsC07x02MeisaiRow.ShichosonYokukiKurikoshigaku > limitInput Then
                ' Returns as soon as one detail amount is too wide; the remaining rows are not
                ' checked.
                Return True
            End If
        Next

        ' Every location row is checked, including rows that land on later pages. This keeps the
        ' layout the same across all pages: amounts use the 9-digit limit and headcounts use the
        ' 4-digit limit.
        For Each M_HtsC07x02Sono2MeisaiRow As HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2MeisaiRow In
            Me.c07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.Rows
            If M_HtsC07x02Sono2MeisaiRow.TodofukenKojoSubekiForeignZei > limitInputJugyosho OrElse
                M_HtsC07x02Sono2MeisaiRow.TodofukenHojinzeiWarigaku > limitInputJugyosho OrElse
                M_HtsC07x02Sono2MeisaiRow.TodofukenKojoForeignZei > limitInputJugyosho OrElse
                M_HtsC07x02Sono2MeisaiRow.ShichosonKojoSubekiForeignZei > limitInputJugyosho OrElse
                M_HtsC07x02Sono2MeisaiRow.ShichosonHojinzeiWarigaku > limitInputJugyosho OrElse
                M_HtsC07x02Sono2MeisaiRow.ShichosonKojoForeignZei > limitInputJugyosho OrElse
                M_HtsC07x02Sono2MeisaiRow.TodofukenJugyoshaSu > limitInputJugyoshaSu OrElse
                M_HtsC07x02Sono2MeisaiRow.ShichosonJugyoshaSu > limitInputJugyoshaSu Then
                ' One oversized location value on any page switches the whole run to layer B.
                Return True
            End If
        Next

        ' Reached only when every checked value fits its limit, including when both detail tables
        ' are empty.
        Return False
    End Function


    ''' <summary>
    ''' データを移し替える
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Public Sub EditData(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' Reused for the two "name plus other-location count" strings built below, first the
        ' Special name on page 1 and then each location name.
        Dim setDataStr As String        'セットするデータの退避用変数

        '質問先情報
        Me.ReportText(report, "FromJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "ggy"))
        ' The client's fiscal-year start and end dates are each split into year, month and day
        ' objects using the format codes "ggy", "m" and "d". These lines and the client name run
        ' on every page, not only on page 1.
        Me.ReportText(report, "FromJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
        Me.ReportText(report, "FromJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
        Me.ReportText(report, "ToJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "ggy"))
        Me.ReportText(report, "ToJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
        Me.ReportText(report, "ToJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))
        Me.ReportText(report, "KomonsakiName", UserContext.Komonsaki.Name)

        ' Maps the request's report type to the label printed on each page. Types not listed fall
        ' to Case Else, which leaves the label as String.Empty, so a blank label is written
        ' instead of an old one.
        Dim strSyurui As String = String.Empty
        Select Case info.ReportSyurui
            Case ReportSyurui.Teishutsu
                strSyurui = "提出用"
            Case ReportSyurui.Teishutsusyanashi
                strSyurui = "提出用写"
            Case ReportSyurui.Hikae
                strSyurui = "控用"
            Case ReportSyurui.Siritsu
                strSyurui = "事務所控用"
            Case Else
        End Select

        Me.ReportText(report, "InsatsuYoto", strSyurui)

        ' True only on the first pass of the OutputEdit loop, so the summary, fiscal-year and
        ' per-region blocks appear only on page 1. Later pages take the Else branch.
        If Me.m_CurrentPageCount = 1 Then

            ' All summary values come from row 0 of c07x02Data; any other rows in that table are
            ' ignored.
            With Me.c07x02Data.M_HtsC07x02(0)
                '地方税法の特例の適用(エンドユーザー用追加）----------ここから
                '国外工作等に対する税額控除限度額超過額の繰越控除（府県民税）------------
                If .SeireiDofukenTekiyoUmu Then
                    'あり
                    Me.ReportVisible(report, "SeireiDofukenTekiyoUmu-Ari", True)
                    ' Each flag always shows exactly one of the Ari/Nashi pair and hides the
                    ' other. The helper applies the same setting to the "-S" twins.
                    Me.ReportVisible(report, "SeireiDofukenTekiyoUmu-Nashi", False)
                Else
                    'なし
                    Me.ReportVisible(report, "SeireiDofukenTekiyoUmu-Ari", False)
                    ' Setting both members of the pair explicitly ensures a mark never stays
                    ' visible from the form's own initial state.
                    Me.ReportVisible(report, "SeireiDofukenTekiyoUmu-Nashi", True)
                End If
                '国外工作等に対する税額控除限度額超過額の繰越控除（市町村民税）------------
                If .SeireiShichosonTekiyoUmu Then
                    'あり
                    Me.ReportVisible(report, "SeireiShichosonTekiyoUmu-Ari", True)
                    ' Same pairing as the prefectural flag, driven by the municipal flag.
                    Me.ReportVisible(report, "SeireiShichosonTekiyoUmu-Nashi", False)
                Else
                    'なし
                    Me.ReportVisible(report, "SeireiShichosonTekiyoUmu-Ari", False)
                    ' Shown when the municipal flag is False, with its Ari partner hidden.
                    Me.ReportVisible(report, "SeireiShichosonTekiyoUmu-Nashi", True)
                End If
                '地方税法の特例の適用(エンドユーザー用追加）----------ここまで


                Me.ReportFormatText(report, "KojoTaishoTokiKojoForeignZei", .NKojoTaishoTokiKojoForeignZei)

                ' Amount fields use the default of ReportFormatText (kingakuFlag True), so the
                ' amount format and a maximum length of 19 are used.
                Me.ReportFormatText(report, "KojoTaishoGendoChokaForeignZei", .NKojoTaishoGendoChokaForeignZei)

                '控除対象額計
                Me.ReportFormatText(report, "KojoTaishoKei", .NKojoTaishoKei)

                ' Printed from the N-prefixed property. The oversize test in IsShukushoLayer reads
                ' the property without the prefix.
                Me.ReportFormatText(report, "TokiKokuzeiKojoGendogaku", .NTokiKokuzeiKojoGendogaku)

                Me.ReportFormatText(report, "TokiChokaForeignZeiJodan", .NTokiChokaForeignZeiJodan)

                Me.ReportFormatText(report, "TokiChokaForeignZeiGedan", .NTokiChokaForeignZeiGedan)

                '府県民税の額から減額されるべき額
                Me.ReportFormatText(report, "TokiDofukenKojoGendogaku", .NTokiDofukenKojoGendogaku)

                '市町村民税の額から減額されるべき額
                Me.ReportFormatText(report, "TokiShichosonKojoGendogaku", .NTokiShichosonKojoGendogaku)

                Me.ReportFormatText(report, "TokiKojoYoyugakuJodan", .NTokiKojoYoyugakuJodan)

                Me.ReportFormatText(report, "TokiKojoYoyugakuGedan", .NTokiKojoYoyugakuGedan)

                Me.ReportFormatText(report, "TokiKeiJodan", .NTokiKeiJodan)

                Me.ReportFormatText(report, "TokiKeiGedan", .NTokiKeiGedan)

                Me.ReportFormatText(report, "TokibunKojoForeignZeiJodan", .NTokibunKojoForeignZeiJodan)

                Me.ReportFormatText(report, "TokibunKojoForeignZeiGedan", .NTokibunKojoForeignZeiGedan)

                Me.ReportFormatText(report, "ToshoShinkokuZeiJodan", .NToshoShinkokuZeiJodan)

                Me.ReportFormatText(report, "ToshoShinkokuZeiGedan", .NToshoShinkokuZeiGedan)

                ' These two objects are always made visible on page 1. They are set through
                ' report.Visible directly rather than ReportVisible, so no "-S" twin is touched.
                report.Visible("DelLineTsusanHojin-O", True)
                report.Visible("DelLineTsusanHojin-U", True)

                '控除未済外国税額 上段
                Me.ReportFormatText(report, "KojoMisaiForeignZeiJodan", .NKojoMisaiForeignZeiJodan)

                '控除未済外国税額 下段
                Me.ReportFormatText(report, "KojoMisaiForeignZeiGedan", .NKojoMisaiForeignZeiGedan)

                ' Upper and lower (Jodan/Gedan) values go to separate objects whose names differ
                ' only in that suffix.
                Me.ReportFormatText(report, "TokiHojinzeiWarigakuJodan", .NTokiHojinzeiWarigakuJodan)

                Me.ReportFormatText(report, "TokiHojinzeiWarigakuGedan", .NTokiHojinzeiWarigakuGedan)

                Me.ReportFormatText(report, "TokiKojoForeignZeiJodan", .NTokiKojoForeignZeiJodan)

                Me.ReportFormatText(report, "TokiKojoForeignZeiGedan", .NTokiKojoForeignZeiGedan)

                Me.ReportFormatText(report, "KojoMisaiForeignZeiKeiJodan", .NKojoMisaiForeignZeiKeiJodan)

                Me.ReportFormatText(report, "KojoMisaiForeignZeiKeiGedan", .NKojoMisaiForeignZeiKeiGedan)

                Me.ReportFormatText(report, "TokiKojogakuKeiJodan", .NTokiKojogakuKeiJodan)

                Me.ReportFormatText(report, "TokiKojogakuKeiGedan", .NTokiKojogakuKeiGedan)

                '前年繰越 上段
                Me.ReportFormatText(report, "YokukiKurikoshigakuKeiJodan", .NYokukiKurikoshigakuKeiJodan)

                '前年繰越 下段
                Me.ReportFormatText(report, "YokukiKurikoshigakuKeiGedan", .NYokukiKurikoshigakuKeiGedan)

                '当該繰越 上段
                Me.ReportFormatText(report, "YokukiKurikoshigakuTokiJodan", .NYokukiKurikoshigakuTokiJodan)

                '当該繰越 下段
                Me.ReportFormatText(report, "YokukiKurikoshigakuTokiGedan", .NYokukiKurikoshigakuTokiGedan)

                '次年度繰越 上段
                Me.ReportFormatText(report, "YokukiKurikoshigakuYokukiKeiJodan", .NYokukiKurikoshigakuYokukiKeiJodan)

                '次年度繰越 下段
                Me.ReportFormatText(report, "YokukiKurikoshigakuYokukiKeiGedan", .NYokukiKurikoshigakuYokukiKeiGedan)

                '特例分　所在地以外　府県_控除対象額
                Me.ReportFormatText(report, "SpecialgaiShokeiTodofukenKojoSubekiForeignZei", .NSpecialgaiShokeiTodofukenKojoSubekiForeignZei)

                '特例分　所在地以外　府県_法人税割額
                Me.ReportFormatText(report, "SpecialgaiShokeiTodofukenHojinzeiWarigaku", .NSpecialgaiShokeiTodofukenHojinzeiWarigaku)

                '特例分　所在地以外　府県_控除外国税額
                Me.ReportFormatText(report, "SpecialgaiShokeiTodofukenKojoForeignZei", .NSpecialgaiShokeiTodofukenKojoForeignZei)

                '特例分　所在地以外　市町村_控除対象額
                Me.ReportFormatText(report, "SpecialgaiShokeiShichosonKojoSubekiForeignZei", .NSpecialgaiShokeiShichosonKojoSubekiForeignZei)

                '特例分　所在地以外　市町村_法人税割額
                Me.ReportFormatText(report, "SpecialgaiShokeiShichosonHojinzeiWarigaku", .NSpecialgaiShokeiShichosonHojinzeiWarigaku)

                '特例分　所在地以外　市町村_控除外国税額
                Me.ReportFormatText(report, "SpecialgaiShokeiShichosonKojoForeignZei", .NSpecialgaiShokeiShichosonKojoForeignZei)

                '事業所の名称
                If 0 < NullReplace.NInt(.SpecialNameKasho) Then
                    setDataStr = String.Format("{0}　外{1, 2}箇所", .SpecialName, NullReplace.NInt(.SpecialNameKasho))
                Else
                    setDataStr = .SpecialName
                End If
                ' Goes through ReportText rather than ReportFormatText, because the value is
                ' already a composed string.
                Me.ReportText(report, "SpecialName", setDataStr)

                'この時点でTextなのでFormatするすべがない
                '事業所の所在地
                Me.ReportText(report, "SpecialAddress", .NSpecialAddress)

                '府県分　所在地以外　府県_従業者数
                Me.ReportFormatText(report, "SpecialTodofukenJugyoshaSu", .NSpecialTodofukenJugyoshaSu, False)

                '府県分　所在地以外　府県_控除対象額
                Me.ReportFormatText(report, "SpecialTodofukenKojoSubekiForeignZei", .NSpecialTodofukenKojoSubekiForeignZei)

                '府県分　所在地以外　府県_法人税割額
                Me.ReportFormatText(report, "SpecialTodofukenHojinzeiWarigaku", .NSpecialTodofukenHojinzeiWarigaku)

                '府県分　所在地以外　府県_控除外国税額
                Me.ReportFormatText(report, "SpecialTodofukenKojoForeignZei", .NSpecialTodofukenKojoForeignZei)

                '府県分　所在地以外　市町村_従業者数
                Me.ReportFormatText(report, "SpecialShichosonJugyoshaSu", .NSpecialShichosonJugyoshaSu, False)

                '府県分　所在地以外　市町村_控除対象額
                Me.ReportFormatText(report, "SpecialShichosonKojoSubekiForeignZei", .NSpecialShichosonKojoSubekiForeignZei)

                '府県分　所在地以外　市町村_法人税割額
                Me.ReportFormatText(report, "SpecialShichosonHojinzeiWarigaku", .NSpecialShichosonHojinzeiWarigaku)

                '府県分　所在地以外　市町村_控除外国税額
                Me.ReportFormatText(report, "SpecialShichosonKojoForeignZei", .NSpecialShichosonKojoForeignZei)

                '合計　府県_従業者数
                Me.ReportFormatText(report, "TotalTodofukenJugyoshaSu", .NTotalTodofukenJugyoshaSu, False)

                '合計　府県_控除対象額
                Me.ReportFormatText(report, "TotalTodofukenKojoSubekiForeignZei", .NTotalTodofukenKojoSubekiForeignZei)

                '合計　府県_法人税割額
                Me.ReportFormatText(report, "TotalTodofukenHojinzeiWarigaku", .NTotalTodofukenHojinzeiWarigaku)

                '合計　府県_控除外国税額
                Me.ReportFormatText(report, "TotalTodofukenKojoForeignZei", .NTotalTodofukenKojoForeignZei)

                '合計　市町村_従業者数
                Me.ReportFormatText(report, "TotalShichosonJugyoshaSu", .NTotalShichosonJugyoshaSu, False)

                '合計　市町村_控除対象額
                Me.ReportFormatText(report, "TotalShichosonKojoSubekiForeignZei", .NTotalShichosonKojoSubekiForeignZei)

                '合計　市町村_法人税割額
                Me.ReportFormatText(report, "TotalShichosonHojinzeiWarigaku", .NTotalShichosonHojinzeiWarigaku)

                '合計　市町村_控除外国税額
                Me.ReportFormatText(report, "TotalShichosonKojoForeignZei", .NTotalShichosonKojoForeignZei)

                '７改正　控除未済外国税額の繰越控除額の計算：府県、市町村
                Me.ReportFormatText(report, "KojoMisaiKurikoshigakuTodofuken", .NKojoMisaiKurikoshigakuTodofuken)
                ' Both carry-forward totals are written at the end of the page-1 summary block,
                ' inside the same With on row 0.
                Me.ReportFormatText(report, "KojoMisaiKurikoshigakuShichoson", .NKojoMisaiKurikoshigakuShichoson)

            End With


            '事業年度の繰り返し部分
            For index As Integer = 1 To Me.b06x03MeisaiData.M_HtsB06x03Meisai.Rows.Count
                ' Object suffixes are 1-based and two digits wide, while rows are 0-based.
                ' Example: row 0 fills "JigyoNendoFrom-Year(01)".
                With Me.b06x03MeisaiData.M_HtsB06x03Meisai(index - 1)
                    ' SetDateValue writes nothing for a DBNull date, so a missing start date
                    ' leaves the matching slot blank.
                    Me.SetDateValue(report, "JigyoNendoFrom", .NJigyoNendoFrom, index)
                    Me.SetDateValue(report, "JigyoNendoTo", .NJigyoNendoTo, index)
                End With
            Next

            '所在地以外の府県および市町村の課税標準の繰り返し部分
            For index As Integer = 1 To Me.c07x02MeisaiData.M_HtsC07x02Meisai.Rows.Count
                ' The detail rows are written without a cap, so the form is expected to provide as
                ' many numbered slots as there are rows.
                With Me.c07x02MeisaiData.M_HtsC07x02Meisai(index - 1)
                    '所在地以外の申告　都道府県_控除未済外国税所得税額
                    Me.ReportFormatText(report, "DofukenKojoMisaiGaikokuzei", .NDofukenKojoMisaiGaikokuzei, True, index)

                    '所在地以外の申告　都道府県_当期控除外国税額
                    Me.ReportFormatText(report, "DofukenTokiKojogaku", .NDofukenTokiKojogaku, True, index)

                    '所在地以外の申告　市町村_控除未済外国税所得税額
                    Me.ReportFormatText(report, "ShichosonKojoMisaiGaikokuzei", .NShichosonKojoMisaiGaikokuzei, True, index)

                    '所在地以外の申告　市町村_当期控除外国税額
                    Me.ReportFormatText(report, "ShichosonTokiKojogaku", .NShichosonTokiKojogaku, True, index)

                    ' The next-period carry-forward amounts are printed only from the second row
                    ' on. Row 1 never fills "DofukenYokukiKurikoshigaku(01)" or
                    ' "ShichosonYokukiKurikoshigaku(01)", even though IsShukushoLayer still checks
                    ' those values.
                    If 1 < index Then
                        '所在地以外の申告　都道府県_翌期繰越控除外国税額
                        Me.ReportFormatText(report, "DofukenYokukiKurikoshigaku", .NDofukenYokukiKurikoshigaku, True, index)

                        '所在地以外の申告　市町村_翌期繰越控除外国税額
                        Me.ReportFormatText(report, "ShichosonYokukiKurikoshigaku", .NShichosonYokukiKurikoshigaku, True, index)
                    End If
                End With
            Next

        Else
            '縮小レイアウトを使用する場合Ａを使用し非表示時は文字を印刷する。
            Me.ReportVisible(report, "SeireiDofukenTekiyoUmu-Ari", False)
            ' On pages after the first, all four Ari/Nashi marks and their "-S" twins are hidden,
            ' so no flag mark is shown there.
            Me.ReportVisible(report, "SeireiDofukenTekiyoUmu-Nashi", False)
            Me.ReportVisible(report, "SeireiShichosonTekiyoUmu-Ari", False)
            Me.ReportVisible(report, "SeireiShichosonTekiyoUmu-Nashi", False)
        End If

        '所在地以外の申告　事業所の名称、所在地
        For index As Integer = 1 To TokubetsukuIgaiCnt
            ' Stops as soon as the shared cursor has consumed every location row, leaving the
            ' remaining slots on this page empty. With no rows at all, the loop exits on its first
            ' pass.
            If Me.m_OutputIndex = Me.c07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.Rows.Count Then
                Exit For
            End If
            ' The slot number (1 to 5) names the form objects, while the cursor picks the row.
            ' Example: on page 2, slot 1 shows row 5, because page 1 used rows 0–4.
            With Me.c07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai(Me.m_OutputIndex)
                '事業所の名称
                If 0 < NullReplace.NInt(.NameKasho) Then
                    ' Same name composition as the page-1 Special name, using this row's Name and
                    ' NameKasho.
                    setDataStr = String.Format("{0}　外{1, 2}箇所", .Name, NullReplace.NInt(.NameKasho))
                Else
                    setDataStr = .Name
                End If
                ' "{0:00}" pads the slot to two digits. Example: slot 3 becomes
                ' "JigyoshoName(03)", matching the suffix that ReportFormatText builds for the
                ' same index.
                Me.ReportText(report, String.Format("JigyoshoName({0:00})", index), setDataStr)
                '事業所の所在地
                Me.ReportText(report, String.Format("Address({0:00})", index), .Address)

                '所在地以外の申告　都道府県_従業者数
                Me.ReportFormatText(report, "TodofukenJugyoshaSu", .NTodofukenJugyoshaSu, False, index)

                '所在地以外の申告　都道府県_控除対象額
                Me.ReportFormatText(report, "TodofukenKojoSubekiForeignZei", .NTodofukenKojoSubekiForeignZei, True, index)

                '所在地以外の申告　都道府県_法人税割額
                Me.ReportFormatText(report, "TodofukenHojinzeiWarigaku", .NTodofukenHojinzeiWarigaku, True, index)

                '所在地以外の申告　都道府県_控除外国税額
                Me.ReportFormatText(report, "TodofukenKojoForeignZei", .NTodofukenKojoForeignZei, True, index)

                '所在地以外の申告　市町村_従業者数
                Me.ReportFormatText(report, "ShichosonJugyoshaSu", .NShichosonJugyoshaSu, False, index)

                '所在地以外の申告　市町村_控除対象額
                Me.ReportFormatText(report, "ShichosonKojoSubekiForeignZei", .NShichosonKojoSubekiForeignZei, True, index)

                '所在地以外の申告　市町村_法人税割額
                Me.ReportFormatText(report, "ShichosonHojinzeiWarigaku", .NShichosonHojinzeiWarigaku, True, index)

                '所在地以外の申告　市町村_控除外国税額
                Me.ReportFormatText(report, "ShichosonKojoForeignZei", .NShichosonKojoForeignZei, True, index)

            End With
            ' Advancing the cursor here, after the row is written, is what lets the next page
            ' resume at the right row. The OutputEdit loop also compares this value with the row
            ' count to decide whether another page is needed.
            Me.m_OutputIndex = Me.m_OutputIndex + 1
        Next

    End Sub
#End Region

#Region "   帳票出力関係の処理"

    ''' <summary>
    ''' report.Text互換メソッド　(Formatつき) （帳票出力処理）
    ''' </summary>
    ''' <param name="report">出力先帳票</param>
    ''' <param name="targetObjectName">対象オブジェクト名</param>
    ''' <param name="value">変更前の値</param>
    ''' <param name="kingakuFlag">金額設定フラグ(Falseの場合は人数)</param>
    ''' <param name="idx">繰り返しの場合(1,0)(1,19)</param>
    ''' <remarks>20181023 金額の小数点以下を四捨五入する</remarks>
    Private Sub ReportFormatText(ByVal report As EngineBase,
                                 ByVal targetObjectName As String,
                                 ByVal value As Object,
                                 Optional ByVal kingakuFlag As Boolean = True,
                                 Optional ByVal idx As Integer = -1)
        If idx <> -1 Then
            targetObjectName = String.Format("{0}({1:00})", targetObjectName, idx)
        End If

        ' The format and maximum length for amounts are passed to HtsReportCommon.NRSetFormat,
        ' together with kingakuFlag.
        Dim strFormat As String = "#,###,###,###,###"
        Dim maxlen As Integer = 19

        If kingakuFlag = False Then
            ' Headcounts use a narrower pattern with a maximum length of 7, which is exactly the
            ' length of "###,###".
            strFormat = "###,###"
            maxlen = 7
        End If

        'システム項目金額桁数チェック対応230306
        Dim strCheck As String = HtsReportCommon.NRSetFormat(value, strFormat, maxlen, kingakuFlag)

        ' The formatted string is written through ReportText, so it also lands in the "-S" twin.
        Me.ReportText(report, targetObjectName, strCheck)

    End Sub

    ''' <summary>
    ''' report.Text互換メソッド
    ''' 「-S」オブジェクトにも出力する
    ''' </summary>
    ''' <param name="report">出力先帳票</param>
    ''' <param name="targetObjectName">対象オブジェクト名</param>
    ''' <param name="value">設定する値</param>
    ''' <remarks></remarks>
    Private Sub ReportText(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal value As Object)
        ' Every text write is mirrored to the object with the same name plus "-S". Callers
        ' therefore never address the twin directly.
        report.Text(targetObjectName, value)
        report.Text(targetObjectName & "-S", value)
    End Sub

    ''' <summary>
    ''' report.Visible互換メソッド
    ''' 「-S」オブジェクトにも出力する
    ''' </summary>
    ''' <param name="report">出力先帳票</param>
    ''' <param name="targetObjectName">対象オブジェクト名</param>
    ''' <param name="setting">設定するVisibleの状態</param>
    Private Sub ReportVisible(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal setting As Boolean)
        ' Visibility is mirrored to the "-S" twin in the same way as text.
        report.Visible(targetObjectName, setting)
        report.Visible(targetObjectName & "-S", setting)
    End Sub

    ''' <summary>
    ''' 日付コントロールに値設定
    ''' </summary>
    ''' <param name="report">レポートオブジェクト</param>
    ''' <param name="targetObjectName">対象オブジェクト名</param>
    ''' <param name="targetData">元データ(年でも月でも日でも構わない)</param>
    ''' <param name="idx">繰り返しの場合(1,0)(1,19)</param>
    Private Sub SetDateValue(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal targetData As Object, ByVal idx As Integer)

        ' A DBNull date is skipped entirely, so none of the three objects for that slot is
        ' written.
        If targetData Is DBNull.Value Then
            'Nothing
        Else
            'Y,M,Dそれぞれのコントロールに代入開始
            Me.ReportText(report, String.Format("{0}-Year({1:00})", targetObjectName, idx), HtsReportCommon.CreateDateStringYmd(targetData, "ggy"))
            ' The year, month and day parts go to separately named objects, each carrying the same
            ' two-digit slot suffix. Example: idx 2 on "JigyoNendoTo" fills
            ' "JigyoNendoTo-Month(02)".
            Me.ReportText(report, String.Format("{0}-Month({1:00})", targetObjectName, idx), HtsReportCommon.CreateDateStringYmd(targetData, "m"))
            Me.ReportText(report, String.Format("{0}-Day({1:00})", targetObjectName, idx), HtsReportCommon.CreateDateStringYmd(targetData, "d"))
        End If
    End Sub

#End Region

End Class
End Namespace
