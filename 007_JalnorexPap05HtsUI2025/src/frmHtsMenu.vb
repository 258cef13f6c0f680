' Runs the subsystem's menu screen: Load converts and rechecks stored data, shows one-time
' messages, sets button states and takes an exclusion lock that Closing releases. Most buttons
' pass their FormID to NextFormOpen, while the dialog buttons reload the header and rerun
' ButtonPropety afterwards so the enabled states follow saved data. The HtsMenuData field is the
' shared working copy, reloaded through HtsMenuBusinessLogicGW and written back with SetData.
' Shown depends on Load having filled that field through ButtonPropety. The Jigyosho calculation
' helpers read TblHtsBasicInfo and TblCmmKomonsakiInfo, which IsHtsVersionUpdateError sets before
' calling them.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
''' <summary>
'''   フォーム
''' </summary>
''' <remarks></remarks>
Partial Public Class frmHtsMenu
    Inherits Jalnorex.Pap05.Framework.UI.MenuBase

#Region " コンストラクタ "

    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub
    Enum HojinKbn
        Ordinary = 0
        IRyoU = 4
    End Enum
    ''' <summary>
    ''' ButtonPropety compares these codes with the stored ShinkokuKbn string. CStr on these members
    ''' yields "0" and "2", so Final enables btnHtsShuseiShinkoku and Interim enables
    ''' btnHtsTyukankakuteiiko.
    ''' </summary>
    Enum ShinkokuKbn
        Final = 0
        Interim = 2
    End Enum
#End Region


#Region " Variables "

    ''' <summary>メニュー情報データをワークエリア</summary>
    Private HtsMenuData As HtsMenuResultData
    ''' <summary>
    ''' ExclusionRegist fills these lock parameters once during Load, and ExclusionRelease passes
    ''' them again, so both calls describe the same lock, including its ExclusionGuid.
    ''' </summary>
    Private exParam As ExclusionResultData.ExclusionParameters
    ''' <summary>
    ''' Set when the lock could not be registered. Closing then returns before ExclusionRelease, so
    ''' no release is attempted for a lock this screen failed to take.
    ''' </summary>
    Private IsExclusionError As Boolean = False
    ''' <summary>
    ''' IsHtsVersionUpdateError fills this from the Jigyosho entry result. CalcJigyozei,
    ''' CalcJugyoshasu2 and CalcJuminzei read its row 0, so they need that method to have run first.
    ''' </summary>
    Private TblHtsBasicInfo As HtsBasicInfoData
    ''' <summary>
    ''' Has the same source and lifetime as TblHtsBasicInfo. Only its Shihonkin on row 0 is read, by
    ''' the two Jigyosho tax helpers.
    ''' </summary>
    Private TblCmmKomonsakiInfo As CmmKomonsakiInfoData
    ''' <summary>
    ''' Path of the PDF behind picKaiseiInfo. SetKaiseiInfo builds it, possibly replacing it with
    ''' the path returned by CloudUtil.FileDownload. The click handler opens it only if the file
    ''' exists.
    ''' </summary>
    Private m_PdfPath As String = String.Empty
    ''' <summary>
    ''' Passed to frmHtsBasicInfo before it opens. ShowGaikeiKaiseiInfo raises it only around its
    ''' own call to btnHtsBasicInfo_Click, so normal button presses see False.
    ''' </summary>
    Private IsChihoDisplay As Boolean = False
    ''' <summary>
    ''' Guards the single word-processor input screen. OpenWordProcessorInputForm sets it and
    ''' ChildFormClosed clears it. Closing checks it and refuses to close while that screen is open.
    ''' </summary>
    Private Property HasOpenedWordProcessorInput As Boolean = False

#End Region

#Region " 基本情報登録・訂正 Click 時の処理　"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     基本情報登録・訂正 Click 時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub btnHtsBasicInfo_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
    Handles btnHtsBasicInfo.Click

        ' Any exception from the dialog or from the chained handlers is reduced to one generic
        ' message and is not rethrown.
        Try

            ' 処理
            '-------------------------------------
            Using basicInfoForm = New frmHtsBasicInfo()
                basicInfoForm.IsChihoDisplay = IsChihoDisplay
                FormController.Instance.ShowDialog(basicInfoForm, Me, Nothing)
                ' The dialog's TrangisionScreen value is read after it closes and chains straight
                ' into the correction or interim-to-final handler. Those handlers refresh the
                ' header and buttons themselves, and this handler then does it again.
                If basicInfoForm.TrangisionScreen = frmHtsBasicInfo.TrangisionScreenKbn.ShuseiShinkoku Then
                    btnHtsShuseiShinkoku_Click(Nothing, Nothing)
                ElseIf basicInfoForm.TrangisionScreen = frmHtsBasicInfo.TrangisionScreenKbn.Tyukankakuteiiko Then
                    btnHtsTyukankakuteiiko_Click(Nothing, Nothing)
                End If

            End Using

            ' The header and button states are rebuilt after the dialog, because ButtonPropety
            ' reloads HtsMenuData and derives the enabled buttons from the stored ShinkokuKbn and
            ' HojinKbn.
            Me.UclHtsHeader3.Load_control(UserContext.JimushoID, UserContext.User.UserID, UserContext.User.Password, UserContext.SubSystemVersion, UserContext.Komonsaki.NaibuID)

            '呼出しボタンプロパティ規定
            ButtonPropety()

        Catch ex As Exception
            'Error
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " 事業所情報一括引用 Click 時の処理　"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     事業所情報一括引用 Click 時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub btnHtsJigyoshoInfoInyo_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
    Handles btnHtsJigyoshoInfoInyo.Click


        Try

            ' 処理
            '-------------------------------------
            If FormController.Instance.ShowDialog(New frmHtsJigyoshoInfoInyo(), Me, Nothing) = System.Windows.Forms.DialogResult.OK Then
                HtsMenuData = New HtsMenuBusinessLogicGW().GetData(UserContext)
                ' When the flag is raised, ShowJigyoshoCheck takes over; it may open the entry
                ' screen repeatedly or close the menu. Otherwise the Jigyosho entry screen opens
                ' directly.
                If HtsMenuData.HtsBasicInfoData.M_HtsBasicInfo(0).GyoseikuErrorFlg Then
                    ShowJigyoshoCheck()
                Else
                    Using HtsJigyoshoInfoEntryDsp As New frmHtsJigyoshoInfoEntry
                        FormController.Instance.ShowDialog(HtsJigyoshoInfoEntryDsp, Me, Nothing)
                    End Using
                End If
            Else
                Exit Sub
            End If

        Catch ex As Exception
            'Error
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try


    End Sub

#End Region

#Region " 事業所情報登録・訂正 Click 時の処理　"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     事業所情報登録・訂正 Click 時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub btnHtsJigyoshoInfoEntry_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
    Handles btnHtsJigyoshoInfoEntry.Click


        Try

            ' 処理
            '-------------------------------------
            FormController.Instance.ShowDialog(New frmHtsJigyoshoInfoEntry(), Me, Nothing)
            ' The flag is read from the menu data loaded before the dialog opened. Only when it
            ' was raised is the data reloaded and the check shown again, which lets
            ' ShowJigyoshoCheck see whether the entry cleared it.
            If HtsMenuData.HtsBasicInfoData.M_HtsBasicInfo(0).GyoseikuErrorFlg Then
                HtsMenuData = New HtsMenuBusinessLogicGW().GetData(UserContext)
                ShowJigyoshoCheck()
            End If

        Catch ex As Exception
            'Error
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " 財務会計からのデータ引用 Click 時の処理　"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     財務会計からのデータ引用 Click 時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub btnHtsZaiInyoEpap_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
     Handles btnHtsZaiInyoEpap.Click

        Try


            ' The Zai import opens only when CheckZaiJigyoNendo returns True. Otherwise the
            ' Zai_Err_DifferenceJigyoNendo information message is shown and nothing opens.
            If CheckZaiJigyoNendo() Then
                ' The holder is passed to the next form as its argument, with InyoMotoKbn set to
                ' False.
                Dim HtsShinkokushoInputDataHolder = New HtsShinkokushoInputDataHolder
                HtsShinkokushoInputDataHolder.InyoMotoKbn = False
                Me.NextFormOpen(btnHtsZaiInyoEpap.FormID, HtsShinkokushoInputDataHolder)
                Exit Sub
            Else
                HtsCommon.ShowGetInfomationMessage(UserContext, "Zai_Err_DifferenceJigyoNendo")

            End If

        Catch ex As Exception
            'Error
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " 減価償却システムからのデータ引用 Click 時の処理　"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     減価償却システムからのデータ引用 Click 時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub btnHtsGskInyo_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
    Handles btnHtsGskInyo.Click

        ' Plain delegation: the button's FormID selects the target screen and no argument is
        ' passed. The other single-line handlers below follow the same pattern.
        Try

            '別の画面へ継承(分散GWは領域引き継ぎを行わないため、NextFormOpenを使用)
            Me.NextFormOpen(btnHtsGskInyo.FormID, Nothing)

        Catch ex As Exception
            'Error
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " 申告書入力 Click 時の処理　"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     申告書入力 Click 時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub btnHtsShinkokushoInput_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
    Handles btnHtsShinkokushoInput.Click
        Dim logic = New HtsMenuBusinessLogicGW()
        Try

            ' When LeaseUmuKbn is "1", a notice is shown and NLeaseUmuKbn is set to "0" and saved
            ' before the input screen opens. LeaseUmuKbn itself is not changed here.
            If HtsMenuData.HtsBasicInfoData.M_HtsBasicInfo(0).LeaseUmuKbn = "1" Then
                HtsCommon.ShowGetInfomationMessage(Me.UserContext, "Hts_Inf_Lease")
                HtsMenuData.HtsBasicInfoData.M_HtsBasicInfo(0).NLeaseUmuKbn = "0"
                ' Writes the whole HtsMenuData object back, so any other pending edits in it are
                ' saved as well.
                logic.SetData(UserContext, HtsMenuData)
            End If

            '別の画面へ継承(分散GWは領域引き継ぎを行わないため、NextFormOpenを使用)
            Me.NextFormOpen(btnHtsShinkokushoInput.FormID, Nothing)

        Catch ex As Exception
            'Error
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " 適用額明細書入力 Click 時の処理　"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     適用額明細書入力 Click 時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub btnHtsTekiyogakumeisaiInput_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
    Handles btnHtsTekiyogakumeisaiInput.Click

        Try

            '別の画面へ継承(分散GWは領域引き継ぎを行わないため、NextFormOpenを使用)
            Me.NextFormOpen("frmHtsTekiyogakumeisaiInput", Nothing)

        Catch ex As Exception
            'Error
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " 納付税額一覧表入力 Click 時の処理　"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     納付税額一覧表入力 Click 時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub btnHtsNoufuListInput_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
    Handles btnHtsNoufuListInput.Click

        Try

            '別の画面へ継承(分散GWは領域引き継ぎを行わないため、NextFormOpenを使用)
            Me.NextFormOpen(btnHtsNoufuListInput.FormID, Nothing)

        Catch ex As Exception
            'Error
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " OCR帳表印刷（法人税・地方税） Click 時の処理　"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     OCR帳表印刷（法人税・地方税） Click 時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub btnHtsOCROutput_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
    Handles btnHtsOCROutput.Click

        Try

            '別の画面へ継承(分散GWは領域引き継ぎを行わないため、NextFormOpenを使用)
            Me.NextFormOpen(btnHtsOCROutput.FormID, Nothing)

        Catch ex As Exception
            'Error
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " 申告書出力（法人税） Click 時の処理　"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     申告書出力（法人税） Click 時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub btnHtsShinkokushoHojinOutput_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
    Handles btnHtsShinkokushoHojinOutput.Click

        Try

            '別の画面へ継承(分散GWは領域引き継ぎを行わないため、NextFormOpenを使用)
            Me.NextFormOpen(btnHtsShinkokushoHojinOutput.FormID, Nothing)

        Catch ex As Exception
            'Error
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " 申告書出力（地方税） Click 時の処理　"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     申告書出力（地方税） Click 時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub btnHtsShinkokushoChihoOutput_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
    Handles btnHtsShinkokushoChihoOutput.Click

        Try

            '別の画面へ継承(分散GWは領域引き継ぎを行わないため、NextFormOpenを使用)
            Me.NextFormOpen(btnHtsShinkokushoChihoOutput.FormID, Nothing)

        Catch ex As Exception
            'Error
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " 適用額明細書出力 Click 時の処理　"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     適用額明細書出力 Click 時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub btnHtsTekiyogakumeisaiOutput_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
    Handles btnHtsTekiyogakumeisaiOutput.Click

        Try

            '別の画面へ継承(分散GWは領域引き継ぎを行わないため、NextFormOpenを使用)
            Me.NextFormOpen("frmHtsTekiyogakumeisaiOutput", Nothing)

        Catch ex As Exception
            'Error
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " 納付税額一覧表出力 Click 時の処理　"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     納付税額一覧表出力 Click 時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub btnHtsNoufuListOutput_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
    Handles btnHtsNoufuListOutput.Click

        Try

            '別の画面へ継承(分散GWは領域引き継ぎを行わないため、NextFormOpenを使用)
            Me.NextFormOpen(btnHtsNoufuListOutput.FormID, Nothing)

        Catch ex As Exception
            'Error
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " 予定申告入力 Click 時の処理　"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     予定申告入力 Click 時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub btnHtsYoteiShinkokuInput_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
    Handles btnHtsYoteiShinkokuInput.Click

        Try

            '別の画面へ継承(分散GWは領域引き継ぎを行わないため、NextFormOpenを使用)
            Me.NextFormOpen(btnHtsYoteiShinkokuInput.FormID, Nothing)

        Catch ex As Exception
            'Error
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " 予定申告出力 Click 時の処理　"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     予定申告出力 Click 時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub btnfHtsYoteiShinkokuOutput_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
    Handles btnHtsYoteiShinkokuOutput.Click

        Try

            '別の画面へ継承(分散GWは領域引き継ぎを行わないため、NextFormOpenを使用)
            Me.NextFormOpen(btnHtsYoteiShinkokuOutput.FormID, Nothing)

        Catch ex As Exception
            'Error
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " 納付書入力・出力 Click 時の処理　"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     納付書入力・出力 Click 時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub btnHtsNofushoOutput_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
    Handles btnHtsNofushoOutput.Click

        Try

            '別の画面へ継承(分散GWは領域引き継ぎを行わないため、NextFormOpenを使用)
            Me.NextFormOpen(btnHtsNofushoOutput.FormID, Nothing)

        Catch ex As Exception
            'Error
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " 修正申告処理 Click 時の処理　"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     修正申告処理 Click 時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub btnHtsShuseiShinkoku_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
    Handles btnHtsShuseiShinkoku.Click

        ' After the modal correction screen closes, the header and button states are rebuilt from
        ' freshly loaded data.
        Try

            ' 処理
            '-------------------------------------
            FormController.Instance.ShowDialog(New frmHtsShuseiShinkoku(), Me, Nothing)


            'バージョン情報の設定
            Me.UclHtsHeader3.Load_control(UserContext.JimushoID, UserContext.User.UserID, UserContext.User.Password, UserContext.SubSystemVersion, UserContext.Komonsaki.NaibuID)

            '呼出しボタンプロパティ規定
            ButtonPropety()

        Catch ex As Exception
            'Error
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try


    End Sub
#End Region

#Region " 中間→確定へのデータ移行処理 Click 時の処理　"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     中間→確定へのデータ移行処理 Click 時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub btnHtsTyukankakuteiiko_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
    Handles btnHtsTyukankakuteiiko.Click

        Try

            ' Follows the same refresh sequence as the correction handler after the
            ' interim-to-final screen closes.
            FormController.Instance.ShowDialog(New frmHtsTyukankakuteiiko(), Me, Nothing)

            'バージョン情報の設定
            Me.UclHtsHeader3.Load_control(UserContext.JimushoID, UserContext.User.UserID, UserContext.User.Password, UserContext.SubSystemVersion, UserContext.Komonsaki.NaibuID)

            '呼出しボタンプロパティ規定
            ButtonPropety()

        Catch ex As Exception
            'Error
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " メニューボタン押下時の処理 "

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     メニューボタン押下処理</summary>
    ''' <param name="sender">sender</param><param name="e">EventArgs</param>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub MenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles btnHtsWordProcessorInput.Click, _
                btnHtsExcelExport.Click, btnHtsExcelImport.Click

        ' The cast assumes every wired sender is a JalnorexMenuButton. Any other control would
        ' throw here and reach the generic message.
        Try

            '別の画面へ継承(分散GWは領域引き継ぎを行わないため、NextFormOpenを使用)
            Dim senderID As String = CType(sender, JalnorexMenuButton).FormID

            ' The word-processor button goes through OpenWordProcessorInputForm so that only one
            ' instance can be open. Both Excel buttons open through NextFormOpen directly.
            If senderID.Equals(btnHtsWordProcessorInput.FormID) Then
                OpenWordProcessorInputForm()
            Else
                MyBase.NextFormOpen(senderID, Nothing)
            End If

        Catch ex As Exception
            'Error
            UIUtil.ShowErrorMessage("メニューボタン Click 時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " 画面 Load 時の処理　"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     画面 Load 時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub frmHtsMenu_Load(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
    Handles MyBase.Load

        ' Created before the Try so that Finally can dispose it on every path, whether or not it
        ' was shown.
        Dim ProgressDialog As New Framework.UI.JalnorexProgressDialog

        Try

            ' 画面初期化
            '-------------------------------------
            'バージョン情報の設定
            Me.UclHtsHeader3.Load_control(UserContext.JimushoID, UserContext.User.UserID, UserContext.User.Password, UserContext.SubSystemVersion, UserContext.Komonsaki.NaibuID)

            ' This local shadows the HtsMenuData field. Load's edits below are saved through
            ' SetData but leave the field untouched, and ButtonPropety refills the field later,
            ' which Shown relies on.
            Dim HtsMenuData As HtsMenuResultData
            Dim logic = New HtsMenuBusinessLogicGW()
            ' The progress dialog is shown only when CheckUpdateVersion reports an update. In that
            ' case IsHtsVersionUpdateError below also runs ExecConvert.
            If logic.CheckUpdateVersion(UserContext) Then
                ProgressDialog.Title = "処理中"
                ProgressDialog.Message = "ただ今、処理をおこなっています。　　　　しばらくお待ちください. . ."

                ProgressDialog.UseWaitMessage = True
                ProgressDialog.Show()
            End If

            ' Runs the conversion and the Jigyosho recalculation or check with transferKbn False,
            ' so errors surface here as messages and dialogs. The Boolean result is not used.
            IsHtsVersionUpdateError(UserContext, False)

            ' Disposed as soon as the conversion step ends, before further messages appear.
            ' Finally disposes it again to cover the exception path.
            If ProgressDialog IsNot Nothing Then ProgressDialog.Dispose()

            ' Read after the conversion, so it sees ConvertFlg and DateIkoUmuKbn as JigyoshoCalc
            ' may have updated them.
            HtsMenuData = logic.GetData(UserContext)
            ' HojinYoshikiSelectKbn is False for fiscal years starting on or before a fixed cutoff
            ' and True for later ones. It is recomputed on every load.
            If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2014/09/30") Then
                HtsMenuData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinYoshikiSelectKbn = False
            Else
                HtsMenuData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinYoshikiSelectKbn = True
            End If

            ' One-time notices: each flag starts False, the message is shown, and the flag is set
            ' True and saved by SetData below, so the next load skips it.
            If HtsMenuData.HtsBasicInfoData.M_HtsBasicInfo(0).ConvertFlg2 = False Then
                UIUtil.ShowMessage(UserContext, "Hts_Inf_Convert", "", "", "", "", "", "")
                HtsMenuData.HtsBasicInfoData.M_HtsBasicInfo(0).ConvertFlg2 = True
            End If

            'ver5.0更新用自動作成連携のメッセージを一度だけ表示
            If HtsMenuData.HtsBasicInfoData.M_HtsBasicInfo(0).AutoCreateZeiritsuHenkoFlg = False Then
                UIUtil.ShowBigMessage(UserContext, "Hts_Inf_Ver5.0_UpDate", "", "", "", "", "", "")
                HtsMenuData.HtsBasicInfoData.M_HtsBasicInfo(0).AutoCreateZeiritsuHenkoFlg = True
            End If

            ' Saves the style flag and both one-time flags together. If this call fails, the flags
            ' stay unsaved and both messages appear again on the next load.
            logic.SetData(UserContext, HtsMenuData)

            ' 改正強化情報

            SetKaiseiInfo()


            '呼出しボタンプロパティ規定
            ButtonPropety()

            ' The F2 caption set here matches frmHtsMenu_F2KeyDown, which opens the online manual.
            Me.uclBaseFunction.F2KeyText = "ｵﾝﾗｲﾝ" & vbCrLf & "ﾏﾆｭｱﾙ"

            '排他制御登録
            ExclusionRegist()

        Catch ex As Exception
            'Error
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            If ProgressDialog IsNot Nothing Then ProgressDialog.Dispose()
        End Try

    End Sub

#End Region

#Region " 画面 Load 後の処理　"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     画面 Load  後の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub MyShown(
        ByVal sender As Object,
        ByVal e As System.EventArgs) _
        Handles MyBase.Shown
        ' Runs after Load has filled the HtsMenuData field through ButtonPropety. The Jigyosho
        ' check comes first and may call CloseMe, but ShowGaikeiKaiseiInfo still runs in this
        ' handler afterwards.
        Try
            ShowJigyoshoCheck()
            ShowGaikeiKaiseiInfo()
        Catch ex As Exception

            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " 改正強化情報 Click 時の処理 "

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     改正強化情報 Click 時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub picKaiseiInfo_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
    Handles picKaiseiInfo.Click

        Try

            '改正強化情報PDFを開く
            '-------------------------------------
            If System.IO.File.Exists(m_PdfPath) Then
                ' Process.Start opens the PDF with whatever program the system associates with the
                ' file. A missing file is ignored silently, while a launch failure shows the
                ' warning below.
                Process.Start(m_PdfPath)
            End If

        Catch ex As Exception
            '改正強化情報PDFを開く時にエラーが発生した場合
            UIUtil.ShowWarningMessage("改正強化情報PDFを開くことができませんでした。" & vbCrLf & "Adobe Readerがセットアップされているか確認してください。", ex, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, False)

        End Try

    End Sub

