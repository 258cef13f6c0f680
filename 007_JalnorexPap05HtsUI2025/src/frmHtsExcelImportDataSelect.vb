' Lets the user pick an Excel workbook to import, checks it, and then hands off to a follow-up
' selection dialog. On load the form checks that an Excel ProgID resolves, sets up the path box,
' and loads import settings from the business-logic gateway into InputData, which every later step
' reads or fills. The next-step handler checks the path, stores it in InputData and verifies sheet
' names. It then opens frmHtsExcelImportUchiwakeSelect modally with that data and closes itself
' only on OK. A link builds a format workbook from InputData's mapping data and opens it, and two
' flags stop the button and link handlers from running twice at once.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Logic
Imports Jalnorex.Pap05.Framework.UI.Attribute
Imports Jalnorex.Pap05.Framework.Logic
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports System.IO
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports System.Data.SqlClient


''' <summary>
''' [機能概要]   法人税別表明細エクセル取込「取込データ指定」画面クラス
''' </summary>
Public Class frmHtsExcelImportDataSelect
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsExcelExportImportBase

#Region "定数定義"


#End Region

#Region "メンバ定数"


#End Region

#Region "メンバ変数"

    ''' <summary>リンクをクリック中フラグ</summary>
    ''' <remarks>多重起動防止用</remarks>
    Private m_isProgressLinkClick As Boolean = False

    ''' <summary>ボタンクリック中フラグ</summary>
    ''' <remarks>多重起動防止用</remarks>
    Private m_isProgressButtonClick As Boolean = False

#End Region

#Region "プロパティ定義"


#End Region

#Region "イベント定義 (FormBase上書き)"


#End Region

#Region "イベント定義 (ControlBase上書き)"


#End Region

#Region "公開メソッド (IHtsExcelExportImportControl上書き)"


#End Region

#Region "プロパティ定義"

    ' 取込情報 を保持する HtsExcelImportResultData クラス のインスタンスを格納するプロパティ
    Private Property InputData() As HtsExcelImportResultData

#End Region

#Region "プライベートイベント(フォーム関連)"

    Private Sub MyLoad(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Try
            ' In the designer, skip the runtime work, such as the Excel check and the gateway
            ' call.
            If Me.DesignMode Then
                Return
            End If

            ' If no type is found for the Excel ProgID, the message is shown and the form closes
            ' before initialization and data loading run.
            If ComUtil.GetTypeFromProgID("Excel.Application") Is Nothing Then
                UIUtil.ShowMessage(UserContext, "Cmm_Err_NoExcelInstall", "", "", "", "", "", "")
                Me.Close()
                Return
            End If
            Me.InitializeForm()
            Me.GetData()
            Me.ActiveControl = Me.txtImportFile

        Catch ex As Exception
            ' A failure while initializing or fetching settings closes the form, since the button
            ' and link handlers rely on InputData.
            Me.ShowExceptionMessage("Load 時に例外が発生しました。", ex)
            ' この例外は上位に伝搬しません。
            Me.CloseMe()
        End Try
    End Sub

    ''' <summary>F3キー押下時の処理です。（次画面へ）</summary>
    Private Sub MyF3KeyDown() Handles Me.F3KeyDown
        Try
            ' Focus moves to the button before the click is raised, so focus leaves the path box
            ' as it would with a mouse click, and the same guarded handler runs.
            Me.btnStart.Select()
            Me.btnStart.PerformClick()
        Catch ex As Exception
            Me.ShowExceptionMessage("ファンクション押下時に例外が発生しました。", ex)
            ' この例外は上位に伝搬しません。
        End Try
    End Sub

    ''' <summary>F12キー押下時の処理です。（閉じる）</summary>
    Private Sub MyF12KeyDown() Handles Me.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            Me.ShowExceptionMessage("ファンクション押下時に例外が発生しました。", ex)
            ' この例外は上位に伝搬しません。
        End Try
    End Sub

    ''' <summary>参照ボタンClickイベントハンドラ</summary>
    ''' <param name="sender">呼び出し元コントロール</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub btnSelectImportFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelectImportFile.Click
        Try
            Dim filePath As String = HtsExcelExportImportUtil.ShowOpenFileDialog(Me.UserContext)
            ' An empty or Nothing result, such as a cancelled dialog, leaves the current path text
            ' unchanged.
            If Not String.IsNullOrEmpty(filePath) Then
                Me.txtImportFile.Text = filePath
            End If
        Catch ex As Exception
            Me.ShowExceptionMessage("ボタン Click 時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>[F3 次へ]ボタンClickイベントハンドラ</summary>
    ''' <param name="sender">呼び出し元コントロール</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub btnStart_Click(sender As Object, ByVal e As EventArgs) Handles btnStart.Click
        Try
            ' Re-entry guard: a second click while validation is still running returns at once.
            If m_isProgressButtonClick Then
                Return
            End If
            Try
                m_isProgressButtonClick = True

                If Not ValidateFilePath() Then
                    Return
                End If
                ' The path is stored before the sheet check because VerifySheetName receives only
                ' InputData.
                InputData.ImportFilePath = txtImportFile.Text

                If Not CreateSheetNameVerifyData() Then
                    Return
                End If
            Finally
                ' The flag is cleared even on an early return or an exception. It is also cleared
                ' before the next form opens, so the modal dialog is not covered by the guard.
                m_isProgressButtonClick = False
            End Try
            ' This form closes only when the next dialog returns OK; otherwise it stays open with
            ' the chosen path intact.
            If OpenNextForm() Then
                Close()
            End If
        Catch ex As Exception
            ShowExceptionMessage("ボタン Click 時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>フォーマットリンクLinkClickedイベントハンドラ</summary>
    ''' <param name="sender">呼び出し元コントロール</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub lnkFormatFile_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkFormatFile.LinkClicked
        Try
            ' Same re-entry guard as the start button, kept separate so a link click is not
            ' blocked by a button click.
            If m_isProgressLinkClick Then
                Return
            End If
            Try
                m_isProgressLinkClick = True
                ShowFormatFile()
            Finally
                m_isProgressLinkClick = False
            End Try
        Catch ex As Exception
            ShowExceptionMessage("Click 時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "プライベートメソッド"

    ''' <summary>フォーム初期化を行います。</summary>
    ''' <remarks></remarks>
    Private Sub InitializeForm()
        ' When IsRSKomonsakiUser is true, the path box is read-only, so the path can only come
        ' from the browse dialog.
        If HtsExcelExportImportUtil.IsRSKomonsakiUser(UserContext) Then
            Me.txtImportFile.ReadOnly = True
        Else
            Me.txtImportFile.ReadOnly = False
        End If
        Me.txtImportFile.Select()
    End Sub

    ''' <summary>取込設定データを取得します。</summary>
    ''' <remarks></remarks>
    Private Sub GetData()
        ' 取込を行う際の前提処理
        Dim bl As New HtsExcelIOBusinessLogicGW
        ' Replaces InputData with the gateway's result; the path, sheet check, format file and
        ' next form all work from this property.
        InputData = bl.GetImportSettingCalcData(Me.UserContext)
    End Sub

    ''' <summary>フォーマットファイル確認処理を行います。</summary>
    ''' <remarks></remarks>
    Private Sub ShowFormatFile()
        ' フォーマットファイル作成
        Dim formatFilePath As String = HtsExcelExportImportUtil.CreateFormatFile(Me.UserContext, Me.InputData.ExcelHojinBeppyoMapData)

        ' 作成されたファイルを表示
        If Not String.IsNullOrEmpty(formatFilePath) Then
            ' The file is opened only when a path was returned; an empty result means nothing was
            ' created to show.
            ProcessUtil.RunFile(formatFilePath, Me, False)
        End If
    End Sub

    ''' <summary>[F3 次へ]の処理を行います。</summary>
    ''' <returns>OK : True , NG : False </returns>
    ''' <remarks></remarks>
    Private Function OpenNextForm() As Boolean
        Dim ret As Boolean = False
        ' Using disposes the dialog once it closes; before showing it, the form hands over the
        ' InputData filled here, including the chosen path.
        Using frm As New frmHtsExcelImportUchiwakeSelect()
            frm.ExcelImportResultData = Me.InputData
            ' Any result other than OK, including Cancel, yields False.
            If DialogResult.OK = FormController.Instance.ShowDialog(frm, Me, Nothing) Then
                ret = True
            Else
                ret = False
            End If
        End Using

        Return ret
    End Function

    ''' <summary>
    ''' 選択したファイルの存在をチェックします。
    ''' </summary>
    ''' <returns>チェックOK：True / チェックNG：False</returns>
    ''' <remarks></remarks>
    Private Function ValidateFilePath() As Boolean
        ' Clears an earlier error mark, so a path that now passes shows no stale error.
        Me.txtImportFile.ClearError()
        Dim filePath As String = Me.txtImportFile.Text

        ' A blank path gets the "not selected" message here instead of reaching the existence
        ' check.
        If String.IsNullOrEmpty(filePath) Then
            UIUtil.ShowMessage(UserContext, "Cmm_Err_NotSelectImportFile", "", "", "", "", "", "")
            Me.txtImportFile.SetError()
            Me.txtImportFile.Select()
            Return False
        End If

        ' A path to a file that was deleted or renamed after browsing fails here.
        If Not File.Exists(filePath) Then
            UIUtil.ShowMessage(UserContext, "Cmm_Err_NotExistsFilePath", "", "", "", "", "", "")
            Me.txtImportFile.SetError()
            Me.txtImportFile.Select()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' シートの存在をチェックします。
    ''' </summary>
    ''' <returns>チェックOK：True / チェックNG：False</returns>
    ''' <remarks></remarks>
    Private Function CreateSheetNameVerifyData() As Boolean
        ' A False result means the workbook lacks the expected sheets; the error is marked on the
        ' path box because it is the only input.
        Dim isTrue As Boolean = HtsExcelExportImportUtil.VerifySheetName(Me.InputData)

        If Not isTrue Then
            UIUtil.ShowMessage(UserContext, "Cmm_Err_NotExistsImportSheet", "", "", "", "", "", "")
            Me.txtImportFile.SetError()
            Me.txtImportFile.Select()
            Return False
        End If
        Return True
    End Function

#End Region

End Class
