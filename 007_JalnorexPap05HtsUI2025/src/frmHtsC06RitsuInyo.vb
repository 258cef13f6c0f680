''' <summary>
''' 第六号様式　地方税率引用
''' </summary>
''' <remarks></remarks>
<Framework.Library.Attribute.ClassVersionAttribute("1.7.0")> _
Public Class frmHtsC06RitsuInyo
    Inherits Framework.UI.FormBase

#Region "メンバ変数"
    ''' <summary>
    ''' Set only while SetData fills the grid; GetData returns at once while it is True.
    ''' </summary>
    Protected IsSettingData As Boolean
    ''' <summary>
    ''' Prefecture rate row found by DataCheck for the office and the two-digit prefecture code. The
    ''' expected order is IsAffirm, then DataCheck, then the dialog's Load, so this field and the
    ''' two below are filled before the form uses them.
    ''' </summary>
    Private RowZeiritsu As Hts.Data2025.HtsZeiritsuTodofukenData.M_HtsZeiritsuTodofukenRow
    ''' <summary>
    ''' Business-rate row for the same office and prefecture. It stays Nothing when that table is
    ''' empty or has no matching row, and the rate branches in GetDataC06RitsuInyo then skip it.
    ''' </summary>
    Private RowJigyoZeiritsu As Hts.Data2025.HtsZeiritsuJigyoData.M_HtsZeiritsuJigyoRow
    ''' <summary>
    ''' Business-rate row from the second business table. GetDataC06RitsuInyo reads it only when the
    ''' capital test selects it.
    ''' </summary>
    Private RowJigyoGHZeiritsu As Hts.Data2025.HtsZeiritsuJigyoGHData.M_HtsZeiritsuJigyoGHRow
#End Region

#Region "コンストラクタ"
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
#End Region

#Region "フォームイベント"
    ''' <summary>
    ''' 画面の読込
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmHtsC06RitsuInyo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Without input data or prefecture rate data, the grid is neither set up nor filled,
            ' but the guide label below is still set.
            If Not ShinkokushoInputData Is Nothing AndAlso Not ShinkokushoInputData.HtsZeiritsuTodofukenData Is Nothing Then
                ' Enter does not move focus out of the grid; Tab moves between cells and does not
                ' leave the grid.
                Me.shtDofukenminzeiSelect.Controller.IsFocusMoveOnEnter = False
                Me.shtDofukenminzeiSelect.Controller.IsCellMoveOnTab = True
                Me.shtDofukenminzeiSelect.Controller.IsMoveOnTab = False

                ' The cells are initialised before SetData writes values, so the values go into
                ' cells that are already prepared.
                shtDofukenminzeiSelect.Controller.InitCell()

                Call SetData()
            End If
            Me.lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily(), HtsCommon.GetKoteiGuideFontSize())
            ' 画面ガイドのテキスト設定
            Dim g As Hts.Data2025.HtsFixGuideData = New Hts.UI.ServiceGateway2025.HtsFixGuideLogicGW().GetGuideData(UserContext, Me.Name)
            ' The guide data is fetched by the form's Name, and the same name picks the text.
            lblKoteiGuide.Text = g.GetGuideinfo(Me.Name)
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 画面の活性を閉じるのイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmHtsC06RitsuInyo_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try

            ' The rows are cleared on close, so a later IsAffirm call must run DataCheck again
            ' before the form is shown.
            RowZeiritsu = Nothing
            RowJigyoZeiritsu = Nothing
            RowJigyoGHZeiritsu = Nothing
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region "ＯＫ　ボタン イベント処理"
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            ' Text is compared as a string. When it passes and the box is empty, the form closes
            ' without writing any data.
            If Me.txtNoSelect.Text <= "5" Then
                If Me.txtNoSelect.Text = "" Then

                Else
                    '欠落項目チェック
                    If PageCheck() Then
                        HtsCommon.ShowGetInfomationMessage(UserContext, "Hts_Con_Zeiritsu")
                    End If
                    ' GetData runs whether or not PageCheck found an uneven flag; the message is
                    ' only information.
                    Call GetData()
                End If

                Me.Close()
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub btnOK_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnOk.KeyDown
        Try
            ' The Enter key mirrors btnOK_Click step for step.
            If Me.txtNoSelect.Text <= "5" Then
                If e.KeyCode = Keys.Enter Then
                    If Me.txtNoSelect.Text = "" Then

                    Else
                        '欠落項目チェック
                        If PageCheck() Then
                            HtsCommon.ShowGetInfomationMessage(UserContext, "Hts_Con_Zeiritsu")
                        End If
                        Call GetData()
                    End If

                    Me.Close()
                End If
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "キャンセル　ボタン イベント処理"
    ''' <summary>
    ''' 画面を閉じる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
    Private Sub btnCancel_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnCancel.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                Me.Close()
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "第六号様式"

