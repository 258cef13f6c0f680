' A print-instruction form built on frmFwkPrintShijiBase for payment-slip reports. On load it
' selects printing, sets up the function keys, lists one or two reports depending on the client's
' fiscal-year start, and then shows a copies column. F9 gathers four data tables, either from the
' shared DataHolder or from a gateway call, merges them into one DataSet and passes it to the base
' class under both edit-class names. F12 closes this form, and Shift+F12 closes every form through
' FormController.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.BaseGrid
Imports Jalnorex.Pap05.Framework.UI

''' <summary>
''' 納付書処理を表すフォームクラスです。
''' </summary>
<ClassVersion("11.4.0")>
Partial Public Class frmHtsNofushoDofukenOutput
    Inherits frmFwkPrintShijiBase

#Region "定数"
    ''' <summary>帳票単位のデータ出力クラス名（納付書）</summary>
    Friend Const m_HtsNofuHojinEdit As String = "HtsNofuHojinEdit"
    ''' <summary>帳票単位のデータ出力クラス名（納付書(地方法人用)）</summary>
    Private Const HtsNofushoChihoHojinEdit As String = "HtsNofushoChihoHojinEdit"
#End Region

    Dim HtsNofushoDofukenOutputResult As HtsNofushoDofukenOutputResultData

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

#Region "Formイベント"

    ''' <summary>
    ''' Form_Load()
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsNofushoDofukenOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Printing is the default output mode rather than preview.
            optFormPrint.Checked = True
            InitFunctionButton()

            ' The report list is loaded before SetCaptionBusu runs, and SetCaptionBusu writes copy
            ' counts into rows of that list.
            SetReportList()

            '帳票独自設定
            Call SetCaptionBusu()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 帳票元設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetReportList()
        Dim BizData As HtsReportDataHolder = DataHolder

        Dim names As List(Of String) = New List(Of String)
        names.Add("HtsNofuHojin")
        ' The comparison is inclusive. A client whose FromJigyoNendo is 2014-10-01 gets both
        ' reports listed, while one starting 2014-09-30 gets only HtsNofuHojin.
        If #10/1/2014# <= UserContext.Komonsaki.FromJigyoNendo Then
            names.Add("HtsNofushoChihoHojin")
        End If

        ' The collected report names are handed to the base class to fill the report list sheet.
        GetReportList(names.ToArray)
    End Sub

#End Region

#Region "ローカルメソッド"
    Private Sub InitFunctionButton()
        With Me.uclFunction
            .F1KeyText = "ヘルプ"
            .F4Enabled = False : .F4KeyText = ""
            .F5Enabled = True : .F5KeyText = "プリンタ"
            .F6Enabled = False : .F6KeyText = ""
            .F7Enabled = False : .F7KeyText = ""
            .F8Enabled = True : .F8KeyText = "位置調整"
            .F9Enabled = True : .F9KeyText = "出力開始"
            .F10Enabled = False : .F10KeyText = ""
            .F11Enabled = False : .F11KeyText = ""
            .SF1KeyText = "項目ﾍﾙﾌﾟ" : .SF1Enabled = True
            .SF2Enabled = False : .SF2KeyText = ""
            .SF3Enabled = False : .SF3KeyText = ""
            .SF4Enabled = False : .SF4KeyText = ""
            .SF5Enabled = False : .SF5KeyText = ""
            .SF6Enabled = False : .SF6KeyText = ""
            .SF7Enabled = False : .SF7KeyText = ""
            .SF8Enabled = False : .SF8KeyText = ""
            .SF9Enabled = False : .SF9KeyText = ""
            .SF10Enabled = False : .SF10KeyText = ""
            .SF11Enabled = False : .SF11KeyText = ""
            .SF12KeyText = "全終了" : .SF12Enabled = True '全終了ボタン
        End With
        ' IME input is disabled on the report list sheet.
        Me.ReportListSheet.ImeMode = ImeMode.Disable '帳票リスト上の入力を禁止

        'ヘッダ・ファンクションへのタブ移動を無効
        uclHeader.TabStop = False
        ' Tab order skips the header and function bars, so focus stays within the form body.
        uclFunction.TabStop = False
    End Sub

    ''' <summary>
    ''' F9キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HtsNofushoDofukenOutput_F9KeyDown() Handles Me.F9KeyDown
        Try
            Dim HtsData As New DataSet
            Dim BizData As HtsReportDataHolder = DataHolder
            ' With no DataHolder, the data is fetched through the gateway using the current
            ' UserContext. Otherwise the holder's already-loaded tables are reused. Either branch
            ' merges the same four tables, so both edit classes see the same DataSet shape.
            If BizData Is Nothing Then
                Dim hsndogw As New HtsNofushoDofukenOutputBusinessLogicGW
                Dim hsndo As HtsNofushoDofukenOutputResultData = hsndogw.GetData(UserContext)
                HtsData.Merge(hsndo.HtsB010CommonData)
                HtsData.Merge(hsndo.HtsBasicInfoData)
                HtsData.Merge(hsndo.HtsJigyoshoInfoData)
                HtsData.Merge(hsndo.CmmKomonsakiInfoData)
            Else
                HtsData.Merge(BizData.HtsB010CommonData)
                HtsData.Merge(BizData.HtsBasicInfoData)
                HtsData.Merge(BizData.HtsJigyoshoInfoData)
                HtsData.Merge(BizData.CmmKomonsakiInfoData)
            End If
            Dim DtInfo As New PrintShijiDataInfo
            ' Both edit classes are registered with the same merged DataSet, whatever the
            ' fiscal-year start.
            DtInfo.Add(m_HtsNofuHojinEdit, HtsData, Nothing)
            DtInfo.Add(HtsNofushoChihoHojinEdit, HtsData, Nothing)
            ' MyBase selects the base class's PrintShijiDataInfo overload, not this class's
            ' two-argument overload.
            MyBase.ReportStartCallingAuto(DtInfo)

        Catch ex As Exception
            ' Unlike the other handlers here, this one passes the exception itself to the error
            ' dialog.
            UIUtil.ShowErrorMessage("F9押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    <Obsolete("<10.0.0>時点で使用していない。")>
    Public Overloads Sub ReportStartCallingAuto(ByVal className As String, ByVal data As DataSet)
        Me.optPreview.Checked = True
        GetReportList({"KktFurikaeNozei"})
        AllRowHidden()
        RowHidden(className) = False
        JimushoHikaeVisible = False
        HikaeVisible = False
        Dim DtInfo As New PrintShijiDataInfo
        DtInfo.Add(className, data)
        MyBase.ReportStartCallingAuto(DtInfo)
    End Sub

    ''' <summary>帳票リスト内行を全て非表示にする</summary>
    ''' <remarks></remarks>
    <Obsolete("<10.0.0>時点で使用していない。")>
    Private Sub AllRowHidden()
        RowHidden(m_HtsNofuHojinEdit) = True
    End Sub

    ''' <summary>
    ''' Shift+F12キー押下時処理（全終了）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmKktOutFurikae_SF12KeyDown() Handles Me.SF12KeyDown
        ' Shift+F12 closes all open forms, not just this one.
        Try
            '全終了
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12キー押下時処理（閉じる）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmKktOutFurikae_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' F12 closes only this form.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' 帳票単位独自設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCaptionBusu()
        '部数を使用する
        Etc1Visible = True
        ' Only the first extra column is shown, captioned as the copies column. The submission,
        ' page, second extra, copy and office-copy columns are all hidden.
        Etc1Caption = "部数"
        TeishutsuVisible = False
        JumenVisible = False
        Etc2Visible = False
        HikaeVisible = False
        JimushoHikaeVisible = False
        ' This reads the first row of the common table in DataHolder. If DataHolder is Nothing or
        ' the table has no rows, an exception reaches the Load handler's Catch, which shows the
        ' general error message.
        With CType(DataHolder, HtsReportDataHolder).HtsB010CommonData.M_HtsB010Common(0)
            ' This uses the same 2014-10-01 threshold as SetReportList, so copy counts are
            ' adjusted only when both report rows are listed.
            If #10/1/2014# <= UserContext.Komonsaki.FromJigyoNendo Then
                ' When the corresponding return column in the common row is null, that report's
                ' copies are set to 0. For example, a null ChihoHojinzeiShinkokusho sets the
                ' local-corporation slip to 0 copies, while the other report keeps its count.
                If .IsHojinzeiShinkokushoNull Then
                    Me.set_ReportListSheet(m_HtsNofuHojinEdit, ColumnShurui.Busu, 0)
                End If
                If .IsChihoHojinzeiShinkokushoNull Then
                    Me.set_ReportListSheet(HtsNofushoChihoHojinEdit, ColumnShurui.Busu, 0)
                End If
            End If
        End With
    End Sub
#End Region

End Class
