' Copies data in both directions between this page's controls and ShinkokushoInputData, and runs
' the page's calculation through a service gateway. The Set methods paint stored detail records
' into the dgdToukiMeisai and dgdZenkiMeisai grids, and the Get methods rebuild the dataset tables
' from the text boxes and grids. Both directions share one grid layout: each detail record takes
' two grid rows, with the name in column 0 of the first row and the other nine fields in columns 0
' to 8 of the second. When a tracked grid cell is left after an edit, CalcBeppyoHtsC06x05x02x04
' runs GetData, the service call, SetCalcData and SetData in that order, so the form shows the
' computed values.
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsC06x05x02x04
    Inherits frmHtsTreePageBase

    '============================================================================
    ' メソッド概要　：   C06_05_02_04へのデータ設定処理を行う。
    '****************************************************************************
    Private Sub SetDataC06x05x02x04xToukiMeisai()
        ' Does nothing when the table is empty, so the grid keeps whatever it already shows.
        ' Otherwise every stored row is written, in table order.
        If 0 < ShinkokushoInputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.Count Then
            ' Turns off repainting while many cells are written; it is turned back on after the
            ' loop.
            dgdToukiMeisai.Redraw = False
            ' Moves the grid's active position to its last data before writing, and again once
            ' writing is done.
            dgdToukiMeisai.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.GotoLastData)
            Dim r As Integer = 0
            For i As Integer = 0 To ShinkokushoInputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.Count - 1
                ' For record i, r equals 2*i. For example, record 2 puts its name in row 4 and its
                ' address and the eight values in row 5.
                With ShinkokushoInputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.Item(i)
                    'HTML名称 : 株式数等明細
                    SetNValue(dgdToukiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 0, r), .NKogaishaName)
                    SetNValue(dgdToukiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 0, r + 1), .NKogaishaAddress)
                    SetNValue(dgdToukiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 1, r + 1), .NHakkoKabu)
                    SetNValue(dgdToukiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 2, r + 1), .NHoyuJikoKabu)
                    SetNValue(dgdToukiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 3, r + 1), .NKansetsuHoyuKabu)
                    SetNValue(dgdToukiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 4, r + 1), .NMochikabuRate)
                    SetNValue(dgdToukiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 5, r + 1), .NHoyuKabuChoboGaku)
                    SetNValue(dgdToukiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 6, r + 1), .NKashitsukeGaku)
                    SetNValue(dgdToukiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 7, r + 1), .NShasaiGaku)
                    SetNValue(dgdToukiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 8, r + 1), .NKashitukeShasaiGaku)
                    ' Steps over the two grid rows this record used.
                    r = r + 2
                End With
            Next
            ' Turns repainting back on now that every record is in the grid.
            dgdToukiMeisai.Redraw = True
            dgdToukiMeisai.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.GotoLastData)
        End If
    End Sub

    ''' <summary>
    ''' Fills the other grid with the same two-rows-per-record layout and mapping as the method
    ''' above, reading from the ZenkiMeisai table instead.
    ''' </summary>
    Private Sub SetDataC06x05x02x04xZenkiMeisai()
        ' Empty table means no cells are written.
        If 0 < ShinkokushoInputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.Count Then
            Dim r As Integer = 0
            For i As Integer = 0 To ShinkokushoInputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.Count - 1
                With ShinkokushoInputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.Item(i)
                    'HTML名称 : 株式数等明細
                    SetNValue(dgdZenkiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 0, r), .NKogaishaName)
                    SetNValue(dgdZenkiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 0, r + 1), .NKogaishaAddress)
                    SetNValue(dgdZenkiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 1, r + 1), .NHakkoKabu)
                    SetNValue(dgdZenkiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 2, r + 1), .NHoyuJikoKabu)
                    SetNValue(dgdZenkiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 3, r + 1), .NKansetsuHoyuKabu)
                    SetNValue(dgdZenkiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 4, r + 1), .NMochikabuRate)
                    SetNValue(dgdZenkiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 5, r + 1), .NHoyuKabuChoboGaku)
                    SetNValue(dgdZenkiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 6, r + 1), .NKashitsukeGaku)
                    SetNValue(dgdZenkiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 7, r + 1), .NShasaiGaku)
                    SetNValue(dgdZenkiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 8, r + 1), .NKashitukeShasaiGaku)
                    r = r + 2
                End With
            Next
            ' Repaints the grid and moves to its last data once all records are written.
            dgdZenkiMeisai.Redraw = True
            dgdZenkiMeisai.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.GotoLastData)
        End If
    End Sub


    ''' <summary>
    ''' Does nothing while IsSettingData is True, so values are not read back while that flag is
    ''' set. Otherwise it refreshes the header table and both detail tables from the controls.
    ''' </summary>
    Private Sub GetData()
        'フォームの入力項目よりデータを取得し、入力項目設定データセットオブジェクトへ格納する
        If Me.IsSettingData = True Then Exit Sub

        ' The header row is handled first, then the two detail tables, each of which is cleared
        ' and rebuilt from its grid.
        Call GetDataC06x05x02x04x()
        Call GetDataC06x05x02x04xToukiMeisai()
        Call GetDataC06x05x02x04xZenkiMeisai()

    End Sub

    ''' <summary>
    ''' Keeps the table at a single row. The first existing row is updated in place, or a new one is
    ''' created when the table is empty.
    ''' </summary>
    Private Sub GetDataC06x05x02x04x()
        Dim row As Data2025.HtsC06x05x02x04Data.M_HtsC06x05x02x04Row
        ' A new row gets the office and client IDs from UserContext only when it is created. An
        ' existing row keeps the IDs it already has.
        If 0 = Me.ShinkokushoInputData.HtsC06x05x02x04Data.M_HtsC06x05x02x04.Count Then
            row = Me.ShinkokushoInputData.HtsC06x05x02x04Data.M_HtsC06x05x02x04.NewM_HtsC06x05x02x04Row
            row.JimushoID = Me.UserContext.JimushoID
            row.NaibuID = Me.UserContext.Komonsaki.NaibuID
        Else
            ' Only row 0 is read and written, and any later rows are left alone.
            row = Me.ShinkokushoInputData.HtsC06x05x02x04Data.M_HtsC06x05x02x04(0)
        End If

        'フォームの入力項目よりデータを取得し、入力項目設定データセットオブジェクトへ格納する
        row.NZenkiJigyoNendoDateFrom = GetNValue(Me.txtZenkiJigyoNendoDateFrom)
        row.NZenkiJigyoNendoDateTo = GetNValue(Me.txtZenkiJigyoNendoDateTo)
        row.NToukiShisanChoboGaku = GetNValue(Me.txtToukiShisanChoboGaku)
        row.NZenkiShisanChoboGaku = GetNValue(Me.txtZenkiShisanChoboGaku)
        row.NToukiShasaiGaku = GetNValue(Me.txtToukiShasaiGaku)
        row.NZenkiShasaiGaku = GetNValue(Me.txtZenkiShasaiGaku)
        ' The new row has not been added yet, so Count is still 0 here exactly when the row was
        ' created above. This makes sure the row is added once.
        If 0 = Me.ShinkokushoInputData.HtsC06x05x02x04Data.M_HtsC06x05x02x04.Count Then
            Me.ShinkokushoInputData.HtsC06x05x02x04Data.M_HtsC06x05x02x04.AddM_HtsC06x05x02x04Row(row)
        End If
        row = Nothing
    End Sub

    ''' <summary>
    ''' Replaces the whole ToukiMeisai table with five rows read from the grid, blank grid rows
    ''' included.
    ''' </summary>
    Private Sub GetDataC06x05x02x04xToukiMeisai()
        'フォームの入力項目よりデータを取得し、入力項目設定データセットオブジェクトへ格納する
        Dim c As Integer
        ' Clearing first means the stored rows always match the grid, with no duplicates from
        ' earlier reads.
        Me.ShinkokushoInputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.Clear()
        c = 0
        Dim row As Data2025.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisaiRow
        ' Always reads five records, MeisaiID 0 to 4, from grid rows 0 to 9 (c = 2*i). For
        ' example, i = 3 reads the name from row 6 and the other fields from row 7.
        For i As Integer = 0 To 4
            row = Me.ShinkokushoInputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.NewM_HtsC06x05x02x04ToukiMeisaiRow
            row.JimushoID = Me.UserContext.JimushoID
            row.NaibuID = Me.UserContext.Komonsaki.NaibuID
            ' The MeisaiID is the record's position in the grid, not a value typed by the user.
            row.MeisaiID = i
            'HTML名称 : 株式数等明細
            row.NKogaishaName = GetNValue(Me.dgdToukiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 0, c))
            row.NKogaishaAddress = GetNValue(Me.dgdToukiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 0, c + 1))
            row.NHakkoKabu = GetNValue(Me.dgdToukiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 1, c + 1))
            row.NHoyuJikoKabu = GetNValue(Me.dgdToukiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 2, c + 1))
            row.NKansetsuHoyuKabu = GetNValue(Me.dgdToukiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 3, c + 1))
            row.NMochikabuRate = GetNValue(Me.dgdToukiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 4, c + 1))
            row.NHoyuKabuChoboGaku = GetNValue(Me.dgdToukiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 5, c + 1))
            row.NKashitsukeGaku = GetNValue(Me.dgdToukiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 6, c + 1))
            row.NShasaiGaku = GetNValue(Me.dgdToukiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 7, c + 1))
            row.NKashitukeShasaiGaku = GetNValue(Me.dgdToukiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 8, c + 1))
            Me.ShinkokushoInputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.AddM_HtsC06x05x02x04ToukiMeisaiRow(row)
            ' Moves to the first row of the next two-row record.
            c = c + 2
        Next
        row = Nothing
    End Sub

    ''' <summary>
    ''' Same rebuild as the method above, for the ZenkiMeisai table and dgdZenkiMeisai grid: clear,
    ''' then five rows from grid rows 0 to 9.
    ''' </summary>
    Private Sub GetDataC06x05x02x04xZenkiMeisai()
        'フォームの入力項目よりデータを取得し、入力項目設定データセットオブジェクトへ格納する
        Dim c As Integer
        ' Removes all existing rows so the table holds only what the grid currently shows.
        Me.ShinkokushoInputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.Clear()
        c = 0
        Dim row As Data2025.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisaiRow
        ' Reads a fixed five records whether or not the grid rows hold data.
        For i As Integer = 0 To 4
            row = Me.ShinkokushoInputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.NewM_HtsC06x05x02x04ZenkiMeisaiRow
            row.JimushoID = Me.UserContext.JimushoID
            row.NaibuID = Me.UserContext.Komonsaki.NaibuID
            row.MeisaiID = i
            'HTML名称 : 株式数等明細
            row.NKogaishaName = GetNValue(Me.dgdZenkiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 0, c))
            row.NKogaishaAddress = GetNValue(Me.dgdZenkiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 0, c + 1))
            row.NHakkoKabu = GetNValue(Me.dgdZenkiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 1, c + 1))
            row.NHoyuJikoKabu = GetNValue(Me.dgdZenkiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 2, c + 1))
            row.NKansetsuHoyuKabu = GetNValue(Me.dgdZenkiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 3, c + 1))
            row.NMochikabuRate = GetNValue(Me.dgdZenkiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 4, c + 1))
            row.NHoyuKabuChoboGaku = GetNValue(Me.dgdZenkiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 5, c + 1))
            row.NKashitsukeGaku = GetNValue(Me.dgdZenkiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 6, c + 1))
            row.NShasaiGaku = GetNValue(Me.dgdZenkiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 7, c + 1))
            row.NKashitukeShasaiGaku = GetNValue(Me.dgdZenkiMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 8, c + 1))
            Me.ShinkokushoInputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.AddM_HtsC06x05x02x04ZenkiMeisaiRow(row)
            c = c + 2
        Next
        row = Nothing
    End Sub

    '============================================================================
    ' メソッド概要　：   空白行ならばTrueを返す
    '****************************************************************************
    Private Function IsBlankMRowTouki(ByVal row As Integer) As Boolean
        ' Only column 0 of the given grid row is checked. A row counts as blank when that cell's
        ' Value is Nothing, even if other columns hold values.
        If Me.dgdToukiMeisai(0, 0, row).Value IsNot Nothing Then Return False
        Return True
    End Function

    ''' <summary>
    ''' Same single-cell test on the dgdZenkiMeisai grid.
    ''' </summary>
    Private Function IsBlankMRowZenki(ByVal row As Integer) As Boolean
        If Me.dgdZenkiMeisai(0, 0, row).Value IsNot Nothing Then Return False
        Return True
    End Function

    '============================================================================
    'Webサービス: 全体計算
    '============================================================================
    Private Sub CalcControlHtsC06x05x02x04()
        'Webサービス 用クラス
        Dim gateway As New Hts.UI.ServiceGateway2025.HtsC06x05x02x04CalcLogicGW

        '返り値格納用
        Dim retData As New DataSet()

        '起動
        retData = gateway.CalcControl(Me.UserContext, ToDataSetShinkokushoData(Me.ShinkokushoInputData))

        '戻り値を申告書へ設定する
        Call SetCalcData(retData, Me.ShinkokushoInputData)

        ' The gateway's result has already been copied into ShinkokushoInputData by SetCalcData,
        ' so it is disposed here.
        retData.Dispose()
        retData = Nothing

        gateway = Nothing
    End Sub

    '
    ' Webサービス: 個別計算
    '
    Private Sub CalcBeppyoHtsC06x05x02x04()
        'Webサービス 用クラス
        Dim gateway As New Hts.UI.ServiceGateway2025.HtsC06x05x02x04CalcLogicGW
        '返り値格納用
        Dim retData As New DataSet()

        'Webサービス起動
        Call GetData()
        ' GetData has just run, so the dataset sent holds the current text box and grid contents
        ' of both grids.
        retData = gateway.CalcBeppyo(Me.UserContext, ToDataSetShinkokushoData(Me.ShinkokushoInputData))

        '戻り値を申告書へ設定する
        Call SetCalcData(retData, Me.ShinkokushoInputData)

        ' Writes the dataset, now holding the results merged in by SetCalcData, back to the
        ' controls. This is why this method, unlike CalcControlHtsC06x05x02x04, refreshes the
        ' screen.
        Call SetData()

        retData.Dispose()
        retData = Nothing

        gateway = Nothing
    End Sub

    ''' <summary>
    ''' Recalculates when focus leaves the grid, but only if the grid was edited and the active
    ''' column is one of the tracked value columns.
    ''' </summary>
    Private Sub dgdToukiMeisai_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdToukiMeisai.Leave
        Dim col As Integer = dgdToukiMeisai.ActivePosition.Column
        Try
            ' Columns 1, 2, 3, 5, 6 and 7 hold NHakkoKabu, NHoyuJikoKabu, NKansetsuHoyuKabu,
            ' NHoyuKabuChoboGaku, NKashitsukeGaku and NShasaiGaku. Leaving from column 0, 4 or 8
            ' does not trigger a recalculation.
            If col = 1 OrElse col = 2 OrElse col = 3 OrElse col = 5 OrElse col = 6 OrElse col = 7 Then
                If dgdToukiMeisai.Modified Then
                    Call CalcBeppyoHtsC06x05x02x04()
                    ' Cleared only after the calculation succeeds. If it throws, Modified stays
                    ' True and the next qualifying leave tries again.
                    dgdToukiMeisai.Modified = False
                End If
            End If

        Catch ex As Exception
            ' Any failure in the read, service or redisplay chain is shown as a message box
            ' instead of being passed on from the event handler.
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors the handler above for dgdZenkiMeisai. It calls the same calculation, which rereads
    ''' and redisplays both grids.
    ''' </summary>
    Private Sub dgdZenkiMeisai_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdZenkiMeisai.Leave
        Dim col As Integer = dgdZenkiMeisai.ActivePosition.Column
        Try
            ' Same tracked columns as the other grid: 1, 2, 3, 5, 6 and 7.
            If col = 1 OrElse col = 2 OrElse col = 3 OrElse col = 5 OrElse col = 6 OrElse col = 7 Then
                If dgdZenkiMeisai.Modified Then
                    Call CalcBeppyoHtsC06x05x02x04()
                    dgdZenkiMeisai.Modified = False
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
End Class
