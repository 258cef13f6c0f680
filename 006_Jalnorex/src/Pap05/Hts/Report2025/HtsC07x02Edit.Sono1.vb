' Fills the HTC72001 report form, one or more pages, from four typed datasets that OutputEdit
' merges out of info.Data. IsShukushoLayer reads the merged data to choose the release-print layer
' set. If any amount is wider than its print limit, it uses "B,C,D" instead of "A,C,D". Each loop
' pass opens a page, and EditData writes it. Page 1 alone carries the header totals, the period
' rows and the prefecture detail rows. Every page takes up to ten office rows. The fields
' m_CurrentPageCount and m_OutputIndex are shared by OutputEdit and EditData and never reset, and
' the datasets are disposed at the end, so an instance serves one OutputEdit call.
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
''' <summary>
''' 所得税控除額計算書（その１）の編集を行う
''' </summary>
<Framework.Library.Attribute.ClassVersion("11.4.1")> _
Public Class HtsC07x02Sono1Edit
    Inherits Framework.Report.Engine.EditBase

    ''' <summary>
    ''' １ページあたりの事業所明細の出力件数
    ''' </summary>
    Private Const GaikokuZeigakuCnt As Integer = 10

    ''' <summary>現在の作成ページ数</summary>
    Private m_CurrentPageCount As Integer = 1
    ''' <summary>データ出力件数</summary>
    Private m_OutputIndex As Integer = 0

    ''' <summary>
    ''' These datasets start empty and are filled only by the merges in OutputEdit. The Finally
    ''' block of OutputEdit disposes them and sets them to Nothing, so a second OutputEdit call on
    ''' this instance would find them Nothing.
    ''' </summary>
    Private b06x03MeisaiData As New HtsB06x03MeisaiData
    Private c07x02Data As New HtsC07x02Data
    Private c07x02MeisaiData As New HtsC07x02MeisaiData
    Private c07x02Sono1MeisaiData As New HtsC07x02Sono1MeisaiData

    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
        Try
            '■データマージ
            Me.b06x03MeisaiData.Merge(info.Data.Tables("M_HtsB06x03Meisai"))
            Me.c07x02Data.Merge(info.Data.Tables("M_HtsC07x02"))
            Me.c07x02MeisaiData.Merge(info.Data.Tables("M_HtsC07x02Meisai"))
            Me.c07x02Sono1MeisaiData.Merge(info.Data.Tables("M_HtsC07x02Sono1Meisai"))

            '◆レイヤ指定初期値（Ａ，Ｃ，Ｄを指定）
            Dim layerSetDefault As String = "A,C,D"
            ' This call must follow the merges, because IsShukushoLayer reads row 0 of M_HtsC07x02
            ' and every detail row.
            If Me.IsShukushoLayer() Then
                'レイヤ指定（縮小時），Ａ，Ｃ，Ｄの代わりに，Ｂ，Ｃ，Ｄを指定
                layerSetDefault = "B,C,D"
            End If

            '------------------------------------------------------
            ' 事業所数分×帳票項目を繰り返す
            '------------------------------------------------------
            '１ページ目は必ず出力し，２ページ目以降は未出力の事業所がある間繰り返す
            Do While (Me.m_CurrentPageCount = 1) OrElse (Me.m_OutputIndex < Me.c07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.Rows.Count)
                ' The loop test always lets page 1 run, then runs again while office rows remain.
                ' With 23 rows, page 1 writes rows 0 to 9, page 2 writes rows 10 to 19 and page 3
                ' writes rows 20 to 22. The index then equals 23 and the loop stops. With no rows,
                ' one page is still produced.
                report.FormOpen("HTC72001", False)
                Try
                    ' レイヤ・指定 
                    If Framework.Report.Engine.ReportCommonInfo.Instance.PrintSyurui = Framework.Report.Engine.PrintSyurui.Releaseyo Then
                        ' The layer set is applied only for the Releaseyo print type; other print
                        ' types keep the form's own layers.
                        report.LayerSet(layerSetDefault)
                    End If
                    '位置設定
                    Me.PositionSetting(report, info)
                    '編集処理
                    Me.EditData(report, info)
                    'ページカウント
                    Me.m_CurrentPageCount += 1
                Finally
                    ' FormClose sits in Finally, so every opened form is closed even when
                    ' positioning or editing throws.
                    report.FormClose()
                End Try
            Loop

        Catch ex As Exception
            Throw ex
        Finally
            ' Disposal runs on success and on failure alike, which ends the use of this instance's
            ' data.
            Me.b06x03MeisaiData.Dispose()
            Me.b06x03MeisaiData = Nothing
            Me.c07x02Data.Dispose()
            Me.c07x02Data = Nothing

            Me.c07x02MeisaiData.Dispose()
            Me.c07x02MeisaiData = Nothing

            Me.c07x02Sono1MeisaiData.Dispose()
            Me.c07x02Sono1MeisaiData = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' 縮小用プリンタレイヤでの印刷かを判定する
    ''' </summary>
    ''' <returns>判定結果[true:縮小用にて出力／false:通常出力]</returns>
    Private Function IsShukushoLayer() As Boolean
        '通常出力できる金額の上限（１２桁）
        Dim maxKingaku As Decimal = 999999999999D
        '通常出力できる金額の上限（９桁）
        Dim maxKingakuNineDigits As Decimal = 999999999D

        ' Only the first header row is checked, and it must exist. Each of these header fields is
        ' tested against the twelve-digit limit. A value of 1,000,000,000,000 exceeds
        ' 999,999,999,999 and returns True at once.
        With c07x02Data.M_HtsC07x02(0)
            If maxKingaku < .KojoTaishoTokiKojoForeignZei OrElse maxKingaku < .KojoTaishoGendoChokaForeignZei OrElse maxKingaku < .KojoTaishoKei _
                OrElse maxKingaku < .TokiKokuzeiKojoGendogaku OrElse maxKingaku < .TokiChokaForeignZeiJodan OrElse maxKingaku < .TokiDofukenKojoGendogaku _
                OrElse maxKingaku < .TokiKojoYoyugakuJodan OrElse maxKingaku < .TokiKeiJodan OrElse maxKingaku < .TokibunKojoForeignZeiJodan _
                OrElse maxKingaku < .ToshoShinkokuZeiJodan OrElse maxKingaku < .KojoMisaiForeignZeiJodan OrElse maxKingaku < .TokiHojinzeiWarigakuJodan _
                OrElse maxKingaku < .TokiKojoForeignZeiJodan OrElse maxKingaku < .TotalTodofukenKojoSubekiForeignZei _
                OrElse maxKingaku < .TotalTodofukenHojinzeiWarigaku OrElse maxKingaku < .TotalTodofukenKojoForeignZei Then
                Return True
            End If

            ' These four header fields have a nine-digit limit instead. For example, 1,000,000,000
            ' is greater than 999,999,999 and selects the reduced layer.
            If maxKingakuNineDigits < .YokukiKurikoshigakuTokiJodan OrElse maxKingakuNineDigits < .KojoMisaiForeignZeiKeiJodan _
                OrElse maxKingakuNineDigits < .TokiKojogakuKeiJodan OrElse maxKingakuNineDigits < .YokukiKurikoshigakuYokukiKeiJodan Then
                Return True
            End If
        End With

        '明細行
        For i As Integer = 0 To Me.c07x02MeisaiData.M_HtsC07x02Meisai.Rows.Count - 1
            ' Every prefecture detail row is checked against the nine-digit limit, and the first
            ' value over it ends the search with True.
            With c07x02MeisaiData.M_HtsC07x02Meisai(i)
                If maxKingakuNineDigits < .DofukenKojoMisaiGaikokuzei OrElse maxKingakuNineDigits < .DofukenTokiKojogaku _
                    OrElse maxKingakuNineDigits < .DofukenYokukiKurikoshigaku Then
                    Return True
                End If
            End With
        Next

        ' All office rows are checked against the twelve-digit limit, not only those on page 1.
        ' One oversized office therefore switches the layer for every page.
        For i As Integer = 0 To Me.c07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.Rows.Count - 1
            With c07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai(i)
                If maxKingaku < .KojoSubekiForeignZei OrElse maxKingaku < .HojinzeiWarigaku _
                    OrElse maxKingaku < .KojoForeignZei Then
                    Return True
                End If
            End With
        Next

        ' False results only when no checked header, prefecture or office amount exceeds its
        ' limit.
        Return False
    End Function

    ''' <summary>
    ''' 変動する値の編集
    ''' </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <param name="info">OutputInfo</param>
    Public Sub EditData(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
        '◆事業年度（自）
        Me.ReportText(report, "FromJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "ggy"))
        Me.ReportText(report, "FromJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
        Me.ReportText(report, "FromJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))

        '◆事業年度（至）
        Me.ReportText(report, "ToJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "ggy"))
        Me.ReportText(report, "ToJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
        Me.ReportText(report, "ToJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

        '◆顧問先名
        Me.ReportText(report, "KomonsakiName", UserContext.Komonsaki.Name)

        '◆事業所名称
        Dim jigyoshoName As String

        '◆提出用区分
        Dim insatsuYotoName As String = String.Empty
        ' Each of the four known print kinds gets its label. Any other ReportSyurui leaves the
        ' label empty, and the empty string is still written.
        Select Case info.ReportSyurui
            Case Framework.Report.Engine.ReportSyurui.Teishutsuyo
                insatsuYotoName = "提出用"
            Case Framework.Report.Engine.ReportSyurui.TeishutsuyoUtsushi
                insatsuYotoName = "提出用写"
            Case Framework.Report.Engine.ReportSyurui.Hikaeyo
                insatsuYotoName = "控用"
            Case Framework.Report.Engine.ReportSyurui.Jimushoyo
                insatsuYotoName = "事務所控用"
        End Select
        Me.ReportText(report, "InsatsuYoto", insatsuYotoName)

        '------------------------------------------------------
        ' ページごとに異なる値を編集
        '------------------------------------------------------
        If Me.m_CurrentPageCount = 1 Then
            'ページカウント数＝１（１ページ目）の場合
            Dim kbnKotei As HtsC07x02Data.M_HtsC07x02Row = c07x02Data.M_HtsC07x02(0)

            ' This block and everything through the detail loops run only on page 1. On later
            ' pages both SeireiDofuken markers are hidden, and the header totals are not written.
            If kbnKotei.SeireiDofukenTekiyoUmu = True Then
                '政令道府県選択有り、を表示
                Me.ReportVisible(report, "SeireiDofukenTekiyoUmu-Ari", True)
                '政令道府県選択無し、を非表示
                Me.ReportVisible(report, "SeireiDofukenTekiyoUmu-Nashi", False)
            Else
                '政令道府県選択有り、を非表示
                Me.ReportVisible(report, "SeireiDofukenTekiyoUmu-Ari", False)
                '政令道府県選択無し、を表示
                Me.ReportVisible(report, "SeireiDofukenTekiyoUmu-Nashi", True)
            End If

            '①
            Me.ReportFormatText(report, "KojoTaishoTokiKojoForeignZei", kbnKotei.NKojoTaishoTokiKojoForeignZei, True, -1)
            '②−１ 
            Me.ReportFormatText(report, "KojoTaishoGendoChokaForeignZei", kbnKotei.NKojoTaishoGendoChokaForeignZei, True, -1)
            '②−２ 控除対象金額(その1)_上記の計　　　②
            Me.ReportFormatText(report, "KojoTaishoKei", kbnKotei.NKojoTaishoKei, True, -1)
            '上記(47)の④の計
            Me.ReportFormatText(report, "TokiKokuzeiKojoGendogaku", kbnKotei.NTokiKokuzeiKojoGendogaku, True, -1)
            '上記(47)の右欄　⑨
            Me.ReportFormatText(report, "TokiChokaForeignZeiJodan", kbnKotei.NTokiChokaForeignZeiJodan, True, -1)
            '  ⑩
            Me.ReportFormatText(report, "TokiDofukenKojoGendogaku", kbnKotei.NTokiDofukenKojoGendogaku, True, -1)
            '  ⑪
            Me.ReportFormatText(report, "TokiKojoYoyugakuJodan", kbnKotei.NTokiKojoYoyugakuJodan, True, -1)
            ' ⑨+⑩−⑪
            Me.ReportFormatText(report, "TokiKeiJodan", kbnKotei.NTokiKeiJodan, True, -1)

            ' ―５― 
            Me.ReportFormatText(report, "TokibunKojoForeignZeiJodan", kbnKotei.NTokibunKojoForeignZeiJodan, True, -1)
            ' ⑥＋⑦ 
            Me.ReportFormatText(report, "ToshoShinkokuZeiJodan", kbnKotei.NToshoShinkokuZeiJodan, True, -1)

            '線（横）印字
            report.Visible("DelLineTsusanHojin-O", True)
            ' Both horizontal lines are turned on only on page 1; later pages leave them as the
            ' form defines them.
            report.Visible("DelLineTsusanHojin-U", True)

            '（９７）
            Me.ReportFormatText(report, "KojoMisaiForeignZeiJodan", kbnKotei.NKojoMisaiForeignZeiJodan, True, -1)
            '（９７）
            Me.ReportFormatText(report, "TokiHojinzeiWarigakuJodan", kbnKotei.NTokiHojinzeiWarigakuJodan, True, -1)
            '（１0３）
            Me.ReportFormatText(report, "TokiKojoForeignZeiJodan", kbnKotei.NTokiKojoForeignZeiJodan, True, -1)

            '（46）
            Me.ReportFormatText(report, "YokukiKurikoshigakuTokiJodan", kbnKotei.NYokukiKurikoshigakuTokiJodan, True, -1)

            '（35）
            Me.ReportFormatText(report, "KojoMisaiForeignZeiKeiJodan", kbnKotei.NKojoMisaiForeignZeiKeiJodan, True, -1)
            '（36）
            Me.ReportFormatText(report, "TokiKojogakuKeiJodan", kbnKotei.NTokiKojogakuKeiJodan, True, -1)
            '（38）
            Me.ReportFormatText(report, "YokukiKurikoshigakuYokukiKeiJodan", kbnKotei.NYokukiKurikoshigakuYokukiKeiJodan, True, -1)

            '◆２．二以上の都道府県に事務所、事業所、工場等を有する法人の所得税額の控除に関する明細書
            Me.ReportFormatText(report, "TotalTodofukenJugyoshaSu", kbnKotei.NTotalTodofukenJugyoshaSu, False, -1)

            ' These three totals go through the amount format. The employee count above uses the
            ' non-amount format (kingakuFlag False).
            Me.ReportFormatText(report, "TotalTodofukenKojoSubekiForeignZei", kbnKotei.NTotalTodofukenKojoSubekiForeignZei, True, -1)
            Me.ReportFormatText(report, "TotalTodofukenHojinzeiWarigaku", kbnKotei.NTotalTodofukenHojinzeiWarigaku, True, -1)
            Me.ReportFormatText(report, "TotalTodofukenKojoForeignZei", kbnKotei.NTotalTodofukenKojoForeignZei, True, -1)

            ' The slot number i starts at 1 to match the form's 1-based suffixes, and the row is
            ' read at i-1. For example, i=1 writes JigyoNendoFrom-Year(01) from row 0.
            For i As Integer = 1 To Me.b06x03MeisaiData.M_HtsB06x03Meisai.Rows.Count
                Dim reportKojoData As HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow = b06x03MeisaiData.M_HtsB06x03Meisai.Item(i - 1)

                '◆事業年度（自）
                Me.SetDateValue(report, "JigyoNendoFrom", reportKojoData.NJigyoNendoFrom, i)

                '◆事業年度（至）
                Me.SetDateValue(report, "JigyoNendoTo", reportKojoData.NJigyoNendoTo, i)

            Next

            ' Prefecture detail rows use the same 1-based slot numbering. The slot count follows
            ' the row count, with no cap here.
            For i As Integer = 1 To Me.c07x02MeisaiData.M_HtsC07x02Meisai.Rows.Count
                Dim reportKojoData As HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow = c07x02MeisaiData.M_HtsC07x02Meisai.Item(i - 1)

                ' 項目名：NDofukenKojoMisaiGaikokuzei
                Me.ReportFormatText(report, "DofukenKojoMisaiGaikokuzei", reportKojoData.NDofukenKojoMisaiGaikokuzei, True, i)
                ' 項目名：NDofukenTokiKojogaku
                Me.ReportFormatText(report, "DofukenTokiKojogaku", reportKojoData.NDofukenTokiKojogaku, True, i)
                ' 項目名：NDofukenYokukiKurikoshigaku
                If 1 < i Then
                    ' The carried-forward amount is written only from slot 02 onward. The first
                    ' row's value is never printed, even when present.
                    Me.ReportFormatText(report, "DofukenYokukiKurikoshigaku", reportKojoData.NDofukenYokukiKurikoshigaku, True, i)
                End If
            Next
        Else
            '政令道府県選択有り、を非表示
            Me.ReportVisible(report, "SeireiDofukenTekiyoUmu-Ari", False)
            '政令道府県選択無し、を非表示
            Me.ReportVisible(report, "SeireiDofukenTekiyoUmu-Nashi", False)
        End If

        '------------------------------------------------------
        '◆事業所の明細を設定
        '------------------------------------------------------
        For iGaikokuko As Integer = 1 To GaikokuZeigakuCnt
            ' Because m_OutputIndex survives between calls, each page resumes at the first office
            ' row not yet printed. The loop stops early once every row is out.
            If m_OutputIndex = Me.c07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.Rows.Count Then
                '全件出力済みの場合は抜ける
                Exit For
            End If
            ' The office row comes from the shared index, while the slot number comes from
            ' iGaikokuko. On page 2, slot 01 shows row 10.
            Dim sono1Data As HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1MeisaiRow = Me.c07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai(m_OutputIndex)

            '表示名称
            If 0 < Framework.Library.NullReplace.NInt(sono1Data.NameKasho) Then
                jigyoshoName = String.Format("{0}　外{1, 2}箇所", sono1Data.Name, Framework.Library.NullReplace.NInt(sono1Data.NameKasho))
            Else
                jigyoshoName = sono1Data.Name
            End If
            ' Slot names are zero-padded to two digits, JigyoshoName(01) through JigyoshoName(10).
            Me.ReportText(report, String.Format("JigyoshoName({0:00})", iGaikokuko), jigyoshoName)

            '所在地
            Me.ReportText(report, String.Format("Address({0:00})", iGaikokuko), sono1Data.Address)
            '◆従業者数
            Me.ReportFormatText(report, "JugyoshaSu", sono1Data.NJugyoshaSu, False, iGaikokuko)

            '.控除すべき外国法人税額
            Me.ReportFormatText(report, "KojoSubekiForeignZei", sono1Data.NKojoSubekiForeignZei, True, iGaikokuko)
            '.法人税割額
            Me.ReportFormatText(report, "HojinzeiWarigaku", sono1Data.NHojinzeiWarigaku, True, iGaikokuko)
            '.控除額
            Me.ReportFormatText(report, "KojoForeignZei", sono1Data.NKojoForeignZei, True, iGaikokuko)
            ' The index advances only after every field of the row is written. This keeps the loop
            ' test in OutputEdit in step with what has been printed.
            m_OutputIndex += 1
        Next

    End Sub

#Region "DownCast"


    ''' <summary>
    ''' 値を書式設定し，文字列として設定する
    ''' </summary>
    ''' <param name="report">エンジン</param>
    ''' <param name="targetObjectName">帳票項目名</param>
    ''' <param name="value">設定する値</param>
    ''' <param name="kingakuFlag">金額対象項目か否かのフラグ</param>
    ''' <param name="idx">繰り返し位置（※１～始まるように）</param>
    ''' <remarks></remarks>
    Private Sub ReportFormatText(ByVal report As Framework.Report.Engine.EngineBase, ByVal targetObjectName As String, ByVal value As Object, Optional ByVal kingakuFlag As Boolean = True, Optional ByVal idx As Integer = -1)

        '繰り返しのインデックス指定があった場合は、項目名を書き換え（「項目名」+ (インデックス指定)にして下さい。（例）DofukenKojoMisaiGaikokuzei(02)）
        If idx <> -1 Then
            ' A positive idx adds a two-digit suffix, so "DofukenTokiKojogaku" with idx 2 becomes
            ' "DofukenTokiKojogaku(02)". The default -1 leaves header field names unchanged.
            targetObjectName = String.Format("{0}({1:00})", targetObjectName, idx)
        End If

        ' Amount fields use this 19-character pattern. Counts such as JugyoshaSu pass kingakuFlag
        ' False and get "###,###" with width 7. The flag is also passed on to NRSetFormat.
        Dim format As String = "#,###,###,###,###"
        Dim keta As Integer = 19

        If Not kingakuFlag Then
            format = "###,###"
            keta = 7
        End If

        Dim valueStr As String

        '値のフォーマットを行う
        valueStr = HtsReportCommon.NRSetFormat(value, format, keta, kingakuFlag)

        '  値の設定
        Me.ReportText(report, targetObjectName, valueStr)

    End Sub

    ''' <summary>
    ''' データの編集（文字列）
    ''' </summary>
    ''' <param name="report">Reportエンジン</param>
    ''' <param name="targetObjectName">対象オブジェクト名</param>
    ''' <param name="value">設定する値</param>
    ''' <remarks></remarks>
    Private Sub ReportText(ByVal report As Framework.Report.Engine.EngineBase, ByVal targetObjectName As String, ByVal value As Object)
        ' Each text goes to two fields, the name itself and its "-S" twin. For example,
        ' "KomonsakiName" also writes "KomonsakiName-S", so both copies on the form always match.
        report.Text(targetObjectName, value)
        report.Text(targetObjectName & "-S", value)
    End Sub

    ''' <summary>
    ''' 表示/非表示の設定
    ''' </summary>
    ''' <param name="report">Reportエンジン</param>
    ''' <param name="targetObjectName">対象オブジェクト名</param>
    ''' <param name="setting">[true:表示／false:非表示]</param>
    ''' <remarks></remarks>
    Private Sub ReportVisible(ByVal report As Framework.Report.Engine.EngineBase, ByVal targetObjectName As String, ByVal setting As Boolean)
        ' Visibility is likewise set on both the field and its "-S" twin, so they are shown or
        ' hidden together.
        report.Visible(targetObjectName, setting)
        report.Visible(targetObjectName & "-S", setting)
    End Sub

    ''' <summary> 日付の値をセットする </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <param name="targetObjectName">帳票項目名</param>
    ''' <param name="targetData">対象データ</param>
    ''' <param name="idx">繰り返し添字</param>
    Private Sub SetDateValue(ByVal report As Framework.Report.Engine.EngineBase, ByVal targetObjectName As String, ByVal targetData As Object, ByVal idx As Integer)
        ' A DBNull date writes nothing, so those three slots keep whatever the form holds.
        ' Otherwise it writes three fields per slot, such as JigyoNendoTo-Year(02), -Month(02) and
        ' -Day(02), using the "ggy", "m" and "d" patterns.
        If targetData IsNot DBNull.Value Then
            ReportText(report, String.Format("{0}-Year({1:00})", targetObjectName, idx), HtsReportCommon.CreateDateStringYmd(targetData, "ggy"))
            ReportText(report, String.Format("{0}-Month({1:00})", targetObjectName, idx), HtsReportCommon.CreateDateStringYmd(targetData, "m"))
            ReportText(report, String.Format("{0}-Day({1:00})", targetObjectName, idx), HtsReportCommon.CreateDateStringYmd(targetData, "d"))
        End If
    End Sub

#End Region

End Class
End Namespace
