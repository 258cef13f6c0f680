' Fills the report form CORHT630 from three typed datasets merged out of the output info: one
' header amounts row, a list of detail rows, and one settings row read for two flags. OutputEdit
' opens the form, picks a layer set from whether any checked amount falls outside a fixed range,
' then has EditData write the header fields and EditMeisaiData write one numbered slot group per
' detail row. SetMoneyValue and SetDateValue turn a column name directly into a report object
' name, adding a two-digit suffix for detail slots. Both write through ReportText, so each value
' lands on an object and on its "-S" twin.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library.Strings
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Report.Engine


Namespace Pap05.Hts.Report2025

''' <summary>
''' Entry point is the OutputEdit override of EditBase; every other member is private and reached
''' only from it.
''' </summary>
<ClassVersionAttribute("11.4.0")>
Public Class HtsB06x03Edit
    Inherits EditBase

    ''' <summary>
    ''' The order is fixed: the datasets are filled before the layer check reads them, and the form
    ''' is opened before any LayerSet, Visible or Text call is made on it.
    ''' </summary>
    Public Overrides Sub OutputEdit(report As Framework.Report.Engine.EngineBase, info As OutputInfoItem)
        Dim dataset_HtsB06x03 As New HtsB06x03Data
        Dim dataset_HtsB06x03Meisai As New HtsB06x03MeisaiData
        Dim dataset_HtsC07x02 As New HtsC07x02Data

        Try
            ' Each table is looked up by name in info.Data, so the names "M_HtsB06x03",
            ' "M_HtsB06x03Meisai" and "M_HtsC07x02" must match the tables the caller supplies.
            dataset_HtsB06x03.Merge(info.Data.Tables("M_HtsB06x03"))
            dataset_HtsB06x03Meisai.Merge(info.Data.Tables("M_HtsB06x03Meisai"))
            dataset_HtsC07x02.Merge(info.Data.Tables("M_HtsC07x02"))

            ' Every later report call, including those in PositionSetting, EditData and
            ' EditMeisaiData, assumes this form is the open one.
            report.FormOpen("CORHT630", False)
            ' Both layer sets share C and D and differ only in A versus B. B is chosen as soon as
            ' one checked amount is out of range.
            If IsShukushoLayer(dataset_HtsB06x03, dataset_HtsB06x03Meisai) Then
                report.LayerSet("B,C,D")
            Else
                report.LayerSet("A,C,D")
            End If

            ' PositionSetting comes from EditBase. It runs after the layer set is fixed and before
            ' any value is written.
            PositionSetting(report, info)
            EditData(report, dataset_HtsB06x03, dataset_HtsC07x02)
            EditMeisaiData(report, dataset_HtsB06x03Meisai)
        Finally
            ' This block runs whether or not anything above threw, including a failure in FormOpen
            ' itself. The form is closed and all three datasets are disposed on every path.
            report.FormClose()
            dataset_HtsB06x03.Dispose()
            dataset_HtsB06x03 = Nothing
            dataset_HtsB06x03Meisai.Dispose()
            dataset_HtsB06x03Meisai = Nothing
            dataset_HtsC07x02.Dispose()
            dataset_HtsC07x02 = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Returns True at the first amount that is below -99999999 or above 999999999, and False only
    ''' when every checked value lies inside that range. For example, 999999999 and -99999999 both
    ''' pass, while 1000000000 or -100000000 forces layer B. Note the bounds are not symmetric: the
    ''' lowest allowed value has one digit fewer than the highest. The 32 header columns checked
    ''' here are the same 32 that EditData prints under the Total and Toki names.
    ''' </summary>
    Private Function IsShukushoLayer(b06x03Data As HtsB06x03Data, b06x03MeisaiData As HtsB06x03MeisaiData) As Boolean

        ' Only the first header row is read. The table must hold at least one row, or this index
        ' fails and OutputEdit falls straight to its Finally block.
        Dim row As HtsB06x03Data.M_HtsB06x03Row = b06x03Data.M_HtsB06x03(0)
        If row.TotalKokuzeiYoyugakuZenkikurikoshigaku < -99999999 OrElse 999999999 < row.TotalKokuzeiYoyugakuZenkikurikoshigaku Then
            Return True
        End If
        If row.TotalKokuzeiYoyugakuTokiShiyogaku < -99999999 OrElse 999999999 < row.TotalKokuzeiYoyugakuTokiShiyogaku Then
            Return True
        End If
        If row.TotalKokuzeiYoyugakuYokukiKurikoshigaku < -99999999 OrElse 999999999 < row.TotalKokuzeiYoyugakuYokukiKurikoshigaku Then
            Return True
        End If
        If row.TotalDofukenYoyugakuZenkikurikoshigaku < -99999999 OrElse 999999999 < row.TotalDofukenYoyugakuZenkikurikoshigaku Then
            Return True
        End If
        If row.TotalDofukenYoyugakuTokiShiyogaku < -99999999 OrElse 999999999 < row.TotalDofukenYoyugakuTokiShiyogaku Then
            Return True
        End If
        If row.TotalDofukenYoyugakuYokukiKurikoshigaku < -99999999 OrElse 999999999 < row.TotalDofukenYoyugakuYokukiKurikoshigaku Then
            Return True
        End If
        If row.TotalShichosonYoyugakuZenkikurikoshigaku < -99999999 OrElse 999999999 < row.TotalShichosonYoyugakuZenkikurikoshigaku Then
            Return True
        End If
        If row.TotalShichosonYoyugakuTokiShiyogaku < -99999999 OrElse 999999999 < row.TotalShichosonYoyugakuTokiShiyogaku Then
            Return True
        End If
        If row.TotalShichosonYoyugakuYokukiKurikoshigaku < -99999999 OrElse 999999999 < row.TotalShichosonYoyugakuYokukiKurikoshigaku Then
            Return True
        End If
        If row.TotalSubYoyugakuZenkikurikoshigaku < -99999999 OrElse 999999999 < row.TotalSubYoyugakuZenkikurikoshigaku Then
            Return True
        End If
        If row.TotalSubYoyugakuTokiShiyogaku < -99999999 OrElse 999999999 < row.TotalSubYoyugakuTokiShiyogaku Then
            Return True
        End If
        If row.TotalSubYoyugakuYokukiKurikoshigaku < -99999999 OrElse 999999999 < row.TotalSubYoyugakuYokukiKurikoshigaku Then
            Return True
        End If
        If row.TotalYoyugakuZenkikurikoshigaku < -99999999 OrElse 999999999 < row.TotalYoyugakuZenkikurikoshigaku Then
            Return True
        End If
        If row.TotalYoyugakuTokiShiyogakuSoto < -99999999 OrElse 999999999 < row.TotalYoyugakuTokiShiyogakuSoto Then
            Return True
        End If
        If row.TotalYoyugakuTokiShiyogaku < -99999999 OrElse 999999999 < row.TotalYoyugakuTokiShiyogaku Then
            Return True
        End If
        If row.TotalYoyugakuYokukiKurikoshigaku < -99999999 OrElse 999999999 < row.TotalYoyugakuYokukiKurikoshigaku Then
            Return True
        End If
        If row.TokiKokuzeiYoyugakuZenkikurikoshigaku < -99999999 OrElse 999999999 < row.TokiKokuzeiYoyugakuZenkikurikoshigaku Then
            Return True
        End If
        If row.TokiKokuzeiYoyugakuTokiShiyogaku < -99999999 OrElse 999999999 < row.TokiKokuzeiYoyugakuTokiShiyogaku Then
            Return True
        End If
        If row.TokiKokuzeiYoyugakuYokukiKurikoshigaku < -99999999 OrElse 999999999 < row.TokiKokuzeiYoyugakuYokukiKurikoshigaku Then
            Return True
        End If
        If row.TokiDofukenYoyugakuZenkikurikoshigaku < -99999999 OrElse 999999999 < row.TokiDofukenYoyugakuZenkikurikoshigaku Then
            Return True
        End If
        If row.TokiDofukenYoyugakuTokiShiyogaku < -99999999 OrElse 999999999 < row.TokiDofukenYoyugakuTokiShiyogaku Then
            Return True
        End If
        If row.TokiDofukenYoyugakuYokukiKurikoshigaku < -99999999 OrElse 999999999 < row.TokiDofukenYoyugakuYokukiKurikoshigaku Then
            Return True
        End If
        If row.TokiShichosonYoyugakuZenkikurikoshigaku < -99999999 OrElse 999999999 < row.TokiShichosonYoyugakuZenkikurikoshigaku Then
            Return True
        End If
        If row.TokiShichosonYoyugakuTokiShiyogaku < -99999999 OrElse 999999999 < row.TokiShichosonYoyugakuTokiShiyogaku Then
            Return True
        End If
        If row.TokiShichosonYoyugakuYokukiKurikoshigaku < -99999999 OrElse 999999999 < row.TokiShichosonYoyugakuYokukiKurikoshigaku Then
            Return True
        End If
        If row.TokiSubYoyugakuZenkikurikoshigaku < -99999999 OrElse 999999999 < row.TokiSubYoyugakuZenkikurikoshigaku Then
            Return True
        End If
        If row.TokiSubYoyugakuTokiShiyogaku < -99999999 OrElse 999999999 < row.TokiSubYoyugakuTokiShiyogaku Then
            Return True
        End If
        If row.TokiSubYoyugakuYokukiKurikoshigaku < -99999999 OrElse 999999999 < row.TokiSubYoyugakuYokukiKurikoshigaku Then
            Return True
        End If
        If row.TokiKojoGendogakuOverZenkikurikoshigaku < -99999999 OrElse 999999999 < row.TokiKojoGendogakuOverZenkikurikoshigaku Then
            Return True
        End If
        If row.TokiKojoGendogakuOverTokishiyogakuSoto < -99999999 OrElse 999999999 < row.TokiKojoGendogakuOverTokishiyogakuSoto Then
            Return True
        End If
        If row.TokiKojoGendogakuOverTokishiyogaku < -99999999 OrElse 999999999 < row.TokiKojoGendogakuOverTokishiyogaku Then
            Return True
        End If
        If row.TokiKojoGendogakuOverYokukiKurikoshigaku < -99999999 OrElse 999999999 < row.TokiKojoGendogakuOverYokukiKurikoshigaku Then
            Return True
        End If

        ' Each detail row is checked for its thirteen carry-forward amounts. An empty detail table
        ' adds no checks, so only the header decides the layer.
        For Each b06x03meisaiRow As HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow In b06x03MeisaiData.M_HtsB06x03Meisai.Rows
            If b06x03meisaiRow.KokuzeiYoyugakuZenkikurikoshigaku < -99999999 OrElse 999999999 < b06x03meisaiRow.KokuzeiYoyugakuZenkikurikoshigaku Then
                Return True
            End If
            If b06x03meisaiRow.KokuzeiYoyugakuTokiShiyogaku < -99999999 OrElse 999999999 < b06x03meisaiRow.KokuzeiYoyugakuTokiShiyogaku Then
                Return True
            End If
            If b06x03meisaiRow.KokuzeiYoyugakuYokukiKurikoshigaku < -99999999 OrElse 999999999 < b06x03meisaiRow.KokuzeiYoyugakuYokukiKurikoshigaku Then
                Return True
            End If
            If b06x03meisaiRow.DofukenYoyugakuZenkikurikoshigaku < -99999999 OrElse 999999999 < b06x03meisaiRow.DofukenYoyugakuZenkikurikoshigaku Then
                Return True
            End If
            If b06x03meisaiRow.DofukenYoyugakuTokiShiyogaku < -99999999 OrElse 999999999 < b06x03meisaiRow.DofukenYoyugakuTokiShiyogaku Then
                Return True
            End If
            If b06x03meisaiRow.DofukenYoyugakuYokukiKurikoshigaku < -99999999 OrElse 999999999 < b06x03meisaiRow.DofukenYoyugakuYokukiKurikoshigaku Then
                Return True
            End If
            If b06x03meisaiRow.ShichosonYoyugakuZenkikurikoshigaku < -99999999 OrElse 999999999 < b06x03meisaiRow.ShichosonYoyugakuZenkikurikoshigaku Then
                Return True
            End If
            If b06x03meisaiRow.ShichosonYoyugakuTokiShiyogaku < -99999999 OrElse 999999999 < b06x03meisaiRow.ShichosonYoyugakuTokiShiyogaku Then
                Return True
            End If
            If b06x03meisaiRow.ShichosonYoyugakuYokukiKurikoshigaku < -99999999 OrElse 999999999 < b06x03meisaiRow.ShichosonYoyugakuYokukiKurikoshigaku Then
                Return True
            End If

            If b06x03meisaiRow.KojoGendogakuOverZenkikurikoshigaku < -99999999 OrElse 999999999 < b06x03meisaiRow.KojoGendogakuOverZenkikurikoshigaku Then
                Return True
            End If
            If b06x03meisaiRow.KojoGendogakuOverTokiShiyogakuSoto < -99999999 OrElse 999999999 < b06x03meisaiRow.KojoGendogakuOverTokiShiyogakuSoto Then
                Return True
            End If
            If b06x03meisaiRow.KojoGendogakuOverTokiShiyogaku < -99999999 OrElse 999999999 < b06x03meisaiRow.KojoGendogakuOverTokiShiyogaku Then
                Return True
            End If
            If b06x03meisaiRow.KojoGendogakuOverYokukiKurikoshigaku < -99999999 OrElse 999999999 < b06x03meisaiRow.KojoGendogakuOverYokukiKurikoshigaku Then
                Return True
            End If
        Next

        ' Reached only when no header or detail amount was out of range, which selects layer A.
        Return False

    End Function

    ''' <summary>
    ''' Writes the period, the name and every header amount. It also shows one group of strike-line
    ''' objects and hides the other for both the prefecture and municipal rate lines, based on the
    ''' first settings row.
    ''' </summary>
    Private Sub EditData(report As Framework.Report.Engine.EngineBase,
                         b06x03Data As HtsB06x03Data, c07x02Data As HtsC07x02Data)

        ' The typed row is held as a plain DataRow so SetMoneyValue can fetch columns by name.
        ' Each object name passed below must therefore also be a column name in M_HtsB06x03.
        Dim row As DataRow = b06x03Data.M_HtsB06x03(0)

        ' The period bounds and the name come from UserContext.Komonsaki, not from the datasets.
        ' Both dates are built with the two CreateDateString flags set to False.
        ReportText(report, "FromJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
        ReportText(report, "ToJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
        ReportText(report, "KomonsakiName", UserContext.Komonsaki.Name)

        SetMoneyValue(report, "KojoGendogakuHojinzei", row)
        SetMoneyValue(report, "KojoGendogakuChihoHojinzei", row)
        SetMoneyValue(report, "KojoGendogakuDofukenZei", row)
        ' When the flag is False, both Left objects are hidden and the Right and Right2 objects
        ' are shown. Otherwise the reverse applies. Each name is set as an "-O"/"-U" pair, so all
        ' six objects are set explicitly on either path.
        If c07x02Data.M_HtsC07x02(0).SeireiDofukenTekiyoUmu = False Then
            report.Visible("KojoGendogakuDofukenZeiritsuPrintDelLineKbnLeft-O", False)
            report.Visible("KojoGendogakuDofukenZeiritsuPrintDelLineKbnLeft-U", False)
            report.Visible("KojoGendogakuDofukenZeiritsuPrintDelLineKbnRight-O", True)
            report.Visible("KojoGendogakuDofukenZeiritsuPrintDelLineKbnRight-U", True)
            report.Visible("KojoGendogakuDofukenZeiritsuPrintDelLineKbnRight2-O", True)
            report.Visible("KojoGendogakuDofukenZeiritsuPrintDelLineKbnRight2-U", True)
        Else
            report.Visible("KojoGendogakuDofukenZeiritsuPrintDelLineKbnLeft-O", True)
            report.Visible("KojoGendogakuDofukenZeiritsuPrintDelLineKbnLeft-U", True)
            report.Visible("KojoGendogakuDofukenZeiritsuPrintDelLineKbnRight-O", False)
            report.Visible("KojoGendogakuDofukenZeiritsuPrintDelLineKbnRight-U", False)
            report.Visible("KojoGendogakuDofukenZeiritsuPrintDelLineKbnRight2-O", False)
            report.Visible("KojoGendogakuDofukenZeiritsuPrintDelLineKbnRight2-U", False)
        End If

        SetMoneyValue(report, "KojoGendogakuShichosonZei", row)
        ' Same switch as for the prefecture line, driven by the settings row's
        ' SeireiShichosonTekiyoUmu flag instead. The settings table needs at least one row for
        ' this lookup.
        If c07x02Data.M_HtsC07x02(0).SeireiShichosonTekiyoUmu = False Then
            report.Visible("KojoGendogakuShichosonZeiritsuPrintDelLineKbnLeft-O", False)
            report.Visible("KojoGendogakuShichosonZeiritsuPrintDelLineKbnLeft-U", False)
            report.Visible("KojoGendogakuShichosonZeiritsuPrintDelLineKbnRight-O", True)
            report.Visible("KojoGendogakuShichosonZeiritsuPrintDelLineKbnRight-U", True)
            report.Visible("KojoGendogakuShichosonZeiritsuPrintDelLineKbnRight2-O", True)
            report.Visible("KojoGendogakuShichosonZeiritsuPrintDelLineKbnRight2-U", True)
        Else
            report.Visible("KojoGendogakuShichosonZeiritsuPrintDelLineKbnLeft-O", True)
            report.Visible("KojoGendogakuShichosonZeiritsuPrintDelLineKbnLeft-U", True)
            report.Visible("KojoGendogakuShichosonZeiritsuPrintDelLineKbnRight-O", False)
            report.Visible("KojoGendogakuShichosonZeiritsuPrintDelLineKbnRight-U", False)
            report.Visible("KojoGendogakuShichosonZeiritsuPrintDelLineKbnRight2-O", False)
            report.Visible("KojoGendogakuShichosonZeiritsuPrintDelLineKbnRight2-U", False)
        End If

        SetMoneyValue(report, "KojoGendogakuTotal", row)
        SetMoneyValue(report, "KojoForeignHojinZeigaku", row)
        SetMoneyValue(report, "KojoYoyuGakuKokuzei", row)
        SetMoneyValue(report, "KojoYoyuGakuDofukenZei", row)
        SetMoneyValue(report, "KojoYoyuGakuShichosonZei", row)
        SetMoneyValue(report, "KojoYoyuGaku", row)
        SetMoneyValue(report, "KojoGendogakuOver", row)

        ' These 32 amounts are exactly the ones IsShukushoLayer range-checks. A value too wide for
        ' layer A is therefore printed on a form already switched to layer B.
        SetMoneyValue(report, "TotalKokuzeiYoyugakuZenkikurikoshigaku", row)
        SetMoneyValue(report, "TotalKokuzeiYoyugakuTokiShiyogaku", row)
        SetMoneyValue(report, "TotalKokuzeiYoyugakuYokukiKurikoshigaku", row)
        SetMoneyValue(report, "TotalDofukenYoyugakuZenkikurikoshigaku", row)
        SetMoneyValue(report, "TotalDofukenYoyugakuTokiShiyogaku", row)
        SetMoneyValue(report, "TotalDofukenYoyugakuYokukiKurikoshigaku", row)
        SetMoneyValue(report, "TotalShichosonYoyugakuZenkikurikoshigaku", row)
        SetMoneyValue(report, "TotalShichosonYoyugakuTokiShiyogaku", row)
        SetMoneyValue(report, "TotalShichosonYoyugakuYokukiKurikoshigaku", row)
        SetMoneyValue(report, "TotalSubYoyugakuZenkikurikoshigaku", row)
        SetMoneyValue(report, "TotalSubYoyugakuTokiShiyogaku", row)
        SetMoneyValue(report, "TotalSubYoyugakuYokukiKurikoshigaku", row)
        SetMoneyValue(report, "TotalYoyugakuZenkikurikoshigaku", row)
        SetMoneyValue(report, "TotalYoyugakuTokiShiyogakuSoto", row)
        SetMoneyValue(report, "TotalYoyugakuTokiShiyogaku", row)
        SetMoneyValue(report, "TotalYoyugakuYokukiKurikoshigaku", row)
        SetMoneyValue(report, "TokiKokuzeiYoyugakuZenkikurikoshigaku", row)
        SetMoneyValue(report, "TokiKokuzeiYoyugakuTokiShiyogaku", row)
        SetMoneyValue(report, "TokiKokuzeiYoyugakuYokukiKurikoshigaku", row)
        SetMoneyValue(report, "TokiDofukenYoyugakuZenkikurikoshigaku", row)
        SetMoneyValue(report, "TokiDofukenYoyugakuTokiShiyogaku", row)
        SetMoneyValue(report, "TokiDofukenYoyugakuYokukiKurikoshigaku", row)
        SetMoneyValue(report, "TokiShichosonYoyugakuZenkikurikoshigaku", row)
        SetMoneyValue(report, "TokiShichosonYoyugakuTokiShiyogaku", row)
        SetMoneyValue(report, "TokiShichosonYoyugakuYokukiKurikoshigaku", row)
        SetMoneyValue(report, "TokiSubYoyugakuZenkikurikoshigaku", row)
        SetMoneyValue(report, "TokiSubYoyugakuTokiShiyogaku", row)
        SetMoneyValue(report, "TokiSubYoyugakuYokukiKurikoshigaku", row)
        SetMoneyValue(report, "TokiKojoGendogakuOverZenkikurikoshigaku", row)
        SetMoneyValue(report, "TokiKojoGendogakuOverTokishiyogakuSoto", row)
        SetMoneyValue(report, "TokiKojoGendogakuOverTokishiyogaku", row)
        SetMoneyValue(report, "TokiKojoGendogakuOverYokukiKurikoshigaku", row)

        ' This literal is written with report.Text directly, not through ReportText. Only
        ' "DEN-TEKIYONENDO" gets it, with no "-S" twin, and only when the Etax flag is on;
        ' otherwise the object is left as the form holds it.
        If ReportCommonInfo.Instance.Etax Then
            report.Text("DEN-TEKIYONENDO", "令七・四・一")
        End If

    End Sub

    ''' <summary>
    ''' Walks the detail rows in table order and writes each into its own numbered slot group. Row
    ''' one fills the "(01)" objects, row two the "(02)" objects, and so on.
    ''' </summary>
    Private Sub EditMeisaiData(report As Framework.Report.Engine.EngineBase, data As HtsB06x03MeisaiData)

        Dim idx As Integer
        ' The counter is one-based and rises by exactly one per row. Each object name gets a
        ' two-digit suffix, so slot 10 is "(10)".
        idx = 1
        Dim tmpHtsB06x03MeisaiRow As HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow
        For Each tmpRow As DataRow In data.M_HtsB06x03Meisai.Rows
            tmpHtsB06x03MeisaiRow = CType(tmpRow, HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow)
            ' Period dates are split into year, month and day objects. A null date leaves that
            ' row's date objects unwritten, not blanked.
            SetDateValue(report, "JigyoNendoFrom", tmpRow, idx)
            SetDateValue(report, "JigyoNendoTo", tmpRow, idx)
            SetMoneyValue(report, "KokuzeiYoyugakuZenkikurikoshigaku", tmpRow, idx)
            SetMoneyValue(report, "KokuzeiYoyugakuTokiShiyogaku", tmpRow, idx)
            SetMoneyValue(report, "DofukenYoyugakuZenkikurikoshigaku", tmpRow, idx)
            SetMoneyValue(report, "DofukenYoyugakuTokiShiyogaku", tmpRow, idx)
            SetMoneyValue(report, "ShichosonYoyugakuZenkikurikoshigaku", tmpRow, idx)
            SetMoneyValue(report, "ShichosonYoyugakuTokiShiyogaku", tmpRow, idx)
            SetMoneyValue(report, "KojoGendogakuOverZenkikurikoshigaku", tmpRow, idx)
            SetMoneyValue(report, "KojoGendogakuOverTokiShiyogakuSoto", tmpRow, idx)
            SetMoneyValue(report, "KojoGendogakuOverTokiShiyogaku", tmpRow, idx)

            ' The four YokukiKurikoshigaku amounts are written only from the second row on. With
            ' three detail rows, slots "(02)" and "(03)" receive them, while the "(01)" objects
            ' keep whatever the form already holds.
            If idx > 1 Then
                SetMoneyValue(report, "KokuzeiYoyugakuYokukiKurikoshigaku", tmpRow, idx)
                SetMoneyValue(report, "DofukenYoyugakuYokukiKurikoshigaku", tmpRow, idx)
                SetMoneyValue(report, "ShichosonYoyugakuYokukiKurikoshigaku", tmpRow, idx)
                SetMoneyValue(report, "KojoGendogakuOverYokukiKurikoshigaku", tmpRow, idx)
            End If

            idx += 1
        Next

    End Sub

    ''' <summary>
    ''' The column read is always the unsuffixed name. Only the report object name gets the slot
    ''' suffix, so one column name serves every detail slot.
    ''' </summary>
    Private Sub SetMoneyValue(report As Framework.Report.Engine.EngineBase,
        targetObjectName As String, sourceRow As DataRow, Optional idx As Integer = -1)

        Dim sourceColumnName As String = targetObjectName
        ' The default idx of -1 marks a header field with no suffix. For example, idx 3 turns
        ' "KokuzeiYoyugakuTokiShiyogaku" into the object "KokuzeiYoyugakuTokiShiyogaku(03)", while
        ' the value still comes from column "KokuzeiYoyugakuTokiShiyogaku".
        If idx <> -1 Then targetObjectName = String.Format("{0}({1:00})", targetObjectName, idx)
        ' The raw column value goes through NDec, then through RSetFormat with the digit-grouping
        ' pattern "#,###,###,###,###" and width 19. The result is written to the object and its
        ' "-S" twin.
        ReportText(report, targetObjectName, RSetFormat(NDec(sourceRow(sourceColumnName)), "#,###,###,###,###", 19, True))

    End Sub

    ''' <summary>
    ''' Unlike SetMoneyValue, this always takes a slot index, because it is only used for detail
    ''' rows. The same column value is formatted three times with different format codes.
    ''' </summary>
    Private Sub SetDateValue(report As Framework.Report.Engine.EngineBase,
        targetObjectName As String, sourceRow As DataRow, idx As Integer)

        ' A DBNull date writes nothing at all, so none of the six year, month and day objects
        ' (with their twins) are touched for that slot.
        If sourceRow(targetObjectName) Is DBNull.Value Then Return

        ' For example, idx 2 with "JigyoNendoFrom" targets "JigyoNendoFrom-Year(02)",
        ' "JigyoNendoFrom-Month(02)" and "JigyoNendoFrom-Day(02)". The "-Year" object uses the
        ' "gy" format code, and the others use "m" and "d".
        Dim targetIdx As String = String.Format("({0:00})", idx)
        ReportText(report, String.Format("{0}-Year{1}", targetObjectName, targetIdx),
                    HtsReportCommon.CreateDateStringYmd(sourceRow(targetObjectName), "gy"))
        ReportText(report, String.Format("{0}-Month{1}", targetObjectName, targetIdx),
                   HtsReportCommon.CreateDateStringYmd(sourceRow(targetObjectName), "m"))
        ReportText(report, String.Format("{0}-Day{1}", targetObjectName, targetIdx),
                   HtsReportCommon.CreateDateStringYmd(sourceRow(targetObjectName), "d"))

    End Sub

    ''' <summary>
    ''' Declared Shadows, so every ReportText call made inside this class goes through this version
    ''' rather than the inherited one. Each value is written twice: to the named object and to the
    ''' same name with "-S" appended. That makes every field filled by the Edit, Set and date
    ''' helpers a pair of objects.
    ''' </summary>
    Private Shadows Sub ReportText(report As Framework.Report.Engine.EngineBase, targetObjectName As String, value As Object)

        report.Text(targetObjectName, value)
        report.Text(targetObjectName & "-S", value)

    End Sub

End Class

End Namespace
