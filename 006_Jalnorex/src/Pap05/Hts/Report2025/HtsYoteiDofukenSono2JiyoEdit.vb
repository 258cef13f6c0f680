' Fills one form per row of M_HtsYoteiDofukenSono2Jiyo with that row's amounts, rates, corporate
' name and business-year dates. OutputEdit first makes sure that table and M_HtsYoteiDofukenSono2
' each hold at least one row, adding an empty one if needed. It then loops over the rows, storing
' the index in currentPage and opening the form, setting layers, calling PositionSetting and
' EditDataSet, and closing the form for each page. EditDataSet reads its row by currentPage and
' fills form objects named after the columns through the formatting helpers. Date helpers turn the
' client's business-year start and end into Japanese-era parts or Western digits.
Option Strict On

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' Overrides OutputEdit and EditDataSet of HtsEditBase. currentPage is the only state the two
    ''' share.
    ''' </summary>
    Public Class HtsYoteiDofukenSono2JiyoEdit
        Inherits HtsEditBase

        Private Const ClassName As String = "HtsYoteiDofukenSono2JiyoEdit"

        ''' <summary>税目区分</summary>
        Private Const ZeimokuKbn As String = "102"

        ''' <summary>住所を出力するかの区分</summary>
        Private addressOutputKbn As Boolean = False

        ''' <summary>自テーブル名</summary>
        Private Const myBaseTable As String = "M_HtsYoteiDofukenSono2Jiyo"

        ''' <summary>
        ''' A new instance points at row 0, so EditDataSet reads the first row if it runs before
        ''' OutputEdit's loop sets the index.
        ''' </summary>
        Public Sub New()
            Me.currentPage = 0
        End Sub

        ''' <summary>
        ''' 帳票メイン
        ''' </summary>
        ''' <param name="report">帳票データ</param>
        ''' <param name="info">出力情報</param>
        ''' <remarks></remarks>
        Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            ' Only Pap05Exception is caught and wrapped in Pap05DBException with a fixed message.
            ' Other exceptions pass through unchanged.
            Try
                Dim dsData As DataSet = info.Data

                'データが存在しない場合レコードを作成
                If dsData.Tables(myBaseTable).Rows.Count = 0 Then
                    ' An empty base table gets one placeholder row carrying the office ID, the
                    ' internal ID from UserContext and an empty prefecture code. The row is built
                    ' in its own typed dataset and merged into info.Data, so the loop below still
                    ' runs once and prints a blank form.
                    Dim adapter As New HtsYoteiDofukenSono2JiyoData
                    Dim row As HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2JiyoRow = adapter.M_HtsYoteiDofukenSono2Jiyo.NewM_HtsYoteiDofukenSono2JiyoRow
                    row.JimushoID = UserContext.JimushoID
                    row.NaibuID = UserContext.Komonsaki.NaibuID
                    row.TodofukenCode = String.Empty
                    adapter.M_HtsYoteiDofukenSono2Jiyo.AddM_HtsYoteiDofukenSono2JiyoRow(row)
                    dsData.Merge(adapter.M_HtsYoteiDofukenSono2Jiyo)
                End If
                'データが存在しない場合レコードを作成
                If dsData.Tables("M_HtsYoteiDofukenSono2").Rows.Count = 0 Then
                    ' Same placeholder logic for the second table, whose row at currentPage may
                    ' supply the corporate name in EditDataSet.
                    Dim adapter As New HtsYoteiDofukenSono2Data
                    Dim row As HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row = adapter.M_HtsYoteiDofukenSono2.NewM_HtsYoteiDofukenSono2Row
                    row.JimushoID = UserContext.JimushoID
                    row.NaibuID = UserContext.Komonsaki.NaibuID
                    row.TodofukenCode = String.Empty
                    adapter.M_HtsYoteiDofukenSono2.AddM_HtsYoteiDofukenSono2Row(row)
                    dsData.Merge(adapter.M_HtsYoteiDofukenSono2)
                End If


                ' Each base row gives one form. Three rows give currentPage 0, 1 and 2, each
                ' opening "HTCY6300Sono2Jiyo". The index must be set before EditDataSet runs,
                ' because that method reads only the row at currentPage.
                For i = 0 To dsData.Tables(myBaseTable).Rows.Count - 1
                    Me.currentPage = i

                    '帳票open
                    report.FormOpen("HTCY6300Sono2Jiyo", False)

                    ' レイヤを分離して表示しない
                    If ReportCommonInfo.Instance.Etax Then
                        ' Layers A and B are both switched on for e-Tax output. Otherwise they are
                        ' switched on only when PrintSyurui equals 1, and other print kinds keep
                        ' the form's default layers.
                        report.LayerSet("A,B")
                    Else
                        Select Case ReportCommonInfo.Instance.PrintSyurui
                            Case CType(1, PrintSyurui)
                                report.LayerSet("A,B")
                        End Select
                    End If

                    'ポジション設定
                    PositionSetting(report, info)

                    'データセット出力の編集処理
                    EditDataSet(report, info)

                    ' FormClose must follow the filling of each page before the next FormOpen. An
                    ' exception here propagates out of the loop.
                    Try
                        report.FormClose()
                    Catch ex As Exception
                        Throw ex
                    End Try
                Next

            Catch ex As Pap05Exception
                Throw New Pap05DBException("帳票出力処理時にエラーが発生しました。", ex)
            End Try
        End Sub

        ''' <summary>
        ''' 都道府県毎のページ数
        ''' </summary>
        ''' <value>現在の都道府県</value>
        ''' <returns>現在の都道府県</returns>
        ''' <remarks></remarks>
        Public Property currentPage() As Integer
            Get
                Return Me._currentPage
            End Get
            Set(ByVal Value As Integer)
                Me._currentPage = Value
            End Set
        End Property
        ''' <summary>
        ''' Zero-based row index used both for the base table and for M_HtsYoteiDofukenSono2.
        ''' </summary>
        Private _currentPage As Integer

        ''' <summary>
        ''' データの編集を行う
        ''' </summary>
        ''' <param name="Report">帳票クラス</param>
        ''' <remarks></remarks>
        Public Overrides Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            Dim ds As DataSet = info.Data

            ' Each table check ends the method before anything is written to the form.
            If IsDBNull(ds.Tables(myBaseTable)) Then
                Exit Sub
            End If

            If IsDBNull(ds.Tables("M_HtsBasicInfo")) Then
                Exit Sub
            End If

            If IsDBNull(ds.Tables("M_HtsYoteiDofukenSono2")) Then
                Exit Sub
            End If

            If IsDBNull(ds.Tables("M_CmmKomonsakiInfo")) Then
                Exit Sub
            End If

            ' Exits only when all four tables are empty. Otherwise the row at currentPage is read,
            ' and OutputEdit's loop keeps that index within the base table's row count.
            If ds.Tables(myBaseTable).Rows.Count < 1 AndAlso ds.Tables("M_HtsBasicInfo").Rows.Count < 1 AndAlso ds.Tables("M_CmmKomonsakiInfo").Rows.Count < 1 AndAlso ds.Tables("M_HtsYoteiDofukenSono2").Rows.Count < 1 Then
                Exit Sub
            End If
            ' Despite its name, this is a single DataRow. Every name passed to the helpers below
            ' is both a column of this row and the form object it fills.
            Dim table As DataRow = ds.Tables(myBaseTable).Rows(Me.currentPage)

            '提出用の場合
            Report.Text("WR-YOUTO", getTeishutsuValue(info.ReportSyurui))

            '事業年度Fromの設定
            Dim jigyoNendoFrom As List(Of String) = Me.getJigyoNendoValue(UserContext.Komonsaki.FromJigyoNendo)
            ' Era, year, month and day go to objects such as "WA-B000-000-ZGYO-ZG-MEI" and
            ' "WA-B000-000-ZGYO-ZYY", built by setJigyoNendoValue.
            Me.setJigyoNendoValue(Report, "B000-000-ZGYO-Z", jigyoNendoFrom)

            '事業年度Toの設定
            Dim jigyoNendoTo As List(Of String) = Me.getJigyoNendoValue(UserContext.Komonsaki.ToJigyoNendo)
            Me.setJigyoNendoValue(Report, "B000-000-ZGYO-I", jigyoNendoTo)

            '法人名
            Dim hojinName As String
            ' HojinName from M_HtsYoteiDofukenSono2 is used only when that table has a row at
            ' currentPage and its HojinNameKbn is true. Otherwise the name is KomonsakiName from
            ' the first client-info row, or empty when that table has no rows.
            If currentPage >= ds.Tables("M_HtsYoteiDofukenSono2").Rows.Count OrElse Not NullReplace.NBool(ds.Tables("M_HtsYoteiDofukenSono2").Rows(currentPage)("HojinNameKbn")) Then
                If ds.Tables("M_CmmKomonsakiInfo").Rows.Count > 0 Then
                    hojinName = NullReplace.NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("KomonsakiName"))
                Else
                    hojinName = String.Empty
                End If
            Else
                hojinName = NullReplace.NStr((ds.Tables("M_HtsYoteiDofukenSono2").Rows(currentPage)("HojinName")))
            End If
            Report.Text("WA-B000-000-H-MEI", hojinName)

            'No1
            SetMoneyValue(Report, "ZennenMeisaiHojinzeiKobetuKakko", table, "")
            ' Passing "0" turns the mask into "###########0", forcing a digit in the last place.
            ' Fields called without a fourth argument keep the all-# mask.
            SetMoneyValue(Report, "ZennenMeisaiHojinzeiKobetu", table, "0")
            SetMoneyValue(Report, "ZennenMeisaiHojinzeiWarigaku", table)
            SetMoneyValue(Report, "ZennenMeisaiTodofukenKifuKojoGaku", table)
            SetMoneyValue(Report, "ZennenMeisaiForeignShotokuKojoGaku", table)
            SetMoneyValue(Report, "ZennenMeisaiGaikokuHojinKojo", table)
            SetMoneyValue(Report, "ZennenMeisaiKasouKeiri", table)
            SetMoneyValue(Report, "ZennenMeisaiSozeiJoyaku", table)
            SetMoneyValue(Report, "ZennenMeisaiNoufuHojinzei", table)
            SetMoneyValue(Report, "ZennenMeisaiTokubetsuTorimodoshiKojoGaku", table)
            SetMoneyValue(Report, "ZennenMeisaiSashihikiHojinzeigaku", table)
            SetMoneyValue(Report, "D1ZennenShotokuwariTotal", table, "0")
            SetMoneyValue(Report, "D1ZennenShotokuwariShotokuGaku", table)
            SetMoneyValue(Report, "D1ZennenShotokuwariShotokuZeigaku", table)
            SetMoneyValue(Report, "D1ZennenFukakachiwariTotal", table)
            SetMoneyValue(Report, "D1ZennenFukakachiwariKazei", table)
            ' Rates are written only when the value is nonzero, using the default mask "#0.0000".
            ' A zero rate leaves the form object untouched.
            SetZeirituValue(Report, "D1ZennenFukakachiwariZeiritsu", table)
            SetMoneyValue(Report, "D1ZennenFukakachiwariZeigaku", table)
            SetMoneyValue(Report, "D1ZennenShihonwariTotal", table)
            SetMoneyValue(Report, "D1ZennenShihonwariKazei", table)
            SetZeirituValue(Report, "D1ZennenShihonwariZeiritsu", table)
            SetMoneyValue(Report, "D1ZennenShihonwariZeigaku", table)
            SetMoneyValue(Report, "D3ZennenShotokuwariTotal", table, "0")
            SetMoneyValue(Report, "D3ZennenShotokuwariShotokuGaku", table)
            SetZeirituValue(Report, "D3ZennenShotokuwariZeiritsu", table)
            SetMoneyValue(Report, "D3ZennenShotokuwariShotokuZeigaku", table)
            SetMoneyValue(Report, "D3ZennenFukakachiwariTotal", table)
            SetMoneyValue(Report, "D3ZennenFukakachiwariKazei", table)
            SetZeirituValue(Report, "D3ZennenFukakachiwariZeiritsu", table)
            SetMoneyValue(Report, "D3ZennenFukakachiwariZeigaku", table)
            SetMoneyValue(Report, "D3ZennenShihonwariTotal", table)
            SetMoneyValue(Report, "D3ZennenShihonwariKazei", table)
            SetZeirituValue(Report, "D3ZennenShihonwariZeiritsu", table)
            SetMoneyValue(Report, "D3ZennenShihonwariZeigaku", table)
            SetMoneyValue(Report, "D3ZennenShunyuwariTotal", table)
            SetMoneyValue(Report, "D3ZennenShunyuwariKazei", table)
            SetZeirituValue(Report, "D3ZennenShunyuwariZeiritsu", table)
            SetMoneyValue(Report, "D3ZennenShunyuwariZeigaku", table)

            'No2
            SetMoneyValue(Report, "ZennenTotalJigyozei", table)
            SetMoneyValue(Report, "ZennenJigyoTokuteiKifuKojoGaku", table)
            SetMoneyValue(Report, "ZennenKasouKeiri", table)
            SetMoneyValue(Report, "ZennenSozeiJoyaku", table)
            SetMoneyValue(Report, "ZennenNofuJigyozei", table)
            SetMoneyValue(Report, "D1NofuJigyoZeiShotokuwariGaku", table)
            SetMoneyValue(Report, "D1NofuJigyoZeiFukakachiGaku", table)
            SetMoneyValue(Report, "D1NofuJigyoZeiShihonGaku", table)
            SetMoneyValue(Report, "D3NofuJigyoZeiShotokuwariGaku", table)
            SetMoneyValue(Report, "D3NofuJigyoZeiFukakachiGaku", table)
            SetMoneyValue(Report, "D3NofuJigyoZeiShihonGaku", table)
            SetMoneyValue(Report, "D3NofuJigyoZeiShunyuGaku", table)

            'No3
            SetMoneyValue(Report, "D1ShotokuwariKazei", table, "00")
            ' The No3 income-based rates use a one-decimal mask instead of the four-decimal
            ' default.
            SetZeirituValue(Report, "D1ShotokuwariZeiritsu", table, "##0.0")
            SetMoneyValue(Report, "D1ShotokuwariZeigaku", table)
            ' D2 has no column in the row. A zero is always printed, through the same mask that
            ' "00" produces below but with width 15.
            Report.Text("D2ShotokuwariKazei", HtsReportCommon.NRSetFormat(0D, "##########00", 15, True))
            ' "00" gives the mask "##########00" with width 14, that is the mask length plus two.
            SetMoneyValue(Report, "D3ShotokuwariKazei", table, "00")
            SetZeirituValue(Report, "D3ShotokuwariZeiritsu", table, "##0.0")
            SetMoneyValue(Report, "D3ShotokuwariZeigaku", table)

            'No4
            SetMoneyValue(Report, "TotalChihoHojin", table, "0")
            SetMoneyValue(Report, "KasokeiriKojogaku", table)
            SetMoneyValue(Report, "SozeiKojogaku", table)
            SetMoneyValue(Report, "NofuChihoHojin", table, "0")


            '■e-tax対応
            If ReportCommonInfo.Instance.Etax Then
                '①税額計算明細書の種類
                Dim denShinkokuShu As String = String.Empty
                ' ShinkokuKbn "0" gives "予定" and "1" gives "修正予定". Any other value, or a missing
                ' basic-info row, leaves the text empty.
                If ds.Tables("M_HtsBasicInfo").Rows.Count > 0 Then
                If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")).Equals("0") Then
                    denShinkokuShu = "予定"
                ElseIf NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")).Equals("1") Then
                    denShinkokuShu = "修正予定"
                End If
                End If
                ' Written even when empty, so the object is always set for e-Tax pages.
                Report.Text("DEN-SHINKOKU-SHU", denShinkokuShu)
                '②事業年度(自)
                '  事業年度(至)
                setSeirekiJigyoNendoValue(Report, "ZGYMD", UserContext.Komonsaki.FromJigyoNendo)
                ' The same business-year dates are written a second time here as plain Western
                ' digits, in addition to the era-based output above.
                setSeirekiJigyoNendoValue(Report, "IGYMD", UserContext.Komonsaki.ToJigyoNendo)
                '都道府県
                Report.Text("DEN-ZEI-TODOFUKEN-CD", NullReplace.NStr(table("TodofukenCode")))
                ' Prefecture code and name come from the current base row. A placeholder row added
                ' by OutputEdit gives an empty code.
                Report.Text("DEN-ZEI-TODOFUKEN-NM", NullReplace.NStr(table("TodofukenName")))

            End If

        End Sub

        ''' <summary>
        ''' 提出用の取得
        ''' </summary>
        ''' <param name="kbn"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function getTeishutsuValue(ByVal kbn As ReportSyurui) As String
            ' Any ReportSyurui other than the three listed keeps this default label.
            Dim ret As String = "提出用写"
            Select Case kbn
                Case ReportSyurui.TeishutsyoYou
                    ret = "提出用"
                Case ReportSyurui.Jimusho
                    ret = "事務所控用"
                Case ReportSyurui.TeishutsyoQpout
                    ret = "控用"
            End Select
            Return ret
        End Function

        ''' <summary>
        ''' 日付(和暦)に対する文字列に変換
        ''' </summary>
        ''' <param name="jigyoNendo"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function getJigyoNendoValue(ByVal jigyoNendo As DateTime, Optional ByVal eraMidFlg As Boolean = False) As List(Of String)
            ' Four slots for era, year, month and day start empty. setJigyoNendoValue can then
            ' index 0 to 3 even when the era conversion returns Nothing.
            Dim retJigyoNendo As New List(Of String)
            retJigyoNendo.Add("")
            retJigyoNendo.Add("")
            retJigyoNendo.Add("")
            retJigyoNendo.Add("")
            Dim dtUtil As New DateUtil
            Dim formatStr As String = "##"
            If Not IsDBNull(jigyoNendo) AndAlso Not IsNothing(jigyoNendo) Then
                Dim jigyoNedoList As JapaneseEra = dtUtil.ToJapaneseEra(jigyoNendo)

                If Not IsNothing(jigyoNedoList) Then
                    If eraMidFlg Then
                        ' With eraMidFlg set, only the first character of the era name is kept.
                        ' The calls in this class leave it False and get the full name.
                        retJigyoNendo(0) = jigyoNedoList.Era.Substring(0, 1)
                    Else
                        retJigyoNendo(0) = jigyoNedoList.Era
                    End If
                ' Year 1 of an era prints "元" instead of the digit. The += appends to the empty
                ' slot prepared above.
                If jigyoNedoList.Year = 1 Then
                    retJigyoNendo(1) += "元"
                Else
                    ' The "##" mask does not pad, so year 7 prints "7". Month and day likewise
                    ' print 4 rather than "04".
                    retJigyoNendo(1) += jigyoNedoList.Year.ToString(formatStr)
                End If

                retJigyoNendo(2) = jigyoNedoList.Month.ToString(formatStr)
                retJigyoNendo(3) = jigyoNedoList.Day.ToString(formatStr)

                End If
            End If
            ' ToList hands back a new list built from the four slots.
            Return retJigyoNendo.ToList()
        End Function

        ''' <summary>
        ''' 事業年度の設定
        ''' </summary>
        ''' <param name="report">帳票データ</param>
        ''' <param name="baseObjectName">ベースオブジェクト名</param>
        ''' <param name="nendoList">年度リスト</param>
        ''' <remarks></remarks>
        Private Sub setJigyoNendoValue(ByVal report As EngineBase, ByVal baseObjectName As String, ByVal nendoList As List(Of String))
            ' Object names are "WA-" plus the base name plus a fixed suffix, so a base name must
            ' match the form's naming exactly.
            report.Text("WA-" & baseObjectName & "G-MEI", nendoList(0))
            report.Text("WA-" & baseObjectName & "YY", nendoList(1))
            report.Text("WA-" & baseObjectName & "MM", nendoList(2))
            report.Text("WA-" & baseObjectName & "DD", nendoList(3))
        End Sub

        ''' <summary>
        ''' 事業年度の設定（e-tax用）
        ''' </summary>
        ''' <param name="report">帳票データ</param>
        ''' <param name="baseObjectName">ベースオブジェクト名</param>
        ''' <param name="nendDate">年度日付</param>
        ''' <remarks></remarks>
        Private Sub setSeirekiJigyoNendoValue(ByVal report As EngineBase, ByVal baseObjectName As String, ByVal nendDate As DateTime)
            ' Concatenates a four-digit year with two-digit month and day. Month 7 with the "00"
            ' mask gives "07", so the result is always yyyyMMdd digits.
            report.Text("DEN-SEIREKI-" & baseObjectName, HtsReportCommon.NRSetFormat(nendDate.Year, "####", 4, False) _
                                        & HtsReportCommon.NRSetFormat(nendDate.Month, "00", 2, False) _
                                        & HtsReportCommon.NRSetFormat(nendDate.Day, "00", 2, False))
        End Sub

        ''' <summary>
        ''' 金額のデータを出力する
        ''' </summary>
        ''' <param name="report">帳票データ</param>
        ''' <param name="targetObjectName">対象オブジェクト名</param>
        ''' <param name="sourceRow">元データ</param>
        ''' <param name="zeroVal">ゼロ対象だったときの値</param>
        ''' <remarks></remarks>
        Private Sub SetMoneyValue(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal sourceRow As System.Data.DataRow, Optional ByVal zeroVal As String = "")
            ' The default money mask is twelve # characters.
            Dim formatMoney As String = "############"
            If zeroVal.Length > 0 Then
                ' A zeroVal of length n replaces the last n characters of the mask. For example,
                ' "00" gives "##########00" and "0" gives "###########0".
                formatMoney = formatMoney.Substring(0, formatMoney.Length - zeroVal.Length) & zeroVal
            End If


            ' The column value is converted with NDec and written to the object of the same name.
            ' The width passed is the mask length plus two, which is 14 for any of these masks.
            report.Text(targetObjectName, HtsReportCommon.NRSetFormat(NullReplace.NDec(sourceRow(targetObjectName)), formatMoney, formatMoney.Length + 2, True))
        End Sub

        ''' <summary>
        ''' 税率のデータを出力する
        ''' </summary>
        ''' <param name="report">帳票データ</param>
        ''' <param name="targetObjectName">対象オブジェクト名</param>
        ''' <param name="sourceRow">元データ</param>
        ''' <param name="formatZeiritsu">フォーマット形式</param>
        ''' <remarks></remarks>
        Private Sub SetZeirituValue(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal sourceRow As System.Data.DataRow, Optional ByVal formatZeiritsu As String = "#0.0000")
            ' Values that NDec turns into 0 are skipped, so no text is written for them.
            If NullReplace.NDec(sourceRow(targetObjectName)) <> 0 Then
                Dim formatMoney As String = formatZeiritsu
                ' The width equals the mask length: 6 for the default "#0.0000" and 5 for "##0.0".
                ' The last argument is False here, where the money helper passes True.
                report.Text(targetObjectName, HtsReportCommon.NRSetFormat(NullReplace.NDec(sourceRow(targetObjectName)), formatMoney, formatMoney.Length, False))
            End If

        End Sub

    End Class
End Namespace
