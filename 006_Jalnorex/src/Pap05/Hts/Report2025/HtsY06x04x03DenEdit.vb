' Fills one page of a form from the M_CmmKomonsakiInfo and M_HtsY06x04x03 tables. It opens the
' e-filing layout ETC64300 when ReportCommonInfo.Instance.Etax is set and the paper layout
' HTC64300 otherwise. OutputEdit drives a fixed sequence: open the form, let CheckDataSet
' guarantee that both source tables hold at least one row, select layers and positions, call
' EditDataSet, and close the form in a Finally block. EditDataSet copies the two tables into typed
' datasets and hands them to EditDataSetY06x04x03. That method writes every field from the first
' M_HtsY06x04x03 row, plus fiscal-year and name data read from UserContext.Komonsaki. The Etax
' flag is read again at several points to add e-filing fields and to choose between raw counts and
' the bracketed wording built by setJimushoKasho.
Option Strict On


Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Report2025

''' <summary>
''' 納付額計算書編集
''' </summary>
<ClassVersion("1.6.1")>
Public Class HtsY06x04x03DenEdit
    Inherits Jalnorex.Pap05.Framework.Report.Engine.EditBase

    Private Const ClassName As String = "HtsY06x04x03DenxEdit"

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Order matters here. The form must be open before anything writes to it, and CheckDataSet
    ''' must run before EditDataSet because EditDataSetY06x04x03 reads row 0 without checking.
    ''' FormOpen sits outside the Try, so FormClose runs only once a form was opened, and then it
    ''' runs even if a later step throws.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        '電子申告と紙の場合で処理を分岐
        If ReportCommonInfo.Instance.Etax Then
            ' The same Etax flag later decides whether the DEN- fields and the raw-count variants
            ' are written, so the layout chosen here and those later branches always follow one
            ' value.
            Report.FormOpen("ETC64300", False)
        Else
            Report.FormOpen("HTC64300", False)
        End If
        Try
            ' This changes info.Data in place: afterwards both M_CmmKomonsakiInfo and
            ' M_HtsY06x04x03 hold at least one row, which EditDataSet relies on.
            Me.CheckDataSet(info.Data)
            Select Case ReportCommonInfo.Instance.PrintSyurui
                Case PrintSyurui.DenShinkokuHyouji
                Case Else
                    'それ以外
            End Select
            ' Layer selection comes before position setup and before any data is written.
            Report.LayerSet("A,B")
            ' XMLを見に行く前にセットする。
            Me.PositionSetting(Report, info)
            ' データのセットを行う
            Call Me.EditDataSet(Report, info)
        Finally
            ' Runs on both the normal and the exception path, so a failure while editing data does
            ' not leave the form open.
            Report.FormClose()
        End Try
    End Sub

    ''' <summary>
    ''' 各データセットを元にNRへの設定を行う
    ''' </summary>
    ''' <param name="Report"></param>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        ' Precondition: info.Data must already hold a row in M_HtsY06x04x03, as OutputEdit ensures
        ' through CheckDataSet. If this method is called on its own with an empty table, the row-0
        ' lookup in EditDataSetY06x04x03 fails. Merging into new typed datasets lets the editing
        ' code use typed row properties rather than untyped DataRow access.
        Dim common As New CmmKomonsakiInfoData
        Dim Y06x04x03 As New HtsY06x04x03Data

        ' データセットの掃除
        common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        Y06x04x03.Merge(info.Data.Tables("M_HtsY06x04x03"))

        ' ------------------------------------------------------------------
        'y06x04x03帳票編集
        ' ------------------------------------------------------------------
        EditDataSetY06x04x03(Report, common, Y06x04x03, info)
        ' The typed copies are disposed only after EditDataSetY06x04x03 returns, by which time
        ' every value has already been handed to the report as text.
        common.Dispose()
        Y06x04x03.Dispose()
    End Sub

    ''' <summary>
    ''' データセットのチェック
    ''' </summary>
    ''' <param name="ds">データセットデータ</param>
    ''' <remarks></remarks>
    Private Sub CheckDataSet(ByVal ds As DataSet)
        ' Works on typed copies of the two tables so it can test counts and build rows with typed
        ' constructors; the result is merged back into ds at the end.
        Dim common As New CmmKomonsakiInfoData
        Dim Y06x04x03 As New HtsY06x04x03Data
        common.Merge(ds.Tables("M_CmmKomonsakiInfo"))
        Y06x04x03.Merge(ds.Tables("M_HtsY06x04x03"))
        ' For an empty table, a row carrying only the current JimushoID and the client's NaibuID
        ' is added, so the later row-0 read finds something; all other columns keep whatever
        ' defaults the table schema supplies.
        If 0 = common.M_CmmKomonsakiInfo.Count Then
            Dim commonrow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
            commonrow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
            commonrow.JimushoID = UserContext.JimushoID
            commonrow.NaibuID = UserContext.Komonsaki.NaibuID
            common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(commonrow)
        End If
        ' Same guarantee for the main table: a new row gets only its two key columns filled before
        ' it is added.
        If 0 = Y06x04x03.M_HtsY06x04x03.Count Then
            Dim Y06X04x03row As HtsY06x04x03Data.M_HtsY06x04x03Row
            Y06X04x03row = Y06x04x03.M_HtsY06x04x03.NewM_HtsY06x04x03Row
            Y06X04x03row.JimushoID = UserContext.JimushoID
            Y06X04x03row.NaibuID = UserContext.Komonsaki.NaibuID
            Y06x04x03.M_HtsY06x04x03.AddM_HtsY06x04x03Row(Y06X04x03row)
        End If
        ' Merging back is what makes the added rows visible to EditDataSet, which reads info.Data
        ' again rather than these copies. When the tables already had rows, those same rows are
        ' merged back unchanged.
        ds.Merge(common.M_CmmKomonsakiInfo)
        ds.Merge(Y06x04x03.M_HtsY06x04x03)
        common.Dispose()
        Y06x04x03.Dispose()
    End Sub

    ''' <summary>
    ''' 報告書 06x04x03の編集
    ''' </summary>
    ''' <param name="report">NR</param>
    ''' <param name="common">共通項目Data</param>
    ''' <remarks></remarks>
    Private Sub EditDataSetY06x04x03(ByVal report As EngineBase, ByVal common As CmmKomonsakiInfoData, _
        ByVal Y06x04x03 As HtsY06x04x03Data, ByVal info As OutputInfoItem)

        ' Supplies the fiscal-year range and the taxpayer name. Each date is split into era-year
        ' ("ggy"), month ("m") and day ("d") parts, because the form has a separate box for each.
        Dim komonsaki As KomonsakiSelectData = UserContext.Komonsaki

        ' 年度開始日
        Call report.Text("WR-B000-000-ZGYO-ZGY", CreateDateStringYmd(komonsaki.FromJigyoNendo, "ggy"))
        Call report.Text("WA-B000-000-ZGYO-ZMM", CreateDateStringYmd(komonsaki.FromJigyoNendo, "m"))
        Call report.Text("WA-B000-000-ZGYO-ZDD", CreateDateStringYmd(komonsaki.FromJigyoNendo, "d"))
        ' 年度終了日
        Call report.Text("WR-B000-000-ZGYO-IGY", CreateDateStringYmd(komonsaki.ToJigyoNendo, "ggy"))
        Call report.Text("WA-B000-000-ZGYO-IMM", CreateDateStringYmd(komonsaki.ToJigyoNendo, "m"))
        Call report.Text("WA-B000-000-ZGYO-IDD", CreateDateStringYmd(komonsaki.ToJigyoNendo, "d"))

        '納税義務者名のセット
        Call report.Text("WA-B000-000-H-MEI", komonsaki.Name)

        ' Only the local reference is cleared; UserContext.Komonsaki itself is read again for the
        ' e-filing Western-calendar dates near the end.
        komonsaki = Nothing

        ' Only these four ReportSyurui values label the copy; any other value leaves WR-YOUTO
        ' unwritten.
        Select Case info.ReportSyurui
            Case ReportSyurui.TeishutsuYou
                Call report.Text("WR-YOUTO", "提出用")
            Case ReportSyurui.TeishutsuYouutsushi
                Call report.Text("WR-YOUTO", "提出用写")
            Case ReportSyurui.JimushoHikae
                Call report.Text("WR-YOUTO", "事務所控用")
            Case ReportSyurui.TeishutsuYouHikae
                Call report.Text("WR-YOUTO", "控用")
        End Select

        Dim rowData As HtsY06x04x03Data.M_HtsY06x04x03Row
        ' Only the first row is used and any further rows are ignored. When called from
        ' OutputEdit, CheckDataSet has already guaranteed that this row exists.
        rowData = Y06x04x03.M_HtsY06x04x03(0)

        ' For e-filing, the main office address is built into one string. Example: ShuName "X",
        ' ShuKbn "0", ShuAddress "Y", chome "1", ban "2", go "3" gives "X区Y1丁目2番3号". Any ShuKbn
        ' other than "0" appends 市(町村) instead, and an empty ShuName adds nothing, not even a
        ' suffix.
        If ReportCommonInfo.Instance.Etax Then
            Dim sikuchoson As String = ""
            If rowData.ShuName <> "" Then
                If rowData.ShuKbn = "0" Then
                    sikuchoson = rowData.ShuName & "区"
                Else
                    sikuchoson = rowData.ShuName & "市(町村)"
                End If
            End If

            ' ShuAddress is always appended, while chome, ban and go each add their unit suffix
            ' only when non-empty, so a missing part never leaves a stray 丁目, 番 or 号.
            sikuchoson = sikuchoson & rowData.ShuAddress
            If rowData.ShuAddressChome <> "" Then
                sikuchoson = sikuchoson & rowData.ShuAddressChome & "丁目"
            End If
            If rowData.ShuAddressBan <> "" Then
                sikuchoson = sikuchoson & rowData.ShuAddressBan & "番"
            End If
            If rowData.ShuAddressGo <> "" Then
                sikuchoson = sikuchoson & rowData.ShuAddressGo & "号"
            End If

            Call report.Text("DEN-C060-043-SYU-ADR", sikuchoson)
        End If

        '　納入義務者月数
        Call report.Text("WA-C060-043-YU-TUKI", NRSetFormat(rowData.NShuTsuki, "###", 3, False))
        ' The total headcount uses the comma pattern "##,###" with width 6, unlike the per-slot
        ' headcounts further down, which use "######" with no separator.
        Call report.Text("WA-C060-043-JUGYO-NIN", NRSetFormat(rowData.NShuJugyoshaTotal, "##,###", 6, False))

        '課税団体名（1）～（23）
        Call report.Text("WA-C060-043-KUNAI-MEI(01)", rowData.JimushoName1)
        Call report.Text("WA-C060-043-KUNAI-MEI(02)", rowData.JimushoName2)
        Call report.Text("WA-C060-043-KUNAI-MEI(03)", rowData.JimushoName3)
        Call report.Text("WA-C060-043-KUNAI-MEI(04)", rowData.JimushoName4)
        Call report.Text("WA-C060-043-KUNAI-MEI(05)", rowData.JimushoName5)
        Call report.Text("WA-C060-043-KUNAI-MEI(06)", rowData.JimushoName6)
        Call report.Text("WA-C060-043-KUNAI-MEI(07)", rowData.JimushoName7)
        Call report.Text("WA-C060-043-KUNAI-MEI(08)", rowData.JimushoName8)
        Call report.Text("WA-C060-043-KUNAI-MEI(09)", rowData.JimushoName9)
        Call report.Text("WA-C060-043-KUNAI-MEI(10)", rowData.JimushoName10)
        Call report.Text("WA-C060-043-KUNAI-MEI(11)", rowData.JimushoName11)
        Call report.Text("WA-C060-043-KUNAI-MEI(12)", rowData.JimushoName12)
        Call report.Text("WA-C060-043-KUNAI-MEI(13)", rowData.JimushoName13)
        Call report.Text("WA-C060-043-KUNAI-MEI(14)", rowData.JimushoName14)
        Call report.Text("WA-C060-043-KUNAI-MEI(15)", rowData.JimushoName15)
        Call report.Text("WA-C060-043-KUNAI-MEI(16)", rowData.JimushoName16)
        Call report.Text("WA-C060-043-KUNAI-MEI(17)", rowData.JimushoName17)
        Call report.Text("WA-C060-043-KUNAI-MEI(18)", rowData.JimushoName18)
        Call report.Text("WA-C060-043-KUNAI-MEI(19)", rowData.JimushoName19)
        Call report.Text("WA-C060-043-KUNAI-MEI(20)", rowData.JimushoName20)
        Call report.Text("WA-C060-043-KUNAI-MEI(21)", rowData.JimushoName21)
        Call report.Text("WA-C060-043-KUNAI-MEI(22)", rowData.JimushoName22)
        Call report.Text("WA-C060-043-KUNAI-MEI(23)", rowData.JimushoName23)
        '20131023
        If ReportCommonInfo.Instance.Etax Then
            '課税団体外（1）～（23）
            Call report.Text("WR-C060-043-KUNAI-SOTO(01)", NStr(rowData.NJimushoKasho1))
            ' For e-filing, the count is written through NStr without the bracketed wording. The
            ' calls are not in slot order, but each one writes its own field name, so their order
            ' does not change the output.
            Call report.Text("WR-C060-043-KUNAI-SOTO(10)", NStr(rowData.NJimushoKasho10))
            Call report.Text("WR-C060-043-KUNAI-SOTO(11)", NStr(rowData.NJimushoKasho11))
            Call report.Text("WR-C060-043-KUNAI-SOTO(12)", NStr(rowData.NJimushoKasho12))
            Call report.Text("WR-C060-043-KUNAI-SOTO(13)", NStr(rowData.NJimushoKasho13))
            Call report.Text("WR-C060-043-KUNAI-SOTO(14)", NStr(rowData.NJimushoKasho14))
            Call report.Text("WR-C060-043-KUNAI-SOTO(15)", NStr(rowData.NJimushoKasho15))
            Call report.Text("WR-C060-043-KUNAI-SOTO(16)", NStr(rowData.NJimushoKasho16))
            Call report.Text("WR-C060-043-KUNAI-SOTO(17)", NStr(rowData.NJimushoKasho17))
            Call report.Text("WR-C060-043-KUNAI-SOTO(18)", NStr(rowData.NJimushoKasho18))
            Call report.Text("WR-C060-043-KUNAI-SOTO(19)", NStr(rowData.NJimushoKasho19))
            Call report.Text("WR-C060-043-KUNAI-SOTO(02)", NStr(rowData.NJimushoKasho2))
            Call report.Text("WR-C060-043-KUNAI-SOTO(20)", NStr(rowData.NJimushoKasho20))
            Call report.Text("WR-C060-043-KUNAI-SOTO(21)", NStr(rowData.NJimushoKasho21))
            Call report.Text("WR-C060-043-KUNAI-SOTO(22)", NStr(rowData.NJimushoKasho22))
            Call report.Text("WR-C060-043-KUNAI-SOTO(23)", NStr(rowData.NJimushoKasho23))
            Call report.Text("WR-C060-043-KUNAI-SOTO(03)", NStr(rowData.NJimushoKasho3))
            Call report.Text("WR-C060-043-KUNAI-SOTO(04)", NStr(rowData.NJimushoKasho4))
            Call report.Text("WR-C060-043-KUNAI-SOTO(05)", NStr(rowData.NJimushoKasho5))
            Call report.Text("WR-C060-043-KUNAI-SOTO(06)", NStr(rowData.NJimushoKasho6))
            Call report.Text("WR-C060-043-KUNAI-SOTO(07)", NStr(rowData.NJimushoKasho7))
            Call report.Text("WR-C060-043-KUNAI-SOTO(08)", NStr(rowData.NJimushoKasho8))
            Call report.Text("WR-C060-043-KUNAI-SOTO(09)", NStr(rowData.NJimushoKasho9))
        Else
            '課税団体外（1）～（23）
            Call report.Text("WR-C060-043-KUNAI-SOTO(01)", setJimushoKasho(rowData.NJimushoKasho1, 10))
            ' For paper output, each count goes through setJimushoKasho: a nonzero N becomes
            ' "(外N箇所)", and zero or DBNull becomes empty. For example, 4 gives "(外4箇所)".
            Call report.Text("WR-C060-043-KUNAI-SOTO(10)", setJimushoKasho(rowData.NJimushoKasho10, 10))
            Call report.Text("WR-C060-043-KUNAI-SOTO(11)", setJimushoKasho(rowData.NJimushoKasho11, 10))
            Call report.Text("WR-C060-043-KUNAI-SOTO(12)", setJimushoKasho(rowData.NJimushoKasho12, 10))
            Call report.Text("WR-C060-043-KUNAI-SOTO(13)", setJimushoKasho(rowData.NJimushoKasho13, 10))
            Call report.Text("WR-C060-043-KUNAI-SOTO(14)", setJimushoKasho(rowData.NJimushoKasho14, 10))
            Call report.Text("WR-C060-043-KUNAI-SOTO(15)", setJimushoKasho(rowData.NJimushoKasho15, 10))
            Call report.Text("WR-C060-043-KUNAI-SOTO(16)", setJimushoKasho(rowData.NJimushoKasho16, 10))
            Call report.Text("WR-C060-043-KUNAI-SOTO(17)", setJimushoKasho(rowData.NJimushoKasho17, 10))
            Call report.Text("WR-C060-043-KUNAI-SOTO(18)", setJimushoKasho(rowData.NJimushoKasho18, 10))
            Call report.Text("WR-C060-043-KUNAI-SOTO(19)", setJimushoKasho(rowData.NJimushoKasho19, 10))
            Call report.Text("WR-C060-043-KUNAI-SOTO(02)", setJimushoKasho(rowData.NJimushoKasho2, 10))
            Call report.Text("WR-C060-043-KUNAI-SOTO(20)", setJimushoKasho(rowData.NJimushoKasho20, 10))
            Call report.Text("WR-C060-043-KUNAI-SOTO(21)", setJimushoKasho(rowData.NJimushoKasho21, 10))
            Call report.Text("WR-C060-043-KUNAI-SOTO(22)", setJimushoKasho(rowData.NJimushoKasho22, 10))
            Call report.Text("WR-C060-043-KUNAI-SOTO(23)", setJimushoKasho(rowData.NJimushoKasho23, 10))
            Call report.Text("WR-C060-043-KUNAI-SOTO(03)", setJimushoKasho(rowData.NJimushoKasho3, 10))
            Call report.Text("WR-C060-043-KUNAI-SOTO(04)", setJimushoKasho(rowData.NJimushoKasho4, 10))
            Call report.Text("WR-C060-043-KUNAI-SOTO(05)", setJimushoKasho(rowData.NJimushoKasho5, 10))
            Call report.Text("WR-C060-043-KUNAI-SOTO(06)", setJimushoKasho(rowData.NJimushoKasho6, 10))
            Call report.Text("WR-C060-043-KUNAI-SOTO(07)", setJimushoKasho(rowData.NJimushoKasho7, 10))
            Call report.Text("WR-C060-043-KUNAI-SOTO(08)", setJimushoKasho(rowData.NJimushoKasho8, 10))
            Call report.Text("WR-C060-043-KUNAI-SOTO(09)", setJimushoKasho(rowData.NJimushoKasho9, 10))
        End If

        '課税団体内(月数)（1）～（23）
        Call report.Text("WA-C060-043-KUNAI-TUKI(01)", NRSetFormat(rowData.NTsuki1, "##", 2, False))
        Call report.Text("WA-C060-043-KUNAI-TUKI(02)", NRSetFormat(rowData.NTsuki2, "##", 2, False))
        Call report.Text("WA-C060-043-KUNAI-TUKI(03)", NRSetFormat(rowData.NTsuki3, "##", 2, False))
        Call report.Text("WA-C060-043-KUNAI-TUKI(04)", NRSetFormat(rowData.NTsuki4, "##", 2, False))
        Call report.Text("WA-C060-043-KUNAI-TUKI(05)", NRSetFormat(rowData.NTsuki5, "##", 2, False))
        Call report.Text("WA-C060-043-KUNAI-TUKI(06)", NRSetFormat(rowData.NTsuki6, "##", 2, False))
        Call report.Text("WA-C060-043-KUNAI-TUKI(07)", NRSetFormat(rowData.NTsuki7, "##", 2, False))
        Call report.Text("WA-C060-043-KUNAI-TUKI(08)", NRSetFormat(rowData.NTsuki8, "##", 2, False))
        Call report.Text("WA-C060-043-KUNAI-TUKI(09)", NRSetFormat(rowData.NTsuki9, "##", 2, False))
        Call report.Text("WA-C060-043-KUNAI-TUKI(10)", NRSetFormat(rowData.NTsuki10, "##", 2, False))
        Call report.Text("WA-C060-043-KUNAI-TUKI(11)", NRSetFormat(rowData.NTsuki11, "##", 2, False))
        Call report.Text("WA-C060-043-KUNAI-TUKI(12)", NRSetFormat(rowData.NTsuki12, "##", 2, False))
        Call report.Text("WA-C060-043-KUNAI-TUKI(13)", NRSetFormat(rowData.NTsuki13, "##", 2, False))
        Call report.Text("WA-C060-043-KUNAI-TUKI(14)", NRSetFormat(rowData.NTsuki14, "##", 2, False))
        Call report.Text("WA-C060-043-KUNAI-TUKI(15)", NRSetFormat(rowData.NTsuki15, "##", 2, False))
        Call report.Text("WA-C060-043-KUNAI-TUKI(16)", NRSetFormat(rowData.NTsuki16, "##", 2, False))
        Call report.Text("WA-C060-043-KUNAI-TUKI(17)", NRSetFormat(rowData.NTsuki17, "##", 2, False))
        Call report.Text("WA-C060-043-KUNAI-TUKI(18)", NRSetFormat(rowData.NTsuki18, "##", 2, False))
        Call report.Text("WA-C060-043-KUNAI-TUKI(19)", NRSetFormat(rowData.NTsuki19, "##", 2, False))
        Call report.Text("WA-C060-043-KUNAI-TUKI(20)", NRSetFormat(rowData.NTsuki20, "##", 2, False))
        Call report.Text("WA-C060-043-KUNAI-TUKI(21)", NRSetFormat(rowData.NTsuki21, "##", 2, False))
        Call report.Text("WA-C060-043-KUNAI-TUKI(22)", NRSetFormat(rowData.NTsuki22, "##", 2, False))
        Call report.Text("WA-C060-043-KUNAI-TUKI(23)", NRSetFormat(rowData.NTsuki23, "##", 2, False))

        ' Headcount per slot, six-digit pattern and width 6. The total written after these comes
        ' from NJugyoshaSumTotal rather than being added up here, so the stored total must already
        ' agree with these slots.
        Call report.Text("WA-C060-043-KUNAI-NIN(01)", NRSetFormat(rowData.NJugyoshaTotal1, "######", 6, False))
        Call report.Text("WA-C060-043-KUNAI-NIN(02)", NRSetFormat(rowData.NJugyoshaTotal2, "######", 6, False))
        Call report.Text("WA-C060-043-KUNAI-NIN(03)", NRSetFormat(rowData.NJugyoshaTotal3, "######", 6, False))
        Call report.Text("WA-C060-043-KUNAI-NIN(04)", NRSetFormat(rowData.NJugyoshaTotal4, "######", 6, False))
        Call report.Text("WA-C060-043-KUNAI-NIN(05)", NRSetFormat(rowData.NJugyoshaTotal5, "######", 6, False))
        Call report.Text("WA-C060-043-KUNAI-NIN(06)", NRSetFormat(rowData.NJugyoshaTotal6, "######", 6, False))
        Call report.Text("WA-C060-043-KUNAI-NIN(07)", NRSetFormat(rowData.NJugyoshaTotal7, "######", 6, False))
        Call report.Text("WA-C060-043-KUNAI-NIN(08)", NRSetFormat(rowData.NJugyoshaTotal8, "######", 6, False))
        Call report.Text("WA-C060-043-KUNAI-NIN(09)", NRSetFormat(rowData.NJugyoshaTotal9, "######", 6, False))
        Call report.Text("WA-C060-043-KUNAI-NIN(10)", NRSetFormat(rowData.NJugyoshaTotal10, "######", 6, False))
        Call report.Text("WA-C060-043-KUNAI-NIN(11)", NRSetFormat(rowData.NJugyoshaTotal11, "######", 6, False))
        Call report.Text("WA-C060-043-KUNAI-NIN(12)", NRSetFormat(rowData.NJugyoshaTotal12, "######", 6, False))
        Call report.Text("WA-C060-043-KUNAI-NIN(13)", NRSetFormat(rowData.NJugyoshaTotal13, "######", 6, False))
        Call report.Text("WA-C060-043-KUNAI-NIN(14)", NRSetFormat(rowData.NJugyoshaTotal14, "######", 6, False))
        Call report.Text("WA-C060-043-KUNAI-NIN(15)", NRSetFormat(rowData.NJugyoshaTotal15, "######", 6, False))
        Call report.Text("WA-C060-043-KUNAI-NIN(16)", NRSetFormat(rowData.NJugyoshaTotal16, "######", 6, False))
        Call report.Text("WA-C060-043-KUNAI-NIN(17)", NRSetFormat(rowData.NJugyoshaTotal17, "######", 6, False))
        Call report.Text("WA-C060-043-KUNAI-NIN(18)", NRSetFormat(rowData.NJugyoshaTotal18, "######", 6, False))
        Call report.Text("WA-C060-043-KUNAI-NIN(19)", NRSetFormat(rowData.NJugyoshaTotal19, "######", 6, False))
        Call report.Text("WA-C060-043-KUNAI-NIN(20)", NRSetFormat(rowData.NJugyoshaTotal20, "######", 6, False))
        Call report.Text("WA-C060-043-KUNAI-NIN(21)", NRSetFormat(rowData.NJugyoshaTotal21, "######", 6, False))
        Call report.Text("WA-C060-043-KUNAI-NIN(22)", NRSetFormat(rowData.NJugyoshaTotal22, "######", 6, False))
        Call report.Text("WA-C060-043-KUNAI-NIN(23)", NRSetFormat(rowData.NJugyoshaTotal23, "######", 6, False))

        '課税団体内（1）～（23）合計
        Call report.Text("WA-C060-043-KUNAI-KEI", NRSetFormat(rowData.NJugyoshaSumTotal, "######", 6, False))
        '事業所所属納税義務者の属する課税団体
        Call report.Text("WA-C060-043-JU-MEI", rowData.JuName)

        '課税団体外
        If ReportCommonInfo.Instance.Etax Then
            ' Same split as the per-slot counts: the NStr value for e-filing, the bracketed
            ' wording for paper.
            Call report.Text("WR-C060-043-JU-IGAI", NStr(rowData.NJuJimushoKasho))
        Else
            Call report.Text("WR-C060-043-JU-IGAI", setJimushoKasho(rowData.NJuJimushoKasho, 10))
        End If

        ' All three circle marks are hidden first, so at most one can show. A trimmed, non-empty
        ' JuAddress with JuKbn "0", "1" or "2" reveals SHI, TYOU or SON respectively; an empty
        ' address or any other code leaves all three hidden.
        Call report.Visible("CIRCLE-SHI", False)
        Call report.Visible("CIRCLE-TYOU", False)
        Call report.Visible("CIRCLE-SON", False)
        If String.Empty.Equals(Trim(rowData.JuAddress)) = False Then
            If "0".Equals(Trim(rowData.JuKbn)) Then
                Call report.Visible("CIRCLE-SHI", True)
            ElseIf "1".Equals(Trim(rowData.JuKbn)) Then
                Call report.Visible("CIRCLE-TYOU", True)
            ElseIf "2".Equals(Trim(rowData.JuKbn)) Then
                Call report.Visible("CIRCLE-SON", True)
            End If
        End If

        '電子申告の場合は記号をつける
        If ReportCommonInfo.Instance.Etax Then
            ' For e-filing, the address kind is spelled out in text instead of marked by a circle.
            ' JuAddress "Z" with JuKbn "1" and JuAddressSub "W" yields "Z町W". An unknown JuKbn
            ' adds no suffix, and an empty JuAddress still lets JuAddressSub through.
            Dim JuAddress As String = rowData.JuAddress
            If rowData.JuAddress <> "" Then
                Select Case Trim(rowData.JuKbn)
                    Case "0"
                        JuAddress = JuAddress & "市"
                    Case "1"
                        JuAddress = JuAddress & "町"
                    Case "2"
                        JuAddress = JuAddress & "村"
                End Select
            End If
            JuAddress = JuAddress & rowData.JuAddressSub
            Call report.Text("DEN-C060-043-JU-ADR", JuAddress)
        End If

        ' Both variants start hidden. ShuKbn "0" shows the 01 field and "1" shows the 02 field;
        ' any other code leaves both hidden and writes no name.
        Call report.Visible("WR-C060-043-SYU-KUSHI-01", False)
        Call report.Visible("CWR-C060-043-SYU-KUSHI-02", False)
        ' 主たる事業所 区・町・村名
        If rowData.ShuKbn = "0" Then
            ' 区選択時
            Call report.Visible("WR-C060-043-SYU-KUSHI-01", True)
            ' NShuName is written only in the branch for the matching ShuKbn, so at most one of
            ' the two name fields receives it.
            Call report.Text("WR-C060-043-SYU-KUSHI-01", rowData.NShuName)
        End If

        If rowData.ShuKbn = "1" Then
            ' 市・町・村選択時
            Call report.Visible("CWR-C060-043-SYU-KUSHI-02", True)
            Call report.Text("WR-C060-043-SYU-KUSHI-02", rowData.NShuName)
        End If

        '設置年月日 年号
        Call report.Text("WR-C060-043-SET-GY", CreateDateStringYmd(rowData.NSecchiDate, "ggy"))
        '設置年月日 月日
        Call report.Text("WA-C060-043-SET-MM", CreateDateStringYmd(rowData.NSecchiDate, "m"))
        ' The installation, discontinuation and change dates below all use the same era-year,
        ' month and day split as the fiscal-year dates, each part going to its own box.
        Call report.Text("WA-C060-043-SET-DD", CreateDateStringYmd(rowData.NSecchiDate, "d"))
        '設置明細
        Call report.Text("WA-C060-043-SET-MEI", rowData.SecchiName)
        '設置名称及び設置場所
        Call report.Text("WA-C060-043-SET-ADR", rowData.SecchiAddress)

        '廃止年月日
        Call report.Text("HaishiDate-GY", CreateDateStringYmd(rowData.NHaishiDate, "ggy"))
        Call report.Text("HaishiDate-M", CreateDateStringYmd(rowData.NHaishiDate, "m"))
        Call report.Text("HaishiDate-D", CreateDateStringYmd(rowData.NHaishiDate, "d"))
        '廃止名称
        Call report.Text("WA-C060-043-HAI-MEI", rowData.HaishiName)
        '廃止場所
        Call report.Text("WA-C060-043-HAI-ADR", rowData.HaishiAddress)

        '異動年月日
        Call report.Text("OldDate-GY", CreateDateStringYmd(rowData.NOldDate, "ggy"))
        Call report.Text("OldDate-M", CreateDateStringYmd(rowData.NOldDate, "m"))
        Call report.Text("OldDate-D", CreateDateStringYmd(rowData.NOldDate, "d"))
        '名称
        Call report.Text("WA-C060-043-IDO-MEI", rowData.OldName)
        '場所
        Call report.Text("WA-C060-043-IDO-ADR", rowData.OldAddress)
        '月数
        Call report.Text("WA-C060-043-IDO-TUKI", NRSetFormat(rowData.NOldTsuki, "###", 3, False))

        ' The annual-amount box is filled only when at least one of the two calc values is
        ' nonzero, tested on the unprefixed columns. The month and tax boxes that follow are
        ' written in every case from their N-prefixed counterparts. The blocks after this one
        ' repeat the same pattern.
        If ((rowData.SpecialShuOverCalcUp <> 0) OrElse (rowData.SpecialShuOverCalcDown <> 0)) Then
            Call report.Text("WA-C060-043-TOKS50T-RITU", NRSetFormat(rowData.NSpecialShuOverNengaku, "########", 8, False))
        End If
        '①－B１（tou_08_r_12_b1）
        Call report.Text("WA-C060-043-TOKS50T-TUK1", NRSetFormat(rowData.NSpecialShuOverTsukiUp, "##", 2, False))

        '①－B２（tou_08_r_12_b2）
        Call report.Text("WA-C060-043-TOKS50T-TUK2", NRSetFormat(rowData.NSpecialShuOverTsukiDown, "##", 2, False))

        '①－B３（tou_08_r_12_b3）
        Call report.Text("WA-C060-043-TOKS50T-ZEI1", NRSetFormat(rowData.NSpecialShuOverCalcUp, "#######", 9, True))

        '①－B４（tou_08_r_12_b4）
        Call report.Text("WA-C060-043-TOKS50T-ZEI2", NRSetFormat(rowData.NSpecialShuOverCalcDown, "#######", 9, True))

        ' Same rule for this block: the annual amount prints only if its Up or Down calc value is
        ' nonzero.
        If ((rowData.SpecialShuUnderCalcUp <> 0) OrElse (rowData.SpecialShuUnderCalcDown <> 0)) Then
            Call report.Text("WA-C060-043-TOKS50I-RITU", NRSetFormat(rowData.NSpecialShuUnderNengaku, "########", 8, False))
        End If
        '②－B１（tou_09_r_12_b1）
        Call report.Text("WA-C060-043-TOKS50I-TUK1", NRSetFormat(rowData.NSpecialShuUnderTsukiUp, "##", 2, False))

        '②－B２（tou_09_r_12_b2）
        Call report.Text("WA-C060-043-TOKS50I-TUK2", NRSetFormat(rowData.NSpecialShuUnderTsukiDown, "##", 2, False))

        '②－B３（tou_09_r_12_b3）
        Call report.Text("WA-C060-043-TOKS50I-ZEI1", NRSetFormat(rowData.NSpecialShuUnderCalcUp, "#######", 9, True))

        '②－B４（tou_09_r_12_b4）
        Call report.Text("WA-C060-043-TOKS50I-ZEI2", NRSetFormat(rowData.NSpecialShuUnderCalcDown, "#######", 9, True))

        ' This block, and the two blocks further down that share its KU1 and KU2 fields, add two
        ' extra two-digit fields beside the month fields; otherwise they follow the same pattern.
        If ((rowData.SpecialJuOverCalcUp <> 0) OrElse (rowData.SpecialJuOverCalcDown <> 0)) Then
            Call report.Text("WA-C060-043-TOKJ50T-RITU", NRSetFormat(rowData.NSpecialJuOverNengaku, "########", 8, False))
        End If
        '③－B１（tou_10_r_12_b1）
        Call report.Text("WA-C060-043-TOKJ50T-TUK1", NRSetFormat(rowData.NSpecialJuOverTsukiUp, "##", 2, False))

        '③－B２（tou_10_r_12_b2）
        Call report.Text("WA-C060-043-TOKJ50T-TUK2", NRSetFormat(rowData.NSpecialJuOverTsukiDown, "##", 2, False))

        '③－B５（tou_10_r_12_b5）
        Call report.Text("WA-C060-043-TOKJ50T-KU1", NRSetFormat(rowData.NSpecialJuOverKuUp, "##", 2, False))

        '③－B６（tou_10_r_12_b6）
        Call report.Text("WA-C060-043-TOKJ50T-KU2", NRSetFormat(rowData.NSpecialJuOverKuDown, "##", 2, False))

        '③－B３（tou_10_r_12_b3）
        Call report.Text("WA-C060-043-TOKJ50T-ZEI1", NRSetFormat(rowData.NSpecialJuOverCalcUp, "#######", 9, True))

        '③－B４（tou_10_r_12_b4）
        Call report.Text("WA-C060-043-TOKJ50T-ZEI2", NRSetFormat(rowData.NSpecialJuOverCalcDown, "#######", 9, True))

        If ((rowData.SpecialJuUnderCalcUp <> 0) OrElse (rowData.SpecialJuUnderCalcDown <> 0)) Then
            Call report.Text("WA-C060-043-TOKJ50I-RITU", NRSetFormat(rowData.NSpecialJuUnderNengaku, "########", 8, False))
        End If
        '④－B１（tou_11_r_12_b1）
        Call report.Text("WA-C060-043-TOKJ50I-TUK1", NRSetFormat(rowData.NSpecialJuUnderTsukiUp, "##", 2, False))

        '④－B２（tou_11_r_12_b2）
        Call report.Text("WA-C060-043-TOKJ50I-TUK2", NRSetFormat(rowData.NSpecialJuUnderTsukiDown, "##", 2, False))

        '④－B５（tou_11_r_12_b5）
        Call report.Text("WA-C060-043-TOKJ50I-KU1", NRSetFormat(rowData.NSpecialJuUnderKuUp, "##", 2, False))

        '④－B６（tou_11_r_12_b6）
        Call report.Text("WA-C060-043-TOKJ50I-KU2", NRSetFormat(rowData.NSpecialJuUnderKuDown, "##", 2, False))

        '④－B３（tou_11_r_12_b3）
        Call report.Text("WA-C060-043-TOKJ50I-ZEI1", NRSetFormat(rowData.NSpecialJuUnderCalcUp, "#######", 9, True))

        '④－B４（tou_11_r_12_b4）
        Call report.Text("WA-C060-043-TOKJ50I-ZEI2", NRSetFormat(rowData.NSpecialJuUnderCalcDown, "#######", 9, True))

        ' This block has a single calc value, so its annual amount depends only on
        ' OtherDofukenCalc being nonzero; the month and tax fields are always written.
        If (rowData.OtherDofukenCalc <> 0) Then
            '年額
            Call report.Text("WA-C060-043-SHI-DOU-RITU", NRSetFormat(rowData.NOtherDofukenNengaku, "########", 8, False))
        End If
        '月数
        '⑤－Ｆ（tou_12_r_12）
        Call report.Text("WA-C060-043-SHI-DOU-TUKI", NRSetFormat(rowData.NOtherDofukenTsuki, "##", 2, False))
        '⑤－G（tou_15_r_12）
        '税額
        Call report.Text("WA-C060-043-SHI-DOU-ZEI", NRSetFormat(rowData.NOtherDofukenCalc, "#######", 9, True))

        ' Same conditional annual amount as the earlier blocks, keyed on OtherSpecialOverCalcUp
        ' and OtherSpecialOverCalcDown.
        If ((rowData.OtherSpecialOverCalcUp <> 0) OrElse (rowData.OtherSpecialOverCalcDown <> 0)) Then
            Call report.Text("WA-C060-043-SHITOKT-RITU", NRSetFormat(rowData.NOtherSpecialOverNengaku, "########", 8, False))
        End If
        '⑥－B１（tou_13_r_12_b1）
        Call report.Text("WA-C060-043-SHITOKT-TUK1", NRSetFormat(rowData.NOtherSpecialOverTsukiUp, "##", 2, False))

        '⑥－B２（tou_13_r_12_b2）
        Call report.Text("WA-C060-043-SHITOKT-TUK2", NRSetFormat(rowData.NOtherSpecialOverTsukiDown, "##", 2, False))

        '⑥－B５（tou_10_r_12_b5）
        Call report.Text("WA-C060-043-SHITOKT-KU1", NRSetFormat(rowData.NOtherSpecialOverKuUp, "##", 2, False))

        '⑥－B６（tou_10_r_12_b6）
        Call report.Text("WA-C060-043-SHITOKT-KU2", NRSetFormat(rowData.NOtherSpecialOverKuDown, "##", 2, False))

        '⑥－B３（tou_13_r_12_b3）
        Call report.Text("WA-C060-043-SHITOKT-ZEI1", NRSetFormat(rowData.NOtherSpecialOverCalcUp, "#######", 9, True))

        '⑥－B４（tou_13_r_12_b4）
        Call report.Text("WA-C060-043-SHITOKT-ZEI2", NRSetFormat(rowData.NOtherSpecialOverCalcDown, "#######", 9, True))

        ' Last of the conditional blocks, keyed on OtherSpecialUnderCalcUp and
        ' OtherSpecialUnderCalcDown.
        If ((rowData.OtherSpecialUnderCalcUp <> 0) OrElse (rowData.OtherSpecialUnderCalcDown <> 0)) Then
            Call report.Text("WA-C060-043-SHITOKI-RITU", NRSetFormat(rowData.NOtherSpecialUnderNengaku, "########", 8, False))
        End If
        '⑦－B１（tou_14_r_12_b1）
        Call report.Text("WA-C060-043-SHITOKI-TUK1", NRSetFormat(rowData.NOtherSpecialUnderTsukiUp, "##", 2, False))

        '⑦－B２（tou_14_r_12_b2）
        Call report.Text("WA-C060-043-SHITOKI-TUK2", NRSetFormat(rowData.NOtherSpecialUnderTsukiDown, "##", 2, False))

        '⑦－B５（tou_10_r_12_b5）
        Call report.Text("WA-C060-043-SHITOKI-KU1", NRSetFormat(rowData.NOtherSpecialUnderKuUp, "##", 2, False))

        '⑦－B６（tou_10_r_12_b6）
        Call report.Text("WA-C060-043-SHITOKI-KU2", NRSetFormat(rowData.NOtherSpecialUnderKuDown, "##", 2, False))

        '⑦－B３（tou_14_r_12_b3）
        Call report.Text("WA-C060-043-SHITOKI-ZEI1", NRSetFormat(rowData.NOtherSpecialUnderCalcUp, "#######", 9, True))

        '⑦－B４（tou_14_r_12_b4）
        Call report.Text("WA-C060-043-SHITOKI-ZEI2", NRSetFormat(rowData.NOtherSpecialUnderCalcDown, "#######", 9, True))

        ' The overall amount is written from NKintowariGaku as stored. Nothing here adds up the
        ' block amounts, so that column must already hold the final figure.
        Call report.Text("WA-C060-043-SHITYO-KEI", NRSetFormat(rowData.NKintowariGaku, "#######", 9, True))

        ' 備考
        Call report.Text("WA-C060-043-BIKOU", rowData.Biko)

        '20110629 電子申告用タグ追加 ここから --------------------------------------------------------------
        If ReportCommonInfo.Instance.Etax Then
            ' E-filing also needs the fiscal-year start and end as Western-calendar digits. Year,
            ' month and day are each passed through NRSetFormat with widths 4, 2 and 2 and joined
            ' with no separator into one string per field.
            Call report.Text("DEN-SEIREKI-ZGYMD", NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) & NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) & NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))
            Call report.Text("DEN-SEIREKI-IGYMD", NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) & NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) & NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))
        End If
        '20110629 電子申告用タグ追加 ここまで --------------------------------------------------------------

        rowData = Nothing
    End Sub

    ''' <summary>
    ''' 課税団体外に印刷する場合の変換
    ''' </summary>
    ''' <param name="source">変換元のデータ</param>
    ''' <param name="length">課税団体外の個数</param>
    ''' <returns>印刷データ文字列</returns>
    ''' <remarks></remarks>
    Private Shared Function setJimushoKasho(ByVal source As Object, ByVal length As Integer) As String
        ' There are three outcomes. DBNull gives an empty string, and so does zero. Any other
        ' value is converted to Integer for the test and to String for the wording, so 12 yields
        ' "(外12箇所)". A value that cannot be converted to Integer raises an exception instead of
        ' returning empty.
        If Not (source Is DBNull.Value) Then
            If CType(source, Integer) <> 0 Then
                Return "(外" & CType(source, String) & "箇所)"
            Else
                Return ""
            End If
        End If
        Return ""
    End Function

    ''' <summary>
    ''' yyyy年mm月dd日までの文字列を作成
    ''' </summary>
    ''' <param name="dt">変換元のデータ</param>
    ''' <returns>印刷データ文字列</returns>
    ''' <remarks></remarks>
    Private Shared Function CreateDateStringYmdEdit(ByVal dt As Object) As String
        ' Joins the era-year, month and day parts from CreateDateStringYmd with the 年, 月 and 日
        ' markers. DBNull returns an empty string instead, so no lone markers are produced.
        If Not (dt Is DBNull.Value) Then
            Return CreateDateStringYmd(dt, "ggy") & "年" & CreateDateStringYmd(dt, "m") & "月" & CreateDateStringYmd(dt, "d") & "日"
        End If
        Return ""
    End Function

End Class
End Namespace