#End Region

#Region " ボタンプロパティ規定 "

    ''' <summary>
    ''' ボタンプロパティ規定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ButtonPropety()

        'メニュー情報データのセット

        Dim logic As New HtsMenuBusinessLogicGW

        'メニューデータ取得
        HtsMenuData = logic.GetData(UserContext)

        ' Reloads HtsMenuData, derives button states from row 0 of the basic info, replaces null
        ' Kbn columns with defaults, recomputes JigyoNendoTsukiRoundUp and
        ' JigyoNendoTsukiRoundDown, and saves the result. Load and every dialog handler call it,
        ' so this save runs each time.
        Dim ac As AccessController = AccessController.Instance

        ' The Gsk import button depends only on subsystem access for this Komonsaki's NaibuID, not
        ' on any stored data.
        btnHtsGskInyo.Enabled = ac.UseSubSystem(UserContext, UserContext.Komonsaki.NaibuID, "Gsk")

        With HtsMenuData.HtsBasicInfoData

            'ボタンの設定
            If .M_HtsBasicInfo.Count > 0 Then

                ' A null HojinKbn is treated as first use, and the Zai button is enabled without
                ' an access check. Otherwise Zai access alone decides.
                If Not IsDBNull(.M_HtsBasicInfo.Rows(0)("HojinKbn")) Then
                    Dim zaiDoabelButton As Boolean = ac.UseSubSystem(UserContext, UserContext.Komonsaki.NaibuID, "Zai")
                    btnHtsZaiInyoEpap.Enabled = zaiDoabelButton
                Else
                    '初回ログイン時は処理の制限を行わない
                    btnHtsZaiInyoEpap.Enabled = True
                End If

                ' Correction is allowed only when ShinkokuKbn is "0" (Final); a stored "2", for
                ' example, disables it. A null value leaves the button enabled.
                If Not IsDBNull(.M_HtsBasicInfo.Rows(0)("ShinkokuKbn")) Then
                    If CStr(.M_HtsBasicInfo.Rows(0)("ShinkokuKbn")) <> CStr(ShinkokuKbn.Final) Then
                        btnHtsShuseiShinkoku.Enabled = False
                    Else
                        btnHtsShuseiShinkoku.Enabled = True
                    End If
                Else

                    '初回ログイン時は処理の制限を行わない
                    btnHtsShuseiShinkoku.Enabled = True
                End If

                ' Mirror rule: the interim-to-final button is enabled only for "2" (Interim) or
                ' when ShinkokuKbn is null.
                If Not IsDBNull(.M_HtsBasicInfo.Rows(0)("ShinkokuKbn")) Then
                    If CStr(.M_HtsBasicInfo.Rows(0)("ShinkokuKbn")) <> CStr(ShinkokuKbn.Interim) Then
                        btnHtsTyukankakuteiiko.Enabled = False
                    Else
                        btnHtsTyukankakuteiiko.Enabled = True
                    End If
                Else
                    '初回ログイン時は処理の制限を行わない
                    btnHtsTyukankakuteiiko.Enabled = True
                End If

            Else
                '初回ログイン時は処理の制限を行わない
                btnHtsTyukankakuteiiko.Enabled = True
            End If

            ' Nulls are replaced with the defaults "0", False and False before the month
            ' calculation, so the tests below never read a null column. These defaults are saved
            ' by the final SetData.
            If .M_HtsBasicInfo(0).IsShinkokuKbnNull() Then
                .M_HtsBasicInfo(0).ShinkokuKbn = "0"
            End If

            If .M_HtsBasicInfo(0).IsJigyoNendoTsukiRoundUpKbnNull Then
                .M_HtsBasicInfo(0).JigyoNendoTsukiRoundUpKbn = False
            End If

            If .M_HtsBasicInfo(0).IsJigyoNendoTsukiRoundDownKbnNull Then
                .M_HtsBasicInfo(0).JigyoNendoTsukiRoundDownKbn = False
            End If

            ' For ShinkokuKbn "2", the months come from ChukanCalcDateFrom and ChukanCalcDateTo;
            ' for any other value they come from the Komonsaki fiscal-year range. A Kbn flag of
            ' True leaves the stored month count untouched.
            If .M_HtsBasicInfo(0).ShinkokuKbn = "2" Then

                ' 月数（切上げ）
                If Not .M_HtsBasicInfo(0).JigyoNendoTsukiRoundUpKbn Then

                    ' Missing dates, a From whose string form sorts after To's, or a count above
                    ' 12 all store null instead of a number. For example, a result of 13 nulls the
                    ' field, while 12 is stored as it is.
                    If .M_HtsBasicInfo(0).IsChukanCalcDateFromNull Or .M_HtsBasicInfo(0).IsChukanCalcDateToNull Then
                        'nullだったらnull
                        .M_HtsBasicInfo(0).SetJigyoNendoTsukiRoundUpNull()

                    ElseIf .M_HtsBasicInfo(0).ChukanCalcDateFrom.ToString.CompareTo(.M_HtsBasicInfo(0).ChukanCalcDateTo.ToString) > 0 Then
                        'from>toだったらnull
                        .M_HtsBasicInfo(0).SetJigyoNendoTsukiRoundUpNull()
                    ElseIf TsukisuUtil.TsukisuCalcUp(.M_HtsBasicInfo(0).ChukanCalcDateFrom, .M_HtsBasicInfo(0).ChukanCalcDateTo) > 12 Then
                        .M_HtsBasicInfo(0).SetJigyoNendoTsukiRoundUpNull()
                    Else
                        ' TsukisuCalcUp is evaluated twice with the same arguments: once for the
                        ' 12-month limit and once for the stored value.
                        .M_HtsBasicInfo(0).JigyoNendoTsukiRoundUp = TsukisuUtil.TsukisuCalcUp(.M_HtsBasicInfo(0).ChukanCalcDateFrom, .M_HtsBasicInfo(0).ChukanCalcDateTo)
                    End If
                End If

                ' 月数（切捨て）
                If Not .M_HtsBasicInfo(0).JigyoNendoTsukiRoundDownKbn Then

                    ' Applies the same three null rules as the round-up block, but with
                    ' TsukisuCalcDown.
                    If .M_HtsBasicInfo(0).IsChukanCalcDateFromNull Or .M_HtsBasicInfo(0).IsChukanCalcDateToNull Then
                        'nullだったらnull
                        .M_HtsBasicInfo(0).SetJigyoNendoTsukiRoundDownNull()

                    ElseIf .M_HtsBasicInfo(0).ChukanCalcDateFrom.ToString.CompareTo(.M_HtsBasicInfo(0).ChukanCalcDateTo.ToString) > 0 Then
                        'from>toだったらnull
                        .M_HtsBasicInfo(0).SetJigyoNendoTsukiRoundDownNull()
                    ElseIf TsukisuUtil.TsukisuCalcDown(.M_HtsBasicInfo(0).ChukanCalcDateFrom, .M_HtsBasicInfo(0).ChukanCalcDateTo) > 12 Then
                        .M_HtsBasicInfo(0).SetJigyoNendoTsukiRoundDownNull()
                    Else
                        .M_HtsBasicInfo(0).JigyoNendoTsukiRoundDown = TsukisuUtil.TsukisuCalcDown(.M_HtsBasicInfo(0).ChukanCalcDateFrom, .M_HtsBasicInfo(0).ChukanCalcDateTo)
                    End If
                End If
            Else
                ' 月数（切上げ）
                If Not .M_HtsBasicInfo(0).JigyoNendoTsukiRoundUpKbn Then
                    ' This path has no null-date or order check, only the 12-month limit on the
                    ' Komonsaki fiscal-year range.
                    If TsukisuUtil.TsukisuCalcUp(UserContext.Komonsaki.FromJigyoNendo, UserContext.Komonsaki.ToJigyoNendo) > 12 Then
                        .M_HtsBasicInfo(0).SetJigyoNendoTsukiRoundUpNull()
                    Else
                        .M_HtsBasicInfo(0).JigyoNendoTsukiRoundUp = TsukisuUtil.TsukisuCalcUp(UserContext.Komonsaki.FromJigyoNendo, UserContext.Komonsaki.ToJigyoNendo)
                    End If
                End If

                ' 月数（切捨て）
                If Not .M_HtsBasicInfo(0).JigyoNendoTsukiRoundDownKbn Then
                    If TsukisuUtil.TsukisuCalcDown(UserContext.Komonsaki.FromJigyoNendo, UserContext.Komonsaki.ToJigyoNendo) > 12 Then
                        .M_HtsBasicInfo(0).SetJigyoNendoTsukiRoundDownNull()
                    Else
                        .M_HtsBasicInfo(0).JigyoNendoTsukiRoundDown = TsukisuUtil.TsukisuCalcDown(UserContext.Komonsaki.FromJigyoNendo, UserContext.Komonsaki.ToJigyoNendo)
                    End If
                End If
            End If
        End With

        ' The null defaults and month counts reach storage only through this SetData. The Calc
        ' helpers read JigyoNendoTsukiRoundUp from TblHtsBasicInfo, which is loaded separately.
        logic.SetData(UserContext, HtsMenuData)

    End Sub

