' Prints one form page for each row of the base table, first adding a blank row when that table is
' empty so that a single page is still produced. Two editors fill each page in turn, sharing the
' caller's user context and the same page index. The first editor also receives three lookup
' tables, which are disposed after all pages are printed.
Namespace Pap05.Hts.Report2025
Public Class HtsYoteiDofukenSono2DenEdit

    Inherits Framework.Report.Engine.EditBase

    Private Const formID As String = "HTCY6300Sono2"
    Private Const useLayer As String = "A,B,C,DEN"
    Private Const myBaseTable As String = "M_HtsYoteiDofukenSono2"

    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)

        Dim data As DataSet = info.Data
        Dim edit As HtsYoteiDofukenSono2Edit
        Dim edit2 As HtsYoteiDofukenSono2JiyoEdit

        If data.Tables(myBaseTable).Rows.Count = 0 Then
            ' データが1件も無い場合、新規にレコードを作成する
            Dim tmpDatas As New Hts.Data2025.HtsYoteiDofukenSono2Data

            Dim row As Hts.Data2025.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row
            row = tmpDatas.M_HtsYoteiDofukenSono2.NewM_HtsYoteiDofukenSono2Row
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID

            row.TodofukenCode = String.Empty
            tmpDatas.M_HtsYoteiDofukenSono2.AddM_HtsYoteiDofukenSono2Row(row)

            data.Merge(tmpDatas.M_HtsYoteiDofukenSono2)
        End If

        edit = New HtsYoteiDofukenSono2Edit
        edit2 = New HtsYoteiDofukenSono2JiyoEdit
        edit.UserContext = Me.UserContext
        edit2.UserContext = Me.UserContext

        ' Only edit receives these lookup tables; edit2 gets none here.
        edit.seimokuData.Merge(data.Tables("M_DssELtaxNozeishaZeimokuInfo"))
        edit.kanriData.Merge(data.Tables("M_DssELtaxZeimuJimusho"))
        edit.tblCmmKomonsakiKeiriTantosha.Merge(data.Tables("M_CmmKomonsakiKeiriTantosha"))

        For i As Integer = 0 To data.Tables(myBaseTable).Rows.Count - 1
            ' Both editors take the row index (the third row gives 2), so they work on the same
            ' page.
            edit.currentPage = i
            edit2.currentPage = i
            report.FormOpen(formID, False)
            Try
                report.LayerSet(useLayer)

                Me.PositionSetting(report, info)

                edit.EditDataSet(report, info)
                edit2.EditDataSet(report, info)
            Finally
                ' Runs even when an edit throws, so each FormOpen is matched by one FormClose.
                report.FormClose()
            End Try
        Next

        ' Disposed only after the loop, because every page uses them.
        edit.seimokuData.Dispose()
        edit.kanriData.Dispose()
        edit.tblCmmKomonsakiKeiriTantosha.Dispose()

    End Sub

End Class
End Namespace
