' Dialog that lists a municipality's nine Hojinkintowari amounts and, on OK, writes the one
' numbered in txtNoSelect into the M_HtsC20Meisai table of the shared input data. IsAffirm must be
' called first: DataCheck checks the code and looks up one municipal row and two prefecture-level
' rows, keeps them in fields, and only on success opens the dialog. On load, SetData fills the
' labels and grid from the municipal row. On OK, PageCheck decides whether a message about
' non-uniform values is shown, then GetData updates or creates the detail row; Closing drops the
' looked-up rows.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTabControl
Imports GrapeCity.Win.Input


<Framework.Library.Attribute.ClassVersionAttribute("1.8.0")>
Public Class frmHtsC20RitsuInyo
    Inherits FormBase

#Region "変数"
    ''' <summary>
    ''' Set only by DataCheck, so they are Nothing unless IsAffirm ran first; Load, PageCheck and
    ''' GetDataC20RitsuInyo all read them, and GetDataC20RitsuInyo and PageCheck dereference
    ''' RowZeiritsu without a null check.
    ''' </summary>
    Private RowZeiritsu As HtsZeiritsuShiChosonData.M_HtsZeiritsuShiChosonRow
    Private RowJigyoZeiritsu As HtsZeiritsuJigyoData.M_HtsZeiritsuJigyoRow
    Private RowJigyoGHZeiritsu As HtsZeiritsuJigyoGHData.M_HtsZeiritsuJigyoGHRow

    '画面終了時に一覧データを設定したか
    Protected IsSettingData As Boolean
#End Region

#Region "プロパティ"

    ''' <summary>
    ''' Casts DataHolder on every read, so DataHolder must be an HtsShinkokushoInputDataHolder or
    ''' the cast throws.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            Return CType(DataHolder, HtsShinkokushoInputDataHolder).ShinkokushoInputData
        End Get
    End Property

#End Region