#End Region

#Region " 排他制御 F2処理　| F12処理 SF12処理 "

#Region " F2処理 "
    Private Sub frmHtsMenu_F2KeyDown() Handles MyBase.F2KeyDown
        Try

            ' F2 opens the online manual through YurikagoUtil for the current user context.
            Dim yurikago As New YurikagoUtil()
            'オンラインマニュアル
            yurikago.onLineManual(UserContext)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " F12処理(閉じる動作) "
    Private Sub frmHtsMenu_F12KeyDown() Handles MyBase.F12KeyDown
        Try
            ' F12 closes only this menu. The SF12 handler below asks FormController to close all
            ' forms instead.
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " SF12処理 "
    Private Sub frmHtsMenu_SF12KeyDown() Handles Me.SF12KeyDown

        Try
            ' Closes every form tracked by FormController, not just this one.
            Call Framework.UI.FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#End Region

#Region " 画面 閉じる時の処理　"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     画面 閉じる時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub frmHtsMenu_Closing(
    ByVal sender As System.Object,
    ByVal e As System.ComponentModel.CancelEventArgs) _
    Handles MyBase.Closing

        Try
            ' 排他制御エラーの場合は解除処理を行わない
            If IsExclusionError Then
                ' After a failed ExclusionRegist there is nothing to release, so the handler
                ' returns early. The close itself is not cancelled.
                Exit Sub
            End If


            ' While the word-processor input screen is open, the close is refused with a warning.
            ' The flag is cleared only through ChildFormClosed or a failed open.
            If HasOpenedWordProcessorInput Then
                UIUtil.ShowMessage(UserContext, "Hts_Wrn_WordProcessorInputRunning", "", "", "", "", "", "")
                e.Cancel = True
                Exit Sub
            End If

            ' 排他制御解除　処理	
            ExclusionRelease()

        Catch ex As Exception
            'Error
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "ChildFormClosedをオーバーライド"

    ''' <summary>
    ''' Called when a child screen closes. Only the word-processor input FormID matters here: it
    ''' clears the guard so that screen can open again and the menu can close.
    ''' </summary>
    Public Overrides Sub ChildFormClosed(ByVal childFormName As String)

        If childFormName.Equals(Me.btnHtsWordProcessorInput.FormID) Then
            HasOpenedWordProcessorInput = False
        End If

    End Sub

