' Shows and edits the B06x11 page: up to six sales-period rows, up to six test/research cost
' adjustment rows, and several summary amounts, all held in the in-memory ShinkokushoInputData
' tables. Selecting the page runs a full calculation and then SetData to fill the controls. Edits
' reach the Validated handlers, which call CalcBeppyo: GetData copies controls into the tables,
' HtsB06x11CalcLogicGW computes, SetCalcData merges the results back, and SetData redisplays them.
' Before leaving the page, PageCheck validates the date ranges, then PageSave stores the input and
' runs the full calculation. The shared IsSettingData flag stops GetData from writing back while
' SetData is filling the controls.
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.CodeAnalysis
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports gskCodeJp2 = Jalnorex.Pap05.Framework.Library.CodeJp
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025


''' <summary>
'''法人税・消費税　特別控除/納税充当金（B表）画面
''' </summary>
Partial Public Class frmHtsB06x11

    Inherits frmHtsTreePageBase


    ''' <summary>
    ''' Casts the base HtsData to the concrete input type. A Nothing HtsData gives Nothing, which
    ''' PageAfterSelect and PageSave test for. DirectCast throws if HtsData holds another type.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            Return DirectCast(HtsData, HtsShinkokushoInputData)
        End Get
    End Property


    ''' <summary>
    ''' When PageCheck returns True, this returns True at once and nothing is saved. Otherwise it
    ''' saves and disables F9. Both of the remaining paths return False, and they differ only in how
    ''' the F8 button and m_SF12KeyDown are handled.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' 選択されているノードがページノードと同じの場合
            If PageCheck() Then
                Return True
            End If

            ' メモリに保存
            PageSave()

            ' 「F9」を使用可能にする
            SetF9KeyDisable()

        Catch ex As Exception
            ' Save errors are shown, not rethrown, so the m_SF12KeyDown handling below still runs
            ' after a failed save.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

        ' 株主名簿からの場合はここでリターンする
        If Not m_SF12KeyDown Then
            ' Without a prior F12 press, the F8 button on the parent form is blanked and disabled
            ' before the page is left.
            CancellationFunctionButtonKabunushi()
            Return False
        End If

        ' The flag is cleared so that only one page change keeps the F8 button after each F12
        ' press.
        m_SF12KeyDown = False
        Return False
    End Function

    ''' <summary>
    ''' Enables F8 and makes txtTokiShotokuHojinZei display-only and out of the tab order. It then
    ''' recalculates all data before SetData, so the controls show computed values rather than stale
    ''' stored ones. Focus goes to the first adjustment amount.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        ' 株主名簿リンク対応
        EstablishFunctionButtonKabunushi()

        UIUtil.SetResultTextState(Me.txtTokiShotokuHojinZei, UIUtil.TextState.Display)
        Me.txtTokiShotokuHojinZei.TabStop = False
        Try
            If ShinkokushoInputData IsNot Nothing Then

                ' Skipped when no input data is attached, so the controls keep whatever they
                ' showed before.
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
                ' データセット
                Me.SetData()
            End If

            Me.txtChoseiKin1.Select()

            ' 「F9」を使用可能にする
            Me.SetF9KeyEnable()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by the six sales amounts, the six month counts and txtKaiteiUriageToki. It
    ''' recalculates only when the value was edited, so tabbing through a field does not cause
    ''' another gateway round trip.
    ''' </summary>
    Private Sub Kaiteiuriage_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
               txtUriageKin1.Validated,
               txtUriageKin2.Validated,
               txtUriageKin3.Validated,
               txtUriageKin4.Validated,
               txtUriageKin5.Validated,
               txtUriageKin6.Validated,
               txtRenketsuGetsusu1.Validated,
               txtRenketsuGetsusu2.Validated,
               txtRenketsuGetsusu3.Validated,
               txtRenketsuGetsusu4.Validated,
               txtRenketsuGetsusu5.Validated,
               txtRenketsuGetsusu6.Validated,
               txtKaiteiUriageToki.Validated
        ' The cast assumes every handled control is a JalnorexNumericEditor.
        Dim control As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)
        '修正されていれば再計算と今年度税額控除額計算する
        If control.Modified Then
            CalcBeppyo()
            ' Modified is reset only after CalcBeppyo succeeds. If the calculation throws, the
            ' flag stays True and the next validation retries it.
            control.Modified = False
        End If

    End Sub
    ''' <summary>
    ''' Same edit-only recalculation as above, for the six adjustment month counts and the six
    ''' adjustment amounts.
    ''' </summary>
    Private Sub ShikenKenkyuuhi_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
                txtChoseiRenketsuGetsusu1.Validated,
                txtChoseiRenketsuGetsusu2.Validated,
                txtChoseiRenketsuGetsusu3.Validated,
                txtChoseiRenketsuGetsusu4.Validated,
                txtChoseiRenketsuGetsusu5.Validated,
                txtChoseiRenketsuGetsusu6.Validated,
                txtChoseiKin1.Validated,
                txtChoseiKin2.Validated,
                txtChoseiKin3.Validated,
                txtChoseiKin4.Validated,
                txtChoseiKin5.Validated,
                txtChoseiKin6.Validated
        Dim control As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)
        '修正されていれば再計算と今年度税額控除額計算する
        If control.Modified Then
            CalcBeppyo()
            control.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' Recalculates only when a basic-info row exists and the first row's ShinkokuKbn is "1". For
    ''' any other value, edits to this field trigger no recalculation here.
    ''' </summary>
    Private Sub txtTokiShotokuHojinZei_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTokiShotokuHojinZei.Validated
        If 0 < ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Count Then
            'netの場合、｢法人税額」は修正不可の項目
            If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn = "1" Then
                '修正されていれば再計算する
                If txtTokiShotokuHojinZei.Modified Then
                    CalcBeppyo()
                    txtTokiShotokuHojinZei.Modified = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves first so the dialog sees the current input. It passes ShinkokushoInputData to
    ''' frmHtsSpecialKojo through a holder, then calls SetData after the dialog closes so changes
    ''' made there are shown. Any failure is wrapped in Pap05Exception.
    ''' </summary>
    Private Sub MyF8KeyDown() Handles Me.F8KeyDown
        Try
            Dim frm As New frmHtsSpecialKojo()
            PageSave()
            'ダイアログ表示用データホルダ生成
            Dim inputDataHolder As New HtsShinkokushoInputDataHolder
            inputDataHolder.ShinkokushoInputData = ShinkokushoInputData

            FormController.Instance.ShowDialog(frm, TreeBase, inputDataHolder)
            SetData()
        Catch ex As Exception
            Throw New Pap05Exception("F8押下時の処理でエラーが発生しました。", ex)
        End Try

    End Sub


    ''' <summary>
    ''' Only sets m_SF12KeyDown. PageBeforeSelect reads it on the next page change to skip clearing
    ''' the F8 button, then resets it.
    ''' </summary>
    Private Sub MyF12KeyDown() Handles Me.F12KeyDown

        Try
            '株主名簿
            m_SF12KeyDown = True
            Return
        Catch ex As Exception
            Throw New Pap05Exception("F12押下時の処理でエラーが発生しました。", ex)
        End Try


    End Sub
    ''' <summary>
    ''' Re-applies the F8 label and enables the button through the same routine PageAfterSelect
    ''' uses.
    ''' </summary>
    Private Sub MySF12KeyDown() Handles Me.SF12KeyDown
        Try
            EstablishFunctionButtonKabunushi()
        Catch ex As Exception
            Throw New Pap05Exception("SF12押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub


    ''' <summary>
    ''' Every indexed lookup below maps a zero-based row to a one-based control name inside
    ''' pnlUriageMeisai. For example, index 2 finds "txtUriageJigyoNendo3From". Rows 0 to 5
    ''' therefore match controls numbered 1 to 6.
    ''' </summary>
    Private ReadOnly Property txtUriageJigyoNendoFrom(ByVal index As Integer) As JalnorexDateTimeEditor3
        Get
            Return DirectCast(UIUtil.FindControl(pnlUriageMeisai, "txtUriageJigyoNendo" & (index + 1) & "From"), JalnorexDateTimeEditor3)
        End Get
    End Property

    Private ReadOnly Property txtUriageJigyoNendoTo(ByVal index As Integer) As JalnorexDateTimeEditor3
        Get
            Return DirectCast(UIUtil.FindControl(pnlUriageMeisai, "txtUriageJigyoNendo" & (index + 1) & "To"), JalnorexDateTimeEditor3)
        End Get
    End Property

    Private ReadOnly Property txtUriageKin(ByVal index As Integer) As JalnorexNumericEditor
        Get
            Return DirectCast(UIUtil.FindControl(pnlUriageMeisai, "txtUriageKin" & (index + 1)), JalnorexNumericEditor)
        End Get
    End Property

    Private ReadOnly Property txtSikenKenkyuhigaku(ByVal index As Integer) As JalnorexNumericEditor
        Get
            Return DirectCast(UIUtil.FindControl(pnlUriageMeisai, "txtSikenKenkyuhigaku" & (index + 1)), JalnorexNumericEditor)
        End Get
    End Property

    Private ReadOnly Property txtRenketsuGetsusu(ByVal index As Integer) As JalnorexNumericEditor
        Get
            Return DirectCast(UIUtil.FindControl(pnlUriageMeisai, "txtRenketsuGetsusu" & (index + 1)), JalnorexNumericEditor)
        End Get
    End Property


    Private ReadOnly Property txtKaiteiUriage(ByVal index As Integer) As JalnorexNumericEditor
        Get
            Return DirectCast(UIUtil.FindControl(pnlUriageMeisai, "txtKaiteiUriage" & (index + 1)), JalnorexNumericEditor)
        End Get
    End Property

    Private ReadOnly Property txtKaiteiKenkyuhigaku(ByVal index As Integer) As JalnorexNumericEditor
        Get
            Return DirectCast(UIUtil.FindControl(pnlUriageMeisai, "txtKaiteiKenkyuhigaku" & (index + 1)), JalnorexNumericEditor)
        End Get
    End Property

    ''' <summary>
    ''' Only written by SetData, from jigyoNendoTsukisu. GetData does not read it back into the
    ''' tables.
    ''' </summary>
    Private ReadOnly Property txtUriageTogaiGetsusu(ByVal index As Integer) As JalnorexNumericEditor '当該月数
        Get
            Return DirectCast(UIUtil.FindControl(pnlUriageMeisai, "txtUriageTogaiGetsusu" & (index + 1)), JalnorexNumericEditor)
        End Get
    End Property

    Private ReadOnly Property txtChoseiRenketsuGetsusu(ByVal index As Integer) As JalnorexNumericEditor
        Get
            Return DirectCast(UIUtil.FindControl(pnlUriageMeisai, "txtChoseiRenketsuGetsusu" & (index + 1)), JalnorexNumericEditor)
        End Get

    End Property

    Private ReadOnly Property txtChoseiTogaiGetsusu(ByVal index As Integer) As JalnorexNumericEditor '当該月数
        Get
            Return DirectCast(UIUtil.FindControl(pnlUriageMeisai, "txtChoseiTogaiGetsusu" & (index + 1)), JalnorexNumericEditor)
        End Get
    End Property

    Private ReadOnly Property txtChoseiKaiteiShikenGaku(ByVal index As Integer) As JalnorexNumericEditor
        Get
            Return DirectCast(UIUtil.FindControl(pnlUriageMeisai, "txtChoseiKaiteiShikenGaku" & (index + 1)), JalnorexNumericEditor)
        End Get
    End Property

    Private ReadOnly Property txtChoseiJigyoNendoFrom(ByVal index As Integer) As JalnorexDateTimeEditor3
        Get
            Return DirectCast(UIUtil.FindControl(pnlUriageMeisai, "txtChoseiJigyoNendo" & (index + 1) & "From"), JalnorexDateTimeEditor3)
        End Get
    End Property

    Private ReadOnly Property txtChoseiJigyoNendoTo(ByVal index As Integer) As JalnorexDateTimeEditor3
        Get
            Return DirectCast(UIUtil.FindControl(pnlUriageMeisai, "txtChoseiJigyoNendo" & (index + 1) & "To"), JalnorexDateTimeEditor3)
        End Get

    End Property

    Private ReadOnly Property txtChoseiKin(ByVal index As Integer) As JalnorexNumericEditor
        Get
            Return DirectCast(UIUtil.FindControl(pnlUriageMeisai, "txtChoseiKin" & (index + 1)), JalnorexNumericEditor)
        End Get

    End Property


    ''' <summary>
    ''' データセット
    ''' </summary>
    Private Sub SetData()
        ' SetDataBasicInfo must run first because it sets jigyoNendoTsukisu, which both row fills
        ' write into their month-count controls. IsSettingData makes any GetData call during the
        ' fill return immediately.
        IsSettingData = True
        SetDataBasicInfo()
        SetDataBeppyo()
        SetDataUriageMeisai()
        SetDataShikenMeisai()

        IsSettingData = False
    End Sub

    ''' <summary>
    ''' 別表部分のデータセット
    ''' </summary>
    Private Sub SetDataBeppyo()
        ' Only the first B06x11 row is displayed. With no row, the summary controls keep their
        ' current values.
        If 0 < ShinkokushoInputData.HtsB06x11Data.M_HtsB06x11.Count Then
            With ShinkokushoInputData.HtsB06x11Data.M_HtsB06x11(0)
                HtsCommon.SetNValue(txtKaiteiUriageToki, .NKaiteiUriageToki)
                HtsCommon.SetNValue(txtKaiteiUriageKei, .NKaiteiUriageKei)
                HtsCommon.SetNValue(txtHeikinUriage, .NHeikinUriage)
                HtsCommon.SetNValue(txtChoseiKaiteiShikenGakuKei, .NChoseiKaiteiShikenGakuKei)
                HtsCommon.SetNValue(txtChoseiHikakuShikenGaku, .NChoseiHikakuShikenGaku)
            End With
        End If
    End Sub

    ''' <summary>
    ''' 売上額ブロックのデータセット
    ''' </summary>
    Private Sub SetDataUriageMeisai()

        If 0 < ShinkokushoInputData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai.Count Then
            Dim i As Integer
            ' Loops over the stored row count, not a fixed six. Controls for rows beyond that
            ' count are not cleared, so they keep their previous contents.
            For i = 0 To ShinkokushoInputData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai.Count - 1

                With ShinkokushoInputData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai(i)
                    HtsCommon.SetNValue(txtUriageJigyoNendoFrom(i), .NUriageJigyoNendoFrom)
                    HtsCommon.SetNValue(txtUriageJigyoNendoTo(i), .NUriageJigyoNendoTo)
                    HtsCommon.SetNValue(txtUriageKin(i), .NUriageKin)
                    HtsCommon.SetNValue(txtRenketsuGetsusu(i), .NRenketsuGetsusu)
                    ' Every row shows the same month count, taken from basic info, rather than a
                    ' per-row value.
                    HtsCommon.SetNValue(txtUriageTogaiGetsusu(i), jigyoNendoTsukisu)
                    HtsCommon.SetNValue(txtKaiteiUriage(i), .NKaiteiUriage)
                End With
            Next
        End If
    End Sub
    ''' <summary>
    ''' 試験研究費調整計算ブロックのデータセット
    ''' </summary>
    Private Sub SetDataShikenMeisai()

        If 0 < ShinkokushoInputData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai.Count Then
            Dim i As Integer
            For i = 0 To ShinkokushoInputData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai.Count - 1

                With ShinkokushoInputData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai(i)
                    HtsCommon.SetNValue(txtChoseiJigyoNendoFrom(i), .NChoseiJigyoNendoFrom)
                    HtsCommon.SetNValue(txtChoseiJigyoNendoTo(i), .NChoseiJigyoNendoTo)
                    HtsCommon.SetNValue(txtChoseiKin(i), .NChoseiKin)
                    HtsCommon.SetNValue(txtChoseiRenketsuGetsusu(i), .NChoseiRenketsuGetsusu)
                    HtsCommon.SetNValue(txtChoseiTogaiGetsusu(i), jigyoNendoTsukisu)
                    HtsCommon.SetNValue(txtChoseiKaiteiShikenGaku(i), .NChoseiKaiteiShikenGaku)
                End With
            Next
        End If
    End Sub

    ''' <summary>
    ''' 基本情報部分のデータセット
    ''' </summary>
    Private Sub SetDataBasicInfo()
        If 0 < ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Count Then
            With ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
                ' With no basic-info row, jigyoNendoTsukisu keeps whatever value it held before.
                jigyoNendoTsukisu = .NJigyoNendoTsukiRoundUp
            End With
        End If
    End Sub

    ''' <summary>
    ''' データエンティティより取得
    ''' </summary>
    Private Sub GetData()
        ' Returns early during SetData so that control values being loaded are not copied back
        ' into the tables halfway through.
        If IsSettingData Then
            'データセット中の場合、処理は行わない
            Return
        End If

        GetDataBeppyo()
        GetDataUriageMeisai()
        GetDataShikenMeisai()
    End Sub


    ''' <summary>
    ''' データテーブルよりデータ取得（売上額ブロック）
    ''' </summary>
    Private Sub GetDataUriageMeisai()
        ' Rebuilds the table from scratch. After the clear, exactly six rows are added with
        ' MeisaiID 0 to 5, empty rows included. The stored row count after a save is therefore
        ' always six, whatever it was before.
        Dim i As Integer = 0 'INDEX
        Dim meisaiID As Integer = 0 '明細ID
        Dim m_HtsB06x11xUriageMeisai As HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisaiRow

        '既存の情報は一旦全部消す
        ShinkokushoInputData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai.Clear()

        'データテーブルへデータセット
        For i = 0 To 5
            m_HtsB06x11xUriageMeisai = ShinkokushoInputData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai.NewM_HtsB06x11xUriageMeisaiRow

            With m_HtsB06x11xUriageMeisai
                .JimushoID = UserContext.JimushoID
                .NaibuID = UserContext.Komonsaki.NaibuID
                .MeisaiID = meisaiID
                ' The date editors' DBValue is stored as is. PageCheck treats DBNull.Value there
                ' as an empty date.
                .NUriageJigyoNendoFrom = txtUriageJigyoNendoFrom(i).DBValue
                .NUriageJigyoNendoTo = txtUriageJigyoNendoTo(i).DBValue
                .NUriageKin = HtsCommon.GetNValue(txtUriageKin(i))
                .NRenketsuGetsusu = HtsCommon.GetNValue(txtRenketsuGetsusu(i))
                .NKaiteiUriage = HtsCommon.GetNValue(txtKaiteiUriage(i))

                ShinkokushoInputData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai.AddM_HtsB06x11xUriageMeisaiRow(m_HtsB06x11xUriageMeisai)
            End With

            meisaiID = meisaiID + 1
        Next

    End Sub

    ''' <summary>
    ''' データテーブルよりデータ取得（試験研究費調整計算ブロック）
    ''' </summary>
    Private Sub GetDataShikenMeisai()
        ' Same clear-and-rebuild of six rows (MeisaiID 0 to 5) as the sales block, for the
        ' adjustment rows.
        Dim i As Integer = 0 'INDEX
        Dim meisaiID As Integer = 0 '明細ID
        Dim m_HtsB06x11xShikenMeisai As HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisaiRow

        '既存の情報は一旦全部消す
        ShinkokushoInputData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai.Clear()

        'データテーブルへデータセット
        For i = 0 To 5
            m_HtsB06x11xShikenMeisai = ShinkokushoInputData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai.NewM_HtsB06x11xShikenMeisaiRow

            With m_HtsB06x11xShikenMeisai
                .JimushoID = UserContext.JimushoID
                .NaibuID = UserContext.Komonsaki.NaibuID
                .MeisaiID = meisaiID
                .NChoseiJigyoNendoFrom = txtChoseiJigyoNendoFrom(i).DBValue
                .NChoseiJigyoNendoTo = txtChoseiJigyoNendoTo(i).DBValue
                .NChoseiKin = HtsCommon.GetNValue(txtChoseiKin(i))
                .NChoseiRenketsuGetsusu = HtsCommon.GetNValue(txtChoseiRenketsuGetsusu(i))
                .NChoseiKaiteiShikenGaku = HtsCommon.GetNValue(txtChoseiKaiteiShikenGaku(i))

                ShinkokushoInputData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai.AddM_HtsB06x11xShikenMeisaiRow(m_HtsB06x11xShikenMeisai)
            End With

            meisaiID = meisaiID + 1
        Next

    End Sub
    ''' <summary>
    ''' 別表部分のデータテーブルよりデータ取得
    ''' </summary>
    Private Sub GetDataBeppyo()
        ' Reuses the first existing row, or creates a new one carrying the office and client IDs
        ' from UserContext. The summary amounts are then written into whichever row was chosen.
        Dim m_HtsB06x11 As HtsB06x11Data.M_HtsB06x11Row


        If 0 = ShinkokushoInputData.HtsB06x11Data.M_HtsB06x11.Count Then
            m_HtsB06x11 = ShinkokushoInputData.HtsB06x11Data.M_HtsB06x11.NewM_HtsB06x11Row()
            With m_HtsB06x11
                .NJimushoID = UserContext.JimushoID
                .NNaibuID = UserContext.Komonsaki.NaibuID
            End With
        Else
            m_HtsB06x11 = ShinkokushoInputData.HtsB06x11Data.M_HtsB06x11(0)
        End If
        With m_HtsB06x11
            .NKaiteiUriageToki = HtsCommon.GetNValue(txtKaiteiUriageToki)
            .NKaiteiUriageKei = HtsCommon.GetNValue(txtKaiteiUriageKei)
            .NHeikinUriage = HtsCommon.GetNValue(txtHeikinUriage)
            .NChoseiKaiteiShikenGakuKei = HtsCommon.GetNValue(txtChoseiKaiteiShikenGakuKei)
            .NChoseiHikakuShikenGaku = HtsCommon.GetNValue(txtChoseiHikakuShikenGaku)
        End With

        ' The count is still 0 only when the row was just created, so a new row is added once, and
        ' only after it is filled.
        If 0 = ShinkokushoInputData.HtsB06x11Data.M_HtsB06x11.Count Then
            ShinkokushoInputData.HtsB06x11Data.M_HtsB06x11.AddM_HtsB06x11Row(m_HtsB06x11)
        End If
    End Sub

    ''' <summary>
    ''' 現在の入力内容をメモリへ保存する
    ''' </summary>
    ''' <returns>保存した結果</returns>
    ''' <remarks>ファンクション処理のため Sub にできない</remarks>
    Protected Overrides Function PageSave() As Boolean
        ' Copies the controls into the tables, then runs the full calculation on them. Errors are
        ' shown and swallowed, so callers continue. If no input data is attached, nothing is read
        ' or calculated.
        Try
            If ShinkokushoInputData Is Nothing Then
                Return False
            End If

            GetData()
            CalcControl()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' Returns True when the base check does, or when a date pair is invalid. A True result makes
    ''' PageBeforeSelect stay without saving. Each call first clears the old marks on all 24 date
    ''' editors. It then checks rows 0 to 5, the sales pair before the adjustment pair, and stops at
    ''' the first bad pair. That pair gets both editors marked, its From editor focused, and the
    ''' Hts_Err_Date message shown.
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean
        If MyBase.PageCheck() Then Return True
        Dim messageInfoData As New MessageInfoData
        Dim errMessageLogic As New FwkMessageInfoLogicGW
        Dim i As Integer
        Dim hasError As Boolean = False '区間チェック戻り値

        ' The message is fetched on every call, even when no error is found.
        messageInfoData = errMessageLogic.GetMessageInfo(UserContext, "Hts_Err_Date", "", "", "", "", "", "")


        ' Clears marks left on the sales and adjustment period dates by an earlier check.
        For i = 0 To 5

            txtUriageJigyoNendoFrom(i).ClearError()
            txtUriageJigyoNendoTo(i).ClearError()
            txtChoseiJigyoNendoFrom(i).ClearError()
            txtChoseiJigyoNendoTo(i).ClearError()

        Next


        For i = 0 To 5


            ' Xor is true when exactly one side is empty. For example, row 2 with a sales start
            ' date but no end date marks txtUriageJigyoNendo3From and 3To. Pairs that are both
            ' filled or both empty fall through to the order check.
            If txtUriageJigyoNendoFrom(i).DBValue Is System.DBNull.Value Xor txtUriageJigyoNendoTo(i).DBValue Is System.DBNull.Value Then
                txtUriageJigyoNendoFrom(i).SetError()
                txtUriageJigyoNendoTo(i).SetError()
                txtUriageJigyoNendoFrom(i).Select()
                hasError = True
                Exit For
            Else
                '開始年月日が終了年月日を超えている場合
                If txtUriageJigyoNendoFrom(i).Value > txtUriageJigyoNendoTo(i).Value Then
                    txtUriageJigyoNendoFrom(i).SetError()
                    txtUriageJigyoNendoTo(i).SetError()
                    txtUriageJigyoNendoFrom(i).Select()
                    hasError = True
                    Exit For
                End If
            End If

            ' Same one-sided-empty and From-after-To checks for the adjustment date pair of the
            ' same row. It runs only when the sales pair of that row passed.
            If txtChoseiJigyoNendoFrom(i).DBValue Is System.DBNull.Value Xor txtChoseiJigyoNendoTo(i).DBValue Is System.DBNull.Value Then
                txtChoseiJigyoNendoFrom(i).SetError()
                txtChoseiJigyoNendoTo(i).SetError()
                txtChoseiJigyoNendoFrom(i).Select()
                hasError = True
                Exit For
            Else
                '開始年月日が終了年月日を超えている場合
                If txtChoseiJigyoNendoFrom(i).Value > txtChoseiJigyoNendoTo(i).Value Then
                    txtChoseiJigyoNendoFrom(i).SetError()
                    txtChoseiJigyoNendoTo(i).SetError()
                    txtChoseiJigyoNendoFrom(i).Select()
                    hasError = True
                    Exit For
                End If
            End If
        Next

        If hasError Then
            UIUtil.ShowErrorMessage(messageInfoData.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return True
        End If


        Return False
    End Function


    ''' <summary>
    ''' 株主名簿からの呼び出し時に株主名簿リンクボタンを使用可能にする
    ''' </summary>
    Private Sub EstablishFunctionButtonKabunushi()
        ' Works on the UclBaseFunction member directly. Errors are shown with the raw exception
        ' message instead of being rethrown.
        Try
            'F8：法人税額
            UclBaseFunction.F8Enabled = True
            UclBaseFunction.F8KeyText = "法人税額"
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub CancellationFunctionButtonKabunushi()

        ' Finds the function bar by the name "uclBaseFunction" on the parent form. It then blanks
        ' the F8 label and disables the button.
        With CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
            'F8：法人税額
            .F8KeyText = ""
            .F8Enabled = False

        End With

    End Sub
    ''' <summary>
    ''' 再計算する
    ''' </summary>
    Private Sub CalcControl()
        ' Converts the input data to a DataSet, runs the full gateway calculation on it, and
        ' merges the results back into ShinkokushoInputData. Unlike CalcBeppyo, it does not
        ' refresh the controls.
        Dim ds As System.Data.DataSet = New HtsB06x11CalcLogicGW().CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(ds, ShinkokushoInputData)
        ds.Dispose()
    End Sub

    ''' <summary>
    ''' 別表計算をする
    ''' </summary>
    Private Sub CalcBeppyo()
        ' GetData runs first so the calculation sees the latest edits. SetData then redisplays the
        ' results, and its IsSettingData flag keeps the refresh from being written straight back.
        Dim ds As System.Data.DataSet
        'データエンティティにセット
        GetData()

        ds = New HtsB06x11CalcLogicGW().CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        HtsCommon.SetCalcData(ds, ShinkokushoInputData)

        'データセット
        SetData()

        ds.Dispose()

    End Sub

    ''' <summary>
    ''' Date edits recalculate on every validation, with no Modified check. Unlike the numeric
    ''' handlers, errors are caught and shown here instead of propagating.
    ''' </summary>
    Private Sub txtUriageJigyoNendoFrom_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUriageJigyoNendo1From.Validated, txtUriageJigyoNendo2From.Validated, txtUriageJigyoNendo3From.Validated, txtUriageJigyoNendo4From.Validated, txtUriageJigyoNendo5From.Validated, txtUriageJigyoNendo6From.Validated

        Try
            CalcBeppyo()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' Same unconditional recalculation and local error display as the start-date handler, for the
    ''' six end-date editors.
    ''' </summary>
    Private Sub txtUriageJigyoNendoTo_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUriageJigyoNendo1To.Validated, txtUriageJigyoNendo2To.Validated, txtUriageJigyoNendo3To.Validated, txtUriageJigyoNendo4To.Validated, txtUriageJigyoNendo5To.Validated, txtUriageJigyoNendo6To.Validated

        Try
            CalcBeppyo()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
End Class
