' Resets the intermediate-return form tables and computes an adjusted due date. Each Clear method
' leaves a form alone when its table has no rows. Otherwise it rebuilds that dataset's first table
' as one row keyed by the current office ID, NewNaibuID and page 1, with every Boolean column set
' to False, so that later code can read Rows(0). GetChoseiDate adds two months to a base date,
' then moves the result off weekends and off the span from December 29 through January 3.
Imports Jalnorex.Pap05.Common.Util
Imports Jalnorex.Pap05.Framework.Db
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Common.Util
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025

Namespace Pap05.Hts.BusinessLogic2025
Partial Public Class HtsTransferHojinLogic


    '*********************************************************************************
    '*　機能：中間申告用データ処理
    '*********************************************************************************

    ''' <summary>人文連番をクリア</summary>
    ''' <param name="transData">HLデータセット</param>
    Private Sub ClearHtsWB16x09(transData As HtsTransferHojinLogicResultData)
        ' Only a table that already holds rows is reset, so an empty form stays empty.
        If transData.HtsWB16x09Data.M_HtsWB16x09.Count = 0 Then
            Exit Sub
        End If
        InitializeWordProcesserNewRow(transData.HtsWB16x09Data)
    End Sub

    ''' <summary>人文連番をクリア</summary>
    ''' <param name="transData">HLデータセット</param>
    Private Sub ClearHtsWB17x04(transData As HtsTransferHojinLogicResultData)
        If transData.HtsWB17x04Data.M_HtsWB17x04.Count = 0 Then
            Exit Sub
        End If
        InitializeWordProcesserNewRow(transData.HtsWB17x04Data)
    End Sub

    ''' <summary>人文連番をクリア</summary>
    ''' <param name="transData">HLデータセット</param>
    Private Sub ClearHtsWC07x03(transData As HtsTransferHojinLogicResultData)
        If transData.HtsWC07x03Data.M_HtsWC07x03.Count = 0 Then
            Exit Sub
        End If
        InitializeWordProcesserNewRow(transData.HtsWC07x03Data)
    End Sub

    ''' <summary>人文連番をクリア</summary>
    ''' <param name="transData">HLデータセット</param>
    Private Sub ClearHtsWC20x05(transData As HtsTransferHojinLogicResultData)
        If transData.HtsWC20x05Data.M_HtsWC20x05.Count = 0 Then
            Exit Sub
        End If
        InitializeWordProcesserNewRow(transData.HtsWC20x05Data)
    End Sub

    ''' <summary>DataInitialize後初期データを作列.DataInitialize後は.DataSetはClearされて
    ''' RowCount=0となっているので、ClearHtsW○（帳票テーブル）メソッド内で無敵に.Rows(0)を
    ''' 参照すると例外が発生する。このため、DataSetの持つテーブルが全てこのメソッドで
    ''' 初期化する。（現状はテーブルは１つしかもっていないのでTable(0)決めうちで実装)</summary>
    Private Sub InitializeWordProcesserNewRow(ds As DataSet)
        ' Only Tables(0) is cleared and refilled; any other table in the dataset is left as it is.
        ds.Tables(0).Clear()
        Dim dr As DataRow = ds.Tables(0).NewRow()
        dr("JimushoID") = MyUserContext.JimushoID
        dr("NaibuID") = NewNaibuID
        dr("PageNumber") = 1
        ' Boolean columns are set to False so they are not DBNull; other columns not set above
        ' keep their defaults.
        For Each column As DataColumn In ds.Tables(0).Columns
            If column.DataType Is GetType(Boolean) Then
                dr(column.ColumnName) = False
            End If
        Next
        ds.Tables(0).Rows.Add(dr)
        ' AcceptChanges marks the new row as Unchanged, so it is not counted as a pending insert.
        ds.AcceptChanges()
    End Sub
    ''' <summary>日付クリッピング</summary>
    Private Function CutTime(dt As Date) As Date
        ' Drops the time part by formatting to yyyy/MM/dd and parsing it back, so 2024/03/05 14:30
        ' becomes 2024/03/05 00:00.
        Return CDate(dt.ToString("yyyy/MM/dd"))
    End Function

    ''' <summary>基準日の翌日が1日の場合は、その翌日に2か月を加算した日の前日。
    ''' それ以外の場合は、基準日に2か月を加算した日</summary>
    Private Function GetChoseiDate(ByVal KijunDate As Date) As Date
        Dim ChoseiDate As Date
        Dim dt As Date

        dt = KijunDate.AddDays(1)
        ' When the base date is a month end, for example 2024/02/29, dt is 2024/03/01, two months
        ' later is 2024/05/01, and one day earlier gives 2024/04/30; plain AddMonths(2) would give
        ' 2024/04/29.
        If dt.Day = 1 Then
            dt = KijunDate.AddDays(1) '課税期間終了日に2か月を加算した日の翌日が、1日の場合，の「加算日」とは、上記算出日の翌日とする。
            ChoseiDate = dt.AddMonths(2).AddDays(-1) '上記で求めた日付に２ヶ月を加算した日の前日。
        Else
            '還付慫慂日又は課税期間終了日に2か月を加算
            ChoseiDate = KijunDate.AddMonths(2)
        End If

        ' With Sunday as the first day, Weekday returns 1 for Sunday and 7 for Saturday, and both
        ' move forward to Monday.
        Select Case Weekday(ChoseiDate, FirstDayOfWeek.Sunday)

            Case 1 '日曜日の場合は月曜日
                ChoseiDate = ChoseiDate.AddDays(1)

            Case 7 '土曜日の場合は月曜日
                ChoseiDate = ChoseiDate.AddDays(2)

        End Select

        ' January 1–3 moves to January 4 of the same year, and December 29–31 moves to January 4
        ' of the next year.
        Select Case ChoseiDate.Month

            Case 1
                If ChoseiDate.Day <= 3 Then
                    ChoseiDate = DateValue(String.Format("{0}/01/04", ChoseiDate.Year))
                End If
            Case 12
                If ChoseiDate.Day >= 29 Then
                    ChoseiDate = DateValue(String.Format("{0}/01/04", ChoseiDate.Year + 1))
                End If
        End Select

        ' The weekend check runs again because January 4 can fall on a weekend; 2025/12/30 becomes
        ' 2026/01/04, a Sunday, and then 2026/01/05.
        Select Case Weekday(ChoseiDate, FirstDayOfWeek.Sunday)

            Case 1 '日曜日の場合は月曜日
                ChoseiDate = ChoseiDate.AddDays(1)

            Case 7 '土曜日の場合は月曜日
                ChoseiDate = ChoseiDate.AddDays(2)

        End Select

        Return ChoseiDate

    End Function
End Class
End Namespace
