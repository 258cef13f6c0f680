' Handles the shift-function-key paging of the breakdown grid, writes screen values into the
' header and detail dataset rows, and runs the save-then-check sequence before a page change. Both
' key handlers first call HtsShityoListCalculation, then move the grid's top row by seven. They
' then pass that row's first-column value to SetHtsShityoListMeisaiPartB. PageSave creates the
' header row before updating the detail row, and PageBeforeSelect relies on that order.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsShityoList
    Inherits frmHtsNoufuListTreePageBase

    ' SF6KEY処理
    Private Sub frmHtsShityolist_SF6KeyDown() Handles Me.SF6KeyDown

        ' Any exception, including a first-column value that CInt cannot convert, is shown as a
        ' message and is not rethrown.
        Try

            ' An empty detail table means the key press does nothing.
            If 0 < HtsNoufuListInputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.Count Then

                'データを保持
                HtsShityoListCalculation()

                'トップ位置を設定
                If HtsNoufuListInputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.Count - 1 < dgdShityosonminzeiUtiwake.TopLeft.MRow + 14 Then
                    ' The top row is clamped so that the last seven rows stay visible. With 20
                    ' rows and the top at 10, 19 < 24, so the top becomes 13.
                    If HtsNoufuListInputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.Count < 7 Then
                        dgdShityosonminzeiUtiwake.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
                    Else
                        dgdShityosonminzeiUtiwake.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(HtsNoufuListInputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.Count - 7, 0, 0)
                    End If
                Else
                    ' With 20 rows and the top at 3, 19 < 17 fails, so the top advances to 10.
                    dgdShityosonminzeiUtiwake.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(dgdShityosonminzeiUtiwake.TopLeft.MRow + 7, 0, 0)
                End If

                ' 分割情報の表示
                SetHtsShityoListMeisaiPartB(CInt(dgdShityosonminzeiUtiwake(dgdShityosonminzeiUtiwake.TopLeft.MRow, 0, 0).Value))
            End If

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ' SF7KEY処理
    Private Sub frmHtsShityoList_SF7KeyDown() Handles Me.SF7KeyDown
        Try

            ' With the top at 5, 5 − 7 < 0, so the top goes to 0. With the top at 10, it goes to
            ' 3.
            If 0 < HtsNoufuListInputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.Count Then

                'データを保持
                HtsShityoListCalculation()

                'トップ位置を設定

                If 0 > dgdShityosonminzeiUtiwake.TopLeft.MRow - 7 Then
                    dgdShityosonminzeiUtiwake.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
                Else
                    dgdShityosonminzeiUtiwake.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(dgdShityosonminzeiUtiwake.TopLeft.MRow - 7, 0, 0)
                End If

                ' 分割情報の表示
                SetHtsShityoListMeisaiPartB(CInt(dgdShityosonminzeiUtiwake(dgdShityosonminzeiUtiwake.TopLeft.MRow, 0, 0).Value))

            End If

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページの保存処理.
    ''' </summary>
    ''' <returns>保存成功:True　保存失敗:False</returns>
    Protected Overrides Function PageSave() As Boolean

        'データセットの更新（作成）
        UpdateHtsShityoList()

        'データセットの更新（作成）
        UpdateHtsShityoListMeisai(txtMeisaiNo.Text)

        ' Always reports success; neither update step returns a failure.
        Return True

    End Function

    ''' <summary>
    ''' データセットの更新.
    ''' </summary>
    Private Sub UpdateHtsShityoList()

        Dim shityoListTable As HtsShityoListData.M_HtsShityoListDataTable = HtsNoufuListInputData.HtsShityoListData.M_HtsShityoList

        ' A header row is added only when the table is empty, and existing rows are never changed
        ' here. The keys come from UserContext.
        If shityoListTable.Count <= 0 Then
            Dim row As HtsShityoListData.M_HtsShityoListRow
            row = shityoListTable.NewM_HtsShityoListRow
            ' 事務所ID
            row.JimushoID = UserContext.JimushoID
            ' 内部ID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            shityoListTable.AddM_HtsShityoListRow(row)

        End If
    End Sub

    ''' <summary>
    ''' データセットの更新.
    ''' </summary>
    Private Sub UpdateHtsShityoListMeisai(ByVal No As String)

        ' 画面の値をデータセットする
        Dim htsShityoListMeisaiRow As HtsShityoListMeisaiData.M_HtsShityoListMeisaiRow = Nothing
        ' An empty number skips the lookup, leaving the row Nothing so no fields are written. A
        ' non-numeric number makes CInt throw.
        If Not No.Equals("") Then
            htsShityoListMeisaiRow = HtsNoufuListInputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, CInt(No))
        End If

        ' If no detail row matches the office, internal ID and detail number, the screen values
        ' are dropped.
        If Not htsShityoListMeisaiRow Is Nothing Then

            ' An empty box stores a database null instead of zero. Otherwise the value is
            ' converted with CDec.
            If txtHojinzeiWarigaku6.Value Is Nothing _
                        Then
                htsShityoListMeisaiRow.SetHojinRaikiyoteiNofuNull()
            Else
                htsShityoListMeisaiRow.HojinRaikiyoteiNofu = CDec(txtHojinzeiWarigaku6.Value)
            End If

            ' Records whether the amount was overwritten by hand, stored separately from the
            ' amount itself.
            htsShityoListMeisaiRow.HojinRaikiyoteiNofuKbn = txtHojinzeiWarigaku6.IsOverWrite

            If txtKintoWarigaku6.Value Is Nothing _
                        Then
                htsShityoListMeisaiRow.SetKintoRaikiyoteiNofuNull()
            Else
                htsShityoListMeisaiRow.KintoRaikiyoteiNofu = CDec(txtKintoWarigaku6.Value)
            End If

            ' 均等割額区分
            htsShityoListMeisaiRow.KintoRaikiyoteiNofuKbn = txtKintoWarigaku6.IsOverWrite
        End If
    End Sub

    ''' <summary>
    ''' ページの選択前処理.
    ''' </summary>
    ''' <returns>選択成功:True　選択失敗:False</returns>
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try

            ' The result is ignored because PageSave always returns True.
            PageSave()

            'データを保持
            HtsShityoListCalculation()

            ' When PageCheck fails, or an exception is caught, the function ends without an
            ' explicit Return. It therefore yields the Boolean default False, which blocks the
            ' selection.
            If Me.PageCheck Then
                Return True
            End If

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

End Class
