' Drives an input form that loads one data set through a business-logic gateway, shows it as a
' tree of pages, and writes the data back when the form closes. Load fetches InputData and then
' builds the tree: a ReportList group, plus HojinZei and ChihoZei groups whose children come from
' rows of InputData's tree-info table. Closing first asks the current tree page, through
' reflection, whether to cancel, and saves only if it does not. After the form has closed,
' InputData and every control in the base panel are released. A button opens
' frmHtsTekiyogakumeisaiInput unless frmHtsShinkokushoInput is already open anywhere in the
' FormController tree.
Imports System.Reflection
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

''' <summary>
''' 申告書入力（ワープロ形式）画面
''' </summary>
Public Class frmHtsWordProcessorInput
    Inherits frmHtsTreeInputBase3

#Region "定数定義"

    ''' <summary>
    ''' ツリー項目キー（作成帳票一覧）
    ''' </summary>
    Private Const TreeKeyReportList As String = "ReportList"
    ''' <summary>
    ''' ツリー項目キー（法人税）
    ''' </summary>
    Private Const TreeKeyHojinZei As String = "HojinZei"
    ''' <summary>
    ''' ツリー項目キー（地方税）
    ''' </summary>
    Private Const TreeKeyChohoZei As String = "ChihoZei"

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region

#Region "イベント制御メソッド"


#Region "フォームイベント"

    ''' <summary>
    ''' Loadイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' If GetDBData throws, ShowNode is skipped and the load event ends after the error
        ' message, with no nodes added by this form.
        Try
            '初期処理
            Call GetDBData()                        'データ取得
            ' Must run after GetDBData, because AddChohyoChildNode reads InputData's tree-info
            ' table.
            Call ShowNode()                         '初期表示する行を表示

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 閉じるイベントの中止メソッド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MyFormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        Try
            '登録画面にて閉じるボタン押下時
            If CallTreePageClose() Then
                'カレントページで閉じようとしている画面の動作(Category画面などでDBの更新処理などを行いたい場合のFormClosingイベント)で取消がかかった
                e.Cancel = True
                ' A True result from PageClose means cancel, and returning here skips SaveDBData,
                ' so nothing is written while the page stays open.
                Exit Sub
            End If
            '終了処理
            Try
                Call SaveDBData()
            Catch
                e.Cancel = True
                ' Rethrowing without a variable keeps the original stack trace for the message
                ' built by HtsCommon.GetErrorMessage in the outer Catch.
                Throw
            End Try

        Catch ex As Exception
            ' If saving throws, e.Cancel is already True, so the error is shown and the form
            ' stays open with the data kept.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 閉じた後イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MyFormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        Try
            '入力データ開放
            If Not (InputData Is Nothing) Then
                ' Checked for Nothing because GetDBData may have thrown during Load before
                ' assigning InputData.
                InputData.Dispose()
            End If
            'リソースを解放する。
            CallAllReportTreePageResourceRelease()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 適用額明細書入力ボタンイベント
    ''' </summary>
    ''' <param name="sender">呼び出しもとオブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub btnHtsTekiyogakumeisaiInput_Click(sender As Object, e As EventArgs) Handles btnHtsTekiyogakumeisaiInput.Click

        Try

            ' The Boolean that says whether the form was opened is not used here.
            ShowTekiyogakuMeisaiWindow()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region
