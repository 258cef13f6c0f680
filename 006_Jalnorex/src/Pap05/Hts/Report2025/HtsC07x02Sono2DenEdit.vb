Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' Prints the foreign tax credit form for prefectural and municipal taxes, filling each field
    ''' on both the main form and its "-S" copy.
    ''' </summary>
    <ClassVersion("11.4.0")>
    Public Class HtsC07x02Sono2DenEdit
        Inherits EditBase

        ''' <summary>
        ''' Each dataset is created with the instance and filled only by the merge in OutputEdit.
        ''' </summary>
        Private b06x03MeisaiData As New Data2025.HtsB06x03MeisaiData
        ''' <summary>
        ''' Holds the header table, of which EditData reads only row 0. All single-value fields and
        ''' both Ari/Nashi flag pairs come from that one row.
        ''' </summary>
        Private c07x02Data As New Data2025.HtsC07x02Data
        ''' <summary>
        ''' Detail rows for the numbered section. EditData walks them in table order, and row N
        ''' fills the fields suffixed "(0N)".
        ''' </summary>
        Private c07x02MeisaiData As New Data2025.HtsC07x02MeisaiData
        ''' <summary>
        ''' Establishment rows for the last section. Each row supplies a name, an address and eight
        ''' figures under its own "(0N)" suffix.
        ''' </summary>
        Private c07x02Sono2MeisaiData As New Data2025.HtsC07x02Sono2MeisaiData

        ''' <summary>
        ''' VB runs the field initializers right after MyBase.New, so all four datasets exist and
        ''' are empty before any OutputEdit call.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Merges the four input tables into this instance's datasets, prints, then disposes them
        ''' and sets the fields to Nothing. An instance therefore serves exactly one OutputEdit
        ''' call, and a second call fails on the Nothing fields.
        ''' </summary>
        Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            Try
                ' A missing table name makes Tables() return Nothing, and the DataSet Merge
                ' overload then throws. Control jumps past the form calls to the outer Catch and
                ' Finally.
                b06x03MeisaiData.Merge(info.Data.Tables("M_HtsB06x03Meisai"))
                c07x02Data.Merge(info.Data.Tables("M_HtsC07x02"))
                c07x02MeisaiData.Merge(info.Data.Tables("M_HtsC07x02Meisai"))
                c07x02Sono2MeisaiData.Merge(info.Data.Tables("M_HtsC07x02Sono2Meisai"))
                ' The merges sit outside this inner block. A merge failure therefore never reaches
                ' FormClose, because the form was never opened.
                Try
                    ' The form must be open before the layer, position and data calls. The inner
                    ' Finally closes it even when one of those throws; the error still reaches the
                    ' outer Catch.
                    report.FormOpen("HTC72002", False)
                    '表示レイヤー指定
                    report.LayerSet("B,C,D")

                    '位置設定
                    Me.PositionSetting(report, info)

                    'データセット部
                    Me.EditData(report, info)
                Finally
                    ' This runs before the outer Finally, so the form is closed while the datasets
                    ' are still alive.
                    report.FormClose()
                End Try

            Catch ex As Exception

                ' Rethrown so the caller still sees the failure. The outer Finally below runs
                ' before the exception leaves the method.
                Throw ex

            Finally
                ' This runs whether or not printing succeeded, so the datasets never outlive the
                ' call.
                b06x03MeisaiData.Dispose()
                ' Clearing the field after Dispose is what turns a second OutputEdit call into a
                ' null reference rather than a use of a disposed set.
                b06x03MeisaiData = Nothing
                c07x02Data.Dispose()
                c07x02Data = Nothing
                c07x02MeisaiData.Dispose()
                c07x02MeisaiData = Nothing
                c07x02Sono2MeisaiData.Dispose()
                c07x02Sono2MeisaiData = Nothing
            End Try
        End Sub

        ''' <summary>
        ''' Needs an open form and merged datasets, which only OutputEdit arranges. The fill order
        ''' is: issuer header, flag pairs, header amounts, the three row loops, then the two western
        ''' date fields on the main form.
        ''' </summary>
        Public Sub EditData(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            '連名機能で使用される様式上部に表示される発行元のデータ測定期間開始
            ReportText(report, "FromJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "ggy"))
            ' The same Komonsaki date is split into three cells by passing a different format code
            ' each time. Each cell is still written to both the form and its "-S" copy.
            ReportText(report, "FromJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            ReportText(report, "FromJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
            '連名機能で使用される様式上部に表示される発行元のデータ測定期間終了
            ReportText(report, "ToJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "ggy"))
            ' Same split as the start date, applied to the end of the period.
            ReportText(report, "ToJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            ReportText(report, "ToJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))
            '連名機能で使用される様式上部に表示される発行元名称
            ReportText(report, "KomonsakiName", UserContext.Komonsaki.Name)
            '「写」印の削除
            ReportText(report, "InsatsuYoto", "提出用")
            '共通部(1～4行目) ----------------------------------------------------------------------------------
            Dim c07x02Row As Data2025.HtsC07x02Data.M_HtsC07x02Row = c07x02Data.M_HtsC07x02(0)
            ' Exactly one of each Ari/Nashi pair is shown, on both the main form and the copy, so
            ' the form always shows one marked choice.
            If c07x02Row.SeireiDofukenTekiyoUmu = True Then
                ' Visibility is set explicitly both ways. The form's default state for these
                ' objects therefore never decides what prints.
                ReportVisible(report, "SeireiDofukenTekiyoUmu-Ari", True)
                ReportVisible(report, "SeireiDofukenTekiyoUmu-Nashi", False)
            Else
                ReportVisible(report, "SeireiDofukenTekiyoUmu-Ari", False)
                ReportVisible(report, "SeireiDofukenTekiyoUmu-Nashi", True)
            End If
            ' Same pairing as above for the second flag. It is independent of the first, so any of
            ' the four combinations can print.
            If c07x02Row.SeireiShichosonTekiyoUmu = True Then
                ReportVisible(report, "SeireiShichosonTekiyoUmu-Ari", True)
                ReportVisible(report, "SeireiShichosonTekiyoUmu-Nashi", False)
            Else
                ReportVisible(report, "SeireiShichosonTekiyoUmu-Ari", False)
                ReportVisible(report, "SeireiShichosonTekiyoUmu-Nashi", True)
            End If

            ' With no flag and no index, the amount pattern is used and the field name gets no
            ' "(NN)" suffix. The text goes to "KojoTaishoTokiKojoForeignZei" and its "-S" twin.
            ReportFormatText(report, "KojoTaishoTokiKojoForeignZei", c07x02Row.NKojoTaishoTokiKojoForeignZei)
            ReportFormatText(report, "KojoTaishoGendoChokaForeignZei", c07x02Row.NKojoTaishoGendoChokaForeignZei)
            ReportFormatText(report, "KojoTaishoKei", c07x02Row.NKojoTaishoKei)
            ' Paired Jodan/Gedan fields are separate cells on the form, and both get the amount
            ' format.
            ReportFormatText(report, "TokiKokuzeiKojoGendogaku", c07x02Row.NTokiKokuzeiKojoGendogaku)
            ' Jodan and Gedan are read from separate columns of the same row. Nothing here derives
            ' one from the other.
            ReportFormatText(report, "TokiChokaForeignZeiJodan", c07x02Row.NTokiChokaForeignZeiJodan)
            ReportFormatText(report, "TokiChokaForeignZeiGedan", c07x02Row.NTokiChokaForeignZeiGedan)
            ReportFormatText(report, "TokiDofukenKojoGendogaku", c07x02Row.NTokiDofukenKojoGendogaku)
            ReportFormatText(report, "TokiShichosonKojoGendogaku", c07x02Row.NTokiShichosonKojoGendogaku)
            ReportFormatText(report, "TokiKojoYoyugakuJodan", c07x02Row.NTokiKojoYoyugakuJodan)
            ReportFormatText(report, "TokiKojoYoyugakuGedan", c07x02Row.NTokiKojoYoyugakuGedan)
            ReportFormatText(report, "TokiKeiJodan", c07x02Row.NTokiKeiJodan)
            ReportFormatText(report, "TokiKeiGedan", c07x02Row.NTokiKeiGedan)
            'PG No.1
            ReportFormatText(report, "TokibunKojoForeignZeiJodan", c07x02Row.NTokibunKojoForeignZeiJodan)
            ReportFormatText(report, "TokibunKojoForeignZeiGedan", c07x02Row.NTokibunKojoForeignZeiGedan)

            ReportFormatText(report, "ToshoShinkokuZeiJodan", c07x02Row.NToshoShinkokuZeiJodan)
            ReportFormatText(report, "ToshoShinkokuZeiGedan", c07x02Row.NToshoShinkokuZeiGedan)

            ' These strike lines are always shown, whatever the data, and only on the main form
            ' because report.Visible is called directly.
            report.Visible("DelLineTsusanHojin-O", True)
            report.Visible("DelLineTsusanHojin-U", True)

            '控除しきれなかった額の計
            ReportFormatText(report, "KojoMisaiForeignZeiJodan", c07x02Row.NKojoMisaiForeignZeiJodan)
            ReportFormatText(report, "KojoMisaiForeignZeiGedan", c07x02Row.NKojoMisaiForeignZeiGedan)

            ReportFormatText(report, "TokiHojinzeiWarigakuJodan", c07x02Row.NTokiHojinzeiWarigakuJodan)
            ReportFormatText(report, "TokiHojinzeiWarigakuGedan", c07x02Row.NTokiHojinzeiWarigakuGedan)

            ReportFormatText(report, "TokiKojoForeignZeiJodan", c07x02Row.NTokiKojoForeignZeiJodan)
            ReportFormatText(report, "TokiKojoForeignZeiGedan", c07x02Row.NTokiKojoForeignZeiGedan)

            ReportFormatText(report, "KojoMisaiForeignZeiKeiJodan", c07x02Row.NKojoMisaiForeignZeiKeiJodan)
            ReportFormatText(report, "KojoMisaiForeignZeiKeiGedan", c07x02Row.NKojoMisaiForeignZeiKeiGedan)

            ReportFormatText(report, "TokiKojogakuKeiJodan", c07x02Row.NTokiKojogakuKeiJodan)
            ReportFormatText(report, "TokiKojogakuKeiGedan", c07x02Row.NTokiKojogakuKeiGedan)

            ReportFormatText(report, "YokukiKurikoshigakuKeiJodan", c07x02Row.NYokukiKurikoshigakuKeiJodan)
            ReportFormatText(report, "YokukiKurikoshigakuKeiGedan", c07x02Row.NYokukiKurikoshigakuKeiGedan)

            ReportFormatText(report, "YokukiKurikoshigakuTokiJodan", c07x02Row.NYokukiKurikoshigakuTokiJodan)
            ReportFormatText(report, "YokukiKurikoshigakuTokiGedan", c07x02Row.NYokukiKurikoshigakuTokiGedan)

            ReportFormatText(report, "YokukiKurikoshigakuYokukiKeiJodan", c07x02Row.NYokukiKurikoshigakuYokukiKeiJodan)
            ReportFormatText(report, "YokukiKurikoshigakuYokukiKeiGedan", c07x02Row.NYokukiKurikoshigakuYokukiKeiGedan)

            '【特定の事業所分】
            ReportFormatText(report, "SpecialgaiShokeiTodofukenKojoSubekiForeignZei", c07x02Row.NSpecialgaiShokeiTodofukenKojoSubekiForeignZei)
            ' These subtotal cells use the amount pattern and no index, so each maps to a single
            ' unsuffixed field and its copy.
            ReportFormatText(report, "SpecialgaiShokeiTodofukenHojinzeiWarigaku", c07x02Row.NSpecialgaiShokeiTodofukenHojinzeiWarigaku)
            ReportFormatText(report, "SpecialgaiShokeiTodofukenKojoForeignZei", c07x02Row.NSpecialgaiShokeiTodofukenKojoForeignZei)
            ReportFormatText(report, "SpecialgaiShokeiShichosonKojoSubekiForeignZei", c07x02Row.NSpecialgaiShokeiShichosonKojoSubekiForeignZei)
            ReportFormatText(report, "SpecialgaiShokeiShichosonHojinzeiWarigaku", c07x02Row.NSpecialgaiShokeiShichosonHojinzeiWarigaku)
            ReportFormatText(report, "SpecialgaiShokeiShichosonKojoForeignZei", c07x02Row.NSpecialgaiShokeiShichosonKojoForeignZei)
            ' Name and address bypass the number formatter. The row's values go to ReportText as
            ' they are, on both forms.
            ReportText(report, "SpecialName", c07x02Row.NSpecialName)
            ReportText(report, "SpecialAddress", c07x02Row.NSpecialAddress)

            ' Head counts pass False so they print with the narrow count pattern, not the amount
            ' pattern used for the yen figures around them.
            ReportFormatText(report, "SpecialTodofukenJugyoshaSu", c07x02Row.NSpecialTodofukenJugyoshaSu, False)
            ' Only the head counts take the narrow pattern. The three yen figures in each group
            ' keep the default amount pattern.
            ReportFormatText(report, "SpecialTodofukenKojoSubekiForeignZei", c07x02Row.NSpecialTodofukenKojoSubekiForeignZei)
            ReportFormatText(report, "SpecialTodofukenHojinzeiWarigaku", c07x02Row.NSpecialTodofukenHojinzeiWarigaku)
            ReportFormatText(report, "SpecialTodofukenKojoForeignZei", c07x02Row.NSpecialTodofukenKojoForeignZei)
            ReportFormatText(report, "SpecialShichosonJugyoshaSu", c07x02Row.NSpecialShichosonJugyoshaSu, False)
            ReportFormatText(report, "SpecialShichosonKojoSubekiForeignZei", c07x02Row.NSpecialShichosonKojoSubekiForeignZei)
            ReportFormatText(report, "SpecialShichosonHojinzeiWarigaku", c07x02Row.NSpecialShichosonHojinzeiWarigaku)
            ReportFormatText(report, "SpecialShichosonKojoForeignZei", c07x02Row.NSpecialShichosonKojoForeignZei)

            '【合計】
            ReportFormatText(report, "TotalTodofukenJugyoshaSu", c07x02Row.NTotalTodofukenJugyoshaSu, False)
            ReportFormatText(report, "TotalTodofukenKojoSubekiForeignZei", c07x02Row.NTotalTodofukenKojoSubekiForeignZei)
            ReportFormatText(report, "TotalTodofukenHojinzeiWarigaku", c07x02Row.NTotalTodofukenHojinzeiWarigaku)
            ReportFormatText(report, "TotalTodofukenKojoForeignZei", c07x02Row.NTotalTodofukenKojoForeignZei)
            ReportFormatText(report, "TotalShichosonJugyoshaSu", c07x02Row.NTotalShichosonJugyoshaSu, False)
            ReportFormatText(report, "TotalShichosonKojoSubekiForeignZei", c07x02Row.NTotalShichosonKojoSubekiForeignZei)
            ReportFormatText(report, "TotalShichosonHojinzeiWarigaku", c07x02Row.NTotalShichosonHojinzeiWarigaku)
            ReportFormatText(report, "TotalShichosonKojoForeignZei", c07x02Row.NTotalShichosonKojoForeignZei)

            '(49)控除額合計-(47)-(48)
            ReportFormatText(report, "KojoMisaiKurikoshigakuTodofuken", c07x02Row.NKojoMisaiKurikoshigakuTodofuken)
            ' This value is printed as stored. The subtraction named in the comment above is not
            ' done here.
            ReportFormatText(report, "KojoMisaiKurikoshigakuShichoson", c07x02Row.NKojoMisaiKurikoshigakuShichoson)

            '共通部分（1～4行目)-----------------------------------------------------------------------------------

            '事業年度明細(1～4行目 ※5行目の事業年度明細[特定事業所分(控除対象額)　合計末行を表している]もここで)
            For b06x03MeisaiRowIdx As Integer = 1 To b06x03MeisaiData.M_HtsB06x03Meisai.Rows.Count
                ' The loop index is 1-based for the field suffix and 0-based for the table. An
                ' empty table runs zero times and leaves every year row blank.
                Dim _b06x03MeisaiRow As Data2025.HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow = b06x03MeisaiData.M_HtsB06x03Meisai(b06x03MeisaiRowIdx - 1)
                ' For row 1 this writes "JigyoNendoFrom-Year(01)", "-Month(01)" and "-Day(01)" on
                ' both forms, unless the date is DBNull.
                SetDateValue(report, "JigyoNendoFrom", _b06x03MeisaiRow.NJigyoNendoFrom, b06x03MeisaiRowIdx)
                SetDateValue(report, "JigyoNendoTo", _b06x03MeisaiRow.NJigyoNendoTo, b06x03MeisaiRowIdx)
            Next

            '共通部分(5行目 ※6行目からまず順番に道府県分(5行目から)を記載)------------------------------------------------

            'PG No.1, PG No.1-2, No.1-3, No.2
            For c07x02MeisaiRowIdx As Integer = 1 To c07x02MeisaiData.M_HtsC07x02Meisai.Rows.Count
                ' Row order in the merged table decides which "(NN)" line each detail row lands
                ' on.
                Dim c07x02MeisaiRow As Data2025.HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow = c07x02MeisaiData.M_HtsC07x02Meisai(c07x02MeisaiRowIdx - 1)

                ' The four amount columns print for every row, including row 1.
                ReportFormatText(report, "DofukenKojoMisaiGaikokuzei", c07x02MeisaiRow.NDofukenKojoMisaiGaikokuzei, True, c07x02MeisaiRowIdx)
                ' The flag is passed as True explicitly only so the index argument can follow. The
                ' format is the same as the default.
                ReportFormatText(report, "DofukenTokiKojogaku", c07x02MeisaiRow.NDofukenTokiKojogaku, True, c07x02MeisaiRowIdx)
                ReportFormatText(report, "ShichosonKojoMisaiGaikokuzei", c07x02MeisaiRow.NShichosonKojoMisaiGaikokuzei, True, c07x02MeisaiRowIdx)
                ReportFormatText(report, "ShichosonTokiKojogaku", c07x02MeisaiRow.NShichosonTokiKojogaku, True, c07x02MeisaiRowIdx)

                ' Row 1 never gets its carry-forward fields written, so they stay blank; every
                ' later row prints them.
                If c07x02MeisaiRowIdx > 1 Then
                    '原票（控除きれない方）コピーなので無視
                    ReportFormatText(report, "DofukenYokukiKurikoshigaku", c07x02MeisaiRow.NDofukenYokukiKurikoshigaku, True, c07x02MeisaiRowIdx)
                    ' The Shichoson carry-forward follows the same rule as the Dofuken one. Both
                    ' appear only from suffix "(02)" onward.
                    ReportFormatText(report, "ShichosonYokukiKurikoshigaku", c07x02MeisaiRow.NShichosonYokukiKurikoshigaku, True, c07x02MeisaiRowIdx)
                End If
            Next

            'No.3
            Dim jigyoshoName As String
            ' Declared outside the loop and reassigned in both branches, so no row ever sees a
            ' previous row's name.
            For c07x02Sono2MeisaiRowIdx As Integer = 1 To c07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.Rows.Count
                Dim c07x02Sono2MeisaiRow As Data2025.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2MeisaiRow = c07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai(c07x02Sono2MeisaiRowIdx - 1)
                If NullReplace.NInt(c07x02Sono2MeisaiRow.NameKasho) > 0 Then
                    jigyoshoName = String.Format("{0}　外{1, 2}箇所", c07x02Sono2MeisaiRow.Name, NullReplace.NInt(c07x02Sono2MeisaiRow.NameKasho))
                Else
                    ' With no extra sites, the name is used exactly as stored in the row.
                    jigyoshoName = c07x02Sono2MeisaiRow.Name
                End If

                ' Name and address go through ReportText directly, so the "(01)" style suffix is
                ' built here rather than by ReportFormatText.
                ReportText(report, String.Format("JigyoshoName({0:00})", c07x02Sono2MeisaiRowIdx), jigyoshoName)
                ReportText(report, String.Format("Address({0:00})", c07x02Sono2MeisaiRowIdx), c07x02Sono2MeisaiRow.Address)

                ' Head counts on each establishment line use the narrow count pattern. The
                ' remaining six columns use the amount pattern, all with the same "(NN)" suffix as
                ' the name.
                ReportFormatText(report, "TodofukenJugyoshaSu", c07x02Sono2MeisaiRow.NTodofukenJugyoshaSu, False, c07x02Sono2MeisaiRowIdx)
                ReportFormatText(report, "TodofukenKojoSubekiForeignZei", c07x02Sono2MeisaiRow.NTodofukenKojoSubekiForeignZei, True, c07x02Sono2MeisaiRowIdx)
                ReportFormatText(report, "TodofukenHojinzeiWarigaku", c07x02Sono2MeisaiRow.NTodofukenHojinzeiWarigaku, True, c07x02Sono2MeisaiRowIdx)
                ReportFormatText(report, "TodofukenKojoForeignZei", c07x02Sono2MeisaiRow.NTodofukenKojoForeignZei, True, c07x02Sono2MeisaiRowIdx)
                ReportFormatText(report, "ShichosonJugyoshaSu", c07x02Sono2MeisaiRow.NShichosonJugyoshaSu, False, c07x02Sono2MeisaiRowIdx)
                ReportFormatText(report, "ShichosonKojoSubekiForeignZei", c07x02Sono2MeisaiRow.NShichosonKojoSubekiForeignZei, True, c07x02Sono2MeisaiRowIdx)
                ReportFormatText(report, "ShichosonHojinzeiWarigaku", c07x02Sono2MeisaiRow.NShichosonHojinzeiWarigaku, True, c07x02Sono2MeisaiRowIdx)
                ReportFormatText(report, "ShichosonKojoForeignZei", c07x02Sono2MeisaiRow.NShichosonKojoForeignZei, True, c07x02Sono2MeisaiRowIdx)

            Next

            '元号を西暦に置き換え
            report.Text("DEN-SEIREKI-ZGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))
            ' Same construction as the start date, applied to the end of the period.
            report.Text("DEN-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))
        End Sub

        Private Overloads Sub ReportFormatText(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal value As Object, _
                    Optional ByVal kingakuFlag As Boolean = True, Optional ByVal idx As Integer = -1)
            If idx <> -1 Then
                ' The "00" format pads 1 to 9 as "01" to "09". Indexes of 100 or more print all
                ' their digits, giving "(100)".
                targetObjectName = String.Format("{0}({1:00})", targetObjectName, idx)
            End If
            ' The amount pattern and width of 19 are the default. They are replaced only when the
            ' caller passes False for the count pattern.
            Dim valueFormat As String = "#,###,###,###,###"
            Dim valueLength As Integer = 19
            If kingakuFlag = False Then
                valueFormat = "###,###"
                valueLength = 7
            End If
            ' The flag is forwarded unchanged, so the formatter receives the same True/False that
            ' chose the pattern and width here.
            Dim valueString As String = HtsReportCommon.NRSetFormat(value, valueFormat, valueLength, kingakuFlag)
            ' Going through ReportText means every formatted value also lands in the field's "-S"
            ' twin.
            Me.ReportText(report, targetObjectName, valueString)
        End Sub

        ''' <summary>
        ''' Every value goes to both the main form and the copy, so each field needs a twin named
        ''' with "-S". Calls made straight on report touch the main form only.
        ''' </summary>
        Private Overloads Sub ReportText(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal value As Object)
            ' The suffix is added with "+", so the copy name is the main name plus "-S", after any
            ' "(NN)" suffix: "KojoTaishoKei(01)-S".
            report.Text(targetObjectName, value) '帳票全体に設定
            report.Text(targetObjectName + "-S", value) '小本に設定
        End Sub
        ''' <summary>
        ''' Pairs each visibility change on the main form with the same change on its "-S" twin,
        ''' just as ReportText does for text.
        ''' </summary>
        Private Overloads Sub ReportVisible(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal setting As Boolean)
            report.Visible(targetObjectName, setting) '帳票全体に設定
            report.Visible(targetObjectName + "-S", setting) '小本に設定
        End Sub
        ''' <summary>
        ''' Always builds indexed names, so it serves the row loops only. The name pattern is
        ''' "{name}-Year(NN)", "{name}-Month(NN)" and "{name}-Day(NN)".
        ''' </summary>
        Private Overloads Sub SetDateValue(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal targetData As Object, ByVal idx As Integer)
            ' A DBNull date writes nothing, so that row's year, month and day stay blank on both
            ' forms.
            If targetData IsNot DBNull.Value Then
                ' The three cells are written one after another through ReportText, so each also
                ' fills its "-S" twin.
                ReportText(report, String.Format("{0}-Year({1:00})", targetObjectName, idx), HtsReportCommon.CreateDateStringYmd(targetData, "ggy"))
                ReportText(report, String.Format("{0}-Month({1:00})", targetObjectName, idx), HtsReportCommon.CreateDateStringYmd(targetData, "m"))
                ReportText(report, String.Format("{0}-Day({1:00})", targetObjectName, idx), HtsReportCommon.CreateDateStringYmd(targetData, "d"))
            End If
        End Sub
    End Class
End Namespace
