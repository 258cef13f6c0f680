' Runs one modal step over a client's tax data: it locks the client, loads the data, and on F10
' runs a server-side carry-over calculation and saves the result when the form closes. Load
' registers an exclusion lock first and skips all loading if the lock is refused. F10 copies every
' table of the form's data into a detached DataSet and sends it to the calculation gateway with
' the radio-button choice. It then merges the returned tables back into the same data, sets the
' save flag and closes the form. Closing saves only when that flag is set, and releases the lock
' on every close.
Option Strict On
Imports System.ComponentModel
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

<Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.4")>
Public Class frmHtsTyukankakuteiiko
    Inherits FormBase

#Region "フィールド定数"
    '排他制御用
    Protected exParam As ExclusionResultData.ExclusionParameters
    ''' <summary>
    ''' Set only by ExclusionRegist when the lock is refused; Load reads it to skip loading, because
    ''' the form has already been told to close by then.
    ''' </summary>
    Protected IsExclusionError As Boolean = False
    'Data
    Private mHtsData As HtsResultData
    ''' <summary>
    ''' フォームのデータを取得または設定します。
    ''' </summary>
    ''' <value>HtsData。</value>
    ''' <returns>HtsData。</returns>
    ''' <remarks></remarks>
    Friend Property HtsData() As HtsResultData
        Get
            Return mHtsData
        End Get
        Set(ByVal Value As HtsResultData)
            mHtsData = Value
        End Set
    End Property
    ''' <summary>
    ''' Shares the mHtsData field with HtsData: the getter casts it with CType, so if HtsData holds
    ''' any other HtsResultData type the getter throws InvalidCastException rather than returning
    ''' Nothing.
    ''' </summary>
    Private Property TyukankakuteiikoData() As HtsTyukankakuteiikoData
        Get
            Return CType(HtsData, HtsTyukankakuteiikoData)
        End Get
        Set(ByVal Value As HtsTyukankakuteiikoData)
            HtsData = Value
        End Set
    End Property
    ''' <summary>
    ''' Save gate for Closing. It becomes True only after the F10 calculation and merge have
    ''' succeeded, so closing by F12, Shift+F12 or the window button leaves it False and nothing is
    ''' written back.
    ''' </summary>
    Private isF10Clicked As Boolean = False
#End Region

