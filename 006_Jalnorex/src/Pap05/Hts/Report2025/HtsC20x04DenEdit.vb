Option Explicit On

Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
<ClassVersion("11.4.0")> _
Public Class HtsC20x04DenEdit
    Inherits EditBase

    ''' <summary>
    ''' Filled only by the Merge calls in OutputEdit and read by EditData. The outer Finally
    ''' disposes them and sets them to Nothing, so any later use of the same instance meets Nothing.
    ''' </summary>
    Private b06x03MeisaiData As New HtsB06x03MeisaiData
    Private c07x02Data As New HtsC07x02Data
    Private c07x02MeisaiData As New HtsC07x02MeisaiData
    Private c20x04MeisaiData As New HtsC20x04MeisaiData


    ''' <summary>
    ''' The steps must run in this order: merge, open, set layers, position, edit, close. EditData
    ''' reads the merged tables and writes into the form that is open at that point.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        Try
            '画面・帳票名          情報をMerge
            '-----------------------------------------------------------------------------------------
            b06x03MeisaiData.Merge(info.Data.Tables("M_HtsB06x03Meisai"))
            c07x02Data.Merge(info.Data.Tables("M_HtsC07x02"))
            c07x02MeisaiData.Merge(info.Data.Tables("M_HtsC07x02Meisai"))
            c20x04MeisaiData.Merge(info.Data.Tables("M_HtsC20x04Meisai"))

            Try
                Report.FormOpen("HTCK4000", False)
                Report.LayerSet("B,C,D")
                PositionSetting(Report, info)

                '伝設定処理
                EditData(Report, info)

            Finally
                ' Sits in the inner Finally, so the form is closed even when positioning or
                ' EditData throws. It runs before the outer Finally disposes the datasets.
                Report.FormClose()
            End Try

        Catch ex As Exception
            Throw ex
        Finally
            '領域解放 START
            b06x03MeisaiData.Dispose()
            b06x03MeisaiData = Nothing
            c07x02Data.Dispose()
            c07x02Data = Nothing
            c07x02MeisaiData.Dispose()
            c07x02MeisaiData = Nothing
            c20x04MeisaiData.Dispose()
            c20x04MeisaiData = Nothing
            '領域解放 END
        End Try
    End Sub

    ''' <summary>
    ''' Depends on OutputEdit having merged the four datasets and opened the form first. After the
    ''' numbered rows it also writes "DEN-SEIREKI-ZGYMD" and "DEN-SEIREKI-IGYMD" straight to Report,
    ''' with no "-S" twin. Each holds a Western-calendar date made of a 4-digit year and two 2-digit
    ''' parts.
    ''' </summary>
    Public Sub EditData(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        ' Each period boundary is split into three fields: "ggy" (year with era), "m" and "d".
        ReportText(Report, "FromJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "ggy"))
        ReportText(Report, "FromJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
        ReportText(Report, "FromJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))

        ReportText(Report, "ToJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "ggy"))
        ReportText(Report, "ToJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
        ReportText(Report, "ToJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

        ReportText(Report, "KomonsakiName", UserContext.Komonsaki.Name)
        ' This label is a fixed literal and does not depend on any data.
        ReportText(Report, "InsatsuYoto", "提出用")

        ' Only the first row of M_HtsC07x02 is read, so that table must hold at least one row or
        ' indexing row 0 fails.
        With c07x02Data.M_HtsC07x02(0)
            '市町村
            If .SeireiShichosonTekiyoUmu = True Then
                ReportVisible(Report, "SeireiShichosonTekiyoUmu-Ari", True)
                ReportVisible(Report, "SeireiShichosonTekiyoUmu-Nashi", False)
            Else
                ReportVisible(Report, "SeireiShichosonTekiyoUmu-Ari", False)
                ReportVisible(Report, "SeireiShichosonTekiyoUmu-Nashi", True)
            End If

            ' Passing True selects the 19-wide amount format in ReportFormatText, and no idx means
            ' the name gets no numeric suffix.
            ReportFormatText(Report, "KojoTaishoTokiKojoForeignZei", .NKojoTaishoTokiKojoForeignZei, True)
            ReportFormatText(Report, "KojoTaishoGendoChokaForeignZei", .NKojoTaishoGendoChokaForeignZei, True)
            ReportFormatText(Report, "KojoTaishoKei", .NKojoTaishoKei, True)
            ReportFormatText(Report, "TokiKokuzeiKojoGendogaku", .NTokiKokuzeiKojoGendogaku, True)
            ReportFormatText(Report, "TokiDofukenKojoGendogaku", .NTokiDofukenKojoGendogaku, True)
            ReportFormatText(Report, "TokiChokaForeignZeiGedan", .NTokiChokaForeignZeiGedan, True)
            ReportFormatText(Report, "TokiShichosonKojoGendogaku", .NTokiShichosonKojoGendogaku, True)
            ReportFormatText(Report, "TokiKojoYoyugakuGedan", .NTokiKojoYoyugakuGedan, True)
            ReportFormatText(Report, "TokiKeiGedan", .NTokiKeiGedan, True)
            ReportFormatText(Report, "TokibunKojoForeignZeiGedan", .NTokibunKojoForeignZeiGedan, True)
            ReportFormatText(Report, "ToshoShinkokuZeiGedan", .NToshoShinkokuZeiGedan, True)

            ' These are called on Report directly rather than through ReportVisible, so no "-S"
            ' twin is made visible here.
            Report.Visible("DelLineTsusanHojin-O", True)
            Report.Visible("DelLineTsusanHojin-U", True)
            ReportFormatText(Report, "KojoMisaiForeignZeiGedan", .NKojoMisaiForeignZeiGedan, True)
            ReportFormatText(Report, "TokiHojinzeiWarigakuGedan", .NTokiHojinzeiWarigakuGedan, True)
            ReportFormatText(Report, "TokiKojoForeignZeiGedan", .NTokiKojoForeignZeiGedan, True)
            ReportFormatText(Report, "YokukiKurikoshigakuTokiGedan", .NYokukiKurikoshigakuTokiGedan, True)
            ReportFormatText(Report, "KojoMisaiForeignZeiKeiGedan", .NKojoMisaiForeignZeiKeiGedan, True)
            ReportFormatText(Report, "TokiKojogakuKeiGedan", .NTokiKojogakuKeiGedan, True)
            ReportFormatText(Report, "YokukiKurikoshigakuYokukiKeiGedan", .NYokukiKurikoshigakuYokukiKeiGedan, True)
            ReportFormatText(Report, "TotalShichosonJugyoshaSu", .NTotalShichosonJugyoshaSu, True)
            ReportFormatText(Report, "TotalShichosonKojoSubekiForeignZei", .NTotalShichosonKojoSubekiForeignZei, True)
            ReportFormatText(Report, "TotalShichosonHojinzeiWarigaku", .NTotalShichosonHojinzeiWarigaku, True)
            ReportFormatText(Report, "TotalShichosonKojoForeignZei", .NTotalShichosonKojoForeignZei, True)
        End With

        ' Declared outside the loop because it is then used as the counter of the second For loop.
        Dim katayaku1Idx As Integer
        ' The 1-based counter builds the field suffix and Idx - 1 picks the row. For example, the
        ' third row writes "JigyoNendoFrom-Year(03)". The "00" format pads to two digits, but does
        ' not truncate three-digit counters.
        For Idx As Integer = 1 To b06x03MeisaiData.M_HtsB06x03Meisai.Rows.Count Step 1
            With b06x03MeisaiData.M_HtsB06x03Meisai(Idx - 1)
                ReportText(Report, String.Format("JigyoNendoFrom-Year({0:00})", Idx), HtsReportCommon.CreateDateStringYmd(.NJigyoNendoFrom, "ggy"))
                ReportText(Report, String.Format("JigyoNendoFrom-Month({0:00})", Idx), HtsReportCommon.CreateDateStringYmd(.NJigyoNendoFrom, "m"))
                ReportText(Report, String.Format("JigyoNendoFrom-Day({0:00})", Idx), HtsReportCommon.CreateDateStringYmd(.NJigyoNendoFrom, "d"))

                ReportText(Report, String.Format("JigyoNendoTo-Year({0:00})", Idx), HtsReportCommon.CreateDateStringYmd(.NJigyoNendoTo, "ggy"))
                ReportText(Report, String.Format("JigyoNendoTo-Month({0:00})", Idx), HtsReportCommon.CreateDateStringYmd(.NJigyoNendoTo, "m"))
                ReportText(Report, String.Format("JigyoNendoTo-Day({0:00})", Idx), HtsReportCommon.CreateDateStringYmd(.NJigyoNendoTo, "d"))
            End With
        Next

        ' Each row writes into the numbered fields carrying the same index as the row's position.
        For katayaku1Idx = 1 To c07x02MeisaiData.M_HtsC07x02Meisai.Rows.Count Step 1
            With c07x02MeisaiData.M_HtsC07x02Meisai(katayaku1Idx - 1)
                '下役1
                ReportFormatText(Report, "ShichosonKojoMisaiGaikokuzei", .NShichosonKojoMisaiGaikokuzei, True, katayaku1Idx)
                ReportFormatText(Report, "ShichosonTokiKojogaku", .NShichosonTokiKojogaku, True, katayaku1Idx)
                ' The first row skips the carry-forward amount, so field
                ' "ShichosonYokukiKurikoshigaku(01)" is never written here.
                If katayaku1Idx > 1 Then
                    ReportFormatText(Report, "ShichosonYokukiKurikoshigaku", .NShichosonYokukiKurikoshigaku, True, katayaku1Idx)
                End If
            End With
        Next

        Dim str As String
        Dim katayakuIdx As Integer
        For katayakuIdx = 1 To c20x04MeisaiData.M_HtsC20x04Meisai.Rows.Count Step 1
            With c20x04MeisaiData.M_HtsC20x04Meisai(katayakuIdx - 1)
                '氏名
                If NullReplace.NInt(.NameKasho) > 0 Then
                    str = String.Format("{0}　外{1, 2}箇所", .Name, NullReplace.NInt(.NameKasho))
                Else
                    str = .Name
                End If
                ReportText(Report, String.Format("JigyoshoName({0:00})", katayakuIdx), str)
                ReportText(Report, String.Format("Address({0:00})", katayakuIdx), .Address)
                ' False selects the count format "###,###" with length 7 instead of the amount
                ' format.
                ReportFormatText(Report, "JugyoshaSu", .NJugyoshaSu, False, katayakuIdx)
                ReportFormatText(Report, "KojoSubekiForeignZei", .NKojoSubekiForeignZei, True, katayakuIdx)
                ReportFormatText(Report, "HojinzeiWarigaku", .NHojinzeiWarigaku, True, katayakuIdx)
                ReportFormatText(Report, "KojoForeignZei", .NKojoForeignZei, True, katayakuIdx)
            End With
        Next


        '上段 左
        Report.Text("DEN-SEIREKI-ZGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) _
                    & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) _
                    & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))

        '上段 右
        Report.Text("DEN-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) _
                    & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) _
                    & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))

    End Sub

    ''' <summary>
    ''' An idx of -1, the default, leaves the name unchanged. Any other value appends a two-digit
    ''' suffix, so ("JugyoshaSu", 5) targets "JugyoshaSu(05)". kingakuFlag chooses between
    ''' "#,###,###,###,###" at length 19 and "###,###" at length 7, and is also passed on as
    ''' NRSetFormat's fourth argument. The formatted string is then written to the field and to its
    ''' "-S" twin.
    ''' </summary>
    Private Sub ReportFormatText(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal value As Object, Optional ByVal kingakuFlag As Boolean = True, Optional ByVal idx As Integer = -1)
        If idx <> -1 Then
            targetObjectName = String.Format("{0}({1:00})", targetObjectName, idx)
        End If

        Dim formatString As String = "#,###,###,###,###"
        Dim targetLength As Integer = 19

        If kingakuFlag = False Then
            formatString = "###,###"
            targetLength = 7
        End If

        Dim str As String = HtsReportCommon.NRSetFormat(value, formatString, targetLength, kingakuFlag)
        ReportText(report, targetObjectName, str)
    End Sub

    ''' <summary>
    ''' Applies the same setting to the object and to its "-S" twin, keeping the two copies
    ''' consistent.
    ''' </summary>
    Private Sub ReportVisible(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal setting As Boolean)
        report.Visible(targetObjectName, setting)
        report.Visible(targetObjectName + "-S", setting)
    End Sub

    ''' <summary>
    ''' Every value written through here lands twice, once under the given name and once under that
    ''' name plus "-S".
    ''' </summary>
    Private Sub ReportText(ByVal report As EngineBase, ByVal targetObjectName As String, ByVal value As Object)
        report.Text(targetObjectName, value)
        report.Text(targetObjectName + "-S", value)
    End Sub
End Class

End Namespace
