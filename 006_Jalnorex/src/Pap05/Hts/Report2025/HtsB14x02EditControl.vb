' Builds the itemized donation-deduction schedule and its detail pages. In e-Tax mode the whole
' job goes to HtsB14x02DenEdit. Otherwise HtsB14x02Edit edits the main form. The rows of table
' M_HtsB14x02Meisai are then regrouped into a new dataset, which HtsB14x02MeisaiEdit prints.
' Regrouping takes the source rows by MeisaiKbn '0', '1' and '2' in that order, and each group
' with enough rows becomes a header row, copies of its detail rows and a subtotal row. One running
' counter is passed through all groups, so MeisaiID values stay consecutive and 1-based across the
' whole output.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' （別表第二）寄附金控除額の内訳明細書(付表)
    ''' </summary>
    <ClassVersionAttribute("1.2.0")> _
    Public Class HtsB14x02EditControl
        Inherits Framework.Report.Engine.EditBase

        Const ClassName As String = "HtsB14x02EditControl"

        ''' <summary>
        ''' 帳票編集処理
        ''' </summary>
        ''' <param name="Report">エンジンのインスタンス</param>
        ''' <param name="info">出力情報</param>
        ''' <remarks></remarks>
        Public Overrides Sub OutputEdit(ByVal Report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)

            ' Only the non-e-Tax branch builds the regrouped dataset and prints separate detail
            ' pages.
            If ReportCommonInfo.Instance.Etax Then
                'データセット作成
                Dim B14 As New HtsB14x02DenEdit
                B14.UserContext = Me.UserContext
                'データを用いて帳票を編集
                B14.OutputEdit(Report, info)
            Else
                Dim B14 As New HtsB14x02Edit
                B14.UserContext = Me.UserContext
                B14.OutputEdit(Report, info)

                '明細部生成
                Dim Meisai As New Data2025.HtsB14x02MeisaiData
                ' Merge brings the raw detail table from the output data into a typed dataset, so
                ' CreateMeisai can filter it by MeisaiKbn.
                Meisai.Merge(info.Data.Tables("M_HtsB14x02Meisai"))
                Dim MeisaiOutputData As Data2025.HtsB14x02MeisaiData = CreateMeisai(Meisai)

                ' The regrouped dataset can be empty, because a group adds nothing unless it has
                ' four or more source rows. In that case no detail pages are opened at all.
                If (0 < MeisaiOutputData.M_HtsB14x02Meisai.Count) Then
                    Dim B14MeisaiEdit As New HtsB14x02MeisaiEdit
                    B14MeisaiEdit.UserContext = Me.UserContext
                    B14MeisaiEdit.B14Meisai = MeisaiOutputData
                    B14MeisaiEdit.OutputEdit(Report, info)
                End If
            End If
        End Sub

        ''' <summary>
        ''' Returns a new dataset and only reads the source. Groups are processed in MeisaiKbn order
        ''' 0, 1, 2. Each CreateMeisaiData call returns the next free counter value, which becomes
        ''' the starting value for the following group.
        ''' </summary>
        Private Function CreateMeisai(ByVal srcMeisai As Data2025.HtsB14x02MeisaiData) As Data2025.HtsB14x02MeisaiData
            Dim tarMeisai As New Data2025.HtsB14x02MeisaiData

            Dim MeisaiId As Integer = 0

            '出力する明細があれば作成
            Dim titleRow As Data2025.HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow() = _
                CType(srcMeisai.M_HtsB14x02Meisai.Select("MeisaiKbn='0'"), Data2025.HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow())
            ' 3 < Length means four or more rows. A group with three or fewer rows is left out
            ' entirely, header and subtotal included.
            If Not titleRow Is Nothing AndAlso 3 < titleRow.Length Then
                MeisaiId = CreateMeisaiData(titleRow, tarMeisai, MeisaiId)
            End If

            Dim titleRow1 As Data2025.HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow() = _
                CType(srcMeisai.M_HtsB14x02Meisai.Select("MeisaiKbn='1'"), Data2025.HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow())
            If Not titleRow1 Is Nothing AndAlso 3 < titleRow1.Length Then
                MeisaiId = CreateMeisaiData(titleRow1, tarMeisai, MeisaiId)
            End If

            Dim titleRow2 As Data2025.HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow() = _
                CType(srcMeisai.M_HtsB14x02Meisai.Select("MeisaiKbn='2'"), Data2025.HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow())
            If Not titleRow2 Is Nothing AndAlso 3 < titleRow2.Length Then
                MeisaiId = CreateMeisaiData(titleRow2, tarMeisai, MeisaiId)
            End If

            Return tarMeisai
        End Function

        ''' <summary>
        ''' Appends one group and returns the advanced counter. With five source rows and meisaiId
        ''' 0, the header gets MeisaiID 1 and the counter becomes 1. Indices 2, 3 and 4 are copied
        ''' as MeisaiID 2, 3 and 4, and the counter becomes 4. The subtotal gets MeisaiID 5 and 5 is
        ''' returned, so the next group's header gets 6.
        ''' </summary>
        Private Function CreateMeisaiData(ByVal srcRow() As Data2025.HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow, _
                                        ByVal tarMeisai As Data2025.HtsB14x02MeisaiData, ByVal meisaiId As Integer) As Integer

            AddHeaderRow(tarMeisai, meisaiId)

            meisaiId += 1

            ' The subtotal sums KifuGaku of the copied rows only. The loop below starts at index
            ' 2, so the first two source rows of a group are never copied. Because the caller
            ' requires four or more rows, each header is followed by at least two detail rows.
            Dim kifugakuSubTotal As Decimal = 0

            '明細出力
            For rowIdx As Integer = 2 To srcRow.Length - 1
                Dim tarRow As Data2025.HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow = tarMeisai.M_HtsB14x02Meisai.NewM_HtsB14x02MeisaiRow

                CopyRow(srcRow(rowIdx), tarRow, meisaiId)
                tarMeisai.M_HtsB14x02Meisai.AddM_HtsB14x02MeisaiRow(tarRow)
                kifugakuSubTotal += tarRow.KifuGaku
                meisaiId += 1
            Next

            '小計出力
            AddSubTotalRow(tarMeisai, meisaiId, kifugakuSubTotal)
            ' The counter must also step past the subtotal, or the next group's header would reuse
            ' its MeisaiID.
            meisaiId += 1

            Return meisaiId
        End Function

        ''' <summary>
        ''' MeisaiKbn is copied unchanged. It is non-null here because the source rows were selected
        ''' by a MeisaiKbn value, and the detail printer relies on that to treat the row as a detail
        ''' line. MeisaiID is meisaiid + 1, matching the 1-based numbering of header and subtotal
        ''' rows.
        ''' </summary>
        Private Sub CopyRow(ByVal srcrow As Data2025.HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow, _
                            ByVal tarRow As Data2025.HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow, ByVal meisaiid As Integer)

            tarRow.JimushoID = srcrow.JimushoID
            tarRow.NaibuID = srcrow.NaibuID
            tarRow.MeisaiID = meisaiid + 1
            tarRow.MeisaiKbn = srcrow.MeisaiKbn
            tarRow.NShiteiKifuOrShishutsuDate = srcrow.NShiteiKifuOrShishutsuDate
            tarRow.NShiteiKifusakiOrJutakushaName = srcrow.NShiteiKifusakiOrJutakushaName
            tarRow.NShiteiAddress = srcrow.NShiteiAddress
            tarRow.NShiteiShitoOrShintakuName = srcrow.NShiteiShitoOrShintakuName
            tarRow.NKifuGaku = srcrow.NKifuGaku

        End Sub

        ''' <summary>
        ''' The header carries no data values. MeisaiKbn is explicitly set to null and no name is
        ''' set. The detail printer uses this to recognise a title line, and it then takes the label
        ''' set from the row that follows.
        ''' </summary>
        Private Sub AddHeaderRow(ByVal tarMeisai As Data2025.HtsB14x02MeisaiData, ByVal meisaiId As Integer)

            Dim headrow As Data2025.HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow = tarMeisai.M_HtsB14x02Meisai.NewM_HtsB14x02MeisaiRow

            headrow.JimushoID = UserContext.JimushoID
            headrow.NaibuID = UserContext.Komonsaki.NaibuID
            headrow.MeisaiID = meisaiId + 1
            headrow.SetMeisaiKbnNull()

            tarMeisai.M_HtsB14x02Meisai.AddM_HtsB14x02MeisaiRow(headrow)
        End Sub

        ''' <summary>
        ''' The subtotal row is recognised downstream by the literal name 小計, not by a flag, so this
        ''' text must match the check in HtsB14x02MeisaiEdit.GetMeisaiShurui. MeisaiKbn is not
        ''' assigned here.
        ''' </summary>
        Private Sub AddSubTotalRow(ByVal tarMeisai As Data2025.HtsB14x02MeisaiData, ByVal meisaiId As Integer, ByVal kifugakuSubTotal As Decimal)

            Dim headrow As Data2025.HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow = tarMeisai.M_HtsB14x02Meisai.NewM_HtsB14x02MeisaiRow

            headrow.JimushoID = UserContext.JimushoID
            headrow.NaibuID = UserContext.Komonsaki.NaibuID
            headrow.MeisaiID = meisaiId + 1
            headrow.ShiteiKifusakiOrJutakushaName = "小計"
            headrow.KifuGaku = kifugakuSubTotal

            tarMeisai.M_HtsB14x02Meisai.AddM_HtsB14x02MeisaiRow(headrow)
        End Sub

    End Class

End Namespace
