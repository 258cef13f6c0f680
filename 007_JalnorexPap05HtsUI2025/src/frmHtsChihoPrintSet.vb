' Form where the user picks print settings for the local-tax reports: the address output,
' representative name output, accounting officer output and foreign-tax form choices. On load it
' takes both basic-info datasets from the shared DataHolder, fetches Jigyosho info through the
' business gateway, and shows the first stored settings row in the option buttons. F12 reads the
' buttons back into that row, creating one if needed, saves it through the gateway, writes the
' datasets back to the DataHolder and closes. Shift+F12 closes all forms. The exclusion routines
' share exParam, so a release uses the values set by the last register.
Imports System.ComponentModel
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Infragistics.Win

<ClassVersionAttribute("11.4.4")> _
Partial Public Class frmHtsChihoPrintSet
    Inherits FormBase

    ''' <summary>
    ''' While True, GetData returns without reading the controls, so buttons that are still being
    ''' filled are never copied back into the row.
    ''' </summary>
    Protected IsSettingData As Boolean = False
    ''' <summary>
    ''' Set by Shift+F12 before FormController.AllClose, so the Closing handler can tell this close
    ''' apart from a normal one.
    ''' </summary>
    Protected IsAllCloseFlag As Boolean = False
    ''' <summary>
    ''' Filled by ExclusionRegist and read again by ExclusionRelease, so a release only matches the
    ''' lock if a register ran first.
    ''' </summary>
    Protected exParam As ExclusionResultData.ExclusionParameters
    Protected IsExclusionError As Boolean = False
    Dim ChihoPrintSetData As HtsChihoPrintSetData

    ''' <summary>The designer's controls are created here (nothing else calls InitializeComponent).</summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' All three datasets must be assigned before SetData, because SetDataChihoPrintSet reads both
    ''' the settings table and the Jigyosho table.
    ''' </summary>
    Private Sub frmHtsChihoPrintSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim businessLogic As HtsChihoPrintSetBusinessLogicGW

        ChihoPrintSetData = New Jalnorex.Pap05.Hts.Data2025.HtsChihoPrintSetData
        ' The datasets are assigned from the DataHolder, not built here, and the cast needs
        ' DataHolder to be an HtsReportDataHolder.
        ChihoPrintSetData.HtsChihoBasicInfoData = CType(DataHolder, HtsReportDataHolder).HtsChihoBasicInfoData
        ChihoPrintSetData.HtsBasicInfoData = CType(DataHolder, HtsReportDataHolder).HtsBasicInfoData

        businessLogic = New HtsChihoPrintSetBusinessLogicGW
        ChihoPrintSetData.HtsJigyoshoInfoData = businessLogic.GetJigyoshoInfoData(UserContext).HtsJigyoshoInfoData

        SetData()
    End Sub

    Private Sub SetData()
        IsSettingData = True
        SetDataChihoPrintSet()
        IsSettingData = False
    End Sub

    ''' <summary>
    ''' Only row 0 is shown. If the table is empty, or a code is not "0", "1" or "2", the matching
    ''' buttons keep whatever state they already had.
    ''' </summary>
    Private Sub SetDataChihoPrintSet()
        Dim M_HtsChihoBasicInfoRow As Hts.Data2025.HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow

        If ChihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count <> 0 Then
            M_HtsChihoBasicInfoRow = ChihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)

            '住所出力区分
            If M_HtsChihoBasicInfoRow.AddressOutputKbn = "0" Then
                Me.optHojin.Checked = True
                Me.optJigyosho.Checked = False
            ElseIf M_HtsChihoBasicInfoRow.AddressOutputKbn = "1" Then
                Me.optJigyosho.Checked = True
                Me.optHojin.Checked = False
            End If
            ''代表者氏名出力区分
            If M_HtsChihoBasicInfoRow.DaihyoshaNameOutputKbn = "0" Then
                Me.optDaihyoNo.Checked = True
                Me.optDaihyoYes.Checked = False
                Me.optDihyoHonsha.Checked = False
            ElseIf M_HtsChihoBasicInfoRow.DaihyoshaNameOutputKbn = "1" Then
                Me.optDaihyoNo.Checked = False
                Me.optDaihyoYes.Checked = True
                Me.optDihyoHonsha.Checked = False
            ElseIf M_HtsChihoBasicInfoRow.DaihyoshaNameOutputKbn = "2" Then
                Me.optDaihyoNo.Checked = False
                Me.optDaihyoYes.Checked = False
                Me.optDihyoHonsha.Checked = True
            End If
            ''経理責任者出力区分
            If M_HtsChihoBasicInfoRow.KeiriSekininshaOutputKbn = "0" Then
                Me.optKeiriNo.Checked = True
                Me.optKeiriYes.Checked = False
                Me.optKeiriHonsha.Checked = False
            ElseIf M_HtsChihoBasicInfoRow.KeiriSekininshaOutputKbn = "1" Then
                Me.optKeiriNo.Checked = False
                Me.optKeiriYes.Checked = True
                Me.optKeiriHonsha.Checked = False
            ElseIf M_HtsChihoBasicInfoRow.KeiriSekininshaOutputKbn = "2" Then
                Me.optKeiriNo.Checked = False
                Me.optKeiriYes.Checked = False
                Me.optKeiriHonsha.Checked = True
            End If
            '地方税外国税額帳表
            If M_HtsChihoBasicInfoRow.ChihoForeignZeiChohyoKbn Then
                Me.optChihoForeignZeiChohyoKbn0.Checked = False
                Me.optChihoForeignZeiChohyoKbn1.Checked = True
            Else
                Me.optChihoForeignZeiChohyoKbn0.Checked = True
                Me.optChihoForeignZeiChohyoKbn1.Checked = False
            End If
        End If

        ' Sums Juminzei over the Jigyosho rows whose ShichosonCode starts with "13". For example,
        ' rows 13101 with 500 and 14100 with 300 give 500, which is above 0, so option 0 is
        ' disabled. It is not unchecked, so a stored False still shows option 0 as chosen.
        If 0 < NullReplace.NInt(ChihoPrintSetData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Compute("SUM(Juminzei)", "ShichosonCode LIKE '13%'")) Then
            Me.optChihoForeignZeiChohyoKbn0.Enabled = False
        Else
            Me.optChihoForeignZeiChohyoKbn0.Enabled = True
        End If
    End Sub

    Private Sub GetData()
        If IsSettingData = True Then
            Return
        End If
        GetDataChihoPrintSet()
    End Sub

    ''' <summary>
    ''' With an empty table, a new row gets its keys from UserContext and is added only after its
    ''' fields are filled.
    ''' </summary>
    Private Sub GetDataChihoPrintSet()
        Dim M_HtsChihoBasicInfoRow As Hts.Data2025.HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow

        If ChihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count = 0 Then
            M_HtsChihoBasicInfoRow = ChihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow
            M_HtsChihoBasicInfoRow.JimushoID = UserContext.JimushoID
            M_HtsChihoBasicInfoRow.NaibuID = UserContext.Komonsaki.NaibuID
        Else
            M_HtsChihoBasicInfoRow = ChihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)
        End If

        With M_HtsChihoBasicInfoRow
            '住所出力区分
            If Me.optHojin.Checked Then
                .AddressOutputKbn = "0"
            ElseIf Me.optJigyosho.Checked Then
                .AddressOutputKbn = "1"
            End If

            '代表者氏名出力区分
            If Me.optDaihyoNo.Checked Then
                .DaihyoshaNameOutputKbn = "0"
            ElseIf Me.optDaihyoYes.Checked Then
                .DaihyoshaNameOutputKbn = "1"
            ElseIf Me.optDihyoHonsha.Checked Then
                .DaihyoshaNameOutputKbn = "2"
            End If

            '経理責任者出力区分
            If Me.optKeiriNo.Checked Then
                .KeiriSekininshaOutputKbn = "0"
            ElseIf Me.optKeiriYes.Checked Then
                .KeiriSekininshaOutputKbn = "1"
            ElseIf Me.optKeiriHonsha.Checked Then
                .KeiriSekininshaOutputKbn = "2"
            End If

            '外国税額帳表
            If Me.optChihoForeignZeiChohyoKbn0.Checked Then
                .ChihoForeignZeiChohyoKbn = False
            Else
                .ChihoForeignZeiChohyoKbn = True
            End If
        End With
        ' The new row has not been added yet, so Count is still 0 here exactly when the row was
        ' created above.
        If ChihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count = 0 Then
            ChihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.AddM_HtsChihoBasicInfoRow(M_HtsChihoBasicInfoRow)
        End If
    End Sub

    ''' <summary>
    ''' The order is read, save, copy back, close. If the gateway save throws, the DataHolder is
    ''' left as it was and the form stays open with the error message.
    ''' </summary>
    Private Sub frmHtsChihoPrintSet_F12KeyDown() Handles JalnorexFunctionControl1.F12KeyDown
        Try
            Dim businessLogic As HtsChihoPrintSetBusinessLogicGW

            GetData()
            businessLogic = New HtsChihoPrintSetBusinessLogicGW
            businessLogic.SetData(UserContext, ChihoPrintSetData)
            CType(DataHolder, HtsReportDataHolder).HtsChihoBasicInfoData = ChihoPrintSetData.HtsChihoBasicInfoData
            CType(DataHolder, HtsReportDataHolder).HtsBasicInfoData = ChihoPrintSetData.HtsBasicInfoData


            CloseMe()

        Catch ex As Exception
            ' An empty prefix is passed, so the message comes from the exception alone.
            Dim ErrMessageStr As String = ""
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ErrMessageStr, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub


    ''' <summary>
    ''' Sets the flag before AllClose so that each Closing event raised by the close-all sees it.
    ''' </summary>
    Private Sub frmHtsChihoPrintSet_SF12KeyDown() Handles JalnorexFunctionControl1.SF12KeyDown
        IsAllCloseFlag = True
        FormController.Instance.AllClose()
    End Sub

    ''' <summary>
    ''' Returns at once when the close was started by Shift+F12.
    ''' </summary>
    Private Sub frmHtsChihoPrintSet_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            If IsAllCloseFlag = True Then
                Exit Sub
            End If

        Catch ex As Exception
            Throw New Pap05DBException("画面を閉じる時にエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 排他制御用の情報を登録する処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub ExclusionRegist()
        ' Each call makes a new GUID, so one register cannot be told apart from another by that
        ' key.
        Dim Exclusion As New ExclusionController
        Dim ResultData As ExclusionResultData
        Dim MesData As New MessageInfoData
        Dim MesLogic As New FwkMessageInfoLogicGW
        '排他制御パラメータセット
        exParam.ExclusionGuid = Guid.NewGuid.ToString
        exParam.JimushoID = UserContext.JimushoID
        exParam.UserID = UserContext.User.UserID
        exParam.NaibuID = UserContext.Komonsaki.NaibuID
        exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
        exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
        exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
        exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
        exParam.SubSystemID = UserContext.SubSystemID
        exParam.DetailesFuncID = "KktF"
        '排他制御登録
        Try
            ' Asks for a Lock-level exclusion. Any exception from the controller is wrapped in a
            ' Pap05Exception, so the failure checks below never run.
            ResultData = Exclusion.ExclusionRegister(UserContext, _
                                                       exParam, _
                                                       ExclusionResultData.ExclusionLevel.Lock, False)
        Catch ex As Exception
            Throw New Pap05Exception("排他制御でエラーが発生しました。", ex)
        End Try
        '排他制御未設定エラーの場合、排他制御エラーメッセージ表示、処理中断
        If Not ResultData.CheckResult Then
            MesData = MesLogic.GetMessageInfo(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
            UIUtil.ShowErrorMessage(MesData.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            IsExclusionError = True
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' 排他制御を解除する処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub ExclusionRelease()
        Dim Exclusion As New ExclusionController
        Dim resultData As ExclusionResultData
        '排他制御が設定されていない場合
        resultData = Exclusion.ExclusionCheck(UserContext, exParam, ExclusionResultData.ExclusionLevel.None, False)
        If Not resultData.CheckResult Then
            Dim flag As Boolean = Exclusion.ExclusionRelease(UserContext, exParam, True)
        End If
    End Sub

End Class
