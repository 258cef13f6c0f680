' Creates report previews from the current return input data, finds menu buttons by the numeric
' prefix of their text, and runs the special deduction calculation. CallReportStart and
' CallReportsStart each convert ShinkokushoInputData into one DataSet and register one output
' entry per edit class name. They then ask a ReportController for a preview, and if the report
' engine throws, they show a message that includes the clicked button's text. GetEditClassName
' turns a menu button name into the edit class name those two methods use. CalcTokubetsuKojo sends
' the input data through a calculation gateway and writes the results back into the same input
' data.
Option Strict On

Imports Jalnorex.Pap05.Framework.Report
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsPreviewMenu
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

#Region "プレビューメニュー作成関連"

#Region "プレビューメニュー選択時処理"

#Region "帳票作成処理(1帳票)"

    ''' <summary>
    ''' Previews one report whose layout is chosen by the edit class name, for example a name
    ''' produced by GetEditClassName.
    ''' </summary>
    Private Sub CallReportStart(ByVal sender As Object, ByVal nameEditClass As String)
        Dim objReportControl As New ReportController(Me.ParentForm)
        Dim objOutputInfoCollection As New OutputInfoCollection
        Dim reportDataSet As DataSet = ToDataSetShinkokushoData(ShinkokushoInputData)
        objOutputInfoCollection.Add(UserContext, nameEditClass, 1, ReportSyurui.Normal, reportDataSet, Nothing)
        Try
            ' 帳票の作成及び帳票印刷
            objReportControl.ReportStart(UserContext, _
                                         OutputSyurui.Preview, _
                                         PrintSyurui.Normal, _
                                         False, _
                                         objOutputInfoCollection, _
                                         False, _
                                         False)
        Catch ex As Pap05ReportCOReportsException
            ' 例外
            Dim strErrMsg As String = "情報：" & ex.Message
            ' The sender must be a JalnorexButton, because its text is used to name the failing
            ' menu entry.
            UIUtil.ShowErrorMessage("[" & CType(sender, JalnorexButton).Text & "]" & vbCrLf & "帳票出力処理で問題が発生しました" & vbCrLf & vbCrLf & strErrMsg, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "帳票作成処理(複数帳票)"

    ''' <summary>
    ''' Previews several reports in one ReportStart call, and every entry shares the same converted
    ''' DataSet; an empty array passes an empty collection. The controller is created without the
    ''' owner form that CallReportStart passes.
    ''' </summary>
    Private Sub CallReportsStart(ByVal sender As Object, ByVal nameEditClass() As String)
        Dim objReportControl As New ReportController
        Dim objOutputInfoCollection As New OutputInfoCollection
        Dim reportDataSet As DataSet = ToDataSetShinkokushoData(ShinkokushoInputData)
        For i As Integer = 0 To nameEditClass.Length - 1
            objOutputInfoCollection.Add(UserContext, nameEditClass(i), 1, ReportSyurui.Normal, reportDataSet, Nothing)
        Next
        Try
            ' 帳票の作成及び帳票印刷
            objReportControl.ReportStart(UserContext, _
                                         OutputSyurui.Preview, _
                                         PrintSyurui.Normal, _
                                         False, _
                                         objOutputInfoCollection, _
                                         False, _
                                         False)
        Catch ex As Pap05ReportCOReportsException
            ' 例外
            Dim strMsg As String = "情報：" & ex.Message
            UIUtil.ShowErrorMessage("[" & CType(sender, JalnorexButton).Text & "]" & vbCrLf & "帳票出力処理で問題が発生しました" & vbCrLf & vbCrLf & strMsg, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#End Region

#End Region

#Region "プレビューコピー関連"

#Region "プレビューコピーボタンを検索"

    ''' <summary>
    ''' Searches the control tree depth first and returns the first button whose text starts with id
    ''' padded to three digits, so id 7 matches text beginning "007"; the confirmation button is
    ''' never returned.
    ''' </summary>
    Private Function FindPreviewMenuButtom(ByVal owner As System.Windows.Forms.Control, ByVal id As Integer) As JalnorexButton
        If TypeOf owner Is JalnorexButton Then
            If owner Is mybase.btnAffirmation Then
                ' Leaving here returns Nothing, so the caller's search moves on to the next
                ' sibling.
                Exit Function
            End If
            If CType(owner, JalnorexButton).Text.Substring(0, 3) = id.ToString("000") Then
                Return CType(owner, JalnorexButton)
            End If
        Else
            If owner.Controls Is Nothing Then Exit Function
            Dim bt As JalnorexButton
            For Each ctl As System.Windows.Forms.Control In owner.Controls
                If Not FindPreviewMenuButtom(ctl, id) Is Nothing Then
                    bt = FindPreviewMenuButtom(ctl, id)
                    Exit For
                End If
            Next
            ' Stays Nothing when no child subtree matched, which sends the parent level on to its
            ' next control.
            Return bt
        End If
    End Function

#End Region

#End Region

#Region "25年用追加"
    Private Sub CalcTokubetsuKojo()
        Try
            ' 特別控除の計算
            Dim calcLogicGW As New HtsTokubetsuKojoCalcLogicGW
            Dim retData As New DataSet
            ' CalcControlの戻り値を集計データに反映し必要項目を再計算し戻す
            retData = calcLogicGW.CalcControl(UserContext, ToDataSetShinkokushoData(Me.ShinkokushoInputData))
            ' 集計処理
            SetCalcData(retData, Me.ShinkokushoInputData)
            retData.Dispose()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Names other than the special button lose their first three characters and gain "Edit", so
    ''' "btnHtsA01" becomes "HtsA01Edit".
    ''' </summary>
    Private Function GetEditClassName(ByVal targetMenuButtonName As String) As String
        '押されたメニューボタンのNameと、メニューボタン名から作成すべき帳票クラスの名称を結びつけるロジック
        Dim ClassName As String = String.Empty
        If Me.btnHtsC07x2.Name.Equals(targetMenuButtonName) Then
            ' Reads the first basic-info row, so that table needs at least one row. A False flag
            ' selects the Sono1 layout and a True flag selects the Sono2 layout.
            If ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).ChihoForeignZeiChohyoKbn = False Then
                ClassName = "HtsC07x02Sono1Edit"
            Else
                ClassName = "HtsC07x02Sono2Edit"
            End If
        Else
            ClassName = targetMenuButtonName.Remove(0, 3) + "Edit"
        End If
        Return ClassName
    End Function
#End Region

End Class
