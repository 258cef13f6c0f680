' Edits a set of citation flags and a citation style for the return's depreciation schedules, and
' on F10 pulls depreciation report data into the return and recalculates it. Load registers
' exclusion and copies the first HtsBasicInfo row of ShinkokushoInputData into the option
' controls. Closing copies the controls back and saves through SetData. F10 runs GskDataInyo,
' which must call GetGsk16Data first because every later routine reads the form-level Gsk datasets
' it fills. The routines write their totals into ShinkokushoInputData in memory, and the F10
' handler then passes that object through ZaiInyo and Calc.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI



Partial Public Class frmHtsGskInyo
    Inherits FormBase

    ''' <summary>
    ''' Exclusion is registered before anything is read. If it fails, the handler returns with
    ''' ShinkokushoInputData never loaded, and Closing checks the same IsExclusionError flag so it
    ''' neither saves nor releases.
    ''' </summary>
    Private Sub frmHtsGskInyo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ExclusionRegist()
            If IsExclusionError Then Return

            ' The fixed-guide label's font comes from HtsCommon before its text is filled from the
            ' guide data fetched for this form's Name.
            Me.lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily(), HtsCommon.GetKoteiGuideFontSize())

            '固定ガイド取得
            Dim holcFixGuide As Data2025.HtsFixGuideData = New ServiceGateway2025.HtsFixGuideLogicGW().GetGuideData(UserContext, Me.Name)
            Me.lblKoteiGuide.Text = holcFixGuide.GetGuideinfo(Me.Name)

            Dim bizFormLogic As New ServiceGateway2025.HtsShinkokushoInputBusinessLogicGW()
            ' ShinkokushoInputData is the state shared by Load, Closing, F10 and every citation
            ' routine. All of them use row 0 of M_HtsBasicInfo, so an empty table throws on the
            ' next line and ends in the catch below.
            ShinkokushoInputData = bizFormLogic.GetDataKobetsu(UserContext, Me.Name)

            ' Each stored Boolean selects the "Iko" or "1" control of its pair when True and the
            ' other control when False. One control of each pair is therefore set on every load.
            If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShogakuShisanInyoKbn = True Then
                Me.cboBeppyo16x07Iko.Checked = True
            Else
                Me.cboBeppyo16x07NotIko.Checked = True
            End If

            If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).IkkatsuShisanInyoKbn = True Then
                Me.cboBeppyo16x08Iko.Checked = True
            Else
                Me.cboBeppyo16x08NotIko.Checked = True
            End If

            If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).LeaseShisanInyoKbn = True Then
                Me.cboBeppyo16x04Iko.Checked = True
            Else
                Me.cboBeppyo16x04NotIko.Checked = True
            End If

            If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).TeigakuShisanInyoKbn = True Then
                Me.optTeigakuShisanInyoKbn1.Checked = True
            Else
                Me.optTeigakuShisanInyoKbn0.Checked = True
            End If

            If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).TeiritsuShisanInyoKbn = True Then
                Me.optTeiritsuShisanInyoKbn1.Checked = True
            Else
                Me.optTeiritsuShisanInyoKbn0.Checked = True
            End If

            'kurinobe {

            If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).KurinobeKintoInyoKbn = True Then
                Me.optKurinobeKintoInyoKbn1.Checked = True
            Else
                Me.optKurinobeKintoInyoKbn0.Checked = True
            End If

            If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).KurinobeIchijiInyoKbn = True Then
                Me.optKurinobeIchijiInyoKbn1.Checked = True
            Else
                Me.optKurinobeIchijiInyoKbn0.Checked = True
            End If

            ' } kurinobe

            '引用期間設定
            Dim dtUtil As New DateUtil

            Dim era As String = String.Empty
            Dim tmpYear As String = String.Empty
            Dim tmpMonth As String = String.Empty
            Dim tmpDay As String = String.Empty

            ' The start of the citation period is FromJigyoNendo converted to a Japanese era.
            ' Year, month and day each go through RSetFormat with a width of 2 so the label keeps
            ' a fixed layout.
            Dim JE As JapaneseEra = dtUtil.ToJapaneseEra(Me.UserContext.Komonsaki.FromJigyoNendo)
            era = JE.Era
            tmpYear = Framework.Library.Strings.RSetFormat(JE.Year, "##", 2)
            tmpMonth = Framework.Library.Strings.RSetFormat(JE.Month, "##", 2)
            tmpDay = Framework.Library.Strings.RSetFormat(JE.Day, "##", 2)

            ' The start date is only shown. The end date is editable and starts at ToJigyoNendo;
            ' GetGsk16Data reads txtHaniTo later, so a user change here narrows the fetched
            ' period.
            Me.lblHaniFrom.Text = String.Format("{0}　{1}年　{2}月　{3}日", era, tmpYear, tmpMonth, tmpDay)
            Me.txtHaniTo.DBValue = Me.UserContext.Komonsaki.ToJigyoNendo
            ' Stored style InyoType0 checks optMeisai, InyoType1 checks optTotalKind, InyoType3
            ' checks optTotalKindAndPeriod and InyoType4 checks optTotalKindAndSpecialShisan. Any
            ' other value shows optTotalKind, whereas Closing and GetGsk16Data use InyoType3 when
            ' no option is checked.
            If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).B16InyoStyleKbn.Equals(InyoType0) Then
                Me.optMeisai.Checked = True
            ElseIf ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).B16InyoStyleKbn.Equals(InyoType1) Then
                Me.optTotalKind.Checked = True
            ElseIf ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).B16InyoStyleKbn.Equals(InyoType3) Then
                Me.optTotalKindAndPeriod.Checked = True
            ElseIf ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).B16InyoStyleKbn.Equals(InyoType4) Then
                Me.optTotalKindAndSpecialShisan.Checked = True
            Else
                Me.optTotalKind.Checked = True
            End If

        Catch ex As Exception
            ' Load errors are only shown. The form stays open with whatever controls were already
            ' filled.
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex))
        End Try

    End Sub

    ''' <summary>
    ''' Runs only when exclusion succeeded in Load. It writes every control state back into row 0
    ''' and persists the whole ShinkokushoInputData. That includes any totals a prior F10 placed in
    ''' it.
    ''' </summary>
    Private Sub frmHtsGskInyo_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        If IsExclusionError Then Return

        Try
            ' Only the "Iko" or "1" control of each pair is tested. If it is unchecked the flag
            ' becomes False, whatever the state of its partner control.
            If Me.cboBeppyo16x07Iko.Checked = True Then
                ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShogakuShisanInyoKbn = True
            Else
                ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShogakuShisanInyoKbn = False
            End If

            If Me.cboBeppyo16x08Iko.Checked = True Then
                ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).IkkatsuShisanInyoKbn = True
            Else
                ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).IkkatsuShisanInyoKbn = False
            End If

            If Me.cboBeppyo16x04Iko.Checked = True Then
                ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).LeaseShisanInyoKbn = True
            Else
                ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).LeaseShisanInyoKbn = False
            End If

            If Me.optTeigakuShisanInyoKbn1.Checked = True Then
                ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).TeigakuShisanInyoKbn = True
            Else
                ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).TeigakuShisanInyoKbn = False
            End If

            If Me.optTeiritsuShisanInyoKbn1.Checked = True Then
                ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).TeiritsuShisanInyoKbn = True
            Else
                ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).TeiritsuShisanInyoKbn = False
            End If

            'kurinobe {

            If Me.optKurinobeKintoInyoKbn1.Checked = True Then
                ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).KurinobeKintoInyoKbn = True
            Else
                ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).KurinobeKintoInyoKbn = False
            End If

            If Me.optKurinobeIchijiInyoKbn1.Checked = True Then
                ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).KurinobeIchijiInyoKbn = True
            Else
                ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).KurinobeIchijiInyoKbn = False
            End If

            ' } kurinobe

            If Me.optMeisai.Checked = True Then
                ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).B16InyoStyleKbn = InyoType0
            ElseIf Me.optTotalKind.Checked = True Then
                ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).B16InyoStyleKbn = InyoType1
            ElseIf Me.optTotalKindAndPeriod.Checked = True Then
                ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).B16InyoStyleKbn = InyoType3
            ElseIf Me.optTotalKindAndSpecialShisan.Checked = True Then
                ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).B16InyoStyleKbn = InyoType4
            Else
                ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).B16InyoStyleKbn = InyoType3
            End If

            '値を設定
            Dim bizFormLogic As New ServiceGateway2025.HtsShinkokushoInputBusinessLogicGW()
            ' A new gateway instance saves the full input data for this user context.
            bizFormLogic.SetData(UserContext, ShinkokushoInputData)

        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex))
        Finally
            ' Exclusion is released in Finally, so the lock is freed even when SetData throws.
            ExclusionRelease()
        End Try

    End Sub

    ''' <summary>
    ''' Nothing happens unless ErrorCheck passes. The order is GskDataInyo updating
    ''' ShinkokushoInputData, ZaiInyo on a DataSet converted from it, then Calc on ZaiInyo's output.
    ''' SetCalcData then copies the calculated DataSet back into ShinkokushoInputData. Calc depends
    ''' on ZaiInyo's result, so the two calls cannot be swapped.
    ''' </summary>
    Private Sub JalnorexFunctionControl_F10KeyDown() Handles uclBaseFunction.F10KeyDown

        Try

            If ErrorCheck() = False Then Exit Sub

            Dim bizControlLogic As New ServiceGateway2025.HtsZaiInyoBusinessLogicGW()
            Dim bizCalcLogic As New ServiceGateway2025.HtsTekiyogakumeisaiCalcLogicGW()
            Dim dsOut As New DataSet
            Dim msi As New ServiceGateway.FwkMessageInfoLogicGW
            Dim msd As New MessageInfoData


            ' GskDataInyo reads the live control states, not the flags saved in row 0, so choices
            ' that have not been saved yet still steer which schedules are cited.
            GskDataInyo()

            dsOut = bizControlLogic.ZaiInyo(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

            dsOut = bizCalcLogic.Calc(UserContext, dsOut)

            HtsCommon.SetCalcData(dsOut, ShinkokushoInputData)

            ' The intermediate DataSet is disposed once its values have been copied back by
            ' SetCalcData.
            dsOut.Dispose()
            dsOut = Nothing
            bizControlLogic = Nothing


            ' The completion message is looked up by its ID, and the form closes only after a full
            ' successful run. On an exception the form stays open.
            UIUtil.ShowMessage(Me.UserContext, "ID_Msg_InyoEnd")

            CloseMe()

            Return

        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex))

        End Try

    End Sub

    '========================================================================================
    ' Handles    : JalnorexFunctionControl.F12KeyDown
    ' Function   : F12キー押下時の動作をここに記述します
    '========================================================================================
    Private Sub JalnorexFunctionControl_F12KeyDown() Handles uclBaseFunction.F12KeyDown

        ' F12 closes only this form, while SF12 below asks FormController to close every open
        ' form.
        Try

            Me.CloseMe()

        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex))

        End Try

    End Sub


    '========================================================================================
    ' Handles    : JalnorexFunctionControl.SF12KeyDown
    ' Function   : SF12キー押下時の動作をここに記述します
    '========================================================================================
    Private Sub JalnorexFunctionControl_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown

        Try

            FormController.Instance.AllClose()

        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex))

        End Try

    End Sub

    '========================================================================================
    ' Function   : 減価償却システムデータ引用処理
    '========================================================================================

    Private Sub GskDataInyo()

        ' GetGsk16Data runs first and loads all the Gsk datasets. The B4 total and the B04
        ' detail-line routines always run. The 16x1, 16x2 and 16x4 routines run only when their
        ' controls are checked, one of two 16x6 variants is chosen, and 16x7 and 16x8 follow their
        ' checkboxes. Any failure is rethrown as a Pap05Exception with the original exception
        ' inside, and the F10 handler displays it.
        Try
            GetGsk16Data() '16表データ取得

            GskData_B4Inyo()

            GskData_B4xMeisaiInyo()'B04の各所明細書

            GskData_B5xMeisaiInyo()'B05の各所明細書


            If Me.optTeigakuShisanInyoKbn1.Checked = True Then
                GskData_B16x1Inyo() '16表-1
            End If

            If Me.optTeiritsuShisanInyoKbn1.Checked = True Then
                GskData_B16x2Inyo() '16表-2
            End If

            If Me.cboBeppyo16x04Iko.Checked = True Then
                GskData_B16x4Inyo() '16表-4
            End If

            ' Starting at DateTime.MaxValue means a missing guide row or a DBNull GuideItem makes
            ' the comparison below False. The older GskData_B16x6Inyo then runs.
            Dim FromGuideDate As DateTime = DateTime.MaxValue
            ' The first M_HtsKomokuGuide row accepted by IsKomokuAndGuideNumberMatch supplies the
            ' switch date. A GuideItem that CDate cannot convert throws and is wrapped by the
            ' catch below.
            Dim dr As DataRow = ShinkokushoInputData.HtsKomokuGuide.M_HtsKomokuGuide.AsEnumerable().Where(AddressOf IsKomokuAndGuideNumberMatch).FirstOrDefault
            If dr IsNot Nothing AndAlso dr("GuideItem") IsNot DBNull.Value Then
                FromGuideDate = CDate(dr("GuideItem"))
            End If

            ' If the guide date is on or before ToJigyoNendo, the 2021 variant is used. A guide
            ' date after the fiscal year end keeps the older routine.
            If FromGuideDate <= UserContext.Komonsaki.ToJigyoNendo Then
                GskData_B16x6x2021Inyo()
            Else
                GskData_B16x6Inyo() '16表-6
            End If

            If Me.cboBeppyo16x07Iko.Checked = True Then
                GskData_B16x7Inyo() '16表-7
            End If

            If Me.cboBeppyo16x08Iko.Checked = True Then
                GskData_B16x8Inyo() '16表-8
            End If
        Catch ex As Exception
            Throw New Pap05Exception("減価償却システムデータ引用処理を行う時エラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' One ReportDataHolder carries the period to every gateway. Each gateway's ReportData is
    ''' merged into a form-level dataset, where Merge combines it with whatever that dataset already
    ''' holds. Both the 16x6x19 and the 16x6x2021 data are fetched whichever variant GskDataInyo
    ''' later picks.
    ''' </summary>
    Private Sub GetGsk16Data()

        Dim ReportDataHolder As New Gsk.Data.GskReportDataHolderData
        Dim gskOut16x1LogicGW As New Gsk.UI.ServiceGateway.GskOut16x1BusinessLogicGW()
        Dim gskOut16x2LogicGW As New Gsk.UI.ServiceGateway.GskOut16x2BusinessLogicGW()
        Dim gskOut16x1x19LogicGW As New Gsk.UI.ServiceGateway.GskOut16x1x19BusinessLogicGW()
        Dim gskOut16x2x19LogicGW As New Gsk.UI.ServiceGateway.GskOut16x2x19BusinessLogicGW()
        Dim gskOut16x4x20LogicGW As New Gsk.UI.ServiceGateway.GskOut16x4x20BusinessLogicGW()
        Dim gskOut16x6x19LogicGW As New Gsk.UI.ServiceGateway.GskOut16x6x19BusinessLogicGW()
        Dim gskOut16x7x19LogicGW As New Gsk.UI.ServiceGateway.GskOut16x7x19BusinessLogicGW()
        Dim gskOut16x8x19LogicGW As New Gsk.UI.ServiceGateway.GskOut16x8x19BusinessLogicGW()
        Dim gskOut16x6x2021LogicGW As New Gsk.UI.ServiceGateway.GskOut16x6x2021BusinessLogicGW()

        ReportDataHolder.kikanFrom = Me.UserContext.Komonsaki.FromJigyoNendo

        ' A blank end date falls back to ToJigyoNendo, so the period always has both bounds.
        If Me.txtHaniTo.DBValue Is DBNull.Value Then
            ReportDataHolder.kikanTo = Me.UserContext.Komonsaki.ToJigyoNendo
        Else
            ReportDataHolder.kikanTo = CDate(Me.txtHaniTo.DBValue)
        End If

        ' The style uses the same mapping as Closing, InyoType3 included when nothing is checked.
        ' It reaches only the GetDataStyleSelect calls for 16x1x19, 16x2x19, 16x4x20, 16x6x19 and
        ' 16x6x2021.
        Dim InyoStyleKbn As String
        If Me.optMeisai.Checked = True Then
            InyoStyleKbn = InyoType0
        ElseIf Me.optTotalKind.Checked = True Then
            InyoStyleKbn = InyoType1
        ElseIf Me.optTotalKindAndPeriod.Checked = True Then
            InyoStyleKbn = InyoType3
        ElseIf Me.optTotalKindAndSpecialShisan.Checked = True Then
            InyoStyleKbn = InyoType4
        Else
            InyoStyleKbn = InyoType3
        End If

        Me.Gsk16x01Data.Merge(gskOut16x1LogicGW.GetData(Me.UserContext, ReportDataHolder, True).ReportData())
        Me.Gsk16x02Data.Merge(gskOut16x2LogicGW.GetData(Me.UserContext, ReportDataHolder, True).ReportData())

        Me.Gsk16x1x19Data.Merge(gskOut16x1x19LogicGW.GetDataStyleSelect(Me.UserContext, ReportDataHolder, True, InyoStyleKbn).ReportData())
        Me.Gsk16x2x19Data.Merge(gskOut16x2x19LogicGW.GetDataStyleSelect(Me.UserContext, ReportDataHolder, True, InyoStyleKbn).ReportData())
        Me.Gsk16x4x20Data.Merge(gskOut16x4x20LogicGW.GetDataStyleSelect(Me.UserContext, ReportDataHolder, True, InyoStyleKbn).ReportData())

        Me.Gsk16x6x19Data.Merge(gskOut16x6x19LogicGW.GetDataStyleSelect(Me.UserContext, ReportDataHolder, True, InyoStyleKbn).ReportData())
        ' The 16x7x19 and 16x8x19 data, like 16x1 and 16x2 above, are fetched through GetData
        ' without the style.
        Me.Gsk16x7x19Data.Merge(gskOut16x7x19LogicGW.GetData(Me.UserContext, ReportDataHolder, True).ReportData())
        Me.Gsk16x8x19Data.Merge(gskOut16x8x19LogicGW.GetData(Me.UserContext, ReportDataHolder, True).ReportData())

        Me.Gsk16x6x2021Data.Merge(gskOut16x6x2021LogicGW.GetDataStyleSelect(Me.UserContext, ReportDataHolder, True, InyoStyleKbn).ReportData())

        ReportDataHolder = Nothing

    End Sub

    ''' <summary>
    ''' If all three source tables are empty, the routine exits and the existing B04 values are kept
    ''' rather than set to zero. Only rows with MeisaiTypeKbn "1" count, and null amounts are
    ''' skipped. For example, type-1 16x1x19 rows with SaShihikiShokyakuChokaGaku 100 and 50, plus a
    ''' 16x2x19 row with 30, give ShokyakuChokagakuRyuho 180.
    ''' </summary>
    Private Sub GskData_B4Inyo()
        If Gsk16x1x19Data.C_Gsk16x1x19.Count = 0 _
        AndAlso Gsk16x2x19Data.C_Gsk16x2x19.Count = 0 _
        AndAlso Gsk16x4x20Data.C_Gsk16x4x20.Count = 0 Then
            Exit Sub
        End If
        Dim tmpShokyakuChokagaku_Kasan As Decimal = 0.0D
        Dim tmpShokyakuChokagaku_Genzan As Decimal = 0.0D
        Dim tmpShokyakuChokagaku_sonotaTokurei As Decimal = 0.0D

        Dim tmpTokininnyoGenkashokyakugaku_Kasan As Decimal = 0.0D
        Dim tmpTokininnyoGenkashokyakugaku_Genzan As Decimal = 0.0D
        Dim tmpTokininnyoGenkashokyakugaku_sonotaTokurei As Decimal = 0.0D

        For i As Integer = 0 To Gsk16x1x19Data.C_Gsk16x1x19.Count - 1

            If Gsk16x1x19Data.C_Gsk16x1x19(i).MeisaiTypeKbn.Equals("1") Then
                If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsSaShihikiShokyakuChokaGakuNull() Then
                    tmpShokyakuChokagaku_Kasan += Gsk16x1x19Data.C_Gsk16x1x19(i).SaShihikiShokyakuChokaGaku
                End If
                ' For 16x1x19 and 16x2x19, both ShokyakuFusoku and TsumitateTorikuzushi add into
                ' the same total. A row with 20 and 5 contributes 25.
                If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsShokyakuFusokuNull() Then
                    tmpTokininnyoGenkashokyakugaku_Kasan += Gsk16x1x19Data.C_Gsk16x1x19(i).ShokyakuFusoku
                End If
                If Not Gsk16x1x19Data.C_Gsk16x1x19(i).IsTsumitateTorikuzushiNull() Then
                    tmpTokininnyoGenkashokyakugaku_Kasan += Gsk16x1x19Data.C_Gsk16x1x19(i).TsumitateTorikuzushi
                End If
            End If

        Next

        For i As Integer = 0 To Gsk16x2x19Data.C_Gsk16x2x19.Count - 1

            If Gsk16x2x19Data.C_Gsk16x2x19(i).MeisaiTypeKbn.Equals("1") Then
                If Not Gsk16x2x19Data.C_Gsk16x2x19(i).IsSaShihikiShokyakuChokaGakuNull() Then
                    tmpShokyakuChokagaku_Genzan += Gsk16x2x19Data.C_Gsk16x2x19(i).SaShihikiShokyakuChokaGaku
                End If
                If Not Gsk16x2x19Data.C_Gsk16x2x19(i).IsShokyakuFusokuNull() Then
                    tmpTokininnyoGenkashokyakugaku_Genzan += Gsk16x2x19Data.C_Gsk16x2x19(i).ShokyakuFusoku
                End If
                If Not Gsk16x2x19Data.C_Gsk16x2x19(i).IsTsumitateTorikuzushiNull() Then
                    tmpTokininnyoGenkashokyakugaku_Genzan += Gsk16x2x19Data.C_Gsk16x2x19(i).TsumitateTorikuzushi
                End If
            End If

        Next
        ' The 16x4x20 rows contribute only SaShihikiShokyakuChokaGaku and ShokyakuFusoku, with no
        ' TsumitateTorikuzushi term.
        For i As Integer = 0 To Gsk16x4x20Data.C_Gsk16x4x20.Count - 1

            If Gsk16x4x20Data.C_Gsk16x4x20(i).MeisaiTypeKbn.Equals("1") Then
                If Not Gsk16x4x20Data.C_Gsk16x4x20(i).IsSaShihikiShokyakuChokaGakuNull() Then
                    tmpShokyakuChokagaku_sonotaTokurei += Gsk16x4x20Data.C_Gsk16x4x20(i).SaShihikiShokyakuChokaGaku
                End If
                If Not Gsk16x4x20Data.C_Gsk16x4x20(i).IsShokyakuFusokuNull() Then
                    tmpTokininnyoGenkashokyakugaku_sonotaTokurei += Gsk16x4x20Data.C_Gsk16x4x20(i).ShokyakuFusoku
                End If

            End If

        Next
        ' The sums are written only when ShotokuCalcGskKbn is set on the first relation row. They
        ' overwrite the two B04 amounts rather than adding to them.
        If ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).ShotokuCalcGskKbn Then

            ShinkokushoInputData.HtsB04Data.M_HtsB04(0).ShokyakuChokagakuRyuho = tmpShokyakuChokagaku_Kasan + tmpShokyakuChokagaku_Genzan + tmpShokyakuChokagaku_sonotaTokurei
            ShinkokushoInputData.HtsB04Data.M_HtsB04(0).TokininnyoGenkashokyakugakuRyuho = tmpTokininnyoGenkashokyakugaku_Kasan + tmpTokininnyoGenkashokyakugaku_Genzan + tmpTokininnyoGenkashokyakugaku_sonotaTokurei
        End If
    End Sub
    ''' <summary>
    ''' Totals come only from 16x6x19, even when GskDataInyo chose the 2021 variant. A row counts
    ''' only when ZeihoMeisaiTypeKbn is non-null and equals "1"; the null test comes first so the
    ''' Equals call never sees a null. SaShihikiShokyakuChokaGaku feeds the Kasan detail line and
    ''' ToukiSonkinNinyouGaku feeds the Genzan detail line.
    ''' </summary>
    Private Sub GskData_B4xMeisaiInyo()
        If Gsk16x6x19Data.C_Gsk16x6x19.Count = 0 Then
            Exit Sub
        End If
        Dim tmpSaShihikiShokyakuChokaGaku As Decimal = 0.0D
        Dim tmpToukiSonkinNinyouGaku As Decimal = 0.0D
        For i As Integer = 0 To Gsk16x6x19Data.C_Gsk16x6x19.Count - 1

            If Not Gsk16x6x19Data.C_Gsk16x6x19(i).IsZeihoMeisaiTypeKbnNull() _
            AndAlso Gsk16x6x19Data.C_Gsk16x6x19(i).ZeihoMeisaiTypeKbn.Equals("1") Then

                If Not Gsk16x6x19Data.C_Gsk16x6x19(i).IsSaShihikiShokyakuChokaGakuNull Then
                    tmpSaShihikiShokyakuChokaGaku += Gsk16x6x19Data.C_Gsk16x6x19(i).SaShihikiShokyakuChokaGaku
                End If
                If Not Gsk16x6x19Data.C_Gsk16x6x19(i).IsToukiSonkinNinyouGakuNull Then
                    tmpToukiSonkinNinyouGaku += Gsk16x6x19Data.C_Gsk16x6x19(i).ToukiSonkinNinyouGaku
                End If

            End If
        Next
        ' Row 5 of M_HtsBeppyoAutoTenki governs the Kasan posting and row 6 the Genzan posting, so
        ' that table needs at least seven rows. The first Kasan row whose Kbn equals
        ' ShotokuCalcName and whose TenkiKbn is True is overwritten. A same-named row with
        ' TenkiKbn False is ignored, and a new row is added beside it.
        If ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(5).TenkiKbn Then
            Dim isExist As Boolean = False

            Dim tmpKasanMeisaiKbn As String

            For kasanMeisaiRecodeNum As Integer = 0 To ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Count - 1

                tmpKasanMeisaiKbn = ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai(kasanMeisaiRecodeNum).KasanMeisaiKbn
                If ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(5).ShotokuCalcName.Equals(tmpKasanMeisaiKbn) _
                    AndAlso ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai(kasanMeisaiRecodeNum).KasanMeisaiTenkiKbn Then

                    ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai(kasanMeisaiRecodeNum).KasanMeisaiRyuho = tmpSaShihikiShokyakuChokaGaku
                    isExist = True
                    Exit For
                End If

            Next
            If isExist = False Then
                Dim M_HtsB04KasanMeisai As Data2025.HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow = ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.NewM_HtsB04KasanMeisaiRow
                M_HtsB04KasanMeisai.JimushoID = Me.UserContext.JimushoID
                M_HtsB04KasanMeisai.NaibuID = Me.UserContext.Komonsaki.NaibuID
                ' The new ID is the current row count, so with three existing rows the added row
                ' gets ID 3.
                M_HtsB04KasanMeisai.KasanMeisaiID = ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Count
                M_HtsB04KasanMeisai.KasanMeisaiKbn = ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(5).ShotokuCalcName
                M_HtsB04KasanMeisai.KasanMeisaiRyuho = tmpSaShihikiShokyakuChokaGaku
                ' Marking the added row as transferred lets the next run find and overwrite it
                ' instead of adding another.
                M_HtsB04KasanMeisai.KasanMeisaiTenkiKbn = True
                ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.AddM_HtsB04KasanMeisaiRow(M_HtsB04KasanMeisai)
            End If
        End If

        ' This is the same find-or-add step for the Genzan detail lines, keyed by row 6's
        ' ShotokuCalcName and filled with the ToukiSonkinNinyouGaku total.
        If ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(6).TenkiKbn Then
            Dim isExist As Boolean = False
            Dim tmpGenzanMeisaiKbn As String
            For genzanMeisaiRecodeNum As Integer = 0 To ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Count - 1

                tmpGenzanMeisaiKbn = ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai(genzanMeisaiRecodeNum).GenzanMeisaiKbn
                If ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(6).ShotokuCalcName.Equals(tmpGenzanMeisaiKbn) _
                    AndAlso ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai(genzanMeisaiRecodeNum).GenzanMeisaiTenkiKbn Then

                    ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai(genzanMeisaiRecodeNum).GenzanMeisaiRyuho = tmpToukiSonkinNinyouGaku
                    isExist = True
                    Exit For
                End If

            Next
            If isExist = False Then
                Dim M_HtsB04GenzanMeisai As Data2025.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisaiRow = ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.NewM_HtsB04GenzanMeisaiRow
                M_HtsB04GenzanMeisai.JimushoID = Me.UserContext.JimushoID
                M_HtsB04GenzanMeisai.NaibuID = Me.UserContext.Komonsaki.NaibuID
                ' The ID follows the same rule as the Kasan line: the count of Genzan rows before
                ' the add.
                M_HtsB04GenzanMeisai.GenzanMeisaiID = ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Count
                M_HtsB04GenzanMeisai.GenzanMeisaiKbn = ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(6).ShotokuCalcName
                M_HtsB04GenzanMeisai.GenzanMeisaiRyuho = tmpToukiSonkinNinyouGaku
                M_HtsB04GenzanMeisai.GenzanMeisaiTenkiKbn = True
                ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.AddM_HtsB04GenzanMeisaiRow(M_HtsB04GenzanMeisai)
            End If

        End If

    End Sub

End Class
