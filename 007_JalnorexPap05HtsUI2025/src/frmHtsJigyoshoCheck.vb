' Shows a warning dialog whose text lists the business sites that a business-logic gateway reports
' as having 行政区 errors. On load, ShowMessage reads MessageID and CheckJigyosoInfo, so both must be
' set before the form is shown. ShowMessage pads each row into fixed Shift_JIS byte-width columns.
' The joined rows replace the "JigyoshoName" parameter of the stored message. The Yes and No
' buttons set DialogResult. The text-output button writes the displayed message to a Shift_JIS
' file under the user's application data folder and opens it.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports System.IO
Imports System.Text

''' <summary>
''' HtsJigyoshoCheckDialog のクラスです。
''' </summary>
''' <remarks></remarks>
Public Class frmHtsJigyoshoCheck
	Inherits FormBase

    ''' <summary>
    ''' メッセージID
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>YesNoDialogを使用する画面のみ、設定が必要です</remarks>
    Public Property MessageID As String = String.Empty
    ''' <summary>
    ''' 事業所情報チェック対象
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property CheckJigyosoInfo As HtsJigyoshoInfoData = Nothing

    ''' <summary>
    ''' フォームロードイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MyLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The text box is cleared before ShowMessage fills it, so no earlier message text remains.
        Try
            'メッセージ表示テキストをクリア
            txtMessageShow.Clear()

            '警告のアイコン表示
            picIconShow.Image = ImageList1.Images(2)

            'メッセージの表示
            ShowMessage()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' ダイアログボタンクリックイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub DialogButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnYes.Click, btnNo.Click
        Try
            ' Both buttons share this handler, and sender tells them apart; any other sender falls
            ' into the exception branch and is reported.
            If sender Is btnYes Then
                '［はい］ボタン押下
                DialogResult = Windows.Forms.DialogResult.Yes
            ElseIf sender Is btnNo Then
                '［いいえ］ボタン押下
                DialogResult = Windows.Forms.DialogResult.No
            Else
                '上記以外なら想定外です。
                Throw New NotImplementedException("想定外のボタン押下")
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' テキスト出力ボタンクリックイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub btnTextOutput_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTextOutput.Click
        Try
            '出力したテキストを開くため、手前表示を解除
            Me.TopMost = False

            'テキスト出力パス（アプリケーションデータ内）
            Dim TextOutputPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "JalnorexSoftware\ePAP\事業所情報チェック.txt")

            ' Any previous output is deleted first; if the delete fails, the error is logged and
            ' shown, and nothing is written or opened.
            If System.IO.File.Exists(TextOutputPath) = True Then
                Try
                    File.Delete(TextOutputPath)
                Catch ex As Exception
                    'ERROR
                    Logger.Instance.WriteLine(LogLevel.Error, ex.ToString)
                    UIUtil.ShowErrorMessage("過去に出力されたテキストの削除に失敗しました。")
                    Exit Sub
                End Try
            End If

            ' Shift_JIS is the same encoding used to measure the column widths, so the padded
            ' columns stay aligned in the file.
            File.WriteAllText(TextOutputPath, txtMessageShow.Text, Encoding.GetEncoding("Shift_JIS"))

            ' TopMost was cleared above so that the opened file is not hidden behind this dialog.
            Process.Start(TextOutputPath)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' メッセージを表示します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowMessage()

        '処理クラス
        Dim BusinessLc As New HtsJigyoshoCheckBusinessLogicGW
        ' 行政区エラーの事業所情報のデータを取得
        Dim GyoseikuErrorJigyoshoInfo As HtsJigyoshoInfoData = BusinessLc.GetGyoseikuErrorJigyoshoInfo(UserContext, CheckJigyosoInfo)
        'エラーの事業所数
        Dim JigyoshoCount As Integer = GyoseikuErrorJigyoshoInfo.M_HtsJigyoshoInfo.Rows.Count
        ' StringBuilder にして、初期サイズを 1要素の見込みサイズ x JigyoshoCount にする
        Dim StBLstText As New StringBuilder(43 * JigyoshoCount)
        '「表示用文字列」bitで20以内
        Dim JigyoshoName_DispString As String
        '「市町村」bitで16以内
        Dim Shichoson_DispString As String

        ' Byte counts come from Shift_JIS, where a full-width character counts as 2 bytes and a
        ' half-width one as 1.
        Dim encording As Encoding = Encoding.GetEncoding("Shift_JIS")

        Dim JigyoshoName As String = String.Empty
        Dim Shichoson As String = String.Empty
        '事業所情報行政区エラー分ループ
        For Each row As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow In GyoseikuErrorJigyoshoInfo.M_HtsJigyoshoInfo.Rows

            JigyoshoName = Jalnorex.Pap05.Framework.Library.Strings.MidB(row.JigyoshoName, 1, 20)
            ''''''   Str= 入力されたデータが20度表示され、バイト数を判定する
            JigyoshoName_DispString = JigyoshoName
            ' The name is padded with spaces to 20 bytes: a name of 6 full-width characters is 12
            ' bytes, so 8 spaces are added.
            JigyoshoName_DispString = JigyoshoName_DispString + Microsoft.VisualBasic.Space(20 - encording.GetByteCount(JigyoshoName_DispString))

            Shichoson = Jalnorex.Pap05.Framework.Library.Strings.MidB(row.Shichoson, 1, 16)
            ''''''   Str= 入力されたデータが16度表示され、バイト数を判定する
            Shichoson_DispString = Shichoson
            ' The municipality is padded the same way to 16 bytes, e.g. 5 full-width characters
            ' (10 bytes) get 6 spaces.
            Shichoson_DispString = Shichoson_DispString + Microsoft.VisualBasic.Space(16 - encording.GetByteCount(Shichoson_DispString))

            ' The number is right-aligned in 3 characters, so number 7 becomes "  7."; a
            ' full-width space separates the name and municipality columns, and each row ends with
            ' a newline.
            StBLstText.AppendFormat("{0, 3}.{1}　{2}{3}", row.JigyoshoNumber, JigyoshoName_DispString, Shichoson_DispString, Environment.NewLine)
        Next

        encording = Nothing

        'Dispose
        GyoseikuErrorJigyoshoInfo = Nothing

        Dim paramList() As MessageParameter
        ReDim paramList(0)
        paramList(0) = New MessageParameter
        ' The message template selected by MessageID is expected to contain this parameter name,
        ' which is replaced by the whole row list.
        paramList(0).Parameter = "JigyoshoName"
        paramList(0).ChangeString = StBLstText.ToString
        'メッセージ情報を取得 + メッセージパラメータ
        Dim msgInfoData As MessageInfoData = New FwkMessageInfoLogicGW().GetMessageInfoEX(UserContext, MessageID, paramList)

        ' The resolved message text, with the row list inserted, becomes the dialog body and the
        ' content that the text-output button saves.
        txtMessageShow.DBValue = msgInfoData.MessageContents

        ''Disposeする
        paramList = Nothing
        msgInfoData = Nothing

        StBLstText = Nothing
    End Sub

End Class