#Region "イベント"

    ''' <summary>
    ''' 画面間の情報受け渡し
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmHtsC20RitsuInyo_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        Try
            ' The grid is set up and filled only when both the input data and its municipal rate
            ' data exist; the fixed guide text below is loaded in either case.
            If Not ShinkokushoInputData Is Nothing Then
                If Not ShinkokushoInputData.HtsZeiritsuShiChosonData Is Nothing Then

                    ' Enter does not move focus and Tab moves between cells rather than leaving
                    ' the grid, before InitCell resets the grid's cell state.
                    shtShityosonminzeiSelect.Controller.IsFocusMoveOnEnter = False
                    shtShityosonminzeiSelect.Controller.IsCellMoveOnTab = True
                    shtShityosonminzeiSelect.Controller.IsMoveOnTab = False
                    shtShityosonminzeiSelect.Controller.InitCell()

                    'フォームに入っている情報の取得
                    SetData()
                End If
            End If
            '固定ガイドのフォントと取得
            Me.lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily, HtsCommon.GetKoteiGuideFontSize)
            ' The guide text is looked up by this form's Name.
            Dim guide As New HtsFixGuideLogicGW
            Dim data As HtsFixGuideData = guide.GetGuideData(UserContext, Me.Name)
            Me.lblKoteiGuide.Text = data.GetGuideinfo(Me.Name)
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex))
        End Try


    End Sub
    ''' <summary>
    ''' フォーム終了処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsC20RitsuInyo_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Clearing the rows means a later IsAffirm call must run DataCheck again before the dialog
        ' can use them.
        Try
            'データセットの解放
            RowZeiritsu = Nothing
            RowJigyoZeiritsu = Nothing
            RowJigyoGHZeiritsu = Nothing

        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex))
        End Try
    End Sub

    ''' <summary>
    ''' OKボタンクリックイベント
    ''' </summary>
    ''' <param name="sender">イベントのソース</param>
    ''' <param name="e">イベント データを含んでいるイベント オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            ' With no number entered, OK writes nothing and just closes the form.
            If Me.txtNoSelect.Text = "" Then
            Else
                ' GetData runs on both branches; PageCheck only decides whether the information
                ' message is shown first.
                If PageCheck() Then
                    HtsCommon.ShowGetInfomationMessage(UserContext, "Hts_Con_Zeiritsu")
                    'フォームの情報を設定
                    GetData()
                Else
                    'フォームの情報を設定
                    GetData()
                End If
            End If

            ' Reached on the empty and the non-empty path, but not when an exception is thrown
            ' above, which leaves the form open after the error message.
            Me.Close()

        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex))
        End Try

    End Sub

    ''' <summary>
    ''' ボタン上でキーを押した時に発生するイベント
    ''' </summary>
    ''' <param name="sender">イベントのソース</param>
    ''' <param name="e">イベント データを含んでいるイベント オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub btnOK_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnOk.KeyDown
        Try
            ' Enter on the button does the same work as a click; other keys are ignored.
            If e.KeyCode = Keys.Enter Then
                If Me.txtNoSelect.Text = "" Then
                Else
                    If PageCheck() Then
                        HtsCommon.ShowGetInfomationMessage(UserContext, "Hts_Con_Zeiritsu")
                        'フォームの情報を設定
                        GetData()
                    Else
                        'フォームの情報を設定
                        GetData()
                    End If
                End If

                Me.Close()
            End If

        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex))
        End Try

    End Sub

    ''' <summary>
    ''' キャンセルボタンクリックイベント
    ''' </summary>
    ''' <param name="sender">イベントのソース</param>
    ''' <param name="e">イベント データを含んでいるイベント オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex))
        End Try

    End Sub
    ''' <summary>
    ''' ボタン上でキーを押した時に発生するイベント
    ''' </summary>
    ''' <param name="sender">イベントのソース</param>
    ''' <param name="e">イベント データを含んでいるイベント オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub btnCancel_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnCancel.KeyDown
        Try
            ' Only Enter closes; any other key is passed by.
            If e.KeyCode = Keys.Enter Then
                Me.Close()
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex))
        End Try

    End Sub
#End Region