#End Region


#Region "排他制御情報登録処理"

    ''' <summary>
    ''' Fills exParam from the user context with a new GUID and the function ID "HtsM", then
    ''' registers the lock. A thrown error is wrapped in Pap05Exception and reaches Load's handler.
    ''' A refused lock shows Exclusion_Err_Submenu, sets IsExclusionError and closes the menu.
    ''' </summary>
    Private Sub ExclusionRegist()

        '排他制御サービス
        Dim exccontroller As New ExclusionController
        Dim messageInfoData As New MessageInfoData
        Dim messageInfo As New FwkMessageInfoLogicGW

        ' A fresh GUID is created per registration. ExclusionRelease reuses this exParam, so it
        ' must not be rebuilt between register and release.
        exParam.ExclusionGuid = System.Guid.NewGuid.ToString
        exParam.JimushoID = UserContext.JimushoID
        exParam.UserID = UserContext.User.UserID
        exParam.NaibuID = UserContext.Komonsaki.NaibuID
        exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
        exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
        exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
        exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
        exParam.SubSystemID = UserContext.SubSystemID
        exParam.DetailesFuncID = "HtsM"

        Dim ExclusionData As ExclusionResultData

        Try
            ExclusionData = exccontroller.ExclusionRegister(UserContext, _
                            exParam, _
                            ExclusionResultData.ExclusionLevel.Undefined, _
                            False)
        Catch ex As Exception
            Throw New Pap05Exception("排他制御でエラーが発生しました。", ex)
        End Try

        If ExclusionData.CheckResult() = False Then
            messageInfoData = messageInfo.GetMessageInfo(UserContext, "Exclusion_Err_Submenu", "", "", "", "", "", "")
            UIUtil.ShowErrorMessage(messageInfoData.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            IsExclusionError = True
            CloseMe()
        End If

    End Sub

    '排他制御の解除
    Protected Sub ExclusionRelease()
        '排他制御サービス
        Dim exccontroller As New ExclusionController
        Dim result As ExclusionResultData
        Dim ret As Boolean
        '排他制御チェック
        result = exccontroller.ExclusionCheck(UserContext, exParam, False, False)

        ' The release is requested only when ExclusionCheck reports a CheckResult of False, using
        ' the same exParam as the registration. The Boolean from ExclusionRelease is stored in ret
        ' and not examined.
        If result.CheckResult() = False Then
            ret = exccontroller.ExclusionRelease(UserContext, exParam, True)
            Return
        End If

    End Sub
#End Region

#Region "本社・支社・工場・寮の文字列を返す"
    ''' <summary>
    ''' 本社、支社、工場、寮等の文字列を返す
    ''' </summary>
    ''' <param name="shurui">種類["0"or"1"or"2"or"3"]</param>
    ''' <returns>本社、支社、工場、寮等</returns>
    ''' <remarks></remarks>
    Private Function GetShuruiString(ByVal shurui As String) As String
        ' Maps the Shurui code to the label string that the tax helpers compare against. Any other
        ' code, including an empty one, falls through and returns Nothing, which matches neither
        ' "寮等" nor "工場".
        Select Case shurui
            Case "0"
                Return "本社"
            Case "1"
                Return "支社"
            Case "2"
                Return "工場"
            Case "3"
                Return "寮等"
        End Select
    End Function
#End Region

#Region "事業税の計算処理"
    ''' <summary>
    ''' [追加]事業税の計算処理
    ''' </summary>
    ''' <remarks>事業税の計算をして返す</remarks>
    Private Function CalcJigyozei(ByVal shurui As String, ByVal jugyoshasu As Decimal, ByVal tsukisu As Decimal) As Decimal

        ' Prorates jugyoshasu by tsukisu over the fiscal-year month count; for example, 10 × 6 /
        ' 12 = 5 before RoundUp. "寮等" rows give 0. A "工場" row with Gyoshukbn False and a Shihonkin
        ' of at least 100000000 is multiplied by 1.5, so 5 becomes 7.5 before RoundUp. A zero
        ' month count gives 0 instead of dividing.
        Dim jigyozei As Decimal
        ' The divisor is the stored round-up month count, which ButtonPropety sets to null when
        ' the period exceeds 12 months. Reading it requires TblHtsBasicInfo to have been set by
        ' IsHtsVersionUpdateError.
        Dim jigyoNendoTsukisu As Decimal = TblHtsBasicInfo.M_HtsBasicInfo(0).JigyoNendoTsukiRoundUp

        '寮等は０
        '工場は従業者数を1.5倍して計算
        If shurui = "寮等" Then
            jigyozei = 0
        ElseIf TblHtsBasicInfo.M_HtsBasicInfo(0).Gyoshukbn = False AndAlso 100000000 <= TblCmmKomonsakiInfo.M_CmmKomonsakiInfo(0).Shihonkin AndAlso shurui = "工場" Then
            If jigyoNendoTsukisu = Decimal.Zero Then
                jigyozei = 0
            Else
                jigyozei = RoundUp((jugyoshasu * tsukisu / jigyoNendoTsukisu) * 1.5D, 0)
            End If
        ElseIf jigyoNendoTsukisu = Decimal.Zero Then
            jigyozei = 0
        Else
            jigyozei = RoundUp(jugyoshasu * tsukisu / jigyoNendoTsukisu, 0)
        End If

        ' The result is passed to CutDecimal with the bounds 99999999 and -99999999 before
        ' returning.
        Return CutDecimal(jigyozei, 99999999, -99999999)
    End Function


    ''' <summary>
    ''' [追加]事業税の計算処理
    ''' </summary>
    ''' <remarks>事業税の計算をして返す</remarks>
    Private Function CalcJugyoshasu2(ByVal shurui As String, ByVal jugyoshasu As Decimal, ByVal tsukisu As Decimal) As Decimal

        ' Unlike CalcJigyozei, only the qualifying "工場" case (Gyoshukbn False and a Shihonkin of
        ' at least 100000000) is nonzero, and it is not multiplied by 1.5: 10 × 6 / 12 gives 5
        ' before RoundUp. Every other kind gives 0, including "寮等" and Nothing.
        Dim jigyozei As Decimal
        Dim jigyoNendoTsukisu As Decimal = TblHtsBasicInfo.M_HtsBasicInfo(0).JigyoNendoTsukiRoundUp

        '寮等は０
        If shurui = "寮等" Then
            jigyozei = 0
        ElseIf TblHtsBasicInfo.M_HtsBasicInfo(0).Gyoshukbn = False AndAlso 100000000 <= TblCmmKomonsakiInfo.M_CmmKomonsakiInfo(0).Shihonkin AndAlso shurui = "工場" Then
            If jigyoNendoTsukisu = Decimal.Zero Then
                jigyozei = 0
            Else
                jigyozei = RoundUp(jugyoshasu * tsukisu / jigyoNendoTsukisu, 0)
            End If
        Else
            jigyozei = 0
        End If

        ' Uses narrower bounds than CalcJigyozei: 999999 and -999999.
        Return CutDecimal(jigyozei, 999999, -999999)
    End Function

    ''' <summary>
    ''' [追加]事業所数の計算処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Function CalcJigyoshosu(ByVal shurui As String, ByVal tsukisu As Object) As Object

        ' A "寮等" row gets Decimal 0. Any other row gets back the tsukisu object exactly as it was
        ' passed in.
        If shurui = "寮等" Then
            Return New Decimal(0)
        Else
            Return tsukisu
        End If
    End Function

#End Region

#Region "住民税計算処理"
    ''' <summary>
    ''' [追加]住民税の計算処理
    ''' </summary>
    ''' <remarks>住民税の計算をして返す</remarks>
    Private Function CalcJuminzei(ByVal jugyoshasu As Decimal, ByVal tsukisu As Decimal) As Decimal

        ' Uses the same proration as CalcJigyozei without any dependence on Shurui, so "寮等" rows
        ' are included; for example, 3 × 4 / 12 = 1 before RoundUp. No CutDecimal bound is
        ' applied.
        Dim juminzei As Decimal
        Dim jigyoNendoTsukisu As Decimal = TblHtsBasicInfo.M_HtsBasicInfo(0).JigyoNendoTsukiRoundUp


        If jigyoNendoTsukisu = Decimal.Zero Then
            juminzei = 0
        Else
            juminzei = RoundUp(jugyoshasu * tsukisu / jigyoNendoTsukisu, 0)
        End If


        Return juminzei
    End Function
#End Region

#Region "全計算処理実行"
    ''' <summary>
    ''' 全計算処理実行
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllCalc(ByVal userDs As UserContextData, ByVal dataShinkokusho As HtsShinkokushoInputData)

        '全計算
        Dim calcLogic As New HtsAllNoLimitCheckCalcLogicGW
        Dim dsShinkokusho As New DataSet
        ' The calculations are chained: each CalcControl takes the dataset returned by the
        ' previous one, so their order decides which results later steps see. The limit check runs
        ' last, on the final dataset.
        dsShinkokusho = calcLogic.CalcControl(userDs, HtsCommon.ToDataSetShinkokushoData(dataShinkokusho))

        dsShinkokusho = New HtsY06x04x03CalcLogicGW().CalcControl(userDs, dsShinkokusho)

        dsShinkokusho = New HtsYoteiDofukenCalcLogicGW().CalcControl(userDs, dsShinkokusho)
        dsShinkokusho = New HtsYoteiDofukenSono2CalcLogicGW().CalcControl(userDs, dsShinkokusho)
        dsShinkokusho = New HtsY20x03CalcLogicGW().CalcControl(userDs, dsShinkokusho)
        'チェック
        dsShinkokusho = New HtsLimitCheckLogicGW().HtsAllLimitCheck(userDs, dsShinkokusho)

        '計算結果の反映
        HtsCommon.SetCalcData(dsShinkokusho, dataShinkokusho)
        ' SetCalcData has already written the results into dataShinkokusho. The caller must save
        ' it, as JigyoshoCalc and JigyoshoCheck do with SetData.
        dsShinkokusho.Dispose()
        dsShinkokusho = Nothing
    End Sub

#End Region
    ''' <summary>
    ''' 事業所補正処理
    ''' </summary>
    ''' <returns>遷移判断(True:遷移)</returns>
    ''' <remarks></remarks>
    Private Function JigyoshoCalc(ByVal HtsJigyoshoInfoEntryResult As Hts.Data2025.HtsJigyoshoInfoEntryResultData, _
                                        ByVal HtsJigyoshoInfoEntryGW As Hts.UI.ServiceGateway2025.HtsJigyoshoInfoEntryBusinessLogicGW, _
                                        ByVal transferKbn As Boolean, _
                                        ByVal userDs As UserContextData) As Boolean
        ' Recalculates each Jigyosho row's tax fields and validates the rows. When they are valid,
        ' saves them with looked-up ShichosonCode values. It then reruns the full Shinkokusho
        ' calculation and clears DateIkoUmuKbn and ConvertFlg. It returns True only for an invalid
        ' row with transferKbn True, and then it returns before saving or recalculating anything.
        Dim ErrFlg As Boolean
        Dim ShuruiTemp As String

        ' A field whose JigyozeiKbn, JigyoshosuKbn or JuminzeiKbn flag is True keeps its stored
        ' value. Only fields whose flag is False are recomputed.
        For Each RowHtsJigyoshoInfo As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow In HtsJigyoshoInfoEntryResult.HtsJigyoshoInfoData.M_HtsJigyoshoInfo
            '事業所行種類設定
            ShuruiTemp = GetShuruiString(RowHtsJigyoshoInfo.Shurui)
            '事業税計算データセット

            If RowHtsJigyoshoInfo.JigyozeiKbn = False Then
                ' Jigyozei and Jugyoshasu2 share the JigyozeiKbn flag, so they are always
                ' recomputed together.
                RowHtsJigyoshoInfo.Jigyozei = CalcJigyozei(ShuruiTemp, RowHtsJigyoshoInfo.Jugyoshasu, RowHtsJigyoshoInfo.Tsukisu)
                RowHtsJigyoshoInfo.Jugyoshasu2 = CalcJugyoshasu2(ShuruiTemp, RowHtsJigyoshoInfo.Jugyoshasu, RowHtsJigyoshoInfo.Tsukisu)
            End If
            If RowHtsJigyoshoInfo.JigyoshosuKbn = False Then
                RowHtsJigyoshoInfo.NJigyoshosu = CalcJigyoshosu(ShuruiTemp, RowHtsJigyoshoInfo.NTsukisu)
            End If
            '住民税計算データセット
            If RowHtsJigyoshoInfo.JuminzeiKbn = False Then
                RowHtsJigyoshoInfo.Juminzei = CalcJuminzei(RowHtsJigyoshoInfo.Jugyoshasu, RowHtsJigyoshoInfo.Tsukisu)
            End If

        Next

        Dim TblHtsJigyoshoInfo As HtsJigyoshoInfoData = HtsJigyoshoInfoEntryResult.HtsJigyoshoInfoData
        ' Validation works on the DefaultView order, not on the table order that the loop above
        ' used.
        Dim rowTbl As DataView = TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.DefaultView

        ' If the first row is not Shurui "0", the view is sorted by Shurui so that a "0" row, if
        ' present, moves to the top; rows "1","0","2" become "0","1","2". Only the view is
        ' reordered.
        If rowTbl.Count > 0 Then
            If (NStr(rowTbl(0)("Shurui"))) <> "0" Then
                rowTbl.Sort = "Shurui"
            End If
        End If


        ErrFlg = False
        For i As Integer = 0 To rowTbl.Count - 1
            If NStr(rowTbl(i)("JigyoshoName")) <> "" Then

                ' Here row 0 does not need a ShichosonCode, unlike in JigyoshoCheck. Codes are
                ' filled from the lookup only after validation passes.
                If i = 0 Then
                    If (Not NStr(rowTbl(0)("Shurui")).Equals("0")) Then
                        ErrFlg = True
                    End If
                    If (NStr(rowTbl(0)("Todoufuken")).Equals("")) Then
                        ErrFlg = True
                    End If
                    If (NStr(rowTbl(0)("Shichoson")).Trim.Equals("")) Then
                        ErrFlg = True
                    End If
                Else
                    If (NStr(rowTbl(i)("Todoufuken")).Equals("")) Then
                        ErrFlg = True
                    End If
                    If (NStr(rowTbl(i)("ShichosonCode")).Trim.Equals("")) Then
                        ErrFlg = True
                    End If
                    If (NStr(rowTbl(i)("Shichoson")).Equals("")) Then
                        ErrFlg = True
                    End If
                    ' Any later row with Shurui "0" is an error, so at most one "0" row is
                    ' accepted, and it must come first in the view.
                    If (NStr(rowTbl(i)("Shurui")) = "0") OrElse (NStr(rowTbl(i)("Shurui")).Trim.Equals("")) Then
                        ErrFlg = True
                    End If
                End If

                If ErrFlg Then
                    ' With transferKbn True, the caller gets True at once and no message is shown.
                    If transferKbn Then
                        Return True
                    Else
                        Dim messageInfoData As New MessageInfoData
                        Dim messageInfo As New FwkMessageInfoLogicGW
                        'メッセージ　

                        messageInfoData = messageInfo.GetMessageInfo(userDs, "Hts_Err_JigyoshoInfo", "", "", "", "", "", "")
                        ' With transferKbn False, the error message is shown, and on OK the entry
                        ' screen opens modally. Either way the loop stops, and the save below is
                        ' skipped because ErrFlg is True.
                        If UIUtil.ShowErrorMessage(messageInfoData.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False) <> DialogResult.OK Then
                            Exit For
                        End If
                        Dim FrmDsp As New frmHtsJigyoshoInfoEntry
                        FormController.Instance.ShowDialog(FrmDsp, Me, Nothing)
                        Exit For
                    End If

                End If
            End If

        Next
        If ErrFlg = False Then
            For i As Integer = 0 To HtsJigyoshoInfoEntryResult.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count - 1
                Dim cmmShikuchosonCode As CmmShikuchosonCodeData.M_CmmShikuchosonCodeRow = _
                    HtsJigyoshoInfoEntryResult.CmmShikuchosonCodeData.M_CmmShikuchosonCode.FindByTodofukenShikuchosonName _
                        (HtsJigyoshoInfoEntryResult.HtsJigyoshoInfoData.M_HtsJigyoshoInfo(i).Todoufuken, HtsJigyoshoInfoEntryResult.HtsJigyoshoInfoData.M_HtsJigyoshoInfo(i).Shichoson)
                If cmmShikuchosonCode IsNot Nothing Then
                    HtsJigyoshoInfoEntryResult.HtsJigyoshoInfoData.M_HtsJigyoshoInfo(i).ShichosonCode = NStr(cmmShikuchosonCode.ShikuchosonCode)
                End If

            Next

            HtsJigyoshoInfoEntryGW.SetData(userDs, HtsJigyoshoInfoEntryResult)
        End If

        ' The full calculation and the flag reset run even when validation failed and nothing was
        ' saved above.
        Dim shinkokushoLogic = New HtsShinkokushoInputBusinessLogicGW()

        Dim dataShinkokusho = shinkokushoLogic.GetData(userDs)

        '全計算処理
        AllCalc(userDs, dataShinkokusho)

        ' Clearing both flags means the next IsHtsVersionUpdateError call takes the JigyoshoCheck
        ' path instead of recalculating.
        dataShinkokusho.HtsBasicInfoData.M_HtsBasicInfo(0).DateIkoUmuKbn = False
        dataShinkokusho.HtsBasicInfoData.M_HtsBasicInfo(0).ConvertFlg = False
        shinkokushoLogic.SetData(userDs, dataShinkokusho)
        ' Reached on every path except the transferKbn early return, so callers passing False
        ' always get False.
        Return False
    End Function
    ''' <summary>
    ''' 事業所補正チェック
    ''' </summary>
    ''' <returns>遷移判断(True:遷移)</returns>
    ''' <remarks></remarks>
    Private Function JigyoshoCheck(ByVal HtsJigyoshoInfoEntryResult As Hts.Data2025.HtsJigyoshoInfoEntryResultData, _
                                        ByVal HtsJigyoshoInfoEntryGW As Hts.UI.ServiceGateway2025.HtsJigyoshoInfoEntryBusinessLogicGW, _
                                        ByVal transferKbn As Boolean, _
                                        ByVal userDs As UserContextData) As Boolean
        ' Validates the Jigyosho rows without recalculating or saving them. The rules match
        ' JigyoshoCalc, except that row 0 must also have a ShichosonCode. On an error with
        ' transferKbn True it returns True; otherwise it shows the message, opens the entry screen
        ' on OK, reruns the full calculation, saves the Shinkokusho data and stops. All other
        ' paths return False.
        Dim ErrFlg As Boolean
        Dim TblHtsJigyoshoInfo As HtsJigyoshoInfoData = HtsJigyoshoInfoEntryResult.HtsJigyoshoInfoData


        Dim rowTbl As DataView = TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.DefaultView

        If rowTbl.Count > 0 Then
            If (NStr(rowTbl(0)("Shurui"))) <> "0" Then
                ' Uses the same view sort as JigyoshoCalc, so a Shurui "0" row is checked first
                ' when one exists.
                rowTbl.Sort = "Shurui"
            End If
        End If


        ErrFlg = False
        For i As Integer = 0 To rowTbl.Count - 1
            If NStr(rowTbl(i)("JigyoshoName")) <> "" Then

                If i = 0 Then
                    If (Not NStr(rowTbl(0)("Shurui")).Equals("0")) Then
                        ErrFlg = True
                    End If
                    If (NStr(rowTbl(0)("Todoufuken")).Equals("")) Then
                        ErrFlg = True
                    End If
                    If (NStr(rowTbl(0)("ShichosonCode")).Trim.Equals("")) Then
                        ErrFlg = True
                    End If
                    If (NStr(rowTbl(0)("Shichoson")).Trim.Equals("")) Then
                        ErrFlg = True
                    End If


                Else
                    If (NStr(rowTbl(i)("Todoufuken")).Equals("")) Then
                        ErrFlg = True
                    End If
                    If (NStr(rowTbl(i)("ShichosonCode")).Trim.Equals("")) Then
                        ErrFlg = True
                    End If
                    If (NStr(rowTbl(i)("Shichoson")).Equals("")) Then
                        ErrFlg = True
                    End If
                    If (NStr(rowTbl(i)("Shurui")) = "0") OrElse (NStr(rowTbl(i)("Shurui")).Trim.Equals("")) Then
                        ErrFlg = True
                    End If
                End If

                If ErrFlg Then
                    If transferKbn Then
                        Return True
                    Else
                        Dim messageInfoData As New MessageInfoData
                        Dim messageInfo As New FwkMessageInfoLogicGW
                        'メッセージ　

                        messageInfoData = messageInfo.GetMessageInfo(userDs, "Hts_Err_JigyoshoInfo", "", "", "", "", "", "")
                        ' Unlike JigyoshoCalc, the full calculation and save follow the message
                        ' whether or not the entry screen was opened.
                        If UIUtil.ShowErrorMessage(messageInfoData.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False) = DialogResult.OK Then
                            Dim frmDsp As New frmHtsJigyoshoInfoEntry
                            FormController.Instance.ShowDialog(frmDsp, Me, Nothing)
                        End If
                        '全計算処理
                        Dim ShinkokushoInputBusinessLogic As New HtsShinkokushoInputBusinessLogicGW()
                        Dim dataShinkokusho = ShinkokushoInputBusinessLogic.GetData(userDs)
                        AllCalc(userDs, dataShinkokusho)
                        ShinkokushoInputBusinessLogic.SetData(userDs, dataShinkokusho)
                        Exit For
                    End If

                End If
            End If
        Next
        Return False
    End Function

#Region "CheckZaiJigyoNendo"
    Private Function CheckZaiJigyoNendo() As Boolean
        ' Works on the context returned by Copy2NewUserContext rather than on Me.UserContext. A
        ' Nothing result from GetSubSystemUserContextbyJigyoNendoisMatch for "Zai" yields False;
        ' any other result yields True.
        Dim UC As UserContextData = FormController.Instance.Copy2NewUserContext(Me.UserContext)
        UC = FwkKomonsakiUtil.GetSubSystemUserContextbyJigyoNendoisMatch(UC, "Zai")
        If IsNothing(UC) Then
            Return False
        End If
        Return True
    End Function
#End Region

#Region "HtsVersionUpdateError"
    ''' <summary>
    ''' 事業所データの変換時にエラーが発生したか
    ''' </summary>
    ''' <param name="userDs">ユーザーデータ</param>
    ''' <param name="transferKbn">遷移中か</param>
    ''' <returns></returns>
    ''' <remarks>[戻り] True:エラー/False:エラーなし</remarks>
    Public Function IsHtsVersionUpdateError(ByVal userDs As UserContextData, ByVal transferKbn As Boolean) As Boolean
        ' Runs ExecConvert when CheckUpdateVersion reports an update, then loads the menu and
        ' Jigyosho data. ConvertFlg True or DateIkoUmuKbn True leads to JigyoshoCalc, otherwise to
        ' JigyoshoCheck. The return value is that method's result.
        Dim HtsMenuData As HtsMenuResultData


        'FileFormatの変換
        Dim HtsBasicInfo As New HtsMenuBusinessLogicGW
        ' Conversion happens before GetData, so the flags tested below come from the converted
        ' data.
        If HtsBasicInfo.CheckUpdateVersion(userDs) Then
            HtsBasicInfo.ExecConvert(userDs)
        End If

        'ファイル設定

        HtsMenuData = HtsBasicInfo.GetData(userDs)


        Dim JigyoshoData As New HtsJigyoshoInfoEntryBusinessLogicGW
        Dim HtsJigyoshoInfoEntryResult As HtsJigyoshoInfoEntryResultData = JigyoshoData.GetData(userDs)

        '基本情報を取得
        TblHtsBasicInfo = HtsJigyoshoInfoEntryResult.HtsBasicInfoData

        ' Both table fields must be set before JigyoshoCalc runs, because its helpers read row 0
        ' of each.
        TblCmmKomonsakiInfo = HtsJigyoshoInfoEntryResult.CmmKomonsakiInfoData
        Dim updateErrorFlg As Boolean = False
        '事業所情報計算処理（コンバートする必要があるか）
        If HtsMenuData.HtsBasicInfoData.M_HtsBasicInfo(0).ConvertFlg = True Then
            '全計算処理	
            updateErrorFlg = JigyoshoCalc(HtsJigyoshoInfoEntryResult, JigyoshoData, transferKbn, userDs)

        Else
            '事業所情報補正処理

            If HtsMenuData.HtsBasicInfoData.M_HtsBasicInfo(0).DateIkoUmuKbn Then
                updateErrorFlg = JigyoshoCalc(HtsJigyoshoInfoEntryResult, JigyoshoData, transferKbn, userDs)
            Else
                updateErrorFlg = JigyoshoCheck(HtsJigyoshoInfoEntryResult, JigyoshoData, transferKbn, userDs)
            End If

        End If
        Return updateErrorFlg
    End Function
