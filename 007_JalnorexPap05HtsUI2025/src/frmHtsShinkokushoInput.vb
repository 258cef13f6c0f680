' Drives the tree-based input screen for HtsShinkokushoInputData. Load registers exclusion,
' fetches the data through the service gateway, makes sure a basic-info row exists, runs the
' no-limit calculation and builds page nodes filtered by HojinKbn, JigyoNendo dates and data
' flags. The C06, C06Sono2, C06x04x03 and C20 tables are copied into backups, so both load and
' close can name the forms whose contents changed. Closing runs page hooks, the applied-amount
' check, the Nozei and Kenzan dialogs, a full recalculation and save, then confirmation messages
' where Yes cancels the close. Child windows are tracked by flags and two dictionaries, which
' ChildFormClosed and the open helpers keep in step.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Infragistics.Win.UltraWinTree

<Framework.Library.Attribute.ClassVersion("11.4.3")>
Public Class frmHtsShinkokushoInput
    Inherits frmHtsTreeInputBase

#Region "Const"
    ''' <summary>
    ''' HiChushoHojin is compared with HtsBasicInfo.HiChushoHojinKbn in chkNodeState; when they
    ''' match, the frmHtsB16x07 node is added unchecked.
    ''' </summary>
    Private Const HiChushoHojin As String = "1"
    Private Const SeisanHojin As String = "1"

    ''' <summary>
    ''' HojinKbn codes. Any value other than HojinKbnFutsu drops frmHtsB02, frmHtsB03x01 and
    ''' frmHtsB03x01f from the tree. Futsu and Iryo together also gate the ChukanNofuGakuIkkatsu
    ''' nodes and the KampuSeikyu rules in chkNodeAdd.
    ''' </summary>
    Private Const HojinKbnFutsu As String = "0"
    Private Const HojinKbnKoeki As String = "1"
    Private Const HojinKbnKyodo As String = "2"
    Private Const HojinKbnTokutei As String = "3"
    Private Const HojinKbnIryo As String = "4"

    ''' <summary>
    ''' ShinkokuKbn codes. Chukan turns on the interim-return branches in Closing and in the
    ''' CheckNotInput* methods, and hides the ChukanNofuGakuIkkatsu nodes. Shusei selects the
    ''' stricter comparison path in CheckKampusaki_Kokuzei.
    ''' </summary>
    Private Const ShinkokuKbnChukan As String = "2"
    Private Const ShinkokuKbnShusei As String = "1"

    ''' <summary>
    ''' All three Kampusaki checks in Closing pass this value as the BeppyoName parameter of the
    ''' same message ID, so the three failures share one message text.
    ''' </summary>
    Private Const KanpusakiBeppyoName As String = "別表一、還付請求書、地方税基本情報"

    ''' <summary>
    ''' SeisanHojinKbn codes used by chkNodeAdd. Kaisan or Seisan makes a KampuSeikyu node visible
    ''' once its date test passes. Nashi leads on to the HojinKbn and Shihonkin tests. Any other
    ''' value falls through to the later rules.
    ''' </summary>
    Private Const SeisanHojinKbnNashi As String = "0"
    Private Const SeisanHojinKbnKaisan As String = "1"
    Private Const SeisanHojinKbnSeisan As String = "2"

    ''' <summary>
    ''' Form names put into BeppyoName message parameters. CheckNotInputChihozei and
    ''' CheckZeiritsuChange join several of them with "、" when more than one form is reported.
    ''' </summary>
    Private Const HtsC06Name As String = "第六号様式"
    Private Const HtsC06x14Name As String = "第六号様式別表十四"
    Private Const HtsC20Name As String = "第二十号様式"

#End Region

#Region "Field"
    Private m_NozeiJyutokinFlag As Boolean = False
    ''' <summary>
    ''' One holder is reused for every opening of frmHtsTekiyogakumeisaiInput. Each click gives it a
    ''' fresh HtsShinkokushoInputData filled from this form's data, and ChildFormClosed copies the
    ''' results back out of it.
    ''' </summary>
    Private tekiyogakumeisaiInputHolder As New HtsTekiyogakumeisaiInputHolder
    ''' <summary>
    ''' Output of CheckNotInputChihozei. Closing reads it right after that call to fill the
    ''' Hts_Con_ZeiritsuCheck message.
    ''' </summary>
    Private ChihozeiName As String = ""
    Private CheckedTodofukenList As ArrayList = New ArrayList()
    ''' <summary>
    ''' Snapshots taken by the Backup* methods. CheckZeiritsuChange compares them with the live
    ''' tables to name the forms whose data changed since the last snapshot.
    ''' </summary>
    Private m_BackupDataC06 As HtsC06Data = Nothing
    Private m_BackupDataC06Sono2 As HtsC06Sono2Data = Nothing
    Private m_BackupDataC06x04x03 As HtsC06x04x03Data = Nothing
    Private m_BackupDataC20 As HtsC20MeisaiData = Nothing
    Private m_BackupDataC20Meisai As HtsC20JigyoshoMeisaiData = Nothing
    ''' <summary>
    ''' Open state per rate-display form ID; a key holding False and a missing key both mean closed.
    ''' m_ChihozeiZeiritsuHyojiForm holds the matching form instance and is set to Nothing whenever
    ''' the state turns False.
    ''' </summary>
    Private m_ChihozeiZeiritsuHyojiManager As New Dictionary(Of String, Boolean)
    Private m_ChihozeiZeiritsuHyojiForm As New Dictionary(Of String, FormBase)
    ''' <summary>
    ''' Gates the Backup* methods. Load sets it False while the pages are created, so calls from
    ''' those pages cannot overwrite the baseline before the first CheckZeiritsuChange. Load then
    ''' sets it True again and retakes the snapshots.
    ''' </summary>
    Private m_canBackupZeiritsuCheckData As Boolean = True
    ''' <summary>
    ''' Set when CheckKonzaiKbn opened the applied-amount input during Closing. It lets the Finally
    ''' block still call PageCloseAfter even though isTekiyogakumeisaiInputOpen is then True, and
    ''' the Finally block resets it.
    ''' </summary>
    Private isTekiyogakumeisaiInputOpenByCheckKonzaiKbn As Boolean = False

    ''' <summary>
    ''' KubunNumber values whose Tekiyogaku amounts CheckKonzaiKbn sums and compares with
    ''' HtsB06x23.HojinTokiSpecialKojogaku.
    ''' </summary>
    Private m_TekiyogakuChushoTokureiKubunNumber() As String =
        {"00603",
         "00720",
         "00721",
         "00722",
         "00723"}

#End Region

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Typed view over the base class HtsData. The DirectCast throws InvalidCastException if
    ''' HtsData holds any other type, and assigning the property replaces HtsData itself.
    ''' </summary>
    Private Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            Return DirectCast(HtsData, HtsShinkokushoInputData)
        End Get
        Set(ByVal value As HtsShinkokushoInputData)
            HtsData = value
        End Set
    End Property

    ''' <summary>
    ''' Called as a child form closes. For the applied-amount input, it copies three data sets and
    ''' the first row's TekiyogakuTeishutsuKbn back from the shared holder, replacing this form's
    ''' copies. For the three rate-display forms, it marks the entry closed, so
    ''' OpenChihozeiZeiritsuHyoji will open that form again and Closing will not try to close it.
    ''' </summary>
    Public Overrides Sub ChildFormClosed(ChildFormName As String)
        If ChildFormName.Equals("frmHtsTekiyogakumeisaiInput") Then
            ShinkokushoInputData.CmmTekiyogakuJokoGuideData = tekiyogakumeisaiInputHolder.ShinkokushoInputData.CmmTekiyogakuJokoGuideData
            ShinkokushoInputData.HtsTekiyogakuMeisaiKyotsuData = tekiyogakumeisaiInputHolder.ShinkokushoInputData.HtsTekiyogakuMeisaiKyotsuData
            ShinkokushoInputData.HtsTekiyogakuMeisaiMeisaiData = tekiyogakumeisaiInputHolder.ShinkokushoInputData.HtsTekiyogakuMeisaiMeisaiData

            ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0).TekiyogakuTeishutsuKbn = tekiyogakumeisaiInputHolder.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0).TekiyogakuTeishutsuKbn
            ' The current page is refreshed only when it is a frmHtsB01. Other
            ' pages pick up the new flag when they next read it.
            If TypeOf Me.CurrentPage Is frmHtsB01 Then
                DirectCast(Me.CurrentPage, frmHtsB01).SetTekiyogakuTeishutsuKbn()
            End If

            ' Clearing the flag lets the button open the input again and lets Closing get past its
            ' first check.
            Me.isTekiyogakumeisaiInputOpen = False

        Else
            ' Only the three rate-display forms are tracked here; closes of any other child form
            ' are ignored.
            If {GetType(frmHtsC06RitsuHyoji).Name, GetType(frmHtsC06RitsuHyojiTokyo).Name, GetType(frmHtsC20RitsuHyoji).Name}.Contains(ChildFormName) Then
                UpdateChihozeiZeiritsuHyojiInfo(ChildFormName, False)
            End If
        End If
    End Sub

    Private Sub frmHtsShinkokushoInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' On an exclusion error the handler returns before any data is loaded. Closing checks
            ' the same flag first and, in that case, skips every save and release step.
            Me.ExclusionRegist()
            If Me.IsExclusionError Then Exit Sub

            Dim ClntData As New Hts.UI.ServiceGateway2025.HtsShinkokushoInputBusinessLogicGW
            Me.ShinkokushoInputData = ClntData.GetData(Me.UserContext)

            'インナーデータセット内の項目がない場合に作成
            Me.ShinkokushoInputData = CheckDataSet(Me.ShinkokushoInputData)

            ' First snapshot of the C06, C06Sono2, C06x04x03 and C20 tables as fetched. It is
            ' taken before the no-limit calculation, so the CheckZeiritsuChange call below reports
            ' the changes that the calculation itself produced.
            BackupC06Data()
            BackupC06Sono2Data()
            BackupC06x04x03Data()
            BackupC20Data()

            CalcHtsAllNoLimitCheck()
            SetNode()
            ' Backups are blocked while the tree is built and the pages are created. If a page
            ' calls Backup* during CreateInstance, the pre-calculation snapshot is still the one
            ' that gets compared.
            m_canBackupZeiritsuCheckData = False


            CreateInstance()
            ' Ｔｒｅｅを展開
            Me.treBase.ExpandAll()
            ' ヘッダーの設定
            Me.UclHtsHeader1.Load_control(Me.UserContext.JimushoID, Me.UserContext.User.UserID, Me.UserContext.User.Password, Me.UserContext.SubSystemVersion, Me.UserContext.Komonsaki.NaibuID)

            ' At load this result only informs the user; at close the same check becomes a
            ' confirmation that can cancel the close.
            Dim ZeiritsuChangedBeppyoName As String = CheckZeiritsuChange()

            If Not String.IsNullOrEmpty(ZeiritsuChangedBeppyoName) Then
                Dim param() As MessageParameter
                ReDim param(0)
                param(0) = New MessageParameter
                param(0).Parameter = "BeppyoName"
                param(0).ChangeString = ZeiritsuChangedBeppyoName

                UIUtil.ShowMessage(Me.UserContext, "Hts_Inf_ZeiritsuChange", param)
            End If

            HtsCommon.CheckFukinitsukazei(UserContext, ShinkokushoInputData)

            ' Re-baselines the snapshots on the calculated data. The close-time
            ' CheckZeiritsuChange then reports only what changed during editing or in the
            ' close-time recalculation.
            m_canBackupZeiritsuCheckData = True
            BackupC06Data()
            BackupC06Sono2Data()
            BackupC06x04x03Data()
            BackupC20Data()
        Catch ex As Exception
            ' Any load error is shown and not rethrown, so the form stays open with whatever state
            ' was reached.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub frmHtsShinkokushoInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Exclusion was never registered, so nothing is saved or released and the close is not
        ' cancelled.
        If Me.IsExclusionError Then Exit Sub
        ' Set once the return is saved: an error before that cancels the close so the edits are kept.
        Dim isSaved As Boolean = False
        Try
            '別表へ画面がopenしていたら閉じれない
            If Me.isTekiyogakumeisaiInputOpen Then
                e.Cancel = True
                Exit Sub
            End If

            ' CurrentPage must be a frmHtsTreePageBase. PageClose returning True lets the page
            ' veto the close, and the Finally block later reports the outcome to the same page
            ' through PageCloseAfter.
            Dim Page As frmHtsTreePageBase = DirectCast(Me.CurrentPage, frmHtsTreePageBase)

            '画面固有のイベントを実行
            If Page.PageClose Then
                e.Cancel = True
                Exit Sub
            End If

            ' On frmHtsB06x23 the applied-amount cross-check is skipped here. When CheckKonzaiKbn
            ' returns True it has already opened the input window, so the close is cancelled to
            ' keep this form open behind that window.
            If Me.CurrentPage.Name <> "frmHtsB06x23" Then
                If CheckKonzaiKbn() Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If


            '納税充当金画面起動処理
            Me.openfrmHtsNozeiJyutokin()

            '検算画面起動処理、
            If Not Me.openfrmHtsKenzan() Then
                ' Reached when Kenzan reports a difference the user did not let pass. An exception
                ' from Kenzan or from the Nozei dialog arrives as Pap05Exception in the Catch
                ' below, which cancels the close because nothing has been saved yet.
                e.Cancel = True
                Exit Sub
            End If

            '過少の判断の基準額取得
            Dim InputKessonkin As Decimal
            ' Both amounts are read only after the save below, from the recalculated
            ' KampuSeikyusho row.
            Dim TeikeiShotokuKingaku As Decimal

            Dim ProgressDialog As JalnorexProgressDialog

            ' The progress dialog is disposed in Finally whether or not the calculation or the
            ' save throws.
            ProgressDialog = New JalnorexProgressDialog
            Try
                ProgressDialog.Title = "処理中"
                ProgressDialog.Message = "ただ今、処理をおこなっています。　　　　しばらくお待ちください. . ."
                ProgressDialog.UseWaitMessage = True
                ProgressDialog.Show()

                '計算処理コントロールへの依頼を複数行なう場合には、ここにて行う
                Me.CalcHtsAllCheck()

                ' The full recalculation comes before SetData, so the stored data holds calculated
                ' values. Once SetData returns, isSaved records that a later failure must not
                ' cancel the close.
                Dim HtsShinkokushoSet As Hts.UI.ServiceGateway2025.HtsShinkokushoInputBusinessLogicGW
                HtsShinkokushoSet = New Hts.UI.ServiceGateway2025.HtsShinkokushoInputBusinessLogicGW
                HtsShinkokushoSet.SetData(Me.UserContext, Me.ShinkokushoInputData)
                isSaved = True
            Finally
                ProgressDialog.Dispose()
            End Try

            ' Every message from here on comes after the save, so cancelling only keeps the screen
            ' open for correction; the data already written stays. Example:
            ' KurimodoshiKessonKingaku 2,000,000 with ShotokuKingaku 1,500,000 gives 1,500,000 <
            ' 2,000,000, so the confirmation appears and Yes cancels the close.
            InputKessonkin = Me.ShinkokushoInputData.HtsKampuSeikyushoData.M_HtsKampuSeikyusho(0).KurimodoshiKessonKingaku 'Ｄ58
            TeikeiShotokuKingaku = Me.ShinkokushoInputData.HtsKampuSeikyushoData.M_HtsKampuSeikyusho(0).ShotokuKingaku 'Ｄ29
            '入力された欠損金額が所得金額より大きい
            If TeikeiShotokuKingaku < InputKessonkin Then
                'メッセージ出して処理を戻す
                Dim messageId As String = "Hts_Con_Kessonkin"
                ' The answer is kept in Me.DialogResult. Yes cancels the close; any other answer
                ' moves on to the next check.
                Me.DialogResult = HtsCommon.ShowGetConfirmMessage(Me.UserContext, messageId)
                If Me.DialogResult = Windows.Forms.DialogResult.Yes Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If

            ' In this ElseIf chain at most one of the three Kampusaki checks shows a message: the
            ' first that fails, in the order Kokuzei, Chiho, KampuSeikyusho. A later check runs
            ' only when the earlier ones pass.
            If Not Me.CheckKampusaki_Kokuzei Then
                '還付請求画面で国税の還付請求書を入力してください
                Me.DialogResult = UIUtil.ShowMessage(Me.UserContext, "Hts_Kanpusaki_Nashi2", "BeppyoName", KanpusakiBeppyoName)
                If Me.DialogResult = Windows.Forms.DialogResult.Yes Then
                    e.Cancel = True
                    Exit Sub
                End If
            ElseIf Not Me.CheckKampusaki_Chiho Then
                '還付請求画面で地方税の還付請求書を入力してください
                Me.DialogResult = UIUtil.ShowMessage(Me.UserContext, "Hts_Kanpusaki_Nashi2", "BeppyoName", KanpusakiBeppyoName)
                If Me.DialogResult = Windows.Forms.DialogResult.Yes Then
                    e.Cancel = True
                    Exit Sub
                End If
            ElseIf Not Me.CheckKampusaki_KampuSeikyusho Then
                '還付請求書に還付にかかる国税の還付請求書を入力してください
                Me.DialogResult = UIUtil.ShowMessage(Me.UserContext, "Hts_Kanpusaki_Nashi2", "BeppyoName", KanpusakiBeppyoName)
                If Me.DialogResult = Windows.Forms.DialogResult.Yes Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If

            '[UIT:3]からのチェック「医療法人に該当するかに関わらず表示」(UI影響なし・金額計算)
            '【チェック内容】D1、G1がD2、G2と一致しない
            '【メッセージ】調整前法人税額超過額とその構成額が一致しません。ご確認ください。
            Dim HojinzeigakuChokagaku As Decimal
            ' Compares HojinzeigakuChokagaku with TotalChokaKoseigaku on the first
            ' HtsTokubetsuKojoMeisai row. A difference in either direction raises the
            ' confirmation.
            Dim TotalChokaKoseigaku As Decimal
            HojinzeigakuChokagaku = Me.ShinkokushoInputData.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai(0).HojinzeigakuChokagaku
            TotalChokaKoseigaku = Me.ShinkokushoInputData.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai(0).TotalChokaKoseigaku
            If HojinzeigakuChokagaku <> TotalChokaKoseigaku Then
                Me.DialogResult = UIUtil.ShowMessage(Me.UserContext, "Hts_Con_ChokaKoseigaku4", "BeppyoName", "別表六（六）", "ChokaKoseigaku", "調整前法人税額超過額「6」", "ChokaKoseiSum", "調整前法人税額超過構成額合計「8の合計」")
                If Me.DialogResult = Windows.Forms.DialogResult.Yes Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If

            '中間申告で前期基準額が10万円以下の場合
            If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn.Equals(ShinkokuKbnChukan) Then
                ' A Zenkikijungaku of 80,000 shows Check1 only. With 500,000 and a
                ' CalcChukanShinkokuYoteiGaku of 600,000, Check2 appears instead. Both are
                ' information messages, and neither cancels the close.
                If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).Zenkikijungaku <= 100000 Then
                    UIUtil.ShowMessage(Me.UserContext, "Hts_Inf_Chukanshinkoku_Check1")
                ElseIf ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).Zenkikijungaku < Me.CalcChukanShinkokuYoteiGaku Then
                    UIUtil.ShowMessage(Me.UserContext, "Hts_Inf_Chukanshinkoku_Check2")
                End If
            End If

            '地方税入力されていない
            If Me.CheckNotInputChihozei Then
                ' CheckNotInputChihozei fills ChihozeiName as a side effect, which is why the
                ' message reads that field straight after the call.
                Me.DialogResult = UIUtil.ShowMessage(Me.UserContext, "Hts_Con_ZeiritsuCheck", "BeppyoName", ChihozeiName)
                If Me.DialogResult = Windows.Forms.DialogResult.Yes Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If


            ' Compares against the snapshots retaken at the end of Load, or later by pages through
            ' the Friend Backup* methods. It therefore reports forms whose data changed since
            ' then, including changes made by CalcHtsAllCheck during this close.
            Dim ZeiritsuChangedBeppyoName As String = CheckZeiritsuChange()

            If Not String.IsNullOrEmpty(ZeiritsuChangedBeppyoName) Then
                Dim param() As MessageParameter
                ReDim param(0)
                param(0) = New MessageParameter
                param(0).Parameter = "BeppyoName"
                param(0).ChangeString = ZeiritsuChangedBeppyoName

                If UIUtil.ShowMessage(Me.UserContext, "Hts_Con_ZeiritsuChange", param) = DialogResult.Yes Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If

            '[UIT:4]支「所得に対する法人税額の100分の25」＞D7-支のチェック(UI影響なし・金額計算)《214》
            '【チェック内容】D1＜D2
            '【メッセージ】支のチェック。
            If Decimal.Multiply(250000, Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoNendoTsukiRoundUp) < Me.ShinkokushoInputData.HtsB16x07Data.M_HtsB16x07(0).TokiShutokuGakuTotal Then
                Me.DialogResult = UIUtil.ShowMessage(Me.UserContext, "Hts_Con_ShogakuShisan")
                If Me.DialogResult = Windows.Forms.DialogResult.Yes Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If


            '[UIT:5]道府県民税の所得の金額(5)　＞0(UI影響なし・金額計算)
            '【チェック内容】D1 ＞0
            '【メッセージ】地方法人税額の「4」又は「20」欄合計額が負数です。
            If Me.ShinkokushoInputData.HtsB01Data.M_HtsB01(0).ChihoKampuZeiSoto > 0 Then
                Me.DialogResult = UIUtil.ShowMessage(Me.UserContext, "Hts_Con_ChihoKampuOver")
                If Me.DialogResult = Windows.Forms.DialogResult.Yes Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            ' An error before SetData succeeded cancels the close so the edits are not lost. An
            ' error after the save lets the close go on.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
            If Not isSaved Then e.Cancel = True
        Finally
            ' The exclusion lock is released only when the form is really closing; a cancelled
            ' close keeps it registered.
            If Not e.Cancel Then
                Me.ExclusionRelease()
            End If

            ' PageCloseAfter is skipped while the applied-amount input is open, unless
            ' CheckKonzaiKbn opened it during this close. In that case the page is still told that
            ' the close was cancelled.
            If Not isTekiyogakumeisaiInputOpen OrElse isTekiyogakumeisaiInputOpenByCheckKonzaiKbn Then
                isTekiyogakumeisaiInputOpenByCheckKonzaiKbn = False
                DirectCast(Me.CurrentPage, frmHtsTreePageBase).PageCloseAfter(e.Cancel)
            End If

            ' On a real close, each rate-display window marked open is closed and then marked
            ' closed. The ID list is a snapshot array, so changing the dictionary inside the loop
            ' is allowed.
            If Not e.Cancel Then

                For Each formID As String In Me.GetExistChihozeiZeiritsuHyojiFormID()
                    FormController.Instance.CloseAt(Me, formID, False)
                    UpdateChihozeiZeiritsuHyojiInfo(formID, False)
                Next
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Copies this form's data into a new HtsShinkokushoInputData in the holder through a DataSet
    ''' round trip, opens the child and sets the open flag. It then refreshes the data sets that the
    ''' holder's CmmTekiyogakuJokoGuide rows with InyoCalcKbn '2' point to. A second click while the
    ''' child is open does nothing.
    ''' </summary>
    Private Sub btnTekiyogakumeisai_Click(sender As System.Object, e As System.EventArgs) Handles btnHtsTekiyogakumeisaiInput.Click
        Try
            If isTekiyogakumeisaiInputOpen Then
                Exit Sub
            End If

            Dim BeppyoNumber As String
            Dim BeppyoNumberList As ArrayList = New ArrayList()
            tekiyogakumeisaiInputHolder.ParentForm = Me
            tekiyogakumeisaiInputHolder.ShinkokushoInputData = New HtsShinkokushoInputData
            HtsCommon.SetCalcData(HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData), tekiyogakumeisaiInputHolder.ShinkokushoInputData)

            '適用額明細書入力起動
            FormController.Instance.OpenAppend("frmHtsTekiyogakumeisaiInput", Me, tekiyogakumeisaiInputHolder)
            isTekiyogakumeisaiInputOpen = True

            'インナーデータセットの選択行設定
            Dim selectTekiyogakuJokoGuides As CmmTekiyogakuJokoGuideData.M_CmmTekiyogakuJokoGuideRow() = _
                DirectCast(tekiyogakumeisaiInputHolder.ShinkokushoInputData.CmmTekiyogakuJokoGuideData.M_CmmTekiyogakuJokoGuide.Select("InyoCalcKbn = '2'"), CmmTekiyogakuJokoGuideData.M_CmmTekiyogakuJokoGuideRow())
            '重複を省くためにRowの件数分ループして対象の別表番号がすでにある場合は飛ばす
            For i = 0 To selectTekiyogakuJokoGuides.Length - 1 Step 1
                ' Builds a distinct list of BeppyoNumberButsuri values. IndexOf returning -1 means
                ' the value is not listed yet, so each data set is refreshed once even when many
                ' guide rows name it.
                If Not (BeppyoNumberList.IndexOf(selectTekiyogakuJokoGuides(i).BeppyoNumberButsuri) <> -1) Then
                    BeppyoNumberList.Add(selectTekiyogakuJokoGuides(i).BeppyoNumberButsuri)
                End If
            Next '別表番号のユニークリストを作る
            For Each BeppyoNumber In BeppyoNumberList.ToArray(GetType(String))
                ' Example: a BeppyoNumberButsuri of "M_HtsB06x23" becomes "HtsB06x23Data", the
                ' name FindDataset then looks up on both sides.
                Dim targetdataset As String = String.Format("{0}Data", BeppyoNumber.Replace("M_", String.Empty))  '別表番号の「M_」を除き末尾にDataをつける

                ' Clear followed by Merge makes this form's data set a copy of the holder's.
                ' AcceptChanges after each step resets row states, so the merged rows end up
                ' Unchanged instead of Added.
                Me.ShinkokushoInputData.FindDataset(targetdataset).Clear() '同じ名前のデータセットをクリア
                Me.ShinkokushoInputData.FindDataset(targetdataset).AcceptChanges()
                Me.ShinkokushoInputData.FindDataset(targetdataset).Merge(tekiyogakumeisaiInputHolder.ShinkokushoInputData.FindDataset(targetdataset)) '適用額明細書側の同じ名前のデータセットをマージ
                Me.ShinkokushoInputData.FindDataset(targetdataset).AcceptChanges()
            Next
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try


    End Sub

    ''' <summary>
    ''' Builds the tree in one of two layouts, chosen by TreePageOrderKbn on the first
    ''' HtsBeppyoRelation row. "0" adds fixed HojinZei, ChihoZei and Preview groups in the order
    ''' below; "1" follows the user's HtsTreePageOrder rows. Any other value adds only the optional
    ''' ChukanNofuGakuIkkatsu group. Page nodes go through MyNodeAdd, so chkNodeAdd and chkNodeState
    ''' decide their visibility and check state.
    ''' </summary>
    Private Sub SetNode()
        Me.Text = "申告書入力"

        ' The ChukanNofuGakuIkkatsu group and its page are added with NodeAdd directly, bypassing
        ' chkNodeAdd. They are added only for HojinKbn Futsu or Iryo on a return that is not
        ' Chukan.
        If Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn.Equals(HojinKbnFutsu) _
        OrElse Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn.Equals(HojinKbnIryo) Then
            If Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn <> ShinkokuKbnChukan Then

                NodeAdd("ChukanNofuGakuIkkatsu", "中間納付額一括入力")
                NodeAdd("frmHtsChukanNofuGakuIkkatsuInput", "中間納付額", "frmHtsChukanNofuGakuIkkatsuInput", , , NodeStyle.Standard, CheckState.Unchecked, "ChukanNofuGakuIkkatsu", True)

            End If
        End If

        If Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).TreePageOrderKbn.Equals("0") Then

            NodeAdd("HojinZei", "法人税")
            NodeAdd("ChihoZei", "地方税")
            NodeAdd("Preview", "プレビュー")

            MyNodeAdd("frmHtsB01", "別表一 各事業年度の所得に係る申告書-内国法人の分", "frmHtsB01", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB01Jiyo", "別一(次葉) 各事業年度の所得に係る申告書-内国法人の分(次葉)", "frmHtsB01Jiyo", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB02", "別二 同族会社等の判定に関する明細書", "frmHtsB02", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB03x01", "別三(一) 特定同族会社の留保金額に対する税額の計算に関する明細書", "frmHtsB03x01", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB03x01f", "別三(一)付表一 特定同族会社の留保金額から控除する留保控除額の計算に関する明細書", "frmHtsB03x01f", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB04", "別四 所得の金額の計算に関する明細書", "frmHtsB04", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB04Kani", "別四(簡易様式)　所得の金額の計算に関する明細書(簡易様式)", "frmHtsB04Kani", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB05x01", "別五(一) 利益積立金額及び資本金等の額の計算に関する明細書", "frmHtsB05x01", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB05x01f", "別五(一)付表 種類資本金額の計算に関する明細書", "frmHtsB05x01f", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB05x02", "別五(二) 租税公課の納付状況等に関する明細書", "frmHtsB05x02", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB06x01_2", "別六(一) 所得税額の控除に関する明細書", "frmHtsB06x01_2", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB06x02", "別六(二) 内国法人の外国税額の控除に関する明細書", "frmHtsB06x02", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB06x02x02", "別六(二の二) 当期の控除対象外国法人税額に関する明細書", "frmHtsB06x02x02", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB06x03", "別六(三) 外国税額の繰越控除余裕額又は繰越控除限度超過額の計算に関する明細書", "frmHtsB06x03", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB06x03fx01", "別六(三)付表一 地方税の控除限度額の計算の特例に関する明細書", "frmHtsB06x03fx01", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB06x04", "別六(四) 控除対象外国法人税額に関する明細書", "frmHtsB06x04", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB06x06", "別六(六) 法人税の額から控除される特別控除額に関する明細書", "frmHtsB06x06", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB06x06f", "別六(六)付表 前期繰越分に係る当期税額控除可能額及び調整前法人税額超過構成額に関する明細書", "frmHtsB06x06f", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB06x07", "別六(七) 特定税額控除規定及び産業競争力基盤強化商品生産用資産を取得した場合の法人税額の特別控除の適用可否の判定に関する明細書", "frmHtsB06x07", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB06x09", "別六(九) 一般試験研究費の額に係る法人税額の特別控除に関する明細書", "frmHtsB06x09", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB06x10", "別六(十) 中小企業者等の試験研究費の額に係る法人税額の特別控除に関する明細書", "frmHtsB06x10", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB06x11", "別六(十一) 試験研究を行った場合の法人税額の特別控除における比較試験研究費の額及び平均売上金額の計算に関する明細書", "frmHtsB06x11", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB06x12", "別六(十二) 特別試験研究費の額に係る法人税額の特別控除に関する明細書", "frmHtsB06x12", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB06x15", "別六(十五) 中小企業者等が機械等を取得した場合の法人税額の特別控除に関する明細書", "frmHtsB06x15", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB06x23", "別六(二十三) 中小企業者等が特定経営力向上設備等を取得した場合の法人税額の特別控除に関する明細書", "frmHtsB06x23", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB06x24", "別六(二十四) 給与等の支給額が増加した場合の法人税額の特別控除に関する明細書", "frmHtsB06x24", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB06x24f1", "別六(二十四)付表一 給与等支給額、比較教育訓練費の額及び翌期繰越税額控除限度超過額の計算に関する明細書", "frmHtsB06x24f1", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB07x01", "別七(一) 欠損金の損金算入等に関する明細書", "frmHtsB07x01", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB07x03", "別七(三) 更生欠損金の損金算入及び民事再生等評価換えが行われる場合の再生等欠損金の損金算入に関する明細書", "frmHtsB07x03", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB07x04", "別七(四) 民事再生等評価換えが行われる場合以外の再生等欠損金の損金算入及び解散の場合の欠損金の損金算入に関する明細書", "frmHtsB07x04", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB08x01", "別八(一) 受取配当等の益金不算入に関する明細書", "frmHtsB08x01", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB10x08", "別十(八) 社会保険診療報酬に係る損金算入、農地所有適格法人の肉用牛の売却に係る所得の特別控除、特定の基金に対する負担金等の損金算入及び特定業績連動給与の損金算入に関する明細書", "frmHtsB10x08", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB11x01", "別十一(一) 個別評価金銭債権に係る貸倒引当金の損金算入に関する明細書", "frmHtsB11x01", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB11x01x02", "別十一(一の二) 一括評価金銭債権に係る貸倒引当金の損金算入に関する明細書", "frmHtsB11x01x02", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB11x02", "別十一(二) 返品調整引当金の損金算入に関する明細書", "frmHtsB11x02", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB14x02", "別十四(二) 寄附金の損金算入に関する明細書", "frmHtsB14x02", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB14x06", "別十四(六) 完全支配関係がある法人の間の取引の損益の調整に関する明細書", "frmHtsB14x06", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB14x09", "別十四(九) 公益法人等が普通法人等に移行する場合等の益金又は損金算入等に関する明細書", "frmHtsB14x09", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB15", "別十五 交際費等の損金算入に関する明細書", "frmHtsB15", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB16x01", "別十六(一) 旧定額法又は定額法による減価償却資産の償却額の計算に関する明細書", "frmHtsB16x01", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB16x02", "別十六(二) 旧定率法又は定率法による減価償却資産の償却額の計算に関する明細書", "frmHtsB16x02", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB16x04", "別十六(四) リース期間定額法による償却額の計算に関する明細書", "frmHtsB16x04", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB16x06", "別十六(六) 繰延資産の償却額の計算に関する明細書", "frmHtsB16x06", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB16x06_2", "別十六(六) 繰延資産の償却額の計算に関する明細書", "frmHtsB16x06_2", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB16x07", "別十六(七) 少額減価償却資産の取得価額の損金算入の特例に関する明細書", "frmHtsB16x07", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB16x08", "別十六(八) 一括償却資産の損金算入に関する明細書", "frmHtsB16x08", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsB16x10", "別十六(十) 資産に係る控除対象外消費税額等の損金算入に関する明細書", "frmHtsB16x10", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsKampuSeikyu", "欠損金の繰戻しによる還付請求書", "frmHtsKampuSeikyu", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)
            MyNodeAdd("frmHtsKampuSeikyu_2", "欠損金の繰戻しによる還付請求書", "frmHtsKampuSeikyu_2", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "HojinZei", True)

            ' The five Saigai pages are added like the others; chkNodeState returns Unchecked for
            ' each of these keys whatever the data holds.
            MyNodeAdd("frmHtsSaigaiSonshitsu", "災害により生じた損失の額に関する明細書", "frmHtsSaigaiSonshitsu", Nothing, Nothing, NodeStyle.Standard, CheckState.Unchecked, "HojinZei", True)
            MyNodeAdd("frmHtsSaigaiSonkin", "災害損失特別勘定の損金算入に関する明細書", "frmHtsSaigaiSonkin", Nothing, Nothing, NodeStyle.Standard, CheckState.Unchecked, "HojinZei", True)
            MyNodeAdd("frmHtsSaigaiEkikin", "災害損失特別勘定の益金算入に関する明細書", "frmHtsSaigaiEkikin", Nothing, Nothing, NodeStyle.Standard, CheckState.Unchecked, "HojinZei", True)
            MyNodeAdd("frmHtsSaigaiKampuSeikyu", "災害損失の繰戻しによる還付請求書", "frmHtsSaigaiKampuSeikyu", Nothing, Nothing, NodeStyle.Standard, CheckState.Unchecked, "HojinZei", True)
            MyNodeAdd("frmHtsSaigaiKesson", "災害損失欠損金額に関する明細書", "frmHtsSaigaiKesson", Nothing, Nothing, NodeStyle.Standard, CheckState.Unchecked, "HojinZei", True)

            '地方税
            MyNodeAdd("frmHtsChihoBasic", "地方税基本情報", "frmHtsChihoBasic", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)
            ' Pairs such as frmHtsC06 and frmHtsC06_Old are both listed here; chkNodeAdd chooses
            ' between them by FromJigyoNendo and JigyoYoshikiKbn.
            MyNodeAdd("frmHtsC06", "六号様式 道府県民税・事業税・特別法人事業税の確定申告書", "frmHtsC06", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)
            MyNodeAdd("frmHtsC06_Old", "六号様式 道府県民税・事業税・特別法人事業税の確定申告書", "frmHtsC06_Old", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)
            MyNodeAdd("frmHtsC06Sono2", "六号(その２) 道府県民税・事業税等の確定申告書", "frmHtsC06Sono2", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)
            MyNodeAdd("frmHtsC06Sono2_Old", "六号(その２) 道府県民税・事業税等の確定申告書", "frmHtsC06Sono2_Old", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)

            MyNodeAdd("frmHtsC06x02x05", "六号二の五、二十号二の五　控除対象還付法人税額又は控除対象個別帰属還付税額の控除明細書", "frmHtsC06x02x05", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)
            MyNodeAdd("frmHtsC06x04x03", "六号四の三 均等割額の計算に関する明細書(東京都特区)", "frmHtsC06x04x03", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True) '東京

            MyNodeAdd("frmHtsC06x05", "六号五 所得金額に関する計算書", "frmHtsC06x05", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)
            MyNodeAdd("frmHtsC06x05_Old", "六号五 所得金額に関する計算書", "frmHtsC06x05_Old", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)
            MyNodeAdd("frmHtsC06x05x02", "六号五の二 付加価値額及び資本金等の額の計算書", "frmHtsC06x05x02", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)
            MyNodeAdd("frmHtsC06x05x02x02", "六号五の二の二 付加価値額に関する計算書", "frmHtsC06x05x02x02", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)
            MyNodeAdd("frmHtsC06x05x02x03", "六号五の二の三 資本金等の額に関する計算書", "frmHtsC06x05x02x03", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)
            MyNodeAdd("frmHtsC06x05x02x04", "六号五の二の四 特定子会社の株式等に係る控除額に関する計算書", "frmHtsC06x05x02x04", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)


            MyNodeAdd("frmHtsC06x05x03", "六号五の三 報酬給与額に関する明細書", "frmHtsC06x05x03", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)
            MyNodeAdd("frmHtsC06x05x03x02", "六号五の三の二 労働者派遣等に関する明細書", "frmHtsC06x05x03x02", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)
            MyNodeAdd("frmHtsC06x05x04", "六号五の四 純支払利子に関する明細書", "frmHtsC06x05x04", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)
            MyNodeAdd("frmHtsC06x05x05", "六号五の五 純支払賃借料に関する明細書", "frmHtsC06x05x05", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)

            MyNodeAdd("frmHtsC06x05x06x03", "六号五の六の三 給与等の支給額が増加した場合の付加価値額の控除に関する明細書", "frmHtsC06x05x06x03", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)
            MyNodeAdd("frmHtsC06x05x06x03_Old", "六号五の六の三 給与等の支給額が増加した場合の付加価値額の控除に関する明細書", "frmHtsC06x05x06x03_Old", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)

            MyNodeAdd("frmHtsC06x06", "六号六 収入金額に関する計算書", "frmHtsC06x06", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)

            MyNodeAdd("frmHtsC06x09", "六号九 欠損金額等及び災害損失欠損金額の控除明細書", "frmHtsC06x09", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)

            MyNodeAdd("frmHtsC06x11", "六号十一 民事再生等評価換えが行われる場合以外の再生等欠損金額等及び解散の場合の欠損金額等の控除明細書", "frmHtsC06x11", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)
            MyNodeAdd("frmHtsC06x14", "六号十四 基準法人所得割額及び基準法人収入割額に関する計算書", "frmHtsC06x14", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)

            MyNodeAdd("frmHtsC07x02", "七号の二、二十号の四  外国の法人税等の額の控除に関する明細書", "frmHtsC07x02", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)
            MyNodeAdd("frmHtsC07x02x01", "七号の二別一、二十号の四別一  控除余裕額又は控除限度額を超える外国税額の計算に関する明細書", "frmHtsC07x02x01", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)

            MyNodeAdd("frmHtsC20", "二十号様式 市町村民税の確定申告書", "frmHtsC20", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)

            MyNodeAdd("frmHtsIryoHojinShotoku", "医療法人等に係る所得金額の計算書", "frmHtsIryoHojinShotoku", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ChihoZei", True)

            ' プレビュー
            MyNodeAdd("frmHtsPreviewMenu", "プレビューメニュー", "frmHtsPreviewMenu", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "Preview", True)

        ElseIf Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).TreePageOrderKbn.Equals("1") Then
            '別表番号順以外はユーザーの順番指定を採用
            NodeAdd("ShinkokushoInput", "申告書入力")
            NodeAdd("Preview", "プレビュー")

            ' Only rows with DisplayKbn 1 are used, sorted by CustomOrder. Each row's GroupName
            ' selects its HtsTreePageGroup rows, and each group row's BeppyoName becomes both the
            ' node key and the page, all under ShinkokushoInput.
            For Each Row As HtsTreePageOrderData.M_HtsTreePageOrderRow In DirectCast(ShinkokushoInputData.HtsTreePageOrderData.M_HtsTreePageOrder.Select("DisplayKbn = 1", "CustomOrder"), HtsTreePageOrderData.M_HtsTreePageOrderRow())
                Dim selectRows As HtsTreePageGroupData.M_HtsTreePageGroupRow() = Nothing
                ' Single quotes are doubled so that a GroupName containing one still forms a valid
                ' filter expression; for example, A'B becomes GroupName = 'A''B'.
                Dim where As String = String.Format("GroupName = '{0}'", Row.GroupName.Replace("'", "''"))

                selectRows = DirectCast(ShinkokushoInputData.HtsTreePageGroupData.M_HtsTreePageGroup.Select(where), HtsTreePageGroupData.M_HtsTreePageGroupRow())


                For Each group As HtsTreePageGroupData.M_HtsTreePageGroupRow In selectRows
                    MyNodeAdd(group.BeppyoName, group.TreeBeppyoName, group.BeppyoName, Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "ShinkokushoInput", True)

                Next
            Next

            MyNodeAdd("frmHtsPreviewMenu", "プレビューメニュー", "frmHtsPreviewMenu", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, "Preview", True)

        End If

    End Sub

    ''' <summary>
    ''' Adds the node only when chkNodeAdd(key) is True. The check state handed to NodeAdd comes
    ''' from chkNodeState(key, target).
    ''' </summary>
    Private Sub MyNodeAdd(ByVal key As String, ByVal name As String, ByVal tab1 As String, ByVal tab2 As String, ByVal tab3 As String, ByVal check As NodeStyle, ByVal state As CheckState, ByVal target As String, ByVal isChild As Boolean)
        If Me.chkNodeAdd(key) Then
            NodeAdd(key, name, tab1, tab2, tab3, check, Me.chkNodeState(key, target), target, isChild)
        End If
    End Sub

    ''' <summary>
    ''' Visibility rules are checked in order: the first rule that matches the key returns, and a
    ''' key that no rule rejects ends at Return True. Reordering can change answers, because some
    ''' keys (frmHtsB06x02, the KampuSeikyu pair, frmHtsC06 and the Gaikei pages) return True early
    ''' and skip the later rules.
    ''' </summary>
    Private Function chkNodeAdd(ByVal key As String) As Boolean

        Dim HojinKbn As String = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn
        Dim HiChushoHojinKbn As String = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HiChushoHojinKbn
        Dim FutsuHojinIppanShadanKbn As Boolean = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).FutsuHojinIppanShadanKbn
        Dim SeisanHojinKbn As String = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn
        Dim JigyoshoRow As HtsBasicInfoData.M_HtsBasicInfoRow = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)

        If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn <> HojinKbnFutsu Then
            If key = "frmHtsB02" Then
                Return False
            End If
            If key = "frmHtsB03x01" Then
                Return False
            End If
            If key = "frmHtsB03x01f" Then
                Return False
            End If
        End If

        ' frmHtsB06x02 depends only on FromJigyoNendo against a fixed cutoff, and the method
        ' returns here either way.
        If "frmHtsB06x02".Equals(key, StringComparison.OrdinalIgnoreCase) Then
            If #4/1/2016# > Me.UserContext.Komonsaki.FromJigyoNendo Then
                Return False
            End If
            Return True
        End If

        ' With no KomokuGuide row numbered 2/4, or with a DBNull GuideItem, TargetDate stays
        ' MaxValue. That is always later than ToJigyoNendo, so frmHtsB16x06_2 is hidden and
        ' frmHtsB16x06 is kept. A GuideItem on or before ToJigyoNendo reverses this.
        Dim TargetDate As DateTime = DateTime.MaxValue
        Dim GuideRow As DataRow =
            ShinkokushoInputData.HtsKomokuGuide.M_HtsKomokuGuide.AsEnumerable().
            Where(Function(r) NInt(r("KomokuGuideNumber")) = 2 AndAlso NInt(r("GuideNumber")) = 4).FirstOrDefault()

        If GuideRow IsNot Nothing AndAlso GuideRow("GuideItem") IsNot DBNull.Value Then
            TargetDate = CDate(GuideRow("GuideItem"))
        End If

        If Not TargetDate > Me.UserContext.Komonsaki.ToJigyoNendo Then
            If key = "frmHtsB16x06" Then
                Return False
            End If
        Else
            If key = "frmHtsB16x06_2" Then
                Return False
            End If
        End If

        ' frmHtsKampuSeikyu and frmHtsKampuSeikyu_2 are split by FromJigyoNendo cutoffs one day
        ' apart. With SeisanHojinKbn Nashi and HojinKbn Futsu or Iryo, this form shows when
        ' Shihonkin is at most 100,000,000 and HiChushoHojinKbn is "0", or when
        ' FutsuHojinIppanShadanKbn is set. For example, a Shihonkin of 200,000,000 without that
        ' flag hides it. Any other HojinKbn shows it.
        If key.Equals("frmHtsKampuSeikyu") Then
            If Me.UserContext.Komonsaki.FromJigyoNendo > #12/31/2015# Then
                Return False
            Else

                If SeisanHojinKbn.Equals(SeisanHojinKbnKaisan) OrElse SeisanHojinKbn.Equals(SeisanHojinKbnSeisan) Then
                    Return True
                ElseIf SeisanHojinKbn.Equals(SeisanHojinKbnNashi) Then

                    If (HojinKbn = HojinKbnFutsu OrElse HojinKbn = HojinKbnIryo) Then

                        ' The empty first branch is the pass case: it falls through to Return True
                        ' below, as the FutsuHojinIppanShadanKbn branch does. Only the Else branch
                        ' returns False.
                        If Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin <= 100000000 AndAlso "0".Equals(ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HiChushoHojinKbn) Then

                        ElseIf FutsuHojinIppanShadanKbn Then
                        Else
                            Return False
                        End If

                        Return True
                    Else
                        Return True
                    End If

                End If

            End If
        ElseIf key.Equals("frmHtsKampuSeikyu_2") Then

            If #1/1/2016# > Me.UserContext.Komonsaki.FromJigyoNendo Then
                Return False
            Else
                If SeisanHojinKbn.Equals(SeisanHojinKbnKaisan) OrElse SeisanHojinKbn.Equals(SeisanHojinKbnSeisan) Then
                    Return True
                ElseIf SeisanHojinKbn.Equals(SeisanHojinKbnNashi) Then
                    If (HojinKbn = HojinKbnFutsu OrElse HojinKbn = HojinKbnIryo) Then

                        ' For the later form, the capital test is handed to
                        ' HtsCommon.IsValidShihonkinKurimodoshiSekyusho, which also receives
                        ' HiChushoHojinKbn and ToJigyoNendo. FutsuHojinIppanShadanKbn on its own
                        ' is enough to show the node.
                        If HtsCommon.IsValidShihonkinKurimodoshiSekyusho(Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin, HiChushoHojinKbn, Me.UserContext.Komonsaki.ToJigyoNendo) OrElse FutsuHojinIppanShadanKbn Then
                            Return True
                        Else
                            Return False
                        End If

                    Else
                        Return True
                    End If
                End If
            End If
        End If


        If Me.UserContext.Komonsaki.FromJigyoNendo < DateValue("2018/04/01") Then
            Dim daKeys As String() = {
                "frmHtsB06x07"
            }
            If daKeys.Contains(key) Then
                Return False
            End If
        End If

        '所得計算方式区分
        If Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).ShotokuCalcStyleKbn = "1" Then
            ' A ShotokuCalcStyleKbn of "1" keeps frmHtsB04Kani and hides frmHtsB04; any other
            ' value does the opposite. Exactly one of the two pages is offered.
            If key = "frmHtsB04" Then
                Return False
            End If
        Else
            If key = "frmHtsB04Kani" Then
                Return False
            End If
        End If

        If Me.UserContext.Komonsaki.ToJigyoNendo <= DateValue("2008/11/30") Then
            If key = "frmHtsB14x09" Then
                Return False
            End If
        End If


        '●２５年度以降の対応追加
        If Me.UserContext.Komonsaki.FromJigyoNendo <= DateValue("2025/03/31") Then
            ' From here the C06 and C06Sono2 families, with and without _Old, are chosen by
            ' comparing FromJigyoNendo with cutoffs one day apart, and by JigyoYoshikiKbn. "0"
            ' selects C06 and "1" selects C06Sono2; with any other JigyoYoshikiKbn neither is
            ' shown on that side of the cutoff.
            If key.Equals("frmHtsC06") Then
                Return False
            End If
        Else
            If JigyoshoRow.JigyoYoshikiKbn = "0" Then
                If key.Equals("frmHtsC06") Then
                    Return True
                End If
            Else
                If key.Equals("frmHtsC06") Then
                    Return False
                End If
            End If
        End If

        If DateValue("2025/04/01") <= Me.UserContext.Komonsaki.FromJigyoNendo Then
            If key.Equals("frmHtsC06_Old") Then
                Return False
            End If
        Else
            If JigyoshoRow.JigyoYoshikiKbn = "0" Then
                If key.Equals("frmHtsC06_Old") Then
                    Return True
                End If
            Else
                If key.Equals("frmHtsC06_Old") Then
                    Return False
                End If
            End If
        End If

        '●２５年度以降の対応追加
        If Me.UserContext.Komonsaki.FromJigyoNendo <= DateValue("2025/03/31") Then
            If key.Equals("frmHtsC06Sono2") Then
                Return False
            End If
        Else
            If JigyoshoRow.JigyoYoshikiKbn = "1" Then
                If key.Equals("frmHtsC06Sono2") Then
                    Return True
                End If
            Else
                If key.Equals("frmHtsC06Sono2") Then
                    Return False
                End If
            End If
        End If

        If DateValue("2025/04/01") <= Me.UserContext.Komonsaki.FromJigyoNendo Then
            If key.Equals("frmHtsC06Sono2_Old") Then
                Return False
            End If
        Else
            If JigyoshoRow.JigyoYoshikiKbn = "1" Then
                If key.Equals("frmHtsC06Sono2_Old") Then
                    Return True
                End If
            Else
                If key.Equals("frmHtsC06Sono2_Old") Then
                    Return False
                End If
            End If
        End If

        ' frmHtsC06x05 and frmHtsC06x05_Old depend on the date alone, not on JigyoYoshikiKbn.
        If Me.UserContext.Komonsaki.FromJigyoNendo <= DateValue("2025/03/31") Then
            If key.Equals("frmHtsC06x05") Then
                Return False
            End If
        Else
            If key.Equals("frmHtsC06x05") Then
                Return True
            End If
        End If

        If DateValue("2025/04/01") <= Me.UserContext.Komonsaki.FromJigyoNendo Then
            If key.Equals("frmHtsC06x05_Old") Then
                Return False
            End If
        Else
            If key.Equals("frmHtsC06x05_Old") Then
                Return True
            End If
        End If

        ' 六号五の二
        If key.Equals("frmHtsC06x05x02") Then
            ' The Gaikei pages return the row's Boolean flag directly: GaikeiKazeiKbn for most of
            ' them, and GaikeiKazeiSeisanIgaiKbn for frmHtsC06x05x02x03.
            Return JigyoshoRow.GaikeiKazeiKbn
        End If

        ' 六号五の二の二
        If key.Equals("frmHtsC06x05x02x02") Then
            Return JigyoshoRow.GaikeiKazeiKbn
        End If
        ' 六号五の二の四
        If key.Equals("frmHtsC06x05x02x04") Then
            Return JigyoshoRow.GaikeiKazeiKbn
        End If


        ' 六号五の三
        If key.Equals("frmHtsC06x05x03") Then
            Return JigyoshoRow.GaikeiKazeiKbn
        ElseIf key.Equals("frmHtsC06x05x03x02") Then
            Return JigyoshoRow.GaikeiKazeiKbn
        End If
        ' 六号五の四
        If key.Equals("frmHtsC06x05x04") Then
            Return JigyoshoRow.GaikeiKazeiKbn
        End If

        ' 六号五の五
        If key.Equals("frmHtsC06x05x05") Then
            Return JigyoshoRow.GaikeiKazeiKbn
        End If

        ' 六号五の二の三
        If key.Equals("frmHtsC06x05x02x03") Then
            Return JigyoshoRow.GaikeiKazeiSeisanIgaiKbn
        End If

        ' frmHtsC06x05x06x03 and its _Old twin combine the date split with GaikeiKazeiKbn. On its
        ' active side each returns that flag; on the other side it returns False.
        If Me.UserContext.Komonsaki.FromJigyoNendo <= DateValue("2025/03/31") Then
            If key.Equals("frmHtsC06x05x06x03") Then
                Return False
            End If
        Else
            If key.Equals("frmHtsC06x05x06x03") Then
                Return JigyoshoRow.GaikeiKazeiKbn
            End If
        End If

        If DateValue("2025/04/01") <= Me.UserContext.Komonsaki.FromJigyoNendo Then
            If key.Equals("frmHtsC06x05x06x03_Old") Then
                Return False
            End If
        Else
            If key.Equals("frmHtsC06x05x06x03_Old") Then
                Return JigyoshoRow.GaikeiKazeiKbn
            End If
        End If

        ' 六号六
        If JigyoshoRow.JigyoYoshikiKbn = "0" Then
            ' frmHtsC06x06 is hidden when JigyoYoshikiKbn is "0" and shown for any other value.
            If key.Equals("frmHtsC06x06") Then
                Return False
            End If
        Else
            If key.Equals("frmHtsC06x06") Then
                Return True
            End If
        End If


        ' Keys that no rule mentions are shown, including every user-ordered BeppyoName not named
        ' above.
        Return True
    End Function

    ''' <summary>
    ''' Decides each node's check state: the first matching rule returns Unchecked, and otherwise
    ''' the node is Checked. The ChihoZei rule applies only to nodes added under that parent, which
    ''' only the "0" layout uses. In the user-ordered layout, an empty HtsJigyoshoInfo table
    ''' therefore does not uncheck those pages.
    ''' </summary>
    Private Function chkNodeState(ByVal key As String, target As String) As CheckState
        If target = "ChihoZei" Then
            If Me.ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count = 0 Then
                Return CheckState.Unchecked
            End If
        End If

        ' When AoiroShinkokuKbn is False, the listed B06 pages and both KampuSeikyu pages start
        ' unchecked.
        If Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).AoiroShinkokuKbn = False Then
            If key = "frmHtsB06x06" Then
                Return CheckState.Unchecked
            End If
            If key = "frmHtsB06x06f" Then
                Return CheckState.Unchecked
            End If
            If key = "frmHtsB06x07" Then
                Return CheckState.Unchecked
            End If
            If key = "frmHtsB06x09" Then
                Return CheckState.Unchecked
            End If
            If key = "frmHtsB06x10" Then
                Return CheckState.Unchecked
            End If
            If key = "frmHtsB06x11" Then
                Return CheckState.Unchecked
            End If
            If key = "frmHtsB06x12" Then
                Return CheckState.Unchecked
            End If
            If key = "frmHtsB06x15" Then
                Return CheckState.Unchecked
            End If
            If key = "frmHtsB06x23" Then
                Return CheckState.Unchecked
            End If
            If key = "frmHtsB06x24" Then
                Return CheckState.Unchecked
            End If
            If key = "frmHtsB06x24f1" Then
                Return CheckState.Unchecked
            End If
            If key = "frmHtsKampuSeikyu" Then
                Return CheckState.Unchecked
            End If
            If key = "frmHtsKampuSeikyu_2" Then
                Return CheckState.Unchecked
            End If
        End If


        ' ChushoKigyo becomes False when HiChushoHojinKbn equals HiChushoHojin or ChushoKigyoKbn
        ' is False; frmHtsB16x07 then starts unchecked.
        Dim ChushoKigyo As Boolean = True

        If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HiChushoHojinKbn = HiChushoHojin _
       OrElse ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ChushoKigyoKbn = False Then
            ChushoKigyo = False
        End If

        If ChushoKigyo = False Then
            If key = "frmHtsB16x07" Then
                Return CheckState.Unchecked
            End If
        End If

        Select Case key
            Case "frmHtsSaigaiSonshitsu", "frmHtsSaigaiSonkin", "frmHtsSaigaiEkikin", "frmHtsSaigaiKampuSeikyu", "frmHtsSaigaiKesson"
                Return CheckState.Unchecked
        End Select

        Return CheckState.Checked
    End Function

    ''' <summary>
    ''' インナーデータセット内の項目がない場合に作成する
    ''' </summary>
    ''' <param name="setData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckDataSet(ByVal setData As HtsShinkokushoInputData) As HtsShinkokushoInputData
        ' Delegates to CheckDataSetHtsBasicInfo, which is the only repair step performed.
        Return CheckDataSetHtsBasicInfo(setData)
    End Function

    ''' <summary>
    ''' Adds one HtsBasicInfo row with default values when the table is empty, taking JimushoID and
    ''' NaibuID from UserContext; an existing row is left untouched. The same object it was given is
    ''' returned, so the caller's reassignment keeps that instance.
    ''' </summary>
    Private Function CheckDataSetHtsBasicInfo(ByVal setData As HtsShinkokushoInputData) As HtsShinkokushoInputData

        Dim resultData As HtsShinkokushoInputData = setData

        If setData.HtsBasicInfoData.M_HtsBasicInfo.Count = 0 Then

            Dim row As HtsBasicInfoData.M_HtsBasicInfoRow = setData.HtsBasicInfoData.M_HtsBasicInfo.NewM_HtsBasicInfoRow()
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            row.HojinKbn = HojinKbnFutsu
            row.ShinkokuKbn = "0"
            row.JigyoNendoTsukiRoundUpKbn = False
            row.JigyoNendoTsukiRoundDownKbn = False
            row.Gyoshukbn = True
            row.TekiyoJigyoBunkatsuKijunKbn = "0"
            row.NofuNendoKbn = False
            row.NofuShinkokuKbn = "0"
            row.TokiriekiInyoKbn = False
            row.HenpinInyoKbn = False
            row.KashidaoreInyoKbn = False
            row.KosaihiInyoKbn = False
            row.ShikenKenkyuhiKbn = "0"
            row.B16BikoKbn = True
            row.ZenkiShisanOverKbn = False
            resultData.HtsBasicInfoData.M_HtsBasicInfo.AddM_HtsBasicInfoRow(row)

        End If

        Return resultData

    End Function

    ''' <summary>
    ''' Runs the no-limit calculation first so that Kenzan sees current values. When IsSagaku
    ''' returns False, the holder decides: a formreturn of No returns True and Closing goes on,
    ''' while any other value returns False and Closing cancels. When IsSagaku returns True, the
    ''' method returns True. Any exception is rethrown as Pap05Exception with this step's message.
    ''' </summary>
    Private Function openfrmHtsKenzan() As Boolean
        Try
            Dim frmobj As frmHtsKenzan = New frmHtsKenzan
            CalcHtsAllNoLimitCheck()
            Dim Holder = New HtsShinkokushoInputDataHolder
            Holder.ShinkokushoInputData = Me.ShinkokushoInputData
            If Not frmobj.IsSagaku(Me, Holder, Me.UserContext) Then
                If Holder.formreturn = HtsShinkokushoInputDataHolder.enumFormreturn.No Then
                    Return True
                Else
                    Return False
                End If
            End If
            Return True

        Catch ex As Exception
            Throw New Framework.Library.Pap05Exception("検算画面処理でエラーが発生しました。", ex)
        End Try


    End Function

    ''' <summary>
    ''' Shows the Nozei dialog through ShowJidoukeisan, with a holder carrying this form's data,
    ''' then disposes it. Its result is not examined, so only an exception from this step can stop
    ''' the close.
    ''' </summary>
    Private Sub openfrmHtsNozeiJyutokin()
        Try
            Dim frmobj As frmHtsNozeiJyutokin = New frmHtsNozeiJyutokin
            Dim Holder = New HtsShinkokushoInputDataHolder
            Holder.ShinkokushoInputData = Me.ShinkokushoInputData
            frmobj.ShowJidoukeisan(Me.UserContext, Me, Holder)

            frmobj.Dispose()
            frmobj = Nothing

        Catch ex As Exception
            Throw New Framework.Library.Pap05Exception("納税充当金画面処理でエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Runs two calculation passes in a fixed order. The all-calculation runs first and its result
    ''' is written back into ShinkokushoInputData; the applied-amount calculation then runs on that
    ''' updated data, and swapping them would feed the second pass stale values. Each pass converts
    ''' the data with ToDataSetShinkokushoData and merges the returned DataSet through SetCalcData.
    ''' </summary>
    Private Sub CalcHtsAllCheck()
        Dim AllClnt As New Hts.UI.ServiceGateway2025.HtsAllCalcLogicGW
        Dim tekiyogakumeisaiClnt As New Hts.UI.ServiceGateway2025.HtsTekiyogakumeisaiCalcLogicGW

        Dim RetDataSet As New DataSet
        RetDataSet = AllClnt.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        HtsCommon.SetCalcData(RetDataSet, Me.ShinkokushoInputData)

        Dim RetDataSet2 = tekiyogakumeisaiClnt.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        HtsCommon.SetCalcData(RetDataSet2, Me.ShinkokushoInputData)

        RetDataSet.Dispose()
        RetDataSet2.Dispose()
        RetDataSet = Nothing
        RetDataSet2 = Nothing
        AllClnt = Nothing
        tekiyogakumeisaiClnt = Nothing
    End Sub

    ''' <summary>
    ''' A single pass of the no-limit calculation, used at load and before Kenzan. Its result is
    ''' merged back in the same way as in CalcHtsAllCheck.
    ''' </summary>
    Private Sub CalcHtsAllNoLimitCheck()
        Dim AllClnt As New Hts.UI.ServiceGateway2025.HtsAllNoLimitCheckCalcLogicGW
        Dim RetDataSet As New DataSet
        RetDataSet = AllClnt.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        HtsCommon.SetCalcData(RetDataSet, Me.ShinkokushoInputData)
        RetDataSet.Dispose()
        RetDataSet = Nothing
        AllClnt = Nothing
    End Sub

    ''' <summary>
    ''' Passes this form to FormController.ShowWindow when SF1KeyDown is raised; a failure is
    ''' rethrown as Pap05Exception.
    ''' </summary>
    Private Sub frmKktIn_SF1KeyDown() Handles MyBase.SF1KeyDown
        Try

            FormController.Instance.ShowWindow(Me)

        Catch ex As Exception
            Throw New Framework.Library.Pap05Exception("SF1キー押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Function GetJigyoshoInfoInfo(ByVal ToDoFuKenName As String) As String
        Dim strResult As String = ""

        If Trim(ToDoFuKenName) = "" Then
            Exit Function
        End If

        For intLC As Integer = 0 To Me.ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count - 1
            If Trim(ToDoFuKenName) = Trim(Me.ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo(intLC).Todoufuken) Then
                If Trim(Me.ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo(intLC).Shurui) = "0" Then
                    strResult = MidB(NStr(Me.ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo(intLC).NShichosonCode), 1, 2)
                End If
            End If
        Next intLC

        Return strResult
    End Function

    '国税関連
    Private Function CheckKampusaki_Kokuzei() As Boolean

        ' Returns False only when a refund is indicated (SequenceNG) and the account details are
        ' incomplete. With no refund indicated, the account fields are never examined.
        Dim SequenceNG As Boolean = False
        '還付先の入力不足
        Dim NyuryokuNothing As Boolean = False

        Dim HtsBasicInfoRow As HtsBasicInfoData.M_HtsBasicInfoRow
        Dim HtsB010CommonRow As HtsB010CommonData.M_HtsB010CommonRow
        Dim HtsB01Row As HtsB01Data.M_HtsB01Row
        Dim HtsNoufuListMeisaiRow As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow

        HtsBasicInfoRow = Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
        HtsB010CommonRow = Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0)
        HtsB01Row = Me.ShinkokushoInputData.HtsB01Data.M_HtsB01(0)
        ' Needs a HtsNoufuListMeisai row with MeisaiID '01'. Without one, indexing (0) on the
        ' empty Select result throws, and the Catch in Closing handles it.
        HtsNoufuListMeisaiRow = DirectCast(Me.ShinkokushoInputData.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai.Select("MeisaiID='01'")(0), HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow)

        '●検査してほしい内容
        'A 過年度から選択された欠損金を差し引きするために繰越額がマイナスとなっていない
        If HtsNoufuListMeisaiRow.SashihikiNofuDown < 0 Then
            ' A negative SashihikiNofuDown sets SequenceNG by itself. Otherwise, on a return that
            ' is not Shusei, any positive KampuTotal or KampuTotalSoto sets it. On a Shusei
            ' return, a positive total sets it only if a Shusei refund is below its total or a
            ' Shusei tax is negative. Example: Shusei with KampuTotal 10,000 and ShuseiKampuGaku
            ' 8,000 sets SequenceNG.
            SequenceNG = True
            'B-1 還付所得税について今申告中の欠損金額がマイナスになっていない
        ElseIf Not HtsBasicInfoRow.ShinkokuKbn.Equals(ShinkokuKbnShusei) Then
            If 0 < HtsB01Row.KampuTotal OrElse 0 < HtsB01Row.KampuTotalSoto Then
                SequenceNG = True
            End If
        Else
            If 0 < HtsB01Row.KampuTotal OrElse 0 < HtsB01Row.KampuTotalSoto Then
                If HtsB01Row.ShuseiKampuGakuSoto >= HtsB01Row.KampuTotalSoto Then
                    If HtsB01Row.ShuseiKampuGaku >= HtsB01Row.KampuTotal Then
                        If HtsB01Row.ShuseiNofuZei >= 0 Then
                            If HtsB01Row.ShuseiNofuZeiSoto >= 0 Then

                            Else
                                SequenceNG = True
                            End If
                        Else
                            SequenceNG = True
                        End If
                    Else
                        SequenceNG = True
                    End If
                Else
                    SequenceNG = True
                End If
            End If
        End If

        If SequenceNG Then
            ' With a bank name, the branch name is required unless KampuKinyuShitenKbn is "1", and
            ' the deposit type and account number are always required. Without a bank name, an
            ' empty YubinChokinNumberF requires YubinName instead; otherwise YubinChokinNumberR
            ' must be filled.
            If Not HtsB010CommonRow.KampuKinyuBankName.Equals(String.Empty) Then
                '金融機関名が入力されている場合、支店名・預金種類・口座番号が入力されていない
                If Not HtsB010CommonRow.KampuKinyuShitenKbn.Equals("1") AndAlso HtsB010CommonRow.KampuKinyuShitenName.Equals(String.Empty) Then
                    '支店名が入力されていない
                    NyuryokuNothing = True
                ElseIf HtsB010CommonRow.KampuKinyuYokinName.Equals(String.Empty) OrElse HtsB010CommonRow.KampuKinyuKozaNumber.Equals(String.Empty) Then
                    NyuryokuNothing = True
                End If
            ElseIf HtsB010CommonRow.KampuKinyuYubinChokinNumberF.Equals(String.Empty) Then
                If HtsB010CommonRow.KampuKinyuYubinName.Equals(String.Empty) Then
                    '郵便局等名がNothing
                    NyuryokuNothing = True
                End If
            ElseIf HtsB010CommonRow.KampuKinyuYubinChokinNumberR.Equals(String.Empty) Then
                NyuryokuNothing = True
            End If
        End If
        '結果
        If NyuryokuNothing Then
            Return False
        Else
            Return True
        End If
    End Function

    '地方税関連
    Private Function CheckKampusaki_Chiho() As Boolean
        ' The account fields come from the first HtsChihoBasicInfo row. When all four are filled,
        ' True is returned without looking at any amounts; otherwise the first row that shows a
        ' refund makes the method return False at once.
        Dim Jigyoyoshikikbn As String = ""

        Dim H01_TF_SashihikiFukaTodofukenminZei As Decimal = 0
        Dim H01_TF_SashihikiFukaJigyoZei As Decimal = 0
        Dim H01_TF_SashihikiFuka As Decimal = 0
        Dim H01_TF_KanpuChukanNofuGaku As Decimal = 0
        Dim SyotokuZeiGaku As Decimal = 0
        Dim ShotokuWariGaku As Decimal = 0

        Dim KinyuName As String = ""
        Dim KinyuName2 As String = ""
        Dim KinyuName3 As String = ""
        Dim KinyuName4 As String = ""

        Jigyoyoshikikbn = Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn

        KinyuName = NStr(Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).KampuKinyuBankName)
        KinyuName2 = NStr(Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).KampuKinyuShitenName)
        KinyuName3 = NStr(Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).KampuKinyuYokinName)
        KinyuName4 = NStr(Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).KampuKinyuKozaNumber)

        If KinyuName = "" OrElse KinyuName2 = "" OrElse KinyuName3 = "" OrElse KinyuName4 = "" Then

            If Jigyoyoshikikbn = "1" Then

                ' The same per-row test is applied to C06Sono2 here and to C06 below. A
                ' SashihikiDofukenminZei, SashihikiJigyoZei or Sashihiki of -1 or less, or a
                ' nonzero KanpuchukanNofuGaku, returns False. Example: a Sashihiki of -500 returns
                ' False, while 0 with KanpuchukanNofuGaku 0 passes.
                For Lc = 0 To Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Count - 1
                    H01_TF_SashihikiFukaTodofukenminZei = Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(Lc).SashihikiDofukenminZei
                    H01_TF_SashihikiFukaJigyoZei = Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(Lc).SashihikiJigyoZei
                    H01_TF_SashihikiFuka = Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(Lc).Sashihiki
                    H01_TF_KanpuChukanNofuGaku = Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(Lc).KanpuchukanNofuGaku

                    If H01_TF_SashihikiFukaTodofukenminZei > -1 Then
                        If H01_TF_SashihikiFukaJigyoZei > -1 Then
                            If H01_TF_SashihikiFuka > -1 Then
                                If H01_TF_KanpuChukanNofuGaku = 0 Then
                                Else
                                    Return False
                                End If
                            Else
                                Return False
                            End If
                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If
                Next

            Else

                ' With any JigyoYoshikiKbn other than "1", the C06 rows are read with the same
                ' test.
                For Lc = 0 To Me.ShinkokushoInputData.HtsC06Data.M_HtsC06.Count - 1
                    H01_TF_SashihikiFukaTodofukenminZei = Me.ShinkokushoInputData.HtsC06Data.M_HtsC06(Lc).SashihikiDofukenminZei
                    H01_TF_SashihikiFukaJigyoZei = Me.ShinkokushoInputData.HtsC06Data.M_HtsC06(Lc).SashihikiJigyoZei
                    H01_TF_SashihikiFuka = Me.ShinkokushoInputData.HtsC06Data.M_HtsC06(Lc).Sashihiki
                    H01_TF_KanpuChukanNofuGaku = Me.ShinkokushoInputData.HtsC06Data.M_HtsC06(Lc).KanpuchukanNofuGaku

                    If H01_TF_SashihikiFukaTodofukenminZei > -1 Then
                        If H01_TF_SashihikiFukaJigyoZei > -1 Then
                            If H01_TF_SashihikiFuka > -1 Then
                                If H01_TF_KanpuChukanNofuGaku = 0 Then
                                Else
                                    Return False
                                End If
                            Else
                                Return False
                            End If
                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If
                Next

            End If

            ' The C20 rows are checked whichever table was used above. A nonzero KampuSeikyuZei,
            ' or a SashihikiiShichosonZei of -1 or less, returns False.
            For Lc = 0 To Me.ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.Count - 1
                SyotokuZeiGaku = NDec(Me.ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai(Lc).KampuSeikyuZei)
                ShotokuWariGaku = NDec(Me.ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai(Lc).SashihikiiShichosonZei)

                If SyotokuZeiGaku = 0 Then
                    If ShotokuWariGaku > -1 Then
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If
            Next

        End If

        Return True
    End Function

    '還付請求書
    Private Function CheckKampusaki_KampuSeikyusho() As Boolean

        ' Returns False only when KampuKingaku on the first KampuSeikyusho row is positive and
        ' account details are missing; zero or negative amounts pass without any check.
        Dim NyuryokuNothing As Boolean = False

        Dim HtsKampuSeikyushoRow As HtsKampuSeikyushoData.M_HtsKampuSeikyushoRow
        HtsKampuSeikyushoRow = Me.ShinkokushoInputData.HtsKampuSeikyushoData.M_HtsKampuSeikyusho(0)

        If 0 < HtsKampuSeikyushoRow.KampuKingaku Then
            If Not HtsKampuSeikyushoRow.KampuKinyuBankName.Equals(String.Empty) Then
                '金融機関名が入力されている場合、支店名・預金種類・口座番号が入力されていない
                If Not HtsKampuSeikyushoRow.KampuKinyuBankKbn.Equals("0") Then
                    ' AndAlso binds tighter than OrElse, so the test reads as: (ShitenKbn is not
                    ' "1" and ShitenName is empty), or ShitenKbn is "0", or YokinShurui is empty,
                    ' or KozaNumber is empty. A KampuKinyuBankKbn of "0" counts as missing by
                    ' itself.
                    If Not HtsKampuSeikyushoRow.KampuKinyuShitenKbn.Equals("1") AndAlso HtsKampuSeikyushoRow.KampuKinyuShitenName.Equals(String.Empty) OrElse
                    HtsKampuSeikyushoRow.KampuKinyuShitenKbn.Equals("0") OrElse
                    HtsKampuSeikyushoRow.KampuKinyuYokinShurui.Equals(String.Empty) OrElse
                    HtsKampuSeikyushoRow.KampuKinyuKozaNumber.Equals(String.Empty) Then
                        NyuryokuNothing = True
                    End If
                Else
                    NyuryokuNothing = True
                End If
            ElseIf HtsKampuSeikyushoRow.KampuKinyuYuchoSign.Equals(String.Empty) Then
                If HtsKampuSeikyushoRow.KampuKinyuYubinName.Equals(String.Empty) Then
                    '郵便局等名がNothing
                    NyuryokuNothing = True
                End If
            ElseIf HtsKampuSeikyushoRow.KampuKinyuYuchoNumber.Equals(String.Empty) Then
                NyuryokuNothing = True
            End If
        End If

        If NyuryokuNothing Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Resets ChihozeiName and CheckedTodofukenList, then runs the three checks in order; the C06
    ''' check must come before the C06x14 check because it fills the list. The names of flagged
    ''' forms are joined with "、": for example, C06 and C20 flagged gives HtsC06Name followed by
    ''' "、第二十号様式". Since CheckNotInputHtsC06 stops at its first hit, the list then holds only the
    ''' codes seen up to that row.
    ''' </summary>
    Private Function CheckNotInputChihozei() As Boolean
        Dim flg As Boolean = False

        ChihozeiName = String.Empty
        CheckedTodofukenList.Clear()
        If CheckNotInputHtsC06() Then
            ChihozeiName = HtsC06Name
            flg = True
        End If

        If CheckNotInputHtsC06x14() Then
            If ChihozeiName.Equals(String.Empty) Then
                ChihozeiName = HtsC06x14Name
            Else
                ChihozeiName = ChihozeiName + "、第六号様式別表十四"
            End If
            flg = True
        End If

        If CheckNotInputHtsC20() Then
            If ChihozeiName.Equals(String.Empty) Then
                ChihozeiName = HtsC20Name
            Else
                ChihozeiName = ChihozeiName + "、第二十号様式"
            End If
            flg = True
        End If

        Return flg
    End Function

    ''' <summary>
    ''' Flags a C06 or C06Sono2 row that has a nonzero amount with a zero matching rate, or that is
    ''' missing both Kintowari amounts. The two branches apply the same rules, to the D1/D3-prefixed
    ''' C06Sono2 fields and to the C06 fields. The first flagged row returns True.
    ''' </summary>
    Private Function CheckNotInputHtsC06() As Boolean

        If Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "1" Then

            For Lc = 0 To Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Count - 1
                With Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Item(Lc)
                    If .ChohyoSakuseiKbn Then
                        CheckedTodofukenList.Add(.TodofukenCode)
                    End If
                    If Not .TodofukenCode = "13" AndAlso .HojinZeiwariRitsu = 0 Then

                        Dim Juminzeiwari As Decimal = 0

                        For Each JiRow As DataRow In Me.ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Select("", "ShichosonCode Asc")

                            ' Substring(0, 2) needs a ShichosonCode of at least two characters; a
                            ' shorter one throws ArgumentOutOfRangeException.
                            If .TodofukenCode.Equals(NStr(JiRow("ShichosonCode")).Substring(0, 2)) Then

                                Juminzeiwari += NDec(JiRow("Juminzei"))

                            End If
                        Next

                        If Not NStr(Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Rows(0).Item("ShichosonBunkatukbn")) = "1" Then
                            If Juminzeiwari <> 0 Then
                                If .KazeiHojinZei <> 0 Then
                                    Return True
                                End If
                            End If
                        ElseIf .BunkatsuKazeiGaku <> 0 Then
                            Return True
                        End If
                    End If
                    ' Both Kintowari amounts at zero flags the row, except on a Chukan return
                    ' whose split base is zero. For code "13" that base is
                    ' BunkatsuKijunTokubetsuku plus BunkatsuKijunShichoson; for other codes it is
                    ' BunkatsuKijunHojinzeiwari.
                    If .KintowariNenGaku = 0 AndAlso .KintowariNenKintowariGaku = 0 Then
                        If Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn.Equals(ShinkokuKbnChukan) Then
                            '中間申告の場合
                            If (.TodofukenCode.Equals("13") AndAlso ((.BunkatsuKijunTokubetsuku + .BunkatsuKijunShichoson) = 0)) OrElse
                                                                        (Not .TodofukenCode.Equals("13") AndAlso .BunkatsuKijunHojinzeiwari = 0) Then
                                '何もしない
                            Else
                                Return True
                            End If
                        Else
                            Return True
                        End If
                    End If
                    ' For code "13" only, the two Tokyo* amounts are also checked against their
                    ' own rates.
                    If .TodofukenCode = "13" Then
                        If .TokyoSpecialKazeiGaku <> 0 Then
                            If .TokyoSpecialKazeiRitsu = 0 Then
                                Return True
                            End If
                        End If
                        If .TokyoshichosonKazeiGaku <> 0 Then
                            If .TokyoshichosonlKazeiRitsu = 0 Then
                                Return True
                            End If
                        End If
                    End If
                    ' Every amount/rate pair below follows one rule: a nonzero amount with a zero
                    ' rate returns True. A zero amount is never checked against its rate.
                    If .D1Shotokuwari400UnderKazeiGaku <> 0 Then
                        If .D1Shotokuwari400UnderZeiRitsu = 0 Then
                            Return True
                        End If
                    End If
                    If .D1Shotokuwari800UnderKazeiGaku <> 0 Then
                        If .D1Shotokuwari800UnderZeiRitsu = 0 Then
                            Return True
                        End If
                    End If
                    If .D1Shotokuwari800OverKazeiGaku <> 0 Then
                        If .D1Shotokuwari800OverZeiRitsu = 0 Then
                            Return True
                        End If
                    End If
                    If .D1ShotokuwariKeigenKazeiGaku <> 0 Then
                        If .D1ShotokuwariKeigenZeiRitsu = 0 Then
                            Return True
                        End If
                    End If
                    If .D1FukakachiKazeiGaku <> 0 Then
                        If .D1FukakachiZeiRitsu = 0 Then
                            Return True
                        End If
                    End If
                    If .D1ShihonKazeiGaku <> 0 Then
                        If .D1ShihonZeiRitsu = 0 Then
                            Return True
                        End If
                    End If
                    If .D3ShotokuwariKazeiGaku <> 0 Then
                        If .D3ShotokuwariZeiRitsu = 0 Then
                            Return True
                        End If
                    End If
                    If .D3ShunyuKazeiGaku <> 0 Then
                        If .D3ShunyuZeiRitsu = 0 Then
                            Return True
                        End If
                    End If
                    If .D3FukakachiKazeiGaku <> 0 Then
                        If .D3FukakachiZeiRitsu = 0 Then
                            Return True
                        End If
                    End If
                    If .D3ShihonKazeiGaku <> 0 Then
                        If .D3ShihonZeiRitsu = 0 Then
                            Return True
                        End If
                    End If
                    If .ShotokuwariKazei <> 0 Then
                        If .ShotokuwariZeiritsu = 0 Then
                            Return True
                        End If
                    End If
                    If .ShunyuwariKazei <> 0 Then
                        If .ShunyuwariZeiritsu = 0 Then
                            Return True
                        End If
                    End If
                End With
            Next

        Else

            ' C06 branch: the same rules as above, using the C06 field names without the D1/D3
            ' prefixes.
            For Lc = 0 To Me.ShinkokushoInputData.HtsC06Data.M_HtsC06.Count - 1
                With Me.ShinkokushoInputData.HtsC06Data.M_HtsC06.Item(Lc)
                    If .ChohyoSakuseiKbn Then
                        CheckedTodofukenList.Add(.TodofukenCode)
                    End If
                    If Not .TodofukenCode = "13" AndAlso .HojinZeiwariRitsu = 0 Then

                        Dim Juminzeiwari As Decimal = 0

                        For Each JiRow As DataRow In Me.ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Select("", "ShichosonCode Asc")

                            If .TodofukenCode.Equals(NStr(JiRow("ShichosonCode")).Substring(0, 2)) Then

                                Juminzeiwari += NDec(JiRow("Juminzei"))

                            End If
                        Next

                        If Not NStr(Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Rows(0).Item("ShichosonBunkatukbn")) = "1" Then
                            If Juminzeiwari <> 0 Then
                                If .KazeiHojinZei <> 0 Then
                                    Return True
                                End If
                            End If
                        ElseIf .BunkatsuKazeiGaku <> 0 Then
                            Return True
                        End If
                    End If
                    If .KintowariNenGaku = 0 AndAlso .KintowariNenKintowariGaku = 0 Then
                        If Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn.Equals(ShinkokuKbnChukan) Then
                            '中間申告の場合
                            If (.TodofukenCode.Equals("13") AndAlso ((.BunkatsuKijunTokubetsuku + .BunkatsuKijunShichoson) = 0)) OrElse
                (Not .TodofukenCode.Equals("13") AndAlso .BunkatsuKijunHojinzeiwari = 0) Then
                                '何もしない
                            Else
                                Return True
                            End If
                        Else
                            Return True
                        End If
                    End If
                    If .TodofukenCode = "13" Then
                        If .TokyoSpecialKazeiGaku <> 0 Then
                            If .TokyoSpecialKazeiRitsu = 0 Then
                                Return True
                            End If
                        End If
                        If .TokyoshichosonKazeiGaku <> 0 Then
                            If .TokyoshichosonlKazeiRitsu = 0 Then
                                Return True
                            End If
                        End If
                    End If
                    If .Shotokuwari400UnderKazeiGaku <> 0 Then
                        If .Shotokuwari400UnderZeiRitsu = 0 Then
                            Return True
                        End If
                    End If
                    If .Shotokuwari800UnderKazeiGaku <> 0 Then
                        If .Shotokuwari800UnderZeiRitsu = 0 Then
                            Return True
                        End If
                    End If
                    If .Shotokuwari800OverKazeiGaku <> 0 Then
                        If .Shotokuwari800OverZeiRitsu = 0 Then
                            Return True
                        End If
                    End If
                    If .ShotokuwariKeigenKazeiGaku <> 0 Then
                        If .ShotokuwariKeigenZeiRitsu = 0 Then
                            Return True
                        End If
                    End If
                    If .FukakachiKazeiGaku <> 0 Then
                        If .FukakachiZeiRitsu = 0 Then
                            Return True
                        End If
                    End If
                    If .ShihonKazeiGaku <> 0 Then
                        If .ShihonZeiRitsu = 0 Then
                            Return True
                        End If
                    End If
                    If .ShunyuKazeiGaku <> 0 Then
                        If .ShunyuZeiRitsu = 0 Then
                            Return True
                        End If
                    End If
                    If .ShotokuwariKazei <> 0 Then
                        If .ShotokuwariZeiritsu = 0 Then
                            Return True
                        End If
                    End If
                    If .ShunyuwariKazei <> 0 Then
                        If .ShunyuwariZeiritsu = 0 Then
                            Return True
                        End If
                    End If
                End With
            Next

        End If

        Return False
    End Function

    Private Function CheckNotInputHtsC06x14() As Boolean

        For Lc = 0 To Me.ShinkokushoInputData.HtsC06x14Data.M_HtsC06x14.Count - 1
            With Me.ShinkokushoInputData.HtsC06x14Data.M_HtsC06x14.Item(Lc)

                If CheckedTodofukenList.Contains(.TodofukenCode) Then

                    If .Nen400ikaShotokuwari <> 0 Then
                        If .Nen400ikaZeiritsu = 0 Then
                            Return True
                        End If
                    End If
                    If .Nen800ikaShotokuwari <> 0 Then
                        If .Nen800ikaZeiritsu = 0 Then
                            Return True
                        End If
                    End If
                    If .Nen800ChoShotokuwari <> 0 Then
                        If .Nen800ChoZeiritsu = 0 Then
                            Return True
                        End If
                    End If
                    If .KeigenShotokuwari <> 0 Then
                        If .KeigenZeiritsu = 0 Then
                            Return True
                        End If
                    End If
                    If .ShunyugakuShunyuwari <> 0 Then
                        If .ShunyugakuZeiritsu = 0 Then
                            Return True
                        End If
                    End If
                    If .JigyoShunyugakuShunyuwari <> 0 Then
                        If .JigyoShunyugakuZeiritsu = 0 Then
                            Return True
                        End If
                    End If

                End If
            End With
        Next

        Return False
    End Function

    ''' <summary>
    ''' ShichosonBunkatukbn on the first HtsChihoBasicInfo row chooses between the plain and the
    ''' Multi pair of KazeiStandardHojinZei fields. The rate is checked only when
    ''' ShichosonJugyoTotal is nonzero and KazeiStandardHojinZeiwariGakuMultiKbn is False.
    ''' </summary>
    Private Function CheckNotInputHtsC20() As Boolean

        For Lc = 0 To Me.ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.Count - 1
            With Me.ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.Item(Lc)
                If Not NStr(Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Rows(0).Item("ShichosonBunkatukbn")) = "1" Then


                    If .ShichosonJugyoTotal <> 0 Then
                        If Not .KazeiStandardHojinZeiwariGakuMultiKbn Then
                            If .KazeiStandardHojinZei <> 0 Then
                                If .KazeiStandardHojinZeiritsu = 0 Then
                                    Return True
                                End If
                            End If
                        End If
                    End If
                Else
                    If .ShichosonJugyoTotal <> 0 Then
                        If Not .KazeiStandardHojinZeiwariGakuMultiKbn Then
                            If .KazeiStandardHojinZeiMulti <> 0 Then
                                If .KazeiStandardHojinZeiritsuMulti = 0 Then
                                    Return True
                                End If
                            End If
                        End If
                    End If
                End If
                ' A row with both Kinto amounts at zero is flagged, except on a Chukan return
                ' where ShichosonJugyoTotal is zero.
                If .KintoGaku = 0 AndAlso .KintoTsukiwariGaku = 0 Then
                    If Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn.Equals(ShinkokuKbnChukan) Then
                        '中間申告の場合
                        If .ShichosonJugyoTotal <> 0 Then
                            Return True
                        End If
                    Else
                        Return True
                    End If
                End If
            End With
        Next
        Return False
    End Function

    ''' <summary>
    ''' Friend, so pages can refresh the baseline. DataSet.Copy copies both structure and rows, so
    ''' later edits to the live table leave the snapshot unchanged. The call does nothing while
    ''' m_canBackupZeiritsuCheckData is False.
    ''' </summary>
    Friend Sub BackupC06Data()
        If Me.m_canBackupZeiritsuCheckData Then
            m_BackupDataC06 = DirectCast(Me.ShinkokushoInputData.HtsC06Data.Copy(), HtsC06Data)
        End If
    End Sub

    Friend Sub BackupC06Sono2Data()
        If Me.m_canBackupZeiritsuCheckData Then
            m_BackupDataC06Sono2 = DirectCast(Me.ShinkokushoInputData.HtsC06Sono2Data.Copy(), HtsC06Sono2Data)
        End If
    End Sub

    Friend Sub BackupC06x04x03Data()
        If Me.m_canBackupZeiritsuCheckData Then
            m_BackupDataC06x04x03 = DirectCast(Me.ShinkokushoInputData.HtsC06x04x03Data.Copy(), HtsC06x04x03Data)
        End If
    End Sub

    ''' <summary>
    ''' The two C20 tables are snapshotted together because HasDifferenceHtsC20 compares them as a
    ''' pair.
    ''' </summary>
    Friend Sub BackupC20Data()
        If Me.m_canBackupZeiritsuCheckData Then
            m_BackupDataC20 = DirectCast(Me.ShinkokushoInputData.HtsC20MeisaiData.Copy(), HtsC20MeisaiData)
            m_BackupDataC20Meisai = DirectCast(Me.ShinkokushoInputData.HtsC20JigyoshoMeisaiData.Copy(), HtsC20JigyoshoMeisaiData)
        End If
    End Sub

    ''' <summary>
    ''' Returns the names of the forms whose live data differs from the snapshots, joined with "、",
    ''' or an empty string when none differ. A JigyoYoshikiKbn of "1" compares C06Sono2 and any
    ''' other value compares C06, both reported as HtsC06Name. C06x04x03 is compared only when
    ''' HasTokubetsukuJigyosho is True. Example: C06 and C20 changed gives "第六号様式、第二十号様式".
    ''' </summary>
    Private Function CheckZeiritsuChange() As String

        Dim changedBeppyoName As String = String.Empty
        Dim changedBeppyoList As New List(Of String)

        If Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "1" Then
            If HtsCommon.HasDifferenceHtsC06Sono2(m_BackupDataC06Sono2, Me.ShinkokushoInputData.HtsC06Sono2Data) Then
                changedBeppyoList.Add(HtsC06Name)
            End If
        Else
            If HtsCommon.HasDifferenceHtsC06(m_BackupDataC06, Me.ShinkokushoInputData.HtsC06Data) Then
                changedBeppyoList.Add(HtsC06Name)
            End If
        End If

        If HtsCommon.HasTokubetsukuJigyosho(Me.ShinkokushoInputData.HtsJigyoshoInfoData) Then
            If HtsCommon.HasDifferenceHtsC06x04x03(m_BackupDataC06x04x03, Me.ShinkokushoInputData.HtsC06x04x03Data) Then
                changedBeppyoList.Add("第六号様式別表四の三")
            End If
        End If

        If HtsCommon.HasDifferenceHtsC20(m_BackupDataC20, m_BackupDataC20Meisai, Me.ShinkokushoInputData.HtsC20MeisaiData, Me.ShinkokushoInputData.HtsC20JigyoshoMeisaiData) Then
            changedBeppyoList.Add(HtsC20Name)
        End If

        If 0 < changedBeppyoList.Count Then
            changedBeppyoName = String.Join("、", changedBeppyoList.ToArray())
        End If

        Return changedBeppyoName

    End Function

    ''' <summary>
    ''' Opens the rate-display form only if the manager does not already mark it open, defaulting
    ''' the holder's OpenAppnedParentForm to this form. The OpenAppend result is stored as the open
    ''' state, so a failed open stays closed. Returns True when the form was already open or has
    ''' just been opened.
    ''' </summary>
    Protected Friend Function OpenChihozeiZeiritsuHyoji(ByVal targetFormID As String, holder As HtsChihozeiZeiritsuHyojiDataHolder) As Boolean
        Dim isExistChihozeiZeiritsuHyojiWindow As Boolean = Me.IsExistChihozeiZeiritsuHyojiWindow(targetFormID)

        If Not isExistChihozeiZeiritsuHyojiWindow Then
            If holder.OpenAppnedParentForm Is Nothing Then
                holder.OpenAppnedParentForm = Me
            End If

            isExistChihozeiZeiritsuHyojiWindow = FormController.Instance.OpenAppend(targetFormID, Me, holder)
            Me.UpdateChihozeiZeiritsuHyojiInfo(targetFormID, isExistChihozeiZeiritsuHyojiWindow)
        End If

        Return isExistChihozeiZeiritsuHyojiWindow
    End Function

    ''' <summary>
    ''' Registers the instance under its FormID, replacing any earlier one. CloseChildZeiritsuHyoji
    ''' closes forms through this dictionary, so every form marked open must be registered here.
    ''' </summary>
    Protected Friend Sub AddZeiritsuFormList(ByVal form As FormBase)
        If Me.m_ChihozeiZeiritsuHyojiForm.ContainsKey(form.FormID) Then
            Me.m_ChihozeiZeiritsuHyojiForm(form.FormID) = form
        Else
            Me.m_ChihozeiZeiritsuHyojiForm.Add(form.FormID, form)
        End If
    End Sub

    ''' <summary>
    ''' Closes every rate-display form marked open, keeping frmHtsC06RitsuHyojiTokyo when
    ''' isExceptTokubetsuku is True, and repaints this form after each close.
    ''' </summary>
    Protected Friend Sub CloseChildZeiritsuHyoji(isExceptTokubetsuku As Boolean)
        Dim formID As String
        For Each formID In Me.GetExistChihozeiZeiritsuHyojiFormID()
            If isExceptTokubetsuku AndAlso formID.Equals(GetType(frmHtsC06RitsuHyojiTokyo).Name) Then
                Continue For
            End If

            m_ChihozeiZeiritsuHyojiForm(formID).Close()
            Me.Refresh()
        Next
    End Sub

    ''' <summary>
    ''' A form ID that has never been recorded counts as closed.
    ''' </summary>
    Private Function IsExistChihozeiZeiritsuHyojiWindow(ByVal formID As String) As Boolean
        Return Me.m_ChihozeiZeiritsuHyojiManager.ContainsKey(formID) AndAlso Me.m_ChihozeiZeiritsuHyojiManager(formID)
    End Function

    ''' <summary>
    ''' Adds or updates the open state. On close, the stored instance is set to Nothing; the indexer
    ''' assignment creates the key if it is missing.
    ''' </summary>
    Private Sub UpdateChihozeiZeiritsuHyojiInfo(ByVal formID As String, ByVal isOpen As Boolean)
        If Me.m_ChihozeiZeiritsuHyojiManager.ContainsKey(formID) Then
            Me.m_ChihozeiZeiritsuHyojiManager(formID) = isOpen
        Else
            Me.m_ChihozeiZeiritsuHyojiManager.Add(formID, isOpen)
        End If

        If Not isOpen Then
            Me.m_ChihozeiZeiritsuHyojiForm(formID) = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Returns the IDs marked True as a new array, so callers can close forms and update both
    ''' dictionaries while iterating over it.
    ''' </summary>
    Private Function GetExistChihozeiZeiritsuHyojiFormID() As String()

        Return Me.m_ChihozeiZeiritsuHyojiManager.
            AsEnumerable().
            Where(Function(d) d.Value).
            Select(Function(d) d.Key).
            ToArray()

    End Function

    ''' <summary>
    ''' Example: SashihikiShotokuZei 1,000,000, KazeiTochiRiekiZei 100,000 and HojinZeiTotalSoto
    ''' 300,000 give 600,000. Closing compares this with Zenkikijungaku on a Chukan return.
    ''' </summary>
    Private Function CalcChukanShinkokuYoteiGaku() As Decimal
        Dim resultGaku As Decimal = 0
        Dim B01 As HtsB01Data.M_HtsB01Row = Me.ShinkokushoInputData.HtsB01Data.M_HtsB01(0)

        '前期課税所得金額算出
        '＝『差引所得に対する法人税額』－『差引所得に対する地方法人税額』－『差し引き計』

        resultGaku = B01.SashihikiShotokuZei - B01.KazeiTochiRiekiZei - B01.HojinZeiTotalSoto

        Return resultGaku
    End Function

    ''' <summary>
    ''' 適用額明細書の入力チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Friend Function CheckKonzaiKbn() As Boolean

        ' Returns False without a message when TeikyoGakuKonzaiKbn on the first HtsB06x23 row is
        ' False. Otherwise it sums Tekiyogaku over the rows whose KubunNumber is in
        ' m_TekiyogakuChushoTokureiKubunNumber, and shows the message when any such row is zero or
        ' the sum differs from HojinTokiSpecialKojogaku. Example: rows of 300,000 and 200,000
        ' against 500,000 pass, but a 0 row fails. With no matching rows the sum is 0, so only a
        ' nonzero Kojogaku shows the message.
        Dim HasInputZero As Boolean = False
        Dim Tekiyogaku As Decimal = 0

        Dim selectRows As List(Of DataRow) = Me.ShinkokushoInputData.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.AsEnumerable().
            Where(Function(r) m_TekiyogakuChushoTokureiKubunNumber.Contains(NStr(r("KubunNumber")))).ToList()

        If Not Me.ShinkokushoInputData.HtsB06x23Data.M_HtsB06x23(0).TeikyoGakuKonzaiKbn Then
            Return False
        End If

        selectRows.ForEach(Sub(r)
                               If NDec(r("Tekiyogaku")) = 0 Then HasInputZero = True

                               Tekiyogaku += NDec(r("Tekiyogaku"))
                           End Sub)

        If HasInputZero = True OrElse Tekiyogaku <> Me.ShinkokushoInputData.HtsB06x23Data.M_HtsB06x23(0).HojinTokiSpecialKojogaku Then

            Dim msg As MessageDialogResult2

            msg = UIUtil.ShowMessage2(Me.UserContext,
                "Hts_Msg_TekiyoGakuCheck",
                "name", "別表六（二十三）", "")

            ' Yes opens the applied-amount input and returns True, which Closing turns into a
            ' cancel. The ByCheckKonzaiKbn flag is set only when the input was not already open,
            ' because the click handler does nothing in that case.
            If msg = MessageDialogResult2.Yes Then
                If Not Me.isTekiyogakumeisaiInputOpen Then
                    Me.isTekiyogakumeisaiInputOpenByCheckKonzaiKbn = True
                End If
                btnTekiyogakumeisai_Click(Nothing, Nothing)
                Return True
            End If
        End If

        Return False
    End Function

End Class
