' Shows a read-only summary of municipal tax rates: corporate resident-tax rates in a grid, nine
' per-capita levy rates in text boxes, and a label for non-uniform taxation. InitializeForm leaves
' the grid empty and sets the guide text, and ShowData then runs three display routines in a fixed
' order, each reading its own table from ShinkokushoInputData. The two rate routines share one
' lookup rule: they use the current ShikuchosonCode when the table has rows for it, and otherwise
' HyojyunKazeiShikuchosonCode.
Option Explicit On

Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Common2.Data.CmmZeiritsuShiHojinData
Imports Jalnorex.Pap05.Common2.Data.CmmZeiritsuShiKintoData
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.HtsFukinitsuTaishoInfoData
Imports Jalnorex.Pap05.Hts.UI2025.Resources
Imports System.Windows.Forms
Public Class frmHtsC20RitsuHyoji

#Region " データプロパティ"
#End Region

#Region "フォーム初期化"
    ''' <summary>
    ''' フォームを初期化する
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub InitializeForm()
        ' The grid starts with zero rows, so it stays empty until ShowTodofukenHojinZeiritsu sizes
        ' and fills it.
        shtZeiritsuShiHojin.MaxMRows = 0
        shtZeiritsuShiHojin.Controller.InitCell()

        lblZeiritsuShiKintoJoken.Text = GetKintowariGuideMessage("Shichoson2")
    End Sub

#End Region

#Region "データ表示"
    ''' <summary>
    ''' データ表示処理を行う
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub ShowData()
        '不均一課税の市町村に関するメッセージを表示	
        ShowFukinitsuKazeiTaishoMessage()

        '地方税率設定データを取得して、画面に表示する
        ShowTodofukenHojinZeiritsu()

        '地方税率データを取得して、画面に表示する
        ShowShichosonKintowari()
    End Sub

    ''' <summary>
    ''' 法人住民税の税率を表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowTodofukenHojinZeiritsu()
        Dim e As M_CmmZeiritsuShiHojinDataTable = ShinkokushoInputData.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin
        ' The standard code is the default. It is replaced only when at least one row carries the
        ' current code, so a municipality with no rows of its own shows the standard rates.
        Dim sc As String = HyojyunKazeiShikuchosonCode

        If e.Any(Function(r As M_CmmZeiritsuShiHojinRow) r.ShikuchosonCode.Equals(ShikuchosonCode)) Then
            sc = ShikuchosonCode
        End If

        ' Sorting by MeisaiID makes grid row i the i-th detail in ascending order. With IDs 1, 2
        ' and 5, rows 0, 1 and 2 hold them. An empty result leaves the grid with zero rows.
        Dim items() As M_CmmZeiritsuShiHojinRow = _
         (From r As M_CmmZeiritsuShiHojinRow In e _
              Where r.ShikuchosonCode.Equals(sc) _
              Order By r.MeisaiID _
              Select r).ToArray

        Try
            Dim rowCount As Integer = items.Count
            ' Redraw stays off while the rows are rebuilt. The Finally block turns it back on even
            ' if a name lookup throws.
            shtZeiritsuShiHojin.Redraw = False
            shtZeiritsuShiHojin.MaxMRows = rowCount
            shtZeiritsuShiHojin.Controller.InitCell()

            Dim tmp As M_CmmZeiritsuShiHojinRow = Nothing
            Dim vals(1)() As Object
            For i As Integer = 0 To items.Count - 1
                tmp = items(i)
                ' The eight values follow the grid's column order: rate, then condition 1 type,
                ' amount and range, then the connector, then condition 2 type, amount and range.
                vals(0) = New Object() {tmp.Zeiritsu, GetTekiyoYokenShurui1Name(tmp.Yoken1Shurui), tmp.Yoken1Kingaku, _
                                        GetTekiyoYokenHanniName(tmp.Yoken1Hani), _
                                        GetTekiyoYokenSetsuzokushiName(tmp.YokenSetsuzokushi), _
                                        GetTekiyoYokenShurui2NameHojinzei(tmp.Yoken2Shurui), _
                                        tmp.Yoken2Kingaku, GetTekiyoYokenHanniName(tmp.Yoken2Hani)}
                shtZeiritsuShiHojin.MRows(i).ValueBlock = vals
            Next
            tmp = Nothing
        Finally
            shtZeiritsuShiHojin.Redraw = True
            items = Nothing
            e = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' 市町村住民税の均等割を表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowShichosonKintowari()
        Dim e As M_CmmZeiritsuShiKintoDataTable = ShinkokushoInputData.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto
        Dim sc As String = HyojyunKazeiShikuchosonCode

        If e.Any(Function(r As M_CmmZeiritsuShiKintoRow) r.ShikuchosonCode.Equals(ShikuchosonCode)) Then
            sc = ShikuchosonCode
        End If

        ' Descending order with FirstOrDefault keeps only the row with the highest MeisaiID. If
        ' IDs 1 and 3 match, row 3 is shown.
        Dim item As M_CmmZeiritsuShiKintoRow = _
         (From r As M_CmmZeiritsuShiKintoRow In e _
              Where r.ShikuchosonCode.Equals(sc) _
              Order By r.MeisaiID Descending _
              Select r).FirstOrDefault

        ' Item is Nothing when no row matches the chosen code. All nine boxes are cleared so
        ' values from an earlier display do not remain.
        If item Is Nothing Then
            txtDai1goZeiritsu.DBValue = Nothing
            txtDai2goZeiritsu.DBValue = Nothing
            txtDai3goZeiritsu.DBValue = Nothing
            txtDai4goZeiritsu.DBValue = Nothing
            txtDai5goZeiritsu.DBValue = Nothing
            txtDai6goZeiritsu.DBValue = Nothing
            txtDai7goZeiritsu.DBValue = Nothing
            txtDai8goZeiritsu.DBValue = Nothing
            txtDai9goZeiritsu.DBValue = Nothing
        Else
            txtDai1goZeiritsu.DBValue = item.Dai1goZeiritsu
            txtDai2goZeiritsu.DBValue = item.Dai2goZeiritsu
            txtDai3goZeiritsu.DBValue = item.Dai3goZeiritsu
            txtDai4goZeiritsu.DBValue = item.Dai4goZeiritsu
            txtDai5goZeiritsu.DBValue = item.Dai5goZeiritsu
            txtDai6goZeiritsu.DBValue = item.Dai6goZeiritsu
            txtDai7goZeiritsu.DBValue = item.Dai7goZeiritsu
            txtDai8goZeiritsu.DBValue = item.Dai8goZeiritsu
            txtDai9goZeiritsu.DBValue = item.Dai9goZeiritsu
        End If

        item = Nothing
        e = Nothing
    End Sub

    ''' <summary>
    ''' 不均一課税の対象である、という旨のメッセージを表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowFukinitsuKazeiTaishoMessage()
        ' Unlike the rate lookups, this has no fallback to the standard code. The label appears
        ' only when a row for the current municipality has FukinitsuTaishoKbn set to True.
        Dim showIs As Boolean = _
         (From r As M_HtsFukinitsuTaishoInfoRow In ShinkokushoInputData.HtsFukinitsuTaishoInfoData.M_HtsFukinitsuTaishoInfo.AsEnumerable _
             Where r.ShikuchosonCode.Equals(Me.ShikuchosonCode) _
             AndAlso r.FukinitsuTaishoKbn).Any

        lblFukinitsuKazeiTaisho.Visible = showIs
    End Sub
#End Region

End Class
