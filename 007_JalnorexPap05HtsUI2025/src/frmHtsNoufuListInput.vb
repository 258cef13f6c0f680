' Loads the tax-payment list input data once and keeps it in HtsNoufuListInputData, which every
' tree page then shares. On load, the order is fixed: take the exclusion lock, read the data and
' the consumption-tax citation availability, run the full recalculation, set up the navigation
' tree, create the pages, and initialize each page. On closing, the current page may veto the
' close; otherwise the shared data is saved through the same gateway. The lock is released only
' when the close is not cancelled.
Imports Jalnorex.Pap05.Common2.UI
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

''' <summary>
''' 納付税額一覧表Inputクラスの動的な部分を記述する
''' </summary>
''' <remarks>　Form　</remarks>
''' <history>
''' <para>2015/11/27　新規作成</para>
''' </history>
''' <version>11.4.0</version>
<ClassVersion("11.4.0")>
Partial Public Class frmHtsNoufuListInput
    Inherits frmHtsNoufuListTreeInputBase


#Region " プロパティ "

    ''' <summary>
    ''' Assigning Nothing gives the Boolean default of False until the load handler sets it from
    ''' CanUseShohizeiInyo.
    ''' </summary>
    Protected Friend Property IsEnabledShohizeiInyo As Boolean = Nothing

#End Region 'プロパティ

#Region " コンストラクタ "
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks>　Form　</remarks>
    ''' <history>
    ''' <para>2015/11/27　新規作成</para>
    ''' </history>    
    Public Sub New()
        '■■■■■■■■■■■■■■■■■■■■■■■■■■
        '　■　デザイナ編集可能領域　■
        '■■■■■■■■■■■■■■■■■■■■■■■■■■
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
#End Region 'コンストラクタ

#Region " メソッド "

    ''' <summary>
    ''' Form_Load処理を実行する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>　frmHtsNoufuListTreeInputBase　</remarks>
    ''' <history>
    ''' <para>2015/11/27　新規作成</para>
    ''' </history>        
    Private Sub frmHtsNoufuListInput_load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The exclusion lock is taken before any data is read. If it fails, the load stops
            ' here, and the closing handler checks the same flag so it neither saves nor releases.
            ExclusionRegist()
            If Me.IsExclusionError Then
                Exit Sub
            End If

            Dim logic As HtsNoufuListInputBusinessLogicGW = New HtsNoufuListInputBusinessLogicGW
            ' This single object is the one handed to every page below and written back on close.
            Me.HtsNoufuListInputData = logic.GetData(Me.UserContext)
            Me.IsEnabledShohizeiInyo = logic.CanUseShohizeiInyo(Me.UserContext)
            logic = Nothing

            '計算処理(全て)
            Me.CalcHtsAllCalc()

            ' The recalculation has already run, so values read from the data object here are
            ' post-calculation.
            Dim BasicInfoData As HtsBasicInfoData = Me.HtsNoufuListInputData.HtsBasicInfoData

            ' Each Tag is a comma-separated string whose first field repeats the node key and
            ' whose second field is empty.
            With Me.treBase.Nodes(0).Nodes("frmHtsNoufuList")
                .Tag = "frmHtsNoufuList,,txtShohizei2"
            End With

            With Me.treBase.Nodes(0).Nodes("frmHtsJigyoList")
                .Key = "frmHtsJigyoList"
                .Tag = "frmHtsJigyoList,,txtJigyozei6"
                .Text = "事業税・特別法人事業税・道府県民税の内訳明細書"
            End With

            ' The node keys, tags and captions are set before this call and before the tree is
            ' expanded.
            Me.CreateInstance()

            Me.treBase.ExpandAll()

            '初期化の指示
            For Each NofuListTreePageBase As frmHtsNoufuListTreePageBase In Me.Pages
                ' Every page gets the same context and the same data instance, so edits on one
                ' page are visible to the others and to the save on close.
                NofuListTreePageBase.Initialize(Me.UserContext, Me.HtsNoufuListInputData)
            Next

            'ヘッダーロード処理'
            ' ここにコントロール物件をセットする
            Me.UclHtsHeader1.Load_control(Me.UserContext.JimushoID,
                                  Me.UserContext.User.UserID,
                                  Me.UserContext.User.Password,
                                  Me.UserContext.SubSystemVersion,
                                  Me.UserContext.Komonsaki.NaibuID)
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", ex,
                                            MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    '''ファイルを閉じる処理
    ''' </summary>
    ''' <param name="sender">イベントの送信元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>　frmHtsNoufuListInput　</remarks>
    ''' <history>
    ''' <para>2015/11/27　新規作成</para>
    ''' </history>
    Private Sub frmHtsNoufuListInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' After a failed lock at load, the form closes without saving or releasing, because
        ' e.Cancel is left untouched.
        If Me.IsExclusionError Then
            Exit Sub
        End If

        Dim progressDialog As New Framework.UI.JalnorexProgressDialog()
        Try
            ' This exit still runs the Finally block, so the dialog is disposed and, with e.Cancel
            ' still False, the lock is released without saving.
            If Me.IsAllCloseFlag Then
                Exit Sub
            End If

            progressDialog.Title = "処理中"
            progressDialog.Message = "ただ今、処理をおこなっています。　　　　しばらくお待ちください. . ."
            progressDialog.UseWaitMessage = True
            progressDialog.Show()

            Dim NofuTreePage As frmHtsNoufuListTreePageBase = Me.CurrentPage
            ' A True result from PageClose keeps the form open. The Finally block then skips the
            ' release, so the lock stays held.
            If NofuTreePage.PageClose() Then
                e.Cancel = True
                Exit Sub
            End If
            ' Respects a cancel already set by another Closing handler before any data is saved.
            If e.Cancel = True Then
                Exit Sub
            End If

            Dim logic As HtsNoufuListInputBusinessLogicGW = New HtsNoufuListInputBusinessLogicGW
            logic.SetData(Me.UserContext, Me.HtsNoufuListInputData)

        Catch ex As Exception
            ' A failed save cancels the close, so the form stays open and the lock is kept.
            e.Cancel = True
            Framework.UI.UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex,
                                            MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            progressDialog.Dispose()
            If Not e.Cancel Then
                Me.ExclusionRelease()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Disposed
    ''' </summary>
    ''' <param name="sender">イベントの送信元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>　フォームが閉じられる場合、発生するイベントhandler（グローバル処理)　</remarks>
    ''' <history>
    ''' <para>2015/12/09　新規作成</para>
    ''' </history>
    Private Sub frmKusInput_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        Try
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' 計算処理(全て)
    ''' </summary>
    ''' <remarks>　frmHtsNoufuListInput　</remarks>
    ''' <history>
    ''' <para>2015/11/27　新規作成</para>
    ''' </history>
    Private Sub CalcHtsAllCalc()
        Dim HtsAllCalc As HtsAllCalcLogicGW = New HtsAllCalcLogicGW
        ' The data object is converted to a DataSet, recalculated by the gateway, and the result
        ' is copied back into the same object.
        Dim ds As DataSet = HtsAllCalc.CalcControl(Me.UserContext, HtsCommon.ToDataSetNoufuListInputData(Me.HtsNoufuListInputData))

        'データセットから戻る
        HtsCommon.SetCalcData(ds, Me.HtsNoufuListInputData)
    End Sub

#End Region 'メソッド

End Class