#Region "画面初期化"
    ''' <summary>
    ''' Order matters: the lock is taken before any data is read. An exception thrown by
    ''' ExclusionRegist is not caught here, because its call sits outside the Try below.
    ''' </summary>
    Private Sub frmHtsTyukankakuteiiko_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '排他制御登録
        ExclusionRegist()
        ' A refused lock has already shown a message and called Close, so the loading below must
        ' not run on a form that is closing.
        If IsExclusionError Then
            Exit Sub
        End If


        Dim gw As New HtsTyukankakuteiikoBusinessLogicGW
        Dim gGuide As HtsFixGuideData
        ' Any failure in loading, the header or the guide shows one error message, but the form
        ' stays open with whatever was loaded before the failure.
        Try
            'データの作成
            TyukankakuteiikoData = gw.GetData(UserContext)
            '表示(ヘッダーコントロール)
            UclHtsHeader1.Load_control( _
                            UserContext.JimushoID, UserContext.User.UserID, _
                            UserContext.User.Password, _
                            UserContext.SubSystemVersion, UserContext.Komonsaki.NaibuID _
                            )
            lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily, HtsCommon.GetKoteiGuideFontSize)
            ' The guide data is fetched and then read using the form's Name as the key, so
            ' renaming the form changes which guide text is shown.
            gGuide = (New HtsFixGuideLogicGW).GetGuideData(UserContext, Me.Name)
            lblKoteiGuide.Text = gGuide.GetGuideinfo(Me.Name)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage("", ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "画面のクローズ"

    Private Sub frmHtsTyukankakuteiiko_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' The Try and Finally wrap the early exit too: in VB, Exit Sub inside a Try still runs the
        ' Finally block.
        Try
            ' When F10 has not completed, the save is skipped, but ExclusionRelease below still
            ' runs. A close without saving therefore still releases the lock. This includes the
            ' Close made by ExclusionRegist when the lock is refused.
            If Not isF10Clicked Then
                Exit Sub
            End If
            Dim gw As New HtsTyukankakuteiikoBusinessLogicGW
            ' Sends the whole form data, including the tables merged in by SetCalcData, back
            ' through the gateway. A failure here only shows a message; the close is not
            ' cancelled.
            gw.SetData(UserContext, TyukankakuteiikoData)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage("", ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Runs on every close path: after a save, after a failed save, and after the early
            ' exit above.
            ExclusionRelease()
        End Try
    End Sub
#End Region

#Region "ファンクションキーイベント"
    ''' <summary>
    ''' Full F10 sequence: build a copy of all tables, run the calculation, merge the results into
    ''' the form data, set the save flag, then close. Closing then persists the merged data. An
    ''' exception at any step leaves isF10Clicked False and the form open.
    ''' </summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Dim gwTenki As New HtsTyukankakuteiikoTenkiBusinessLogicGW
        Dim dsCalc As New DataSet
        Try
            ' Defaults to False; it becomes True only when optKarikessan is checked, so any other
            ' option selection sends False.
            Dim IsKarikessan As Boolean
            If optKarikessan.Checked Then
                IsKarikessan = True
            End If
            ' The gateway receives copies, so nothing it does to the passed DataSet reaches the
            ' form data. Only the DataSet it returns is merged back, in the next step.
            dsCalc = gwTenki.TyukankakuteiikoTenki(UserContext, _
                  ToDataSetTyukankakuteiikoData(TyukankakuteiikoData), _
                  IsKarikessan)
            SetCalcData(dsCalc, TyukankakuteiikoData)
            ' Must be set before the close on the next line, because Closing reads it to decide
            ' whether to save.
            isF10Clicked = True
            ' Reuses the F12 handler to close. F12 pressed directly reaches the same CloseMe call
            ' without the flag, which is what separates "close and save" from "just go back".
            uclBaseFunction_F12KeyDown()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage("", ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Plain return to the previous screen. isF10Clicked is not touched here, so a direct F12
    ''' closes without saving.
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        '前画面にもどる
        Try
            CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage("", ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the other keys, this call has no error handler, and it leaves isF10Clicked untouched.
    ''' </summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        FormController.Instance.AllClose()
    End Sub

#End Region

#Region "データ操作"
    ''' <summary>
    ''' 確定の(DS)にマージ
    ''' </summary>
    ''' <param name="dsCalc"></param>
    ''' <param name="tyukankakuteiikoData"></param>
    ''' <remarks></remarks>
    Friend Shared Sub SetCalcData(ByVal dsCalc As DataSet, ByVal tyukankakuteiikoData As HtsTyukankakuteiikoData)
        ' A Nothing result or a DataSet with no tables is treated as "no changes" and leaves the
        ' form data as it was.
        If dsCalc Is Nothing OrElse dsCalc.Tables.Count <= 0 Then
            Exit Sub
        End If
        Dim TableNames As String
        Dim dt As DataTable
        ' Each returned table is routed by its own name, so the gateway may return any subset of
        ' tables, in any order.
        For Each dt In dsCalc.Tables
            ' Drops the first two characters and appends "Data". For example, "M_HtsB01" becomes
            ' "HtsB01" and then "HtsB01Data", the name used to look up the target dataset. A table
            ' name shorter than two characters makes Substring throw ArgumentOutOfRangeException.
            TableNames = dt.TableName.Substring(2) & "Data"
            ' DataSet.Merge updates rows whose primary key matches an existing row and adds the
            ' rest. Tables without a primary key only get rows appended.
            tyukankakuteiikoData.FindDataset(TableNames).Merge(dt)
        Next
    End Sub

    ''' <summary>
    ''' 中間確定Dataの(DS)の作成
    ''' </summary>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Friend Shared Function ToDataSetTyukankakuteiikoData(ByVal tyukankakuteiikoData As HtsTyukankakuteiikoData) As DataSet
        ' Each table is added as a Copy because a DataTable can belong to only one DataSet. Adding
        ' the original, which already sits in its typed dataset, would throw. Copy brings both
        ' schema and rows.
        Dim dsData As New DataSet
        ' Every copy keeps its table name, such as "M_CmmKomonsakiInfo". SetCalcData relies on
        ' that "M_" prefix to route the results back, and two tables with the same name in this
        ' list would throw when added.
        dsData.Tables.Add(tyukankakuteiikoData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.CmmKomonsakiShoriKbnData.M_CmmKomonsakiShoriKbn.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsBasicInfoData.M_HtsBasicInfo.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsInyoKamokuData.M_HtsInyoKamoku.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsKomokuGuideData.M_HtsKomokuGuide.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB010CommonData.M_HtsB010Common.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB01Data.M_HtsB01.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB02Data.M_HtsB02.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB02MeisaiData.M_HtsB02Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB03x01Data.M_HtsB03x01.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB04Data.M_HtsB04.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB05x01Data.M_HtsB05x01.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB05x01fData.M_HtsB05x01f.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB05x01fMeisaiData.M_HtsB05x01fMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB05x02Data.M_HtsB05x02.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x01Data.M_HtsB06x01.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x02Data.M_HtsB06x02.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x02x02Data.M_HtsB06x02x02.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x03Data.M_HtsB06x03.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x03MeisaiData.M_HtsB06x03Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x03fx01Data.M_HtsB06x03fx01.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x04Data.M_HtsB06x04.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x04MeisaiData.M_HtsB06x04Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x07Data.M_HtsB06x07.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x09Data.M_HtsB06x09.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x10Data.M_HtsB06x10.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x11Data.M_HtsB06x11.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x12Data.M_HtsB06x12.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x12Meisai2Data.M_HtsB06x12Meisai2.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x15Data.M_HtsB06x15.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x15MeisaiData.M_HtsB06x15Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x23Data.M_HtsB06x23.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x23MeisaiData.M_HtsB06x23Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x24Data.M_HtsB06x24.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x24f1Data.M_HtsB06x24f1.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB07x01Data.M_HtsB07x01.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB07x03Data.M_HtsB07x03.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB07x03MeisaiData.M_HtsB07x03Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB07x04Data.M_HtsB07x04.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB07x04MeisaiData.M_HtsB07x04Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB08x01Data.M_HtsB08x01.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB10x08xData.M_HtsB10x08.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB10x08MeisaiData.M_HtsB10x08Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB11x01Data.M_HtsB11x01.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB11x01x02Data.M_HtsB11x01x02.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB11x02Data.M_HtsB11x02.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB14x02Data.M_HtsB14x02.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB14x02MeisaiData.M_HtsB14x02Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB14x06Data.M_HtsB14x06.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB14x06MeisaiData.M_HtsB14x06Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB14x09Data.M_HtsB14x09.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB15Data.M_HtsB15.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB15MeisaiData.M_HtsB15Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB16x01Data.M_HtsB16x01.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB16x01MeisaiData.M_HtsB16x01Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB16x02Data.M_HtsB16x02.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB16x02MeisaiData.M_HtsB16x02Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB16x04Data.M_HtsB16x04.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB16x06Data.M_HtsB16x06.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB16x07Data.M_HtsB16x07.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB16x07MeisaiData.M_HtsB16x07Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB16x08Data.M_HtsB16x08.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB16x10Data.M_HtsB16x10.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsB16x10MeisaiData.M_HtsB16x10Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsKampuSeikyushoData.M_HtsKampuSeikyusho.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommon.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsSaigaiKessonData.M_HtsSaigaiKesson.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsSaigaiSonkinData.M_HtsSaigaiSonkin.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsu.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsSaigaiEkikinData.M_HtsSaigaiEkikin.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06Data.M_HtsC06.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06Sono2Data.M_HtsC06Sono2.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x02x05Data.M_HtsC06x02x05.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x04x03Data.M_HtsC06x04x03.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x05Data.M_HtsC06x05.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x05x02Data.M_HtsC06x05x02.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x05x02x02Data.M_HtsC06x05x02x02.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x05x02x03Data.M_HtsC06x05x02x03.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x05x02x04Data.M_HtsC06x05x02x04.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x05x03x02Data.M_HtsC06x05x03x02.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x05x03Data.M_HtsC06x05x03.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x05x04Data.M_HtsC06x05x04.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x05x05Data.M_HtsC06x05x05.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x05x06x03Data.M_HtsC06x05x06x03.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x06Data.M_HtsC06x06.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x09Data.M_HtsC06x09.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x11Data.M_HtsC06x11.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC06x14Data.M_HtsC06x14.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC07x02Data.M_HtsC07x02.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC07x02x01Data.M_HtsC07x02x01.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC07x02x02Data.M_HtsC07x02x02.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC10Data.M_HtsC10.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC10xSeizoData.M_HtsC10xSeizo.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC20MeisaiData.M_HtsC20Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC22x02Data.M_HtsC22x02.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC20x03Data.M_HtsC20x03.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC20x03MeisaiData.M_HtsC20x03Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC20x04x02Data.M_HtsC20x04x02.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsY06x04x03Data.M_HtsY06x04x03.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsZeiritsuTodofukenData.M_HtsZeiritsuTodofuken.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsZeiritsuShiChosonData.M_HtsZeiritsuShiChoson.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsZeiritsuJigyoData.M_HtsZeiritsuJigyo.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsZeiritsuJigyoGHData.M_HtsZeiritsuJigyoGH.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsNoufuListData.M_HtsNoufuList.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsJigyoListData.M_HtsJigyoList.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsJigyoListMeisaiData.M_HtsJigyoListMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsShityoListData.M_HtsShityoList.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.CmmZeiritsuTokubetsukuKintoData.M_CmmZeiritsuTokubetsukuKinto.Copy)
        dsData.Tables.Add(tyukankakuteiikoData.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai.Copy)
        ' Returns a detached snapshot of the form data. Edits to it affect the form only after the
        ' returned results pass through SetCalcData.
        dsData.Tables.Add(tyukankakuteiikoData.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei.Copy)
        Return dsData
    End Function
#End Region

    ''' <summary>
    ''' Registers a user-level exclusion entry for the current office, user, client and fiscal-year
    ''' range. When the registration is refused, it shows the message and closes the form. A failure
    ''' of the call itself is rethrown as a Pap05Exception wrapping the original.
    ''' </summary>
    Protected Sub ExclusionRegist()
        Dim gwExclusion As New ExclusionController
        Dim exResult As ExclusionResultData
        Dim msgData As New MessageInfoData
        Dim MsgGw As New FwkMessageInfoLogicGW
        ' A fresh GUID is created on each registration, so every opening of the form has its own
        ' entry. exParam keeps it, so that ExclusionRelease can name the same entry.
        exParam.ExclusionGuid = Guid.NewGuid.ToString()
        exParam.JimushoID = UserContext.JimushoID
        exParam.UserID = UserContext.User.UserID
        exParam.NaibuID = UserContext.Komonsaki.NaibuID
        ' Two year ranges are sent: the basic fiscal-year pair from the client context here, and
        ' the plain fiscal-year pair below as the system range.
        exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
        exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
        exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
        exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
        exParam.SubSystemID = UserContext.SubSystemID
        exParam.DetailesFuncID = "HtsF"

        Try
            ' Called at the User level. Only a thrown exception is wrapped here; a refused lock
            ' comes back as CheckResult = False and is handled below.
            exResult = gwExclusion.ExclusionRegister(UserContext, exParam, ExclusionResultData.ExclusionLevel.User, False)
        Catch ex As Exception
            Throw New Pap05Exception("排他制御でエラーが発生しました。", ex)
        End Try

        ' On refusal, the message text is looked up by the "Exclusion_Err_Komonsaki" key, the flag
        ' is set for Load, and Close is called. Closing then runs ExclusionRelease with this same
        ' exParam.
        If exResult.CheckResult = False Then
            msgData = MsgGw.GetMessageInfo(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
            UIUtil.ShowErrorMessage(msgData.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            IsExclusionError = True
            ' Called from inside Load; Load checks IsExclusionError right after this returns and
            ' exits.
            Me.Close()
        End If

    End Sub


    ''' <summary>
    ''' Checks at the System level with the exParam saved at registration. The release call runs
    ''' only when that check reports CheckResult = False.
    ''' </summary>
    Protected Sub ExclusionRelease()
        Dim gwExclusion As New ExclusionController
        Dim exCheckResult As ExclusionResultData
        Dim blExResult As Boolean
        ' Any exception from the check or the release is not caught here, so it propagates into
        ' the Finally of the Closing handler.
        exCheckResult = gwExclusion.ExclusionCheck(UserContext, exParam, ExclusionResultData.ExclusionLevel.System, False)
        If exCheckResult.CheckResult = False Then
            blExResult = gwExclusion.ExclusionRelease(UserContext, exParam, True)
        End If
    End Sub

End Class