#End Region

#Region " 改正強化情報"
    ''' <summary>
    ''' Builds the PDF path from the help folder and spr{SubSystemID}{SubSystemVersion}.pdf; ID "A"
    ''' and version "7" give "sprA7.pdf". In the cloud case, when the cloud file exists, the path is
    ''' replaced by FileDownload's result. If no local file exists at the final path, the picture is
    ''' disabled and shows an arrow cursor.
    ''' </summary>
    Private Sub SetKaiseiInfo()
        '改正強化情報取得処理
        m_PdfPath = PathInfo.GetHelpChmPath(False) & String.Format("spr{0}{1}.pdf", UserContext.SubSystemID, UserContext.SubSystemVersion)

        'クラウド対応
        If AccessController.Instance.isCloud() Then
            Dim cloudUtil = New CloudUtil
            If cloudUtil.CloudFileExists(m_PdfPath) Then
                m_PdfPath = cloudUtil.FileDownload(m_PdfPath)
            End If
        End If

        If Not System.IO.File.Exists(m_PdfPath) Then
            picKaiseiInfo.Cursor = Cursors.Arrow
            picKaiseiInfo.Enabled = False
        End If
    End Sub
#End Region

#Region "事業所情報チェック画面の表示"
    ''' <summary>
    ''' Does nothing unless GyoseikuErrorFlg is set on the HtsMenuData field, so that field must be
    ''' loaded first. A Yes from frmHtsJigyoshoCheck opens the entry screen, reloads the data and
    ''' repeats while the flag stays set. Any other answer calls CloseMe on the menu.
    ''' </summary>
    Private Sub ShowJigyoshoCheck()
        If HtsMenuData.HtsBasicInfoData.M_HtsBasicInfo(0).GyoseikuErrorFlg = True Then
            Dim checkResult As DialogResult
            Using HtsJigyoshoCheckDsp As New frmHtsJigyoshoCheck
                HtsJigyoshoCheckDsp.MessageID = "Hts_Con_Gyoseiku1"
                checkResult = FormController.Instance.ShowDialog(HtsJigyoshoCheckDsp, Me, Nothing)
            End Using
            If checkResult = System.Windows.Forms.DialogResult.Yes Then
                Using HtsJigyoshoInfoEntryDsp As New frmHtsJigyoshoInfoEntry
                    FormController.Instance.ShowDialog(HtsJigyoshoInfoEntryDsp, Me, Nothing)
                End Using
                HtsMenuData = New HtsMenuBusinessLogicGW().GetData(UserContext)
                If HtsMenuData.HtsBasicInfoData.M_HtsBasicInfo(0).GyoseikuErrorFlg = True Then
                    ' Recursion continues until the flag is cleared or the user gives another
                    ' answer, and each round adds a stack frame.
                    ShowJigyoshoCheck()
                End If
            Else
                CloseMe()
            End If
        End If
    End Sub

#End Region


    ''' <summary>
    ''' Returns False when the screen is already open or when NextFormOpen reports it did not open,
    ''' and True otherwise. An exception clears the guard and is rethrown to MenuButton_Click's
    ''' handler.
    ''' </summary>
    Private Function OpenWordProcessorInputForm() As Boolean
        ' At most one word-processor input screen is allowed. The flag is set before opening and
        ' cleared through ChildFormClosed, or at once when the screen does not open.
        If Me.HasOpenedWordProcessorInput Then
            Return False
        Else
            Me.HasOpenedWordProcessorInput = True
            Try
                Dim opened As Boolean = MyBase.NextFormOpen(Me.btnHtsWordProcessorInput.FormID, Nothing)
                If Not opened Then
                    Me.HasOpenedWordProcessorInput = False
                End If
                Return opened
            Catch
                Me.HasOpenedWordProcessorInput = False
                Throw
            End Try
        End If
    End Function

    ''' <summary>
    ''' 外形標準課税の改正情報の表示
    ''' </summary>
    Private Sub ShowGaikeiKaiseiInfo()

        ' Applies only when the fiscal year starts on or after a fixed cutoff and
        ' GaikeiKaiseiInfoFlg is still False. The flag is set and saved before the message, so the
        ' notice appears once even if the user answers No or the dialog below fails.
        If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso Not HtsMenuData.HtsBasicInfoData.M_HtsBasicInfo(0).GaikeiKaiseiInfoFlg Then
            HtsMenuData.HtsBasicInfoData.M_HtsBasicInfo(0).GaikeiKaiseiInfoFlg = True
            Dim logic As New HtsMenuBusinessLogicGW
            logic.SetData(UserContext, HtsMenuData)

            If UIUtil.ShowMessage2(Me.UserContext, "Hts_Inf_Gaikei20250401", "", "", "", "", "", "") = MessageDialogResult2.Yes Then
                ' A Yes reopens the basic info dialog with IsChihoDisplay True. The field is then
                ' reset to False, so later presses of the button open the dialog normally.
                Me.IsChihoDisplay = True
                btnHtsBasicInfo_Click(Nothing, Nothing)
                Me.IsChihoDisplay = False
            End If
        End If
    End Sub
End Class