#Region "プロパティ"
    Private ReadOnly Property ShinkokushoInputData() As Hts.Data2025.HtsShinkokushoInputData
        Get
            ' CType throws when DataHolder is a different type.
            Return CType(Me.DataHolder, HtsShinkokushoInputDataHolder).ShinkokushoInputData
        End Get
    End Property
#End Region

#Region "データをセットする 控除欄"
    ''' <summary>
    ''' データをセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()

        ' The flag is raised before filling the grid and cleared after it, which keeps GetData
        ' from writing back during the fill.
        IsSettingData = True

        Call Me.SetDataC06RitsuInyo()
        IsSettingData = False
    End Sub

    ''' <summary>
    ''' データをセットする:第六号様式
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataC06RitsuInyo()
        Dim objRow As Hts.Data2025.HtsZeiritsuTodofukenData.M_HtsZeiritsuTodofukenRow
        ' With no prefecture row, the grid stays as InitCell left it.
        If Not RowZeiritsu Is Nothing Then
            objRow = RowZeiritsu
            If objRow.IsTodofukenNameNull Then
                lblTodofukenMeisho.Text = ""
            Else
                lblTodofukenMeisho.Text = objRow.TodofukenName.ToString
            End If

            ' Numbers 1 to 5 map to Count 0 to 4. For example, Count 2 reads Hojinwari3 and
            ' Hojinwari3FukinitsuKbn.
            For Count As Integer = 0 To 4
                ' When the flag is set, the cell at first index 0 gets "不", the same flag that
                ' PageCheck tests for the chosen number.
                If Framework.Library.NullReplace.NBool(objRow("Hojinwari" & (Count + 1).ToString & "FukinitsuKbn")) Then
                    HtsCommon.SetNValue(shtDofukenminzeiSelect, New GrapeCity.Win.ElTabelle.Position(0, Count), "不")  '不均一
                End If

                ' The amount is written at first index 1 for every number, whether or not the flag
                ' is set.
                HtsCommon.SetNValue(shtDofukenminzeiSelect, New GrapeCity.Win.ElTabelle.Position(1, Count), objRow("Hojinwari" & (Count + 1).ToString))  '法人税割
            Next
            objRow = Nothing
        End If

    End Sub
#End Region

