' Initializes a tax-return input page and recalculates its data through a calculation gateway.
' Initialize hooks the furigana IME events, runs the base initialization, sets the fixed guide
' label and panel visibility, and, when input data exists, runs the startup calculation before
' SetData fills the controls. It then configures the tax office and e-tax submission guides and
' enables the corporate number field according to the fiscal year start. CalcClass copies the
' tables of the shared HtsShinkokushoYoteiInputData into a work DataSet and sends it to the
' gateway. It then replaces the contents of several of those tables with the rows that come back.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsYoteiDofuken
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    ''' <summary>
    ''' 画面を初期化します。
    ''' </summary>
    ''' <param name="loginUserContext">ログインユーザー情報</param>
    ''' <remarks>
    ''' <para>履歴</para>
    ''' <para>----------------------------------------------------------------------------</para>
    ''' <para>変更日      ：2012/02/06  ：新規開発</para>
    ''' </remarks>
    Public Overloads Overrides Sub Initialize(ByVal loginUserContext As UserContextData, ByVal resData As ResultData)
        ' Any exception from any step below is caught and reported with a single generic dialog,
        ' so the steps after the failing one do not run and the page can be left partly set up.
        Try
            '漢字フリガナ機能に必須の記述
            Me.HojinFurigana.SetCausesImeEvent(Me.txtHeadHojin, True)
            Me.DaihyoFurigana.SetCausesImeEvent(Me.txtHeadDaiName, True)
            Me.KeiriSekininshaFurigana.SetCausesImeEvent(Me.txtHeadKeiriName, True)

            '基底処理で画面完全に初期化してます
            MyBase.Initialize(loginUserContext, resData)

            ' UserContext is assigned only after the base initialization; the fiscal year check at
            ' the end of this method reads UserContext.Komonsaki.
            UserContext = loginUserContext

            '画面表示 ###############
            InitFunctionButton()

            ' The guide data is fetched by the form's Name, and the label text is read from it
            ' with that same key.
            Dim objFixGuideData As HtsFixGuideData = New HtsFixGuideLogicGW().GetGuideData(loginUserContext, Me.Name)

            Me.lblKoteiGuide.Text = objFixGuideData.GetGuideinfo(Me.Name)
            Me.lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily(), HtsCommon.GetKoteiGuideFontSize())
            ' All six panels are hidden first and only the three New panels are shown again below,
            ' so the Old header and Koban panels always end up hidden.
            Me.pnlHeadOld.Visible = False
            Me.pnlKoban33Old.Visible = False
            Me.pnlKoban34Old.Visible = False

            Me.pnlHeadNew.Visible = False
            Me.pnlKoban33New.Visible = False
            Me.pnlKoban34New.Visible = False

            '画面制御
            Me.pnlHeadNew.Visible = True
            Me.pnlKoban33New.Visible = True
            Me.pnlKoban34New.Visible = True

            ' Without input data the calculation, SetData and the PreIndex reset are all skipped.
            ' With input data the order matters: the branch split runs first, then
            ' CalcClass(False) calls CalcControl on the stored data without reading the
            ' still-empty controls, and only then SetData copies the calculated values into the
            ' controls.
            If Not HtsShinkokushoYoteiInputData Is Nothing Then
                HtsJigyoshoBunkatsuCalcLogic()
                '＜起動時計算処理＞
                CalcClass(False)
                SetData()
                PreIndex = -1
            End If

            ' The tax office guide is bound to txtHeadZeiJimusho with connected view and guide
            ' adding both turned off; its list is filled later by SetTxtHeadZeiJimushoList.
            ZeimuJimushoGuide.ParentForm = Me.ParentForm
            ZeimuJimushoGuide.IsViewConnect = False
            ZeimuJimushoGuide.IsAddGuide = False
            ZeimuJimushoGuide.GuideTitle = KomosakiBankGuideTitle
            ZeimuJimushoGuide.TargetControl = Me.txtHeadZeiJimusho

            'e-tax提出先
            With guiEltaxTeishutsusaki
                .GuideTitle = HtsGuideObserver.GetEltaxTeishutsusakiGuidTitle()
                .TargetControl = Me.txtEltaxTeishutsusakiGuide
            End With
            ' The observer is created after the guide's title and target control are set and
            ' receives both the form and that guide.
            Me.guiTeishutsusakiObserver = New HtsGuideObserver(Me, Me.guiEltaxTeishutsusaki)

            ' 税務署(txtHeadZeiJimusho)ガイドのリスト設定
            SetTxtHeadZeiJimushoList()

            ' Example: a year starting 2015/04/01 is before 2016/01/01, so the label and text box
            ' are disabled; a year starting 2016/04/01 loads NHojinNumber from row 0 of
            ' M_CmmKomonsakiInfo and enables the field as read-only, which needs at least one such
            ' row.
            If UserContext.Komonsaki.FromJigyoNendo < DateValue("2016/01/01") Then
                Me.lblHojinNumber.Enabled = False
                UIUtil.SetEnable(Me.txtHojinNumber, False, UIUtil.TextState.ReadOnly)
            Else
                HtsCommon.SetNValue(Me.txtHojinNumber, Me.HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NHojinNumber)
                Me.lblHojinNumber.Enabled = True
                UIUtil.SetEnable(Me.txtHojinNumber, True, UIUtil.TextState.ReadOnly)
            End If

        Catch ex As Exception
            ' The exception detail is not shown or passed on; only this fixed message reaches the
            ' user.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 計算クラス呼び出し
    ''' </summary>
    ''' <remarks>
    ''' <para>履歴</para>
    ''' <para>----------------------------------------------------------------------------</para>
    ''' <para>変更日      ：2012/02/15  ：新規作成</para>
    ''' </remarks>
    Private Sub CalcClass(ByVal IsBeppyo As Boolean)
        ' IsBeppyo selects the path: True takes the current screen values through UpdateData and
        ' calls CalcBeppyo, False calls CalcControl on the stored data as it stands.
        Dim gwCalc As HtsYoteiDofukenCalcLogicGW = New HtsYoteiDofukenCalcLogicGW
        Dim DsRet As DataSet = New DataSet
        Dim DtWork As DataSet = New DataSet
        Dim rowM_HtsYoteiDofuken As HtsYoteiDofukenData.M_HtsYoteiDofukenRow
        Dim rowM_HtsY06x04x03 As HtsY06x04x03Data.M_HtsY06x04x03Row
        Dim rowM_HtsChihoBasicInfo As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow
        Dim rowM_CmmKomonsakiInfo As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
        Dim rowM_HtsBasicInfo As HtsBasicInfoData.M_HtsBasicInfoRow
        Dim rowM_HtsJigyoshoInfo As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow
        Dim rowM_HtsC10xSeizo As HtsC10xSeizoData.M_HtsC10xSeizoRow
        Dim rowM_HtsC10xHiSeizo As HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow
        Dim rowM_HtsC10 As HtsC10Data.M_HtsC10Row
        Dim i As Integer

        '別表更新の場合、画面値を取得する。
        If IsBeppyo Then
            ' The screen values must be written back before the merge below, or CalcBeppyo would
            ' work on values that are out of date.
            UpdateData()
        End If

        ' Merge copies the rows of each input table into the work set by table name, so the
        ' gateway receives copies of the data rather than the live tables.
        DtWork.Clear()
        DsRet.Clear()
        ' データマージ
        DtWork.Merge(HtsShinkokushoYoteiInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken)
        DtWork.Merge(HtsShinkokushoYoteiInputData.HtsY06x04x03Data.M_HtsY06x04x03)
        DtWork.Merge(HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo)
        DtWork.Merge(HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo)
        DtWork.Merge(HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo)
        DtWork.Merge(HtsShinkokushoYoteiInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo)
        DtWork.Merge(HtsShinkokushoYoteiInputData.HtsC06Data.M_HtsC06)
        DtWork.Merge(HtsShinkokushoYoteiInputData.HtsC10xSeizoData.M_HtsC10xSeizo)
        DtWork.Merge(HtsShinkokushoYoteiInputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo)
        DtWork.Merge(HtsShinkokushoYoteiInputData.HtsC10Data.M_HtsC10)
        ' The rate tables are added with Copy because a DataTable can belong to only one DataSet,
        ' and adding the original table would throw.
        DtWork.Tables.Add(HtsShinkokushoYoteiInputData.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin.Copy)
        DtWork.Tables.Add(HtsShinkokushoYoteiInputData.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto.Copy)
        DtWork.Tables.Add(HtsShinkokushoYoteiInputData.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin.Copy)
        DtWork.Tables.Add(HtsShinkokushoYoteiInputData.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto.Copy)
        DtWork.Tables.Add(HtsShinkokushoYoteiInputData.CmmZeiritsuTokubetsukuKintoData.M_CmmZeiritsuTokubetsukuKinto.Copy)
        DtWork.Tables.Add(HtsShinkokushoYoteiInputData.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai.Copy)
        DtWork.Tables.Add(HtsShinkokushoYoteiInputData.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei.Copy)

        ' Both gateway calls receive the same work set and are expected to return it under the
        ' same table names.
        If IsBeppyo Then
            DsRet = gwCalc.CalcBeppyo(UserContext, DtWork)
        Else
            DsRet = gwCalc.CalcControl(UserContext, DtWork)
        End If

        'Windowsフォームクラスにセットしていく
        HtsShinkokushoYoteiInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Clear()
        ' Each target table is cleared and refilled row by row rather than replaced, so existing
        ' references to the typed tables stay valid. A result table missing from DsRet makes the
        ' Tables lookup return Nothing and throw. M_HtsC06 and the rate tables are sent but never
        ' copied back.
        For i = 0 To DsRet.Tables("M_HtsYoteiDofuken").Rows.Count - 1
            rowM_HtsYoteiDofuken = HtsShinkokushoYoteiInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.NewM_HtsYoteiDofukenRow()
            ' The cast requires the returned row to be of the typed row class, and the ItemArray
            ' copy relies on the returned columns matching this table's column order.
            rowM_HtsYoteiDofuken.ItemArray = CType(DsRet.Tables("M_HtsYoteiDofuken").Rows(i), HtsYoteiDofukenData.M_HtsYoteiDofukenRow).ItemArray
            HtsShinkokushoYoteiInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Rows.Add(rowM_HtsYoteiDofuken)
        Next
        HtsShinkokushoYoteiInputData.HtsY06x04x03Data.M_HtsY06x04x03.Clear()
        For i = 0 To DsRet.Tables("M_HtsY06x04x03").Rows.Count - 1
            rowM_HtsY06x04x03 = HtsShinkokushoYoteiInputData.HtsY06x04x03Data.M_HtsY06x04x03.NewM_HtsY06x04x03Row()
            rowM_HtsY06x04x03.ItemArray = CType(DsRet.Tables("M_HtsY06x04x03").Rows(i), HtsY06x04x03Data.M_HtsY06x04x03Row).ItemArray
            HtsShinkokushoYoteiInputData.HtsY06x04x03Data.M_HtsY06x04x03.Rows.Add(rowM_HtsY06x04x03)
        Next
        HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Clear()
        For i = 0 To DsRet.Tables("M_HtsChihoBasicInfo").Rows.Count - 1
            rowM_HtsChihoBasicInfo = HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow()
            rowM_HtsChihoBasicInfo.ItemArray = CType(DsRet.Tables("M_HtsChihoBasicInfo").Rows(i), HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow).ItemArray
            HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Rows.Add(rowM_HtsChihoBasicInfo)
        Next
        HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Clear()
        For i = 0 To DsRet.Tables("M_CmmKomonsakiInfo").Rows.Count - 1
            rowM_CmmKomonsakiInfo = HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow()
            rowM_CmmKomonsakiInfo.ItemArray = CType(DsRet.Tables("M_CmmKomonsakiInfo").Rows(i), CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow).ItemArray
            HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Rows.Add(rowM_CmmKomonsakiInfo)
        Next
        HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo.Clear()
        For i = 0 To DsRet.Tables("M_HtsBasicInfo").Rows.Count - 1
            rowM_HtsBasicInfo = HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo.NewM_HtsBasicInfoRow()
            rowM_HtsBasicInfo.ItemArray = CType(DsRet.Tables("M_HtsBasicInfo").Rows(i), HtsBasicInfoData.M_HtsBasicInfoRow).ItemArray
            HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo.Rows.Add(rowM_HtsBasicInfo)
        Next
        HtsShinkokushoYoteiInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Clear()
        For i = 0 To DsRet.Tables("M_HtsJigyoshoInfo").Rows.Count - 1
            rowM_HtsJigyoshoInfo = HtsShinkokushoYoteiInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow()
            rowM_HtsJigyoshoInfo.ItemArray = CType(DsRet.Tables("M_HtsJigyoshoInfo").Rows(i), HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow).ItemArray
            HtsShinkokushoYoteiInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Rows.Add(rowM_HtsJigyoshoInfo)
        Next
        ' The same clear-and-copy pattern is repeated for the C10 detail tables, M_HtsC10xSeizo
        ' here and M_HtsC10xHiSeizo and M_HtsC10 below.
        HtsShinkokushoYoteiInputData.HtsC10xSeizoData.M_HtsC10xSeizo.Clear()
        For i = 0 To DsRet.Tables("M_HtsC10xSeizo").Rows.Count - 1
            rowM_HtsC10xSeizo = HtsShinkokushoYoteiInputData.HtsC10xSeizoData.M_HtsC10xSeizo.NewM_HtsC10xSeizoRow()
            rowM_HtsC10xSeizo.ItemArray = CType(DsRet.Tables("M_HtsC10xSeizo").Rows(i), HtsC10xSeizoData.M_HtsC10xSeizoRow).ItemArray
            HtsShinkokushoYoteiInputData.HtsC10xSeizoData.M_HtsC10xSeizo.Rows.Add(rowM_HtsC10xSeizo)
        Next

        HtsShinkokushoYoteiInputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Clear()
        For i = 0 To DsRet.Tables("M_HtsC10xHiSeizo").Rows.Count - 1
            rowM_HtsC10xHiSeizo = HtsShinkokushoYoteiInputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.NewM_HtsC10xHiSeizoRow()
            rowM_HtsC10xHiSeizo.ItemArray = CType(DsRet.Tables("M_HtsC10xHiSeizo").Rows(i), HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow).ItemArray
            HtsShinkokushoYoteiInputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Rows.Add(rowM_HtsC10xHiSeizo)
        Next

        HtsShinkokushoYoteiInputData.HtsC10Data.M_HtsC10.Clear()
        For i = 0 To DsRet.Tables("M_HtsC10").Rows.Count - 1
            rowM_HtsC10 = HtsShinkokushoYoteiInputData.HtsC10Data.M_HtsC10.NewM_HtsC10Row()
            rowM_HtsC10.ItemArray = CType(DsRet.Tables("M_HtsC10").Rows(i), HtsC10Data.M_HtsC10Row).ItemArray
            HtsShinkokushoYoteiInputData.HtsC10Data.M_HtsC10.Rows.Add(rowM_HtsC10)
        Next

        ' The prefecture change handler runs only after a Beppyo recalculation, so the screen
        ' follows the refreshed data; the startup path leaves the controls to SetData instead.
        If IsBeppyo Then
            '「都道府県」の変更イベントを実施（「ｘｘ特別区の場合」の項　参照）
            Me.cboToDoFuKenChanged()
        End If

        ' This runs on both paths, after all result tables have been copied back.
        UpdateZeiritsuChangeCheckData()

    End Sub

End Class