#Region "データセット"

    ''' <summary>
    ''' データセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        ' The flag is up while the screen is filled, so a GetData call in that time writes nothing
        ' back to the detail table.
        IsSettingData = True
        'データセット
        SetDataC20RitsuInyo()
        IsSettingData = False
    End Sub

    ''' <summary>
    ''' 画面にデータを設定します。
    ''' </summary>
    Private Sub SetDataC20RitsuInyo()

        Dim i As Integer
        ' Without a municipal row, the labels and grid keep their current contents.
        If Not RowZeiritsu Is Nothing Then
            With RowZeiritsu
                If .IsTodofukenNameNull Then
                    lblTodofukenMeisho.Text = ""
                Else
                    lblTodofukenMeisho.Text = .TodofukenName.ToString
                End If

                If .IsShikuchosonNameNull Then
                    lblShikuTyosonMeisho.Text = ""
                Else
                    lblShikuTyosonMeisho.Text = .ShikuchosonName.ToString
                End If

                ' Nine entries, Hojinkintowari1 to Hojinkintowari9, go to grid positions with
                ' second index 0 to 8; for example i = 2 reads Hojinkintowari3 and
                ' Hojinkintowari3FukinitsuKbn.
                For i = 0 To 8
                    ' Position (0, i) gets the mark only when the flag is set; a cleared flag
                    ' leaves that cell as it was.
                    If NBool(.Item("Hojinkintowari" & (i + 1).ToString & "FukinitsuKbn")) Then
                        HtsCommon.SetNValue(shtShityosonminzeiSelect, New Position(0, i), "不")
                    End If
                    ' Position (1, i) always gets the amount.
                    HtsCommon.SetNValue(shtShityosonminzeiSelect, New Position(1, i), .Item("Hojinkintowari" & (i + 1).ToString))

                Next

            End With
        End If

    End Sub

#End Region

    ''' <summary>
    ''' 画面の情報を書き込む処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()
        ' Skipped while SetData is filling the screen, so filling never triggers a write-back.
        If IsSettingData = True Then Exit Sub
        GetDataC20RitsuInyo()
    End Sub
    ''' <summary>
    ''' 画面の情報を書き込む処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataC20RitsuInyo()

        Dim row As HtsC20MeisaiData.M_HtsC20MeisaiRow
        Dim i As Integer
        ' A new row is added only after its values are set, so it is still detached when the
        ' check further down runs.
        For i = 0 To ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.Count - 1
            ' Codes are compared after trimming, and the loop does not stop at a match, so with
            ' duplicates the last matching row is the one updated.
            If Trim(ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai(i).ShikuchosonCode) = Trim(RowZeiritsu.ShikuchosonCode) Then
                row = ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai(i)
            End If
        Next
        ' With no row of the municipality (or none at all), a new row is built.
        If row Is Nothing Then
            ' The new row takes the code zero-padded to six digits, the same form DataCheck uses
            ' for its lookup, e.g. Code 13101 gives "013101".
            row = ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.NewM_HtsC20MeisaiRow
            row.JimushoID = UserContext.JimushoID
            row.ShikuchosonCode = ShinkokushoInputData.Code.ToString("000000")
        End If



        ' Both standard-rate fields get the same Hojinzeiwari value, and the amount is the chosen
        ' column times 1000: with txtNoSelect "3" and Hojinkintowari3 = 50, NKintoGaku becomes
        ' 50000.
        With row

            '法人住民税【標準税率】
            .NKazeiStandardHojinZeiritsu = RowZeiritsu.NHojinzeiwari
            '法人住民税（道府県民税）【標準税率】マルチ用
            .NKazeiStandardHojinZeiritsuMulti = RowZeiritsu.NHojinzeiwari
            '法人均等割額(円)
            .NKintoGaku = CDec(RowZeiritsu.Item("Hojinkintowari" & txtNoSelect.Text)) * 1000

        End With

        ' An existing row is already in the table and is only updated; a new row is added once.
        If row.RowState = System.Data.DataRowState.Detached Then
            ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.AddM_HtsC20MeisaiRow(row)
        End If

    End Sub
    ''' <summary>
    ''' 市区町村課税情報から、歳入入力選択された法人均等割が不均一かチェックする
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function PageCheck() As Boolean

        ' With an empty selection no branch returns a value, so the function yields False; the OK
        ' handlers never call it in that case.
        If Me.txtNoSelect.Text <> "" Then

            ' Text that is not a whole number throws here, and the caller's Catch shows it as an
            ' error.
            Dim NumberSelect As Integer = Integer.Parse(Me.txtNoSelect.Text)

            '市区町村課税情報
            If NBool(RowZeiritsu.Item("Hojinkintowari" & Me.txtNoSelect.Text & "FukinitsuKbn")) Then
                Return True
            End If

            ' The Hojinzeiwari flag counts regardless of which number was chosen.
            If NBool(RowZeiritsu.Item("HojinzeiwariFukinitsuKbn")) Then
                Return True
            End If

            If RowJigyoZeiritsu IsNot Nothing Then
                ' The prefecture row is checked only for numbers below 8, e.g. 7 reads
                ' Zeiritsu7FukinitsuKbn while 8 and 9 skip it.
                If NumberSelect < 8 Then
                    If NBool(RowJigyoZeiritsu.Item("Zeiritsu" & Me.txtNoSelect.Text & "FukinitsuKbn")) Then
                        Return True
                    End If
                End If
            End If

            If RowJigyoGHZeiritsu IsNot Nothing Then
                ' The GH row uses a lower limit: only numbers below 7 are checked.
                If NumberSelect < 7 Then
                    If NBool(RowJigyoGHZeiritsu.Item("Zeiritsu" & Me.txtNoSelect.Text & "FukinitsuKbn")) Then
                        Return True
                    End If
                End If
            End If

            ' False means no flag on any checked row was set, so OK writes the data without the
            ' message.
            Return False

        End If


    End Function


    ''' <summary> 
    ''' チェック処理 
    ''' </summary> 
    ''' <returns>処理の可否（True が異常、False が正常）</returns> 
    ''' <remarks></remarks> 
    Protected Function DataCheck(ByVal holder As HtsShinkokushoInputDataHolder, ByVal context1 As UserContextData) As Boolean
        ' Codes outside 1 to 999999 cannot form a six-digit code. True means an error here, the
        ' reverse of the usual sense.
        If holder.ShinkokushoInputData.Code <= 0 OrElse holder.ShinkokushoInputData.Code > 999999 Then
            HtsCommon.ShowGetErrorMessage(UserContext, "Hts_Err_Quotation")
            Return True
        End If

        '市区町村課税情報
        If 0 < holder.ShinkokushoInputData.HtsZeiritsuShiChosonData.M_HtsZeiritsuShiChoson.Count Then
            ' The key is the office ID plus the code zero-padded to six digits.
            RowZeiritsu = holder.ShinkokushoInputData.HtsZeiritsuShiChosonData.M_HtsZeiritsuShiChoson.FindByJimushoIDShikuchosonCode(context1.JimushoID, holder.ShinkokushoInputData.Code.ToString("000000"))

            If RowZeiritsu Is Nothing Then
                HtsCommon.ShowGetErrorMessage(UserContext, "Hts_Err_Quotation")
                Return True
            End If
        Else
            ' An empty municipal table is treated the same as a missing row.
            HtsCommon.ShowGetErrorMessage(UserContext, "Hts_Err_Quotation")
            Return True
        End If

        '事業所税率情報
        If 0 < holder.ShinkokushoInputData.HtsZeiritsuJigyoData.M_HtsZeiritsuJigyo.Count Then
            ' The prefecture key is the first two digits of the padded code, e.g. 13101 becomes
            ' "013101" and then "01". No match or an empty table leaves the field as it was, and
            ' PageCheck then skips this row if it is Nothing.
            RowJigyoZeiritsu = holder.ShinkokushoInputData.HtsZeiritsuJigyoData.M_HtsZeiritsuJigyo.FindByJimushoIDTodofukenCode(context1.JimushoID, holder.ShinkokushoInputData.Code.ToString.PadLeft(6, "0"c).Substring(0, 2))
        End If

        '事業所税率情報GH
        If 0 < holder.ShinkokushoInputData.HtsZeiritsuJigyoGHData.M_HtsZeiritsuJigyoGH.Count Then
            ' Same two-digit key as the row above, looked up in the GH table.
            RowJigyoGHZeiritsu = holder.ShinkokushoInputData.HtsZeiritsuJigyoGHData.M_HtsZeiritsuJigyoGH.FindByJimushoIDTodofukenCode(context1.JimushoID, holder.ShinkokushoInputData.Code.ToString.PadLeft(6, "0"c).Substring(0, 2))
        End If


        ' False means success; both prefecture-level rows are optional.
        Return False

    End Function

    ''' <summary>
    ''' チェック処理を行います。
    ''' </summary>
    ''' <param name="owner"></param>
    ''' <param name="dHolder"></param>
    ''' <param name="context"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function IsAffirm(ByVal owner As FormBase, ByVal dHolder As HtsShinkokushoInputDataHolder, ByVal context As UserContextData) As Boolean
        Try
            ' The dialog opens only when DataCheck reports no error, and dHolder is passed along
            ' with the owner.
            If Not DataCheck(dHolder, context) Then
                'フォーム間移行処理
                FormController.Instance.ShowDialog(Me, owner, dHolder)
            End If
            ' True comes back whether or not the dialog was shown; only an exception leaves the
            ' function without a Return, giving False.
            Return True
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex))
        End Try
    End Function
End Class
