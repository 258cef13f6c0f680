' Fills a print form from two tables of the DataSet in the output info. OutputEdit opens one of
' two form layouts depending on the Etax flag, then hands off to the other methods. CheckDataSet
' first makes sure the M_CmmKomonsakiInfo and M_HtsY06x04x03 tables each hold at least one row,
' adding a row keyed only by the current JimushoID and NaibuID when one is empty. EditDataSet then
' copies both tables into typed datasets, and EditDataSetY06x04x03 writes the first M_HtsY06x04x03
' row field by field onto named form items and sets circle and label visibility. Shared state
' comes from ReportCommonInfo.Instance (Etax, PrintSyurui) and UserContext (JimushoID, Komonsaki),
' so both must be set before OutputEdit runs.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data


Namespace Pap05.Hts.Report2025
''' <summary>
''' 帳票の編集ロジック
''' </summary>
''' <remarks>
''' </remarks>
<Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("1.2.0")> _
Public Class KomonsakiReportEdit
    Inherits EditBase
    ''' <summary>
    ''' Prefix for the MethodName constant that each method builds as ClassName &amp; "#" &amp;
    ''' method name.
    ''' </summary>
    Const ClassName As String = "HtsY06x04x03xEdit"

    ''' <summary>
    ''' 帳票の編集
    ''' </summary>
    ''' <param name="Report">帳票エンジンオブジェクト</param>
    ''' <param name="info">印刷情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        ' The Etax flag alone picks the form layout; the same flag later switches how addresses
        ' and place counts are written, so the chosen form and the written fields always agree.
        ' FormOpen sits outside the Try, so if it throws, FormClose is not called.
        If ReportCommonInfo.Instance.Etax Then
            Report.FormOpen("ETC64300", False)
        Else
            Report.FormOpen("HTC64300", False)
        End If

        ' Once the form is open, the Finally block closes it on every exit, including when
        ' CheckDataSet or EditDataSet throws.
        Try
            'デザインの設定

            'データセットの整合性のチェックと不足分の生成
            CheckDataSet(info.Data)

            'メインのレイヤの決定
            Select Case ReportCommonInfo.Instance.PrintSyurui
            ' This case has an empty body and there is no other case, so the print kind does not
            ' change the layers chosen below.
            Case PrintSyurui.Shimei

            End Select
            ' Layers A and B are selected for every output, whatever the print kind.
            Report.LayerSet("A,B")

            'ポジションの設定
            Call PositionSetting(Report, info)

            'データセットの編集
            EditDataSet(Report, info)

        Finally
            ' Runs after EditDataSet has written every field, or after an exception, so the form
            ' is never left open once opened.
            Report.FormClose()
        End Try

    End Sub

    ''' <summary>
    ''' データセットの編集（帳票エンジン⇒ DataRowへの設定）
    ''' </summary>
    ''' <param name="Report">帳票エンジンオブジェクト</param>
    ''' <param name="info">印刷情報</param>
    ''' <remarks></remarks>
    Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        Const MethodName As String = ClassName & "#" & "EditDataSet"

        ' Fresh typed datasets receive copies of the rows so the edit method can read typed
        ' columns instead of untyped DataRow values.
        Dim dataCmmKomonsakiInfo As CmmKomonsakiInfoData = New CmmKomonsakiInfoData
        Dim dataY06x04x03 As HtsY06x04x03Data = New HtsY06x04x03Data

        ' DataSet.Merge with a DataTable matches on table name, so the rows land in the typed
        ' table of the same name. This relies on CheckDataSet having already merged a row back
        ' into info.Data.
        dataCmmKomonsakiInfo.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        dataY06x04x03.Merge(info.Data.Tables("M_HtsY06x04x03"))

        ' The typed copies are passed on; the edit method reads only row 0 of M_HtsY06x04x03, and
        ' the common dataset is accepted but not read in the code shown.
        EditDataSetY06x04x03(Report, dataCmmKomonsakiInfo, dataY06x04x03, info)

        ' Disposal comes after the edit call, because by then every value has been passed to the
        ' report as text.
        dataCmmKomonsakiInfo.Dispose()
        dataY06x04x03.Dispose()

    End Sub

    ''' <summary>
    ''' データセットのチェック（不足分は生成する）
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <remarks></remarks>
    Private Sub CheckDataSet(ByVal ds As DataSet)
        Const MethodName As String = ClassName & "#" & "CheckDataSet"

        ' Same copy pattern as EditDataSet: typed copies are filled from ds, topped up if empty,
        ' and then merged back into ds so the caller's DataSet holds the new rows.
        Dim dataCmmKomonsakiInfo As CmmKomonsakiInfoData = New CmmKomonsakiInfoData

        '基本情報
        Dim dataY06x04x03 As HtsY06x04x03Data = New HtsY06x04x03Data

        dataCmmKomonsakiInfo.Merge(ds.Tables("M_CmmKomonsakiInfo"))
        dataY06x04x03.Merge(ds.Tables("M_HtsY06x04x03"))

        ' An empty table gets exactly one new row; a table that already has rows, even several, is
        ' left as is.
        If dataCmmKomonsakiInfo.M_CmmKomonsakiInfo.Count = 0 Then
            Dim row As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
            row = dataCmmKomonsakiInfo.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
            '初期化
            row.JimushoID = UserContext.JimushoID
            ' Only the key columns come from UserContext; every other column keeps whatever
            ' default the typed row gives it.
            row.NaibuID = UserContext.Komonsaki.NaibuID
            ' The row must be added to the table; NewM_CmmKomonsakiInfoRow alone only creates a
            ' detached row that Merge would not carry back.
            dataCmmKomonsakiInfo.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(row)
        End If

        '新規データを追加
        If dataY06x04x03.M_HtsY06x04x03.Count = 0 Then
            ' Same top-up for the main table, so EditDataSetY06x04x03 can index row 0 without
            ' checking for an empty table.
            Dim row As HtsY06x04x03Data.M_HtsY06x04x03Row
            row = dataY06x04x03.M_HtsY06x04x03.NewM_HtsY06x04x03Row
            '初期化
            row.JimushoID = UserContext.JimushoID
            ' Uses the same JimushoID and NaibuID as the info row, so both default rows share the
            ' current key.
            row.NaibuID = UserContext.Komonsaki.NaibuID
            ' After this, M_HtsY06x04x03 holds at least one row, which the edit method needs.
            dataY06x04x03.M_HtsY06x04x03.AddM_HtsY06x04x03Row(row)
        End If

        '元のデータセットにデータを戻す
        ds.Merge(dataCmmKomonsakiInfo.M_CmmKomonsakiInfo)

        '元のデータセットにデータを戻す
        ds.Merge(dataY06x04x03.M_HtsY06x04x03)

        ' The merge-back into ds has already happened, so the default rows survive the disposal of
        ' these temporary copies.
        dataCmmKomonsakiInfo.Dispose()
        dataY06x04x03.Dispose()
    End Sub

    ''' <summary>
    ''' データセットの編集
    ''' </summary>
    ''' <param name="report">帳票エンジンオブジェクト</param>
    ''' <param name="Y06x04x03">データセット</param>
    ''' <param name="info">印刷情報</param>
    ''' <remarks></remarks>
    Private Sub EditDataSetY06x04x03(ByVal report As EngineBase, _
                                      ByVal common As CmmKomonsakiInfoData, _
                                    ByVal Y06x04x03 As HtsY06x04x03Data, _
                                    ByVal info As OutputInfoItem)
        Const MethodName As String = ClassName & "#" & "EditDataSetY06x04x03"

        'データセットの編集（ヘッダ部等）

        'データセットの編集

        'ヘッダ部
        Dim komonsaki As KomonsakiSelectData = UserContext.Komonsaki

        ' Both period dates come from the current Komonsaki in UserContext, not from the DataSet.
        ' Each date is split across three form items using the codes ggy, m and d passed to
        ' CreateDateStringYmd.
        report.Text("WR-B000-000-ZGYO-ZGY", HtsReportCommon.CreateDateStringYmd(komonsaki.FromJigyoNendo, "ggy"))
        report.Text("WA-B000-000-ZGYO-ZMM", HtsReportCommon.CreateDateStringYmd(komonsaki.FromJigyoNendo, "m"))
        report.Text("WA-B000-000-ZGYO-ZDD", HtsReportCommon.CreateDateStringYmd(komonsaki.FromJigyoNendo, "d"))
        report.Text("WR-B000-000-ZGYO-IGY", HtsReportCommon.CreateDateStringYmd(komonsaki.ToJigyoNendo, "ggy"))
        report.Text("WA-B000-000-ZGYO-IMM", HtsReportCommon.CreateDateStringYmd(komonsaki.ToJigyoNendo, "m"))
        report.Text("WA-B000-000-ZGYO-IDD", HtsReportCommon.CreateDateStringYmd(komonsaki.ToJigyoNendo, "d"))
        ' Header name, again taken from UserContext rather than from the table rows.
        report.Text("WA-B000-000-H-MEI", komonsaki.Name)

        ' Clearing the local only drops this reference; the Etax date block at the end reads
        ' UserContext.Komonsaki directly again.
        komonsaki = Nothing

        ' Four report kinds map to four fixed labels in WR-YOUTO; any other ReportSyurui leaves
        ' that item unwritten.
        If info.ReportSyurui = ReportSyurui.Teisyutsu Then
            report.Text("WR-YOUTO", "提出用")
        ElseIf info.ReportSyurui = ReportSyurui.Write Then
            report.Text("WR-YOUTO", "提出用写")
        ElseIf info.ReportSyurui = ReportSyurui.Mizuiro Then
            report.Text("WR-YOUTO", "事務所控用")
        ElseIf info.ReportSyurui = ReportSyurui.MizuiroShimei Then
            report.Text("WR-YOUTO", "控用")
        End If

        ' Only the first row is printed; CheckDataSet guarantees it exists, and any further rows
        ' are ignored.
        Dim row As HtsY06x04x03Data.M_HtsY06x04x03Row = Y06x04x03.M_HtsY06x04x03(0)

        ' KUSHI-01 receives ShuName here, but when ShuKbn is "0" it is written again further down
        ' with NShuName.
        report.Text("WR-C060-043-SYU-KUSHI-01", row.ShuName)
        report.Text("WA-C060-043-SYU-ADR", row.ShuAddress)
        report.Text("WA-C060-043-SYU-TYO", row.ShuAddressChome)
        report.Text("WA-C060-043-SYU-BAN", row.ShuAddressBan)
        report.Text("WA-C060-043-SYU-GO", row.ShuAddressGo)

        ' In Etax mode the separate address parts are also joined into one string. ShuKbn "0"
        ' appends 区 and any other value appends 市(町村). For example, ShuName "A", ShuKbn "0",
        ' ShuAddress "B", Chome "2", Ban "" and Go "5" give "A区B2丁目5号".
        If ReportCommonInfo.Instance.Etax Then

            Dim strEtaxShuAddress As String = ""

            ' An empty ShuName adds no suffix at all, so the string then starts with ShuAddress.
            If row.ShuName <> "" Then
                If row.ShuKbn = "0" Then
                    strEtaxShuAddress = row.ShuName & "区"
                Else
                    strEtaxShuAddress = row.ShuName & "市(町村)"
                End If
            End If

            '大字・町丁目名
            strEtaxShuAddress += row.ShuAddress

            '丁目
            If row.ShuAddressChome <> "" Then
                ' Each numbered part is added with its suffix only when it is non-empty, so a
                ' missing 番 leaves no stray 番 in the result.
                strEtaxShuAddress += row.ShuAddressChome & "丁目"
            End If

            '番
            If row.ShuAddressBan <> "" Then
                strEtaxShuAddress += row.ShuAddressBan & "番"
            End If

            '号
            If row.ShuAddressGo <> "" Then
                strEtaxShuAddress += row.ShuAddressGo & "号"
            End If

            ' This combined address item is written only in Etax mode; the separate part items
            ' above are written in both modes.
            report.Text("DEN-C060-043-SYU-ADR", strEtaxShuAddress)

        End If

        ' Month count and total headcount use masks of three and five digits, with widths 3 and 6,
        ' passed to NRSetFormat.
        report.Text("WA-C060-043-YU-TUKI", HtsReportCommon.NRSetFormat(row.NShuTsuki, "###", 3, False))
        report.Text("WA-C060-043-JUGYO-NIN", HtsReportCommon.NRSetFormat(row.NShuJugyoshaTotal, "##,###", 6, False))

        ' Names 1 to 23 go to items (01) to (23), one slot per place; empty names are passed
        ' through unchanged.
        report.Text("WA-C060-043-KUNAI-MEI(01)", row.JimushoName1)
        report.Text("WA-C060-043-KUNAI-MEI(02)", row.JimushoName2)
        report.Text("WA-C060-043-KUNAI-MEI(03)", row.JimushoName3)
        report.Text("WA-C060-043-KUNAI-MEI(04)", row.JimushoName4)
        report.Text("WA-C060-043-KUNAI-MEI(05)", row.JimushoName5)
        report.Text("WA-C060-043-KUNAI-MEI(06)", row.JimushoName6)
        report.Text("WA-C060-043-KUNAI-MEI(07)", row.JimushoName7)
        report.Text("WA-C060-043-KUNAI-MEI(08)", row.JimushoName8)
        report.Text("WA-C060-043-KUNAI-MEI(09)", row.JimushoName9)
        report.Text("WA-C060-043-KUNAI-MEI(10)", row.JimushoName10)

        report.Text("WA-C060-043-KUNAI-MEI(11)", row.JimushoName11)
        report.Text("WA-C060-043-KUNAI-MEI(12)", row.JimushoName12)
        report.Text("WA-C060-043-KUNAI-MEI(13)", row.JimushoName13)
        report.Text("WA-C060-043-KUNAI-MEI(14)", row.JimushoName14)
        report.Text("WA-C060-043-KUNAI-MEI(15)", row.JimushoName15)
        report.Text("WA-C060-043-KUNAI-MEI(16)", row.JimushoName16)
        report.Text("WA-C060-043-KUNAI-MEI(17)", row.JimushoName17)
        report.Text("WA-C060-043-KUNAI-MEI(18)", row.JimushoName18)
        report.Text("WA-C060-043-KUNAI-MEI(19)", row.JimushoName19)
        report.Text("WA-C060-043-KUNAI-MEI(20)", row.JimushoName20)

        report.Text("WA-C060-043-KUNAI-MEI(21)", row.JimushoName21)
        report.Text("WA-C060-043-KUNAI-MEI(22)", row.JimushoName22)
        report.Text("WA-C060-043-KUNAI-MEI(23)", row.JimushoName23)


        ' In Etax mode each place count is written through NullReplace.NStr as a bare value. The
        ' calls are listed out of numeric order, but item (k) always receives NJimushoKasho k.
        If ReportCommonInfo.Instance.Etax Then
            report.Text("WR-C060-043-KUNAI-SOTO(01)", NullReplace.NStr(row.NJimushoKasho1))
            report.Text("WR-C060-043-KUNAI-SOTO(10)", NullReplace.NStr(row.NJimushoKasho10))

            report.Text("WR-C060-043-KUNAI-SOTO(11)", NullReplace.NStr(row.NJimushoKasho11))
            report.Text("WR-C060-043-KUNAI-SOTO(12)", NullReplace.NStr(row.NJimushoKasho12))
            report.Text("WR-C060-043-KUNAI-SOTO(13)", NullReplace.NStr(row.NJimushoKasho13))
            report.Text("WR-C060-043-KUNAI-SOTO(14)", NullReplace.NStr(row.NJimushoKasho14))
            report.Text("WR-C060-043-KUNAI-SOTO(15)", NullReplace.NStr(row.NJimushoKasho15))
            report.Text("WR-C060-043-KUNAI-SOTO(16)", NullReplace.NStr(row.NJimushoKasho16))
            report.Text("WR-C060-043-KUNAI-SOTO(17)", NullReplace.NStr(row.NJimushoKasho17))
            report.Text("WR-C060-043-KUNAI-SOTO(18)", NullReplace.NStr(row.NJimushoKasho18))
            report.Text("WR-C060-043-KUNAI-SOTO(19)", NullReplace.NStr(row.NJimushoKasho19))

            report.Text("WR-C060-043-KUNAI-SOTO(02)", NullReplace.NStr(row.NJimushoKasho2))
            report.Text("WR-C060-043-KUNAI-SOTO(20)", NullReplace.NStr(row.NJimushoKasho20))
            report.Text("WR-C060-043-KUNAI-SOTO(21)", NullReplace.NStr(row.NJimushoKasho21))
            report.Text("WR-C060-043-KUNAI-SOTO(22)", NullReplace.NStr(row.NJimushoKasho22))
            report.Text("WR-C060-043-KUNAI-SOTO(23)", NullReplace.NStr(row.NJimushoKasho23))


            report.Text("WR-C060-043-KUNAI-SOTO(03)", NullReplace.NStr(row.NJimushoKasho3))
            report.Text("WR-C060-043-KUNAI-SOTO(04)", NullReplace.NStr(row.NJimushoKasho4))
            report.Text("WR-C060-043-KUNAI-SOTO(05)", NullReplace.NStr(row.NJimushoKasho5))
            report.Text("WR-C060-043-KUNAI-SOTO(06)", NullReplace.NStr(row.NJimushoKasho6))
            report.Text("WR-C060-043-KUNAI-SOTO(07)", NullReplace.NStr(row.NJimushoKasho7))
            report.Text("WR-C060-043-KUNAI-SOTO(08)", NullReplace.NStr(row.NJimushoKasho8))
            report.Text("WR-C060-043-KUNAI-SOTO(09)", NullReplace.NStr(row.NJimushoKasho9))
        Else

            ' Outside Etax mode each count is wrapped by setJimushoKasho, which gives "" for
            ' DBNull or zero. A count of 3 becomes "(外3箇所)".
            report.Text("WR-C060-043-KUNAI-SOTO(01)", setJimushoKasho(row.NJimushoKasho1, 10))
            report.Text("WR-C060-043-KUNAI-SOTO(10)", setJimushoKasho(row.NJimushoKasho10, 10))

            report.Text("WR-C060-043-KUNAI-SOTO(11)", setJimushoKasho(row.NJimushoKasho11, 10))
            report.Text("WR-C060-043-KUNAI-SOTO(12)", setJimushoKasho(row.NJimushoKasho12, 10))
            report.Text("WR-C060-043-KUNAI-SOTO(13)", setJimushoKasho(row.NJimushoKasho13, 10))
            report.Text("WR-C060-043-KUNAI-SOTO(14)", setJimushoKasho(row.NJimushoKasho14, 10))
            report.Text("WR-C060-043-KUNAI-SOTO(15)", setJimushoKasho(row.NJimushoKasho15, 10))
            report.Text("WR-C060-043-KUNAI-SOTO(16)", setJimushoKasho(row.NJimushoKasho16, 10))
            report.Text("WR-C060-043-KUNAI-SOTO(17)", setJimushoKasho(row.NJimushoKasho17, 10))
            report.Text("WR-C060-043-KUNAI-SOTO(18)", setJimushoKasho(row.NJimushoKasho18, 10))
            report.Text("WR-C060-043-KUNAI-SOTO(19)", setJimushoKasho(row.NJimushoKasho19, 10))

            report.Text("WR-C060-043-KUNAI-SOTO(02)", setJimushoKasho(row.NJimushoKasho2, 10))
            report.Text("WR-C060-043-KUNAI-SOTO(20)", setJimushoKasho(row.NJimushoKasho20, 10))
            report.Text("WR-C060-043-KUNAI-SOTO(21)", setJimushoKasho(row.NJimushoKasho21, 10))
            report.Text("WR-C060-043-KUNAI-SOTO(22)", setJimushoKasho(row.NJimushoKasho22, 10))
            report.Text("WR-C060-043-KUNAI-SOTO(23)", setJimushoKasho(row.NJimushoKasho23, 10))


            report.Text("WR-C060-043-KUNAI-SOTO(03)", setJimushoKasho(row.NJimushoKasho3, 10))
            report.Text("WR-C060-043-KUNAI-SOTO(04)", setJimushoKasho(row.NJimushoKasho4, 10))
            report.Text("WR-C060-043-KUNAI-SOTO(05)", setJimushoKasho(row.NJimushoKasho5, 10))
            report.Text("WR-C060-043-KUNAI-SOTO(06)", setJimushoKasho(row.NJimushoKasho6, 10))
            report.Text("WR-C060-043-KUNAI-SOTO(07)", setJimushoKasho(row.NJimushoKasho7, 10))
            report.Text("WR-C060-043-KUNAI-SOTO(08)", setJimushoKasho(row.NJimushoKasho8, 10))
            report.Text("WR-C060-043-KUNAI-SOTO(09)", setJimushoKasho(row.NJimushoKasho9, 10))
        End If

        ' Month counts for places 1 to 23 use a two-digit mask and width 2.
        report.Text("WA-C060-043-KUNAI-TUKI(01)", HtsReportCommon.NRSetFormat(row.NTsuki1, "##", 2, False))
        report.Text("WA-C060-043-KUNAI-TUKI(02)", HtsReportCommon.NRSetFormat(row.NTsuki2, "##", 2, False))
        report.Text("WA-C060-043-KUNAI-TUKI(03)", HtsReportCommon.NRSetFormat(row.NTsuki3, "##", 2, False))
        report.Text("WA-C060-043-KUNAI-TUKI(04)", HtsReportCommon.NRSetFormat(row.NTsuki4, "##", 2, False))
        report.Text("WA-C060-043-KUNAI-TUKI(05)", HtsReportCommon.NRSetFormat(row.NTsuki5, "##", 2, False))

        report.Text("WA-C060-043-KUNAI-TUKI(06)", HtsReportCommon.NRSetFormat(row.NTsuki6, "##", 2, False))
        report.Text("WA-C060-043-KUNAI-TUKI(07)", HtsReportCommon.NRSetFormat(row.NTsuki7, "##", 2, False))
        report.Text("WA-C060-043-KUNAI-TUKI(08)", HtsReportCommon.NRSetFormat(row.NTsuki8, "##", 2, False))
        report.Text("WA-C060-043-KUNAI-TUKI(09)", HtsReportCommon.NRSetFormat(row.NTsuki9, "##", 2, False))
        report.Text("WA-C060-043-KUNAI-TUKI(10)", HtsReportCommon.NRSetFormat(row.NTsuki10, "##", 2, False))

        report.Text("WA-C060-043-KUNAI-TUKI(11)", HtsReportCommon.NRSetFormat(row.NTsuki11, "##", 2, False))
        report.Text("WA-C060-043-KUNAI-TUKI(12)", HtsReportCommon.NRSetFormat(row.NTsuki12, "##", 2, False))
        report.Text("WA-C060-043-KUNAI-TUKI(13)", HtsReportCommon.NRSetFormat(row.NTsuki13, "##", 2, False))
        report.Text("WA-C060-043-KUNAI-TUKI(14)", HtsReportCommon.NRSetFormat(row.NTsuki14, "##", 2, False))
        report.Text("WA-C060-043-KUNAI-TUKI(15)", HtsReportCommon.NRSetFormat(row.NTsuki15, "##", 2, False))

        report.Text("WA-C060-043-KUNAI-TUKI(16)", HtsReportCommon.NRSetFormat(row.NTsuki16, "##", 2, False))
        report.Text("WA-C060-043-KUNAI-TUKI(17)", HtsReportCommon.NRSetFormat(row.NTsuki17, "##", 2, False))
        report.Text("WA-C060-043-KUNAI-TUKI(18)", HtsReportCommon.NRSetFormat(row.NTsuki18, "##", 2, False))
        report.Text("WA-C060-043-KUNAI-TUKI(19)", HtsReportCommon.NRSetFormat(row.NTsuki19, "##", 2, False))
        report.Text("WA-C060-043-KUNAI-TUKI(20)", HtsReportCommon.NRSetFormat(row.NTsuki20, "##", 2, False))

        report.Text("WA-C060-043-KUNAI-TUKI(21)", HtsReportCommon.NRSetFormat(row.NTsuki21, "##", 2, False))
        report.Text("WA-C060-043-KUNAI-TUKI(22)", HtsReportCommon.NRSetFormat(row.NTsuki22, "##", 2, False))
        report.Text("WA-C060-043-KUNAI-TUKI(23)", HtsReportCommon.NRSetFormat(row.NTsuki23, "##", 2, False))

        ' Headcounts for places 1 to 23 use a six-digit mask and width 6.
        report.Text("WA-C060-043-KUNAI-NIN(01)", HtsReportCommon.NRSetFormat(row.NJugyoshaTotal1, "######", 6, False))
        report.Text("WA-C060-043-KUNAI-NIN(02)", HtsReportCommon.NRSetFormat(row.NJugyoshaTotal2, "######", 6, False))
        report.Text("WA-C060-043-KUNAI-NIN(03)", HtsReportCommon.NRSetFormat(row.NJugyoshaTotal3, "######", 6, False))
        report.Text("WA-C060-043-KUNAI-NIN(04)", HtsReportCommon.NRSetFormat(row.NJugyoshaTotal4, "######", 6, False))
        report.Text("WA-C060-043-KUNAI-NIN(05)", HtsReportCommon.NRSetFormat(row.NJugyoshaTotal5, "######", 6, False))
        report.Text("WA-C060-043-KUNAI-NIN(06)", HtsReportCommon.NRSetFormat(row.NJugyoshaTotal6, "######", 6, False))
        report.Text("WA-C060-043-KUNAI-NIN(07)", HtsReportCommon.NRSetFormat(row.NJugyoshaTotal7, "######", 6, False))
        report.Text("WA-C060-043-KUNAI-NIN(08)", HtsReportCommon.NRSetFormat(row.NJugyoshaTotal8, "######", 6, False))
        report.Text("WA-C060-043-KUNAI-NIN(09)", HtsReportCommon.NRSetFormat(row.NJugyoshaTotal9, "######", 6, False))
        report.Text("WA-C060-043-KUNAI-NIN(10)", HtsReportCommon.NRSetFormat(row.NJugyoshaTotal10, "######", 6, False))

        report.Text("WA-C060-043-KUNAI-NIN(11)", HtsReportCommon.NRSetFormat(row.NJugyoshaTotal11, "######", 6, False))
        report.Text("WA-C060-043-KUNAI-NIN(12)", HtsReportCommon.NRSetFormat(row.NJugyoshaTotal12, "######", 6, False))
        report.Text("WA-C060-043-KUNAI-NIN(13)", HtsReportCommon.NRSetFormat(row.NJugyoshaTotal13, "######", 6, False))
        report.Text("WA-C060-043-KUNAI-NIN(14)", HtsReportCommon.NRSetFormat(row.NJugyoshaTotal14, "######", 6, False))
        report.Text("WA-C060-043-KUNAI-NIN(15)", HtsReportCommon.NRSetFormat(row.NJugyoshaTotal15, "######", 6, False))
        report.Text("WA-C060-043-KUNAI-NIN(16)", HtsReportCommon.NRSetFormat(row.NJugyoshaTotal16, "######", 6, False))
        report.Text("WA-C060-043-KUNAI-NIN(17)", HtsReportCommon.NRSetFormat(row.NJugyoshaTotal17, "######", 6, False))
        report.Text("WA-C060-043-KUNAI-NIN(18)", HtsReportCommon.NRSetFormat(row.NJugyoshaTotal18, "######", 6, False))
        report.Text("WA-C060-043-KUNAI-NIN(19)", HtsReportCommon.NRSetFormat(row.NJugyoshaTotal19, "######", 6, False))
        report.Text("WA-C060-043-KUNAI-NIN(20)", HtsReportCommon.NRSetFormat(row.NJugyoshaTotal20, "######", 6, False))

        report.Text("WA-C060-043-KUNAI-NIN(21)", HtsReportCommon.NRSetFormat(row.NJugyoshaTotal21, "######", 6, False))
        report.Text("WA-C060-043-KUNAI-NIN(22)", HtsReportCommon.NRSetFormat(row.NJugyoshaTotal22, "######", 6, False))
        report.Text("WA-C060-043-KUNAI-NIN(23)", HtsReportCommon.NRSetFormat(row.NJugyoshaTotal23, "######", 6, False))

        ' The total is read from the stored NJugyoshaSumTotal column; it is not summed from the 23
        ' values above.
        report.Text("WA-C060-043-KUNAI-KEI", HtsReportCommon.NRSetFormat(row.NJugyoshaSumTotal, "######", 6, False))

        ' The JU-IGAI count follows the same Etax split as the place counts: a bare value in Etax
        ' mode, wrapped text otherwise.
        report.Text("WA-C060-043-JU-MEI", row.JuName)
        If ReportCommonInfo.Instance.Etax Then
            report.Text("WR-C060-043-JU-IGAI", NullReplace.NStr(row.NJuJimushoKasho))
        Else
            report.Text("WR-C060-043-JU-IGAI", setJimushoKasho(row.NJuJimushoKasho, 10))
        End If

        report.Text("WA-C060-043-JU-SHI", row.JuAddress)
        report.Text("WA-C060-043-JU-ADR", row.JuAddressSub)

        ' All three circles are hidden first, so at most one is shown. A circle appears only when
        ' the trimmed JuAddress is non-empty and the trimmed JuKbn is "0", "1" or "2"; any other
        ' JuKbn leaves all three hidden.
        report.Visible("CIRCLE-SHI", False)
        report.Visible("CIRCLE-TYOU", False)
        report.Visible("CIRCLE-SON", False)
        If Not String.Empty.Equals(Trim(row.JuAddress)) Then
            If "0".Equals(Trim(row.JuKbn)) Then
                report.Visible("CIRCLE-SHI", True)
            ElseIf "1".Equals(Trim(row.JuKbn)) Then
                report.Visible("CIRCLE-TYOU", True)
            ElseIf "2".Equals(Trim(row.JuKbn)) Then
                report.Visible("CIRCLE-SON", True)
            End If
        End If

        ' In Etax mode the address is written only when the trimmed JuName is non-blank. The
        ' suffix 市, 町 or 村 follows JuKbn "0", "1" or "2". For example, JuAddress "X", JuKbn "1"
        ' and JuAddressSub "Y" give "X町Y".
        If ReportCommonInfo.Instance.Etax Then

            If Trim(row.JuName) <> "" Then
                Dim strEtaxJuAddress As String = row.JuAddress

                ' This test compares the untrimmed JuAddress with "", unlike the circle test, so
                ' an address of only spaces still gets a suffix here while no circle is shown.
                If row.JuAddress <> "" Then
                    Select Case Trim(row.JuKbn)
                        Case "0"
                            strEtaxJuAddress += "市"
                        Case "1"
                            strEtaxJuAddress += "町"
                        Case "2"
                            strEtaxJuAddress += "村"
                    End Select

                End If

                strEtaxJuAddress += row.JuAddressSub
                report.Text("DEN-C060-043-JU-ADR", strEtaxJuAddress)
            End If
        End If

        ' Both items are hidden first; ShuKbn "0" or "1" then shows one of them. Any other value
        ' leaves both hidden, and the ShuName written earlier stays in KUSHI-01 but is not shown.
        report.Visible("WR-C060-043-SYU-KUSHI-01", False)
        report.Visible("CWR-C060-043-SYU-KUSHI-02", False)

        If row.ShuKbn = "0" Then
            report.Visible("WR-C060-043-SYU-KUSHI-01", True)
            ' This replaces the ShuName written earlier into the same item with NShuName.
            report.Text("WR-C060-043-SYU-KUSHI-01", row.NShuName)
        End If

        If row.ShuKbn = "1" Then
            report.Visible("CWR-C060-043-SYU-KUSHI-02", True)
            report.Text("WR-C060-043-SYU-KUSHI-02", row.NShuName)
        End If


        ' The set-up, closing and old-value dates are each split into three items with the same
        ' ggy, m and d codes used for the header dates.
        report.Text("WR-C060-043-SET-GY", HtsReportCommon.CreateDateStringYmd(row.NSecchiDate, "ggy"))
        report.Text("WA-C060-043-SET-MM", HtsReportCommon.CreateDateStringYmd(row.NSecchiDate, "m"))
        report.Text("WA-C060-043-SET-DD", HtsReportCommon.CreateDateStringYmd(row.NSecchiDate, "d"))
        report.Text("WA-C060-043-SET-MEI", row.SecchiName)
        report.Text("WA-C060-043-SET-ADR", row.SecchiAddress)

        ' The closing date uses item names without the C060 prefix; the name and address items
        ' that follow keep it.
        report.Text("HaishiDate-GY", HtsReportCommon.CreateDateStringYmd(row.NHaishiDate, "ggy"))
        report.Text("HaishiDate-M", HtsReportCommon.CreateDateStringYmd(row.NHaishiDate, "m"))
        report.Text("HaishiDate-D", HtsReportCommon.CreateDateStringYmd(row.NHaishiDate, "d"))
        report.Text("WA-C060-043-HAI-MEI", row.HaishiName)
        report.Text("WA-C060-043-HAI-ADR", row.HaishiAddress)

        report.Text("OldDate-GY", HtsReportCommon.CreateDateStringYmd(row.NOldDate, "ggy"))
        report.Text("OldDate-M", HtsReportCommon.CreateDateStringYmd(row.NOldDate, "m"))
        report.Text("OldDate-D", HtsReportCommon.CreateDateStringYmd(row.NOldDate, "d"))
        report.Text("WA-C060-043-IDO-MEI", row.OldName)
        report.Text("WA-C060-043-IDO-ADR", row.OldAddress)

        ' The old month count uses the same three-digit mask and width 3 as the main month count.
        report.Text("WA-C060-043-IDO-TUKI", HtsReportCommon.NRSetFormat(row.NOldTsuki, "###", 3, False))

        ' The annual amount is printed only when one of the two plain Calc columns is non-zero,
        ' while the month and tax items below are always written from the N-prefixed columns. The
        ' same pattern repeats for each of the following blocks.
        If row.SpecialShuOverCalcUp <> 0 OrElse row.SpecialShuOverCalcDown <> 0 Then
            report.Text("WA-C060-043-TOKS50T-RITU", HtsReportCommon.NRSetFormat(row.NSpecialShuOverNengaku, "########", 8, False))        '年額
        End If
        report.Text("WA-C060-043-TOKS50T-TUK1", HtsReportCommon.NRSetFormat(row.NSpecialShuOverTsukiUp, "##", 2, False))
        report.Text("WA-C060-043-TOKS50T-TUK2", HtsReportCommon.NRSetFormat(row.NSpecialShuOverTsukiDown, "##", 2, False))
        ' Tax amounts use a seven-digit mask with width 9 and True as the last argument, unlike
        ' the count items, which pass False.
        report.Text("WA-C060-043-TOKS50T-ZEI1", HtsReportCommon.NRSetFormat(row.NSpecialShuOverCalcUp, "#######", 9, True))
        report.Text("WA-C060-043-TOKS50T-ZEI2", HtsReportCommon.NRSetFormat(row.NSpecialShuOverCalcDown, "#######", 9, True))

        If row.SpecialShuUnderCalcUp <> 0 OrElse row.SpecialShuUnderCalcDown <> 0 Then
            report.Text("WA-C060-043-TOKS50I-RITU", HtsReportCommon.NRSetFormat(row.NSpecialShuUnderNengaku, "########", 8, False))        '年額
        End If
        report.Text("WA-C060-043-TOKS50I-TUK1", HtsReportCommon.NRSetFormat(row.NSpecialShuUnderTsukiUp, "##", 2, False))
        report.Text("WA-C060-043-TOKS50I-TUK2", HtsReportCommon.NRSetFormat(row.NSpecialShuUnderTsukiDown, "##", 2, False))
        report.Text("WA-C060-043-TOKS50I-ZEI1", HtsReportCommon.NRSetFormat(row.NSpecialShuUnderCalcUp, "#######", 9, True))
        report.Text("WA-C060-043-TOKS50I-ZEI2", HtsReportCommon.NRSetFormat(row.NSpecialShuUnderCalcDown, "#######", 9, True))

        ' The Ju blocks add the KU1 and KU2 items, in addition to the months and taxes of the Shu
        ' blocks.
        If row.SpecialJuOverCalcUp <> 0 OrElse row.SpecialJuOverCalcDown <> 0 Then
            report.Text("WA-C060-043-TOKJ50T-RITU", HtsReportCommon.NRSetFormat(row.NSpecialJuOverNengaku, "########", 8, False))        '年額
        End If
        report.Text("WA-C060-043-TOKJ50T-TUK1", HtsReportCommon.NRSetFormat(row.NSpecialJuOverTsukiUp, "##", 2, False))
        report.Text("WA-C060-043-TOKJ50T-TUK2", HtsReportCommon.NRSetFormat(row.NSpecialJuOverTsukiDown, "##", 2, False))
        report.Text("WA-C060-043-TOKJ50T-KU1", HtsReportCommon.NRSetFormat(row.NSpecialJuOverKuUp, "##", 2, False))
        report.Text("WA-C060-043-TOKJ50T-KU2", HtsReportCommon.NRSetFormat(row.NSpecialJuOverKuDown, "##", 2, False))
        report.Text("WA-C060-043-TOKJ50T-ZEI1", HtsReportCommon.NRSetFormat(row.NSpecialJuOverCalcUp, "#######", 9, True))
        report.Text("WA-C060-043-TOKJ50T-ZEI2", HtsReportCommon.NRSetFormat(row.NSpecialJuOverCalcDown, "#######", 9, True))

        If row.SpecialJuUnderCalcUp <> 0 OrElse row.SpecialJuUnderCalcDown <> 0 Then
            report.Text("WA-C060-043-TOKJ50I-RITU", HtsReportCommon.NRSetFormat(row.NSpecialJuUnderNengaku, "########", 8, False))         '年額
        End If
        report.Text("WA-C060-043-TOKJ50I-TUK1", HtsReportCommon.NRSetFormat(row.NSpecialJuUnderTsukiUp, "##", 2, False))
        report.Text("WA-C060-043-TOKJ50I-TUK2", HtsReportCommon.NRSetFormat(row.NSpecialJuUnderTsukiDown, "##", 2, False))
        report.Text("WA-C060-043-TOKJ50I-KU1", HtsReportCommon.NRSetFormat(row.NSpecialJuUnderKuUp, "##", 2, False))
        report.Text("WA-C060-043-TOKJ50I-KU2", HtsReportCommon.NRSetFormat(row.NSpecialJuUnderKuDown, "##", 2, False))

        report.Text("WA-C060-043-TOKJ50I-ZEI1", HtsReportCommon.NRSetFormat(row.NSpecialJuUnderCalcUp, "#######", 9, True))

        report.Text("WA-C060-043-TOKJ50I-ZEI2", HtsReportCommon.NRSetFormat(row.NSpecialJuUnderCalcDown, "#######", 9, True))

        ' This block has a single Calc column, so the annual amount depends only on that one
        ' column being non-zero.
        If row.OtherDofukenCalc <> 0 Then
            report.Text("WA-C060-043-SHI-DOU-RITU", HtsReportCommon.NRSetFormat(row.NOtherDofukenNengaku, "########", 8, False))         '年額
        End If

        report.Text("WA-C060-043-SHI-DOU-TUKI", HtsReportCommon.NRSetFormat(row.NOtherDofukenTsuki, "##", 2, False))
        report.Text("WA-C060-043-SHI-DOU-ZEI", HtsReportCommon.NRSetFormat(row.NOtherDofukenCalc, "#######", 9, True))

        ' その他の合計税額（上）
        If row.OtherSpecialOverCalcUp <> 0 OrElse row.OtherSpecialOverCalcDown <> 0 Then
            report.Text("WA-C060-043-SHITOKT-RITU", HtsReportCommon.NRSetFormat(row.NOtherSpecialOverNengaku, "########", 8, False))      '年額
        End If
        ' Months and KU values are written even when the annual amount above was skipped, so a
        ' zero or empty value still reaches the form.
        report.Text("WA-C060-043-SHITOKT-TUK1", HtsReportCommon.NRSetFormat(row.NOtherSpecialOverTsukiUp, "##", 2, False))
        report.Text("WA-C060-043-SHITOKT-TUK2", HtsReportCommon.NRSetFormat(row.NOtherSpecialOverTsukiDown, "##", 2, False))
        report.Text("WA-C060-043-SHITOKT-KU1", HtsReportCommon.NRSetFormat(row.NOtherSpecialOverKuUp, "##", 2, False))
        report.Text("WA-C060-043-SHITOKT-KU2", HtsReportCommon.NRSetFormat(row.NOtherSpecialOverKuDown, "##", 2, False))
        report.Text("WA-C060-043-SHITOKT-ZEI1", HtsReportCommon.NRSetFormat(row.NOtherSpecialOverCalcUp, "#######", 9, True))
        report.Text("WA-C060-043-SHITOKT-ZEI2", HtsReportCommon.NRSetFormat(row.NOtherSpecialOverCalcDown, "#######", 9, True))

        ' その他の合計税額（下）
        If row.OtherSpecialUnderCalcUp <> 0 OrElse row.OtherSpecialUnderCalcDown <> 0 Then
            report.Text("WA-C060-043-SHITOKI-RITU", HtsReportCommon.NRSetFormat(row.NOtherSpecialUnderNengaku, "########", 8, False))      '年額
        End If
        report.Text("WA-C060-043-SHITOKI-TUK1", HtsReportCommon.NRSetFormat(row.NOtherSpecialUnderTsukiUp, "##", 2, False))
        report.Text("WA-C060-043-SHITOKI-TUK2", HtsReportCommon.NRSetFormat(row.NOtherSpecialUnderTsukiDown, "##", 2, False))
        report.Text("WA-C060-043-SHITOKI-KU1", HtsReportCommon.NRSetFormat(row.NOtherSpecialUnderKuUp, "##", 2, False))
        report.Text("WA-C060-043-SHITOKI-KU2", HtsReportCommon.NRSetFormat(row.NOtherSpecialUnderKuDown, "##", 2, False))
        report.Text("WA-C060-043-SHITOKI-ZEI1", HtsReportCommon.NRSetFormat(row.NOtherSpecialUnderCalcUp, "#######", 9, True))
        report.Text("WA-C060-043-SHITOKI-ZEI2", HtsReportCommon.NRSetFormat(row.NOtherSpecialUnderCalcDown, "#######", 9, True))

        'その他
        report.Text("WA-C060-043-SHITYO-KEI", HtsReportCommon.NRSetFormat(row.NKintowariGaku, "#######", 9, True))
        ' The remarks text is copied as is, with no formatting.
        report.Text("WA-C060-043-BIKOU", row.Biko)

        ' In Etax mode, year, month and day of both period dates are concatenated with no
        ' separators. They use mask "####" and width 4 for the year and "00" and width 2 for the
        ' month and day.
        If ReportCommonInfo.Instance.Etax Then
            report.Text("DEN-SEIREKI-ZGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) _
                                                 & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) _
                                                 & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))
            report.Text("DEN-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) _
                                            & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) _
                                            & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))
        End If
        ' Clears the local reference only; the row still belongs to the typed dataset, which
        ' EditDataSet disposes.
        row = Nothing
    End Sub

    ''' <summary>
    ''' Turns a place count into the bracketed text printed outside Etax mode; the length argument
    ''' is not read in the body.
    ''' </summary>
    Private Shared Function setJimushoKasho(ByVal source As Object, ByVal length As Integer) As String

        ' DBNull is detected by reference, since DBNull.Value is a singleton, and gives an empty
        ' string instead of reaching CInt.
        If Object.ReferenceEquals(source, DBNull.Value) Then
            Return ""
        End If

        ' CInt throws InvalidCastException on a value it cannot convert. Zero gives "" so that no
        ' "(外0箇所)" text is printed.
        If (CInt(source)) = 0 Then
            Return ""
        End If

        ' The original value is put back as text, so 12 becomes "(外12箇所)".
        Return "(外" + CStr(source) + "箇所)"
    End Function

    ''' <summary>
    ''' Joins the three date pieces with 年, 月 and 日 into one string, and returns "" for DBNull
    ''' before any piece is built.
    ''' </summary>
    Private Shared Function CreateDateStringYmdEdit(ByVal dt As Object) As String
        If Object.ReferenceEquals(dt, DBNull.Value) Then
            Return ""
        End If
        Return HtsReportCommon.CreateDateStringYmd(dt, "ggy") & "年" & HtsReportCommon.CreateDateStringYmd(dt, "m") & "月" & HtsReportCommon.CreateDateStringYmd(dt, "d") & "日"
    End Function
End Class
End Namespace