#Region "データを作成する 控除欄"
    ''' <summary>
    ''' データを作成する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()
        ' This guard returns early if it is called during SetData.
        If IsSettingData Then
            Return
        End If
        Call GetDataC06RitsuInyo()
    End Sub

    ''' <summary>
    ''' データを作成する:第六号様式
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataC06RitsuInyo()
        Dim C06Row As Hts.Data2025.HtsC06Data.M_HtsC06Row = Nothing
        ' The scan does not stop at a match, so if several rows share the name, the last one wins.
        ' Names are compared after Trim on both sides.
        For Count As Integer = 0 To ShinkokushoInputData.HtsC06Data.M_HtsC06.Count - 1
            If Trim(ShinkokushoInputData.HtsC06Data.M_HtsC06.Item(Count).TodofukenName) = Trim(RowZeiritsu.TodofukenName) Then
                C06Row = ShinkokushoInputData.HtsC06Data.M_HtsC06.Item(Count)
            End If
        Next
        ' With no form-6 row of the prefecture (or none at all), a new row is built and keyed by
        ' office ID and prefecture code. It is added to the table only after all rates are set.
        If C06Row Is Nothing Then
            C06Row = ShinkokushoInputData.HtsC06Data.M_HtsC06.NewM_HtsC06Row()
            C06Row.JimushoID = Me.UserContext.JimushoID
            C06Row.TodofukenCode = ShinkokushoInputData.Code.ToString("00")
        End If
        With C06Row
            ' The prefecture rate is copied whatever the corporation type. The annual amount is
            ' the Hojinwari column for the chosen number: "3" reads Hojinwari3.
            .NHojinZeiwariRitsu = RowZeiritsu.NHojinzeiwari
            .NKintowariNenGaku = RowZeiritsu("Hojinwari" & Me.txtNoSelect.Text) 'Hojinwari：均等割年額
        End With

        Dim dNShihonkin As Decimal
        Dim sHojinKbn As String
        Dim bIppanShadanKbn As Boolean
        Dim sSeisanHojinKbn As String
        Dim dNKaisanShihonkin As Decimal

        ' Each of these tables must hold at least one row, because index 0 is read directly.
        dNShihonkin = ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin ' 申告書（法人）情報マスタの資本金の額
        sHojinKbn = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn
        bIppanShadanKbn = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).FutsuHojinIppanShadanKbn
        sSeisanHojinKbn = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn
        dNKaisanShihonkin = ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0).KaisanShihonkin ' 申告書（法人）別表１（一）NKaisanShihonkin 解散時の資本金の額

        ' This branch needs HojinKbn "0", no IppanShadan flag, and capital over 100,000,000. For
        ' example, with SeisanHojinKbn "1" and Shihonkin 200,000,000 it is taken. With
        ' SeisanHojinKbn "2", KaisanShihonkin is compared instead. Exactly 100,000,000 fails this
        ' test and falls to the third branch.
        If (sHojinKbn = "0" AndAlso Not bIppanShadanKbn) AndAlso
            ((sSeisanHojinKbn <> "2" AndAlso dNShihonkin > 100000000) OrElse
            (sSeisanHojinKbn = "2" AndAlso dNKaisanShihonkin > 100000000)) Then
            '現行事業税税率で計算

            If ShinkokushoInputData.HtsZeiritsuJigyoGHData.M_HtsZeiritsuJigyoGH.Count > 0 Then
                With C06Row
                    ' Six GH rates map in order 1 to 6. This is the only branch that sets
                    ' NFukakachiZeiRitsu and NShihonZeiRitsu.
                    .NShotokuwari400UnderZeiRitsu = RowJigyoGHZeiritsu.NZeiritsu1
                    .NShotokuwari800UnderZeiRitsu = RowJigyoGHZeiritsu.NZeiritsu2
                    .NShotokuwari800OverZeiRitsu = RowJigyoGHZeiritsu.NZeiritsu3
                    .NShotokuwariKeigenZeiRitsu = RowJigyoGHZeiritsu.NZeiritsu4
                    .NFukakachiZeiRitsu = RowJigyoGHZeiritsu.NZeiritsu5
                    .NShihonZeiRitsu = RowJigyoGHZeiritsu.NZeiritsu6
                End With
            End If

        ElseIf sHojinKbn = "2" OrElse sHojinKbn = "3" OrElse sHojinKbn = "4" Then
            ' HojinKbn "2", "3" or "4" copies rates 1, 2, 6 and 7. NShotokuwari800OverZeiRitsu is
            ' left unchanged here.
            If Not RowJigyoZeiritsu Is Nothing Then
                With C06Row
                    .NShotokuwari400UnderZeiRitsu = RowJigyoZeiritsu.NZeiritsu1
                    .NShotokuwari800UnderZeiRitsu = RowJigyoZeiritsu.NZeiritsu2
                    .NShotokuwariKeigenZeiRitsu = RowJigyoZeiritsu.NZeiritsu6
                    .NShunyuZeiRitsu = RowJigyoZeiritsu.NZeiritsu7
                End With
            End If

        ElseIf sHojinKbn = "1" OrElse
            ((sSeisanHojinKbn <> "2" AndAlso sHojinKbn = "0" AndAlso dNShihonkin <= 100000000) OrElse
            (sSeisanHojinKbn = "2" AndAlso sHojinKbn = "0" AndAlso dNKaisanShihonkin <= 100000000) OrElse
            (sHojinKbn = "0" AndAlso bIppanShadanKbn)) Then
            ' This branch covers HojinKbn "1", and HojinKbn "0" with capital of at most
            ' 100,000,000 (or the dissolution capital when SeisanHojinKbn is "2"), or with the
            ' IppanShadan flag set. Rates 3 to 7 are used. Any other HojinKbn sets no business
            ' rates.
            If Not RowJigyoZeiritsu Is Nothing Then
                With C06Row
                    .NShotokuwari400UnderZeiRitsu = RowJigyoZeiritsu.NZeiritsu3
                    .NShotokuwari800UnderZeiRitsu = RowJigyoZeiritsu.NZeiritsu4
                    .NShotokuwari800OverZeiRitsu = RowJigyoZeiritsu.NZeiritsu5
                    .NShotokuwariKeigenZeiRitsu = RowJigyoZeiritsu.NZeiritsu6
                    .NShunyuZeiRitsu = RowJigyoZeiritsu.NZeiritsu7
                End With
            End If
        End If

        ' Only a row built by NewM_HtsC06Row is Detached. An existing row was changed in place and
        ' must not be added a second time.
        If C06Row.RowState = System.Data.DataRowState.Detached Then
            ShinkokushoInputData.HtsC06Data.M_HtsC06.AddM_HtsC06Row(C06Row)
        End If
        C06Row = Nothing
    End Sub
#End Region

