' Moves depreciation data for the even (Kinto) and one-time (Ichiji) schedules between the
' ShinkokushoInputData tables and two ElTabelle sheets: a totals sheet and a detail sheet. On the
' detail sheet each detail item fills one column: Kinto fields go in rows 1–17 and the Ichiji item
' with the same index goes in rows 19–24. Loading pads the shorter detail table with new rows so
' that both tables are as long as the longer one. GetData skips all work while IsSettingData is
' set, then handles the summary row before the details.
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB16x06
  Inherits frmHtsTreePageBase

#Region "住民税_画面制御"

#Region "住民税_画面制御_シート設定"

  ''' <summary>
  ''' 均等償却・一時償却の合計Page
  ''' </summary>
  Private Sub SetDataB16x06()
    ' With no summary row, the totals sheet is left exactly as it was.
    If Me.ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.Count > 0 Then
      With Me.ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06(0)
        ' Position takes column then row, so every total goes in column 0; Kinto totals fill rows
        ' 5 and 10–17, and Ichiji totals fill rows 20–24.
        HtsCommon.SetNValue(Me.shtKintoShokyakuGokei, New Position(0, 5), .NKintoShishutsuTotal)
        HtsCommon.SetNValue(Me.shtKintoShokyakuGokei, New Position(0, 10), .NKintoTokiShokyakuLimitTotal)
        HtsCommon.SetNValue(Me.shtKintoShokyakuGokei, New Position(0, 11), .NKintoTokiShokyakuTotal)
        HtsCommon.SetNValue(Me.shtKintoShokyakuGokei, New Position(0, 12), .NKintoShokyakuFusokuTotal)
        HtsCommon.SetNValue(Me.shtKintoShokyakuGokei, New Position(0, 13), .NKintoShokyakuChokaTotal)
        HtsCommon.SetNValue(Me.shtKintoShokyakuGokei, New Position(0, 14), .NKintoZenkiKurikoshiTotalSoto)
        HtsCommon.SetNValue(Me.shtKintoShokyakuGokei, New Position(0, 15), .NKintoZenkiKurikoshiTotal)
        HtsCommon.SetNValue(Me.shtKintoShokyakuGokei, New Position(0, 16), .NKintoTokiKurikoshiTotal)
        HtsCommon.SetNValue(Me.shtKintoShokyakuGokei, New Position(0, 17), .NKintoYokukiKurikoshiTotal)
        HtsCommon.SetNValue(Me.shtKintoShokyakuGokei, New Position(0, 20), .NIchijiShishutsuTotal)
        HtsCommon.SetNValue(Me.shtKintoShokyakuGokei, New Position(0, 21), .NIchijiZenkiShokyakuTotalSoto)
        HtsCommon.SetNValue(Me.shtKintoShokyakuGokei, New Position(0, 22), .NIchijiZenkiShokyakuTotal)
        HtsCommon.SetNValue(Me.shtKintoShokyakuGokei, New Position(0, 23), .NIchijiTokiShokyakuTotal)
        HtsCommon.SetNValue(Me.shtKintoShokyakuGokei, New Position(0, 24), .NIchijiKimatsuChoboTotal)
      End With
    End If
  End Sub

  ''' <summary>
  ''' 均等償却・一時償却の明細Page
  ''' </summary>
  ''' <param name="isPageSelect">Pageの新規作成Flg</param>
  Private Sub SetDataB16x06Meisai(ByVal isPageSelect As Boolean)
    ' The original Redraw state is saved so that painting is suspended only during the bulk writes
    ' and then restored to what it was before.
    Dim isRedraw As Boolean = Me.shtKintoShokyaku.Redraw
    If isRedraw Then
      Me.shtKintoShokyaku.Redraw = False
    End If
    Me.shtKintoShokyaku.KeyAction(KeyAction.ReselectCell)
    Dim kintoMeisaiCnt As Integer = Me.ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Count
    Dim ichijiMeisaiCnt As Integer = Me.ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.Count
    Dim meisaiMaxCnt As Integer = 0

    ' The sheet needs as many columns as the longer of the two detail tables; for example, 2 Kinto
    ' and 5 Ichiji rows give 5.
    If kintoMeisaiCnt < ichijiMeisaiCnt Then
      meisaiMaxCnt = ichijiMeisaiCnt
    Else
      meisaiMaxCnt = kintoMeisaiCnt
    End If

    If isPageSelect Then
      ' The sheet is rebuilt only when the page is newly selected: data is cleared, the sheet is
      ' reset to 3 columns, and it widens only when there are more items.
      Me.shtKintoShokyaku.Clear(New Range(0, 0, Me.shtKintoShokyaku.MaxColumns - 1, Me.shtKintoShokyaku.MaxRows - 1), DataTransferMode.Data)
      Me.shtKintoShokyaku.MaxColumns = 3
      If Me.shtKintoShokyaku.MaxColumns < meisaiMaxCnt Then
        Me.shtKintoShokyaku.MaxColumns = meisaiMaxCnt
        ' Focus moves to AffermButton while columns are added and formatted, and returns to the
        ' sheet after InitCell.
        Me.AffermButton.Focus()
        ' Each added column receives the cell formats copied from the leading columns and the
        ' width of column 0.
        For i As Integer = 3 To Me.shtKintoShokyaku.MaxColumns - 1
          Me.shtKintoShokyaku.Copy(New Range(0, 0, 1, Me.shtKintoShokyaku.MaxRows - 1), New Position(i, 0), DataTransferMode.Formats)
          Me.shtKintoShokyaku.Columns(i).Width = Me.shtKintoShokyaku.Columns(0).Width
        Next
      End If
      Me.shtKintoShokyaku.Controller.InitCell()
      Me.shtKintoShokyaku.Focus()

      ReWriteColNumber(0)
    End If

    ' Row 10 (this-period depreciation limit) is made a result cell in every column before values
    ' are written, so the write-only check below applies to each item.
    For j As Integer = 0 To Me.shtKintoShokyaku.MaxColumns - 1
      If (Not (Me.shtKintoShokyaku.Controller.IsResultCell(New Position(j, 10)))) Then
        Me.shtKintoShokyaku.Controller.SetResultCell(New Position(j, 10), True)
      End If
    Next

    For meisaiIndex As Integer = 0 To meisaiMaxCnt - 1
      ' The column index equals the item index; detail item n fills column n.
      Dim i As Integer = meisaiIndex * 1
      If meisaiIndex >= kintoMeisaiCnt Then
        ' A missing Kinto row is created with an ID one above the current maximum; for example,
        ' existing IDs 1 and 2 give 3. The row is added so that the indexed access below is valid.
        Me.AddDataB16x06KintoMeisai(Me.getMaxMeisaiID(Me.ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai) + 1)
      End If
      With Me.ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(meisaiIndex)
        HtsCommon.SetNValue(Me.shtKintoShokyaku, New Position(i, 1), .NInputMethodKbn)
        HtsCommon.SetNValue(Me.shtKintoShokyaku, New Position(i, 2), .NRoundKbn)
        HtsCommon.SetNValue(Me.shtKintoShokyaku, New Position(i, 3), .NShisanShurui)
        HtsCommon.SetNValue(Me.shtKintoShokyaku, New Position(i, 4), .NShishutsuGengo)
        HtsCommon.SetNValue(Me.shtKintoShokyaku, New Position(i, 5), .NShishutsuGaku)
        HtsCommon.SetNValue(Me.shtKintoShokyaku, New Position(i, 6), .NShokyakuTsuki)
        HtsCommon.SetNValue(Me.shtKintoShokyaku, New Position(i, 7), .NTokiTsuki)
        HtsCommon.SetNValue(Me.shtKintoShokyaku, New Position(i, 8), .NZenkiShokyakuGaku)
        HtsCommon.SetNValue(Me.shtKintoShokyaku, New Position(i, 9), .NZenkiShokyakuTuki)
        HtsCommon.SetNValue(Me.shtKintoShokyaku, New Position(i, 10), .NTokiShokyakuLimit)
        HtsCommon.SetNValue(Me.shtKintoShokyaku, New Position(i, 11), .NTokiShokyakuGaku)
        HtsCommon.SetNValue(Me.shtKintoShokyaku, New Position(i, 12), .NShokyakuFusokuGaku)
        HtsCommon.SetNValue(Me.shtKintoShokyaku, New Position(i, 13), .NShokyakuChokaGaku)
        HtsCommon.SetNValue(Me.shtKintoShokyaku, New Position(i, 14), .NZenkiKurikoshiGakuSoto)
        HtsCommon.SetNValue(Me.shtKintoShokyaku, New Position(i, 15), .NZenkiKurikoshiGaku)
        HtsCommon.SetNValue(Me.shtKintoShokyaku, New Position(i, 16), .NTokiKurikoshiGaku)
        HtsCommon.SetNValue(Me.shtKintoShokyaku, New Position(i, 17), .NYokukiKurikoshiGaku)
        ' Cell settings for the column depend on the item's input-method value written just above.
        Me.ChangeMeisaiSetting(i, .NInputMethodKbn)

        ' Whether the limit cell is write-only is taken from the row's TokiShokyakuLimitKbn flag.
        If Me.shtKintoShokyaku.Controller.IsResultCell(New Position(i, 10)) Then
          Me.shtKintoShokyaku.Controller.SetCellWriteOnly(New Position(i, 10), .TokiShokyakuLimitKbn)
        End If
      End With
      'Ver1.0.4.1 20170706 添字が10件連続した時に計算で止まる対応------↓
      If meisaiIndex >= ichijiMeisaiCnt Then
        ' Ichiji rows are padded the same way, so that index meisaiIndex exists in both tables for
        ' every column.
        Me.AddDataB16x06IchijiMeisai(Me.getMaxMeisaiID(Me.ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai) + 1)
      End If
      'Ver1.0.4.1 20170706 添字が10件連続した時に計算で止まる対応------↑
      With Me.ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai(meisaiIndex)
        HtsCommon.SetNValue(Me.shtKintoShokyaku, New Position(i, 19), .NShisanShurui)
        HtsCommon.SetNValue(Me.shtKintoShokyaku, New Position(i, 20), .NShishutsuGaku)
        HtsCommon.SetNValue(Me.shtKintoShokyaku, New Position(i, 21), .NZenkiShokyakuGakuSoto)
        HtsCommon.SetNValue(Me.shtKintoShokyaku, New Position(i, 22), .NZenkiShokyakuGaku)
        HtsCommon.SetNValue(Me.shtKintoShokyaku, New Position(i, 23), .NTokiShokyakuGaku)
        HtsCommon.SetNValue(Me.shtKintoShokyaku, New Position(i, 24), .NKimatsuChoboGaku)

      End With
    Next

    ' Redraw is set back only if it was on at entry; a sheet that started with Redraw off stays
    ' off.
    If isRedraw <> Me.shtKintoShokyaku.Redraw Then
      Me.shtKintoShokyaku.Redraw = True
    End If
    Me.shtKintoShokyaku.KeyAction(KeyAction.ReselectCell)

    ' After padding, Count equals the item count, so this loop runs only for fewer than 3 items
    ' and resets the unused columns up to 2 with no input method; for example, 1 item resets
    ' columns 1 and 2, and 3 or more items skip the loop.
    For index As Integer = Me.ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Count To 2
      Me.ChangeMeisaiSetting(index, DBNull.Value)

    Next

  End Sub

#End Region

#Region "住民税_画面制御_データ取得"

  ''' <summary>
  ''' データの取得
  ''' </summary>
  Private Sub GetData(ByVal isPageSelect As Boolean)
    ' While IsSettingData is true, nothing is read back.
    If Me.IsSettingData Then Return

    ' The summary row is handled before the detail rows.
    Me.GetDataB16x06()
    Me.GetDataB16x06Meisai(isPageSelect)
  End Sub


  ''' <summary>
  ''' 均等償却・一時償却の合計Page
  ''' </summary>
  Private Sub GetDataB16x06()
    Dim m_HtsB16x06Row As HtsB16x06Data.M_HtsB16x06Row

    ' When the summary table is empty, a new row is built carrying the office and client IDs from
    ' UserContext, with every total left null.
    If 0 = Me.ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.Count Then
      m_HtsB16x06Row = Me.ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.NewM_HtsB16x06Row()

      m_HtsB16x06Row.JimushoID = Me.UserContext.JimushoID
      m_HtsB16x06Row.NaibuID = Me.UserContext.Komonsaki.NaibuID
      m_HtsB16x06Row.SetKintoShishutsuTotalNull()
      m_HtsB16x06Row.SetKintoTokiShokyakuLimitTotalNull()
      m_HtsB16x06Row.SetKintoTokiShokyakuTotalNull()
      m_HtsB16x06Row.SetKintoShokyakuFusokuTotalNull()
      m_HtsB16x06Row.SetKintoShokyakuChokaTotalNull()
      m_HtsB16x06Row.SetKintoZenkiKurikoshiTotalNull()
      m_HtsB16x06Row.SetKintoZenkiKurikoshiTotalSotoNull()
      m_HtsB16x06Row.SetKintoTokiKurikoshiTotalNull()
      m_HtsB16x06Row.SetKintoYokukiKurikoshiTotalNull()
      m_HtsB16x06Row.SetIchijiShishutsuTotalNull()
      m_HtsB16x06Row.SetIchijiZenkiShokyakuTotalSotoNull()
      m_HtsB16x06Row.SetIchijiZenkiShokyakuTotalNull()
      m_HtsB16x06Row.SetIchijiTokiShokyakuTotalNull()
      m_HtsB16x06Row.SetIchijiKimatsuChoboTotalNull()

    Else
      m_HtsB16x06Row = Me.ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06(0)
    End If
    ' Count is still 0 at this point for a freshly built row, because NewM_HtsB16x06Row does not
    ' add it; the row is added here, so the table afterwards holds a summary row at index 0.
    If 0 = Me.ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.Count Then
      Me.ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.AddM_HtsB16x06Row(m_HtsB16x06Row)
    End If
    m_HtsB16x06Row = Nothing
  End Sub

#End Region

#End Region

End Class