#End Region
#Region "プライベートメソッド"

    ''' <summary>
    ''' ツリーのノードを表示します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowNode()

        ' Runs before CreateInstance and ExpandAll, so both work on the full set of nodes.
        Call AddNode()                              'ノード生成
        CreateInstance()                            'インスタンス生成
        Dim tree As Infragistics.Win.UltraWinTree.UltraTree = treBase

        tree.ExpandAll()                            'ツリーをすべて展開

    End Sub

    ''' <summary>
    ''' ツリーにノードを追加します。
    ''' </summary>
    Private Sub AddNode()

        '作成帳票一覧
        NodeAdd(TreeKeyReportList, "作成帳表一覧", String.Empty, Nothing, Nothing, Nothing, CheckState.Indeterminate, Nothing, False)
        ' The one child under ReportList uses the form class name as both key and third argument,
        ' the same pattern AddChohyoChildNode applies to each ClassName from the data.
        NodeAdd("frmHtsWordProcessorReportList", "作成帳表一覧", "frmHtsWordProcessorReportList", Nothing, Nothing, Nothing, CheckState.Checked, TreeKeyReportList, True)

        '法人税
        NodeAdd(TreeKeyHojinZei, "法人税", String.Empty, Nothing, Nothing, Nothing, CheckState.Indeterminate, Nothing, False)
        ' Children come from data rows whose ParentKey equals this constant's value, "HojinZei".
        Call AddChohyoChildNode(TreeKeyHojinZei)

        '地方税
        NodeAdd(TreeKeyChohoZei, "地方税", String.Empty, Nothing, Nothing, Nothing, CheckState.Indeterminate, Nothing, False)
        ' Matches rows whose ParentKey is "ChihoZei", the value of TreeKeyChohoZei.
        Call AddChohyoChildNode(TreeKeyChohoZei)

    End Sub

    ''' <summary>
    ''' 帳票ノードを追加します。
    ''' </summary>
    ''' <param name="parentKey">親キー</param>
    Private Sub AddChohyoChildNode(ByVal parentKey As String)

        ' Rows are selected by exact, case-sensitive String.Equals and keep their table order.
        ' CStr throws on a DBNull ParentKey, and if no rows match, the parent node gets no
        ' children.
        Dim rows As List(Of DataRow) = (From r In InputData.WordProcessorInputTreeInfo.AsEnumerable() Where CStr(r("ParentKey")).Equals(parentKey)).ToList()

        Dim key As String
        Dim text As String
        For Each row As DataRow In rows
            key = CStr(row("ClassName"))
            ' For a row with BeppyoBangoRyaku 4 and BeppyoName ABC, the text is "4 ABC". A DBNull
            ' field formats as empty, which leaves a leading or trailing space.
            text = String.Format("{0} {1}", row("BeppyoBangoRyaku"), row("BeppyoName"))
            ' Each row becomes a checked checkbox node under parentKey, with ClassName as its key.
            NodeAdd(key, text, key, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, parentKey, True)

        Next
        rows = Nothing

    End Sub

    ''' <summary>
    ''' カレントページに対して PageClose メソッドを呼び出します。
    ''' </summary>
    Private Function CallTreePageClose() As Boolean
        Dim isTreePageClose As Boolean = False
        Dim currentPageType As Type = CurrentPage.GetType()
        ' Looks up a non-public instance method on the runtime type of CurrentPage, so a PageClose
        ' declared Public is not found and leads to the exception below.
        Dim releaseResourceMethod As MethodInfo = currentPageType.GetMethod("PageClose", BindingFlags.NonPublic Or BindingFlags.Instance)
        If releaseResourceMethod Is Nothing Then
            Throw New InvalidOperationException(String.Format("ツリーページ画面クラス {0} に PageClose メソッドが実装されていません。", currentPageType.Name))
        End If
        ' Invoked with no arguments. The result goes through CBool, and True tells MyFormClosing
        ' to cancel.
        isTreePageClose = CBool(releaseResourceMethod.Invoke(CurrentPage, Nothing))
        releaseResourceMethod = Nothing
        currentPageType = Nothing

        Return isTreePageClose
    End Function
    ''' <summary>
    ''' 全てのツリーページに対して ReleaseResource メソッドを呼び出します。
    ''' </summary>
    Private Sub CallAllReportTreePageResourceRelease()
        Dim ctrl As Control
        ' ToArray takes a snapshot, because disposing a control removes it from
        ' pnlBaseApp.Controls and would otherwise change the collection during the loop.
        For Each ctrl In Me.pnlBaseApp.Controls.Cast(Of Control)().ToArray()
            If TypeOf ctrl Is frmHtsTreePageBase3 Then
                ' Only tree pages get ReleaseResource(False), but every control in the panel is
                ' disposed either way.
                CType(ctrl, frmHtsTreePageBase3).ReleaseResource(False)
            End If
            ctrl.Dispose()
            ctrl = Nothing
        Next
        ' Forces a garbage collection after the disposals, then DoEvents processes queued window
        ' messages before the handler returns.
        GC.Collect()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' DBデータを取得します。
    ''' </summary>
    Private Sub GetDBData()
        ' Replaces InputData with the gateway's result for the current UserContext, and SaveDBData
        ' later sends this same object back.
        InputData = New HtsWordProcessorInputBusinessLogicGW().GetData(MyBase.UserContext)
    End Sub

    ''' <summary>
    ''' DBデータを保存します。
    ''' </summary>
    Private Sub SaveDBData()
        Call New HtsWordProcessorInputBusinessLogicGW().SetData(MyBase.UserContext, InputData)
    End Sub

    ''' <summary>
    ''' 適用額明細書入力画面を表示します。
    ''' </summary>
    ''' <returns>表示した場合 True</returns>
    Private Function ShowTekiyogakuMeisaiWindow() As Boolean
        ' Searches every form registered under FormController's root, not just this form's
        ' children.
        If FindFormShinkokushoInput(FormController.Instance.RootNode) IsNot Nothing Then
            UIUtil.ShowMessage(Me.UserContext, "Hts_Err_ShinkokushoInputRunning", "", "", "", "", "", "")
            Return False
        End If
        ' OpenAppend gets Me as its second argument, and its Boolean result is returned to the
        ' caller.
        Return FormController.Instance.OpenAppend("frmHtsTekiyogakumeisaiInput", Me, Nothing)
    End Function

    ''' <summary>
    ''' 申告書入力画面を検索します。
    ''' </summary>
    ''' <param name="node">検索を開始するノード</param>
    ''' <returns>見つかった画面。見つからない場合は Nothing</returns>
    Private Function FindFormShinkokushoInput(ByVal node As FormController.FormNode) As FormBase
        Dim formName As String = "frmHtsShinkokushoInput"
        ' Exact, case-sensitive comparison of the form's Name. Each node is checked before its
        ' children, so the search is depth-first pre-order and returns the first match.
        If formName.Equals(node.Form.Name) Then
            Return node.Form
        End If
        For Each childNode As FormController.FormNode In node.Children
            Dim foundForm As FormBase = FindFormShinkokushoInput(childNode)
            If foundForm IsNot Nothing Then
                Return foundForm
            End If
        Next
        Return Nothing
    End Function
#End Region
End Class