#Region "入力チェック　PageCheck"
    ''' <summary>
    ''' Returns True when any uneven flag is set for the chosen number: the prefecture's HojinwariN
    ''' flag, its HojinzeiwariFukinitsuKbn, or ZeiritsuN in either business row. An empty number
    ''' returns False.
    ''' </summary>
    Protected Function PageCheck() As Boolean
        If Me.txtNoSelect.Text <> "" Then
            If Framework.Library.NullReplace.NBool(RowZeiritsu("Hojinwari" & Me.txtNoSelect.Text & "FukinitsuKbn")) Then
                Return True
            End If
            If Framework.Library.NullReplace.NBool(RowZeiritsu("HojinzeiwariFukinitsuKbn")) Then
                Return True
            End If
            ' Each business row is tested only if DataCheck found it; a missing row counts as no
            ' flag.
            If Not RowJigyoZeiritsu Is Nothing AndAlso Framework.Library.NullReplace.NBool(RowJigyoZeiritsu("Zeiritsu" & Me.txtNoSelect.Text & "FukinitsuKbn")) Then
                Return True
            End If
            If Not RowJigyoGHZeiritsu Is Nothing AndAlso Framework.Library.NullReplace.NBool(RowJigyoGHZeiritsu("Zeiritsu" & Me.txtNoSelect.Text & "FukinitsuKbn")) Then
                Return True
            End If
            Return False
        Else
            Return False
        End If
    End Function
#End Region

#End Region

#Region "データマスタが存在するかのチェック"
    Protected Function DataCheck(ByVal holder As HtsShinkokushoInputDataHolder, ByVal context1 As Framework.Data.UserContextData) As Boolean
        ' The code must be 1 to 47. Any other value shows the quotation error and returns True,
        ' which means failure here.
        If holder.ShinkokushoInputData.Code <= 0 OrElse holder.ShinkokushoInputData.Code > 47 Then
            HtsCommon.ShowGetErrorMessage(UserContext, "Hts_Err_Quotation")
            Return True
        End If

        '標準税率を取る
        If holder.ShinkokushoInputData.HtsZeiritsuTodofukenData.M_HtsZeiritsuTodofuken.Count > 0 Then
            ' The code is formatted "00", so 5 becomes "05", to match the key. This row is
            ' required, unlike the two business rows below.
            RowZeiritsu = holder.ShinkokushoInputData.HtsZeiritsuTodofukenData.M_HtsZeiritsuTodofuken.FindByJimushoIDTodofukenCode(context1.JimushoID, holder.ShinkokushoInputData.Code.ToString("00"))

            If RowZeiritsu Is Nothing Then
                HtsCommon.ShowGetErrorMessage(UserContext, "Hts_Err_Quotation")
                Return True
            End If
        Else
            HtsCommon.ShowGetErrorMessage(UserContext, "Hts_Err_Quotation")
            Return True
        End If

        'マスタ（事業税）が存在するか検索
        If holder.ShinkokushoInputData.HtsZeiritsuJigyoData.M_HtsZeiritsuJigyo.Count > 0 Then
            ' When this table is empty, the field keeps its earlier value, which is Nothing after
            ' Closing.
            RowJigyoZeiritsu = holder.ShinkokushoInputData.HtsZeiritsuJigyoData.M_HtsZeiritsuJigyo.FindByJimushoIDTodofukenCode(context1.JimushoID, holder.ShinkokushoInputData.Code.ToString("00"))
        End If
        'マスタ（事業税・中小等以外）が存在するか検索
        If holder.ShinkokushoInputData.HtsZeiritsuJigyoGHData.M_HtsZeiritsuJigyoGH.Count > 0 Then
            RowJigyoGHZeiritsu = holder.ShinkokushoInputData.HtsZeiritsuJigyoGHData.M_HtsZeiritsuJigyoGH.FindByJimushoIDTodofukenCode(context1.JimushoID, holder.ShinkokushoInputData.Code.ToString("00"))
        End If
        Return False
    End Function
#End Region

#Region "ボタン確定処理「IsAffirm」"
    Public Function IsAffirm(ByVal owner As Framework.UI.FormBase, ByVal dHolder As HtsShinkokushoInputDataHolder, ByVal context As Framework.Data.UserContextData) As Boolean
        Try
            ' The dialog opens only when DataCheck reports no problem, so the rate rows are in
            ' place before Load.
            If Not DataCheck(dHolder, context) Then
                Framework.UI.FormController.Instance.ShowDialog(Me, owner, dHolder)
            End If
            ' True is returned whether or not the dialog was shown. If an exception is caught, the
            ' function ends without a Return and yields False.
            Return True
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function
#End Region

End Class
