' Loads the first M_HtsB06x24 and M_HtsB06x07 rows into this page's numeric editors, check boxes
' and radio buttons, and runs CalcBeppyo whenever the user changes one of them. On load, the
' editors are grouped into editable, read-only and result arrays, and the editable and result
' editors get their event handlers. SetData then binds each array by matching control names, with
' "txt" removed, to row columns. Leaving the page runs PageCheck, PageSave and SetF9KeyDisable;
' arriving runs a full calculation, SetData and SetF9KeyEnable. The IsSettingData flag is held for
' the whole of SetData, so change handlers skip recalculation while controls are being filled.
#Region "Imports"

Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.Input

#End Region

Partial Public Class frmHtsB06x24
    Inherits frmHtsTreePageBase

#Region "プロパティ"

    ''' <summary>申告書入力データ</summary>
    ''' <value>申告書入力用DataSetオブジェクト</value>
    ''' <returns>申告書入力用DataSet</returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' DirectCast throws InvalidCastException if HtsData holds another type, so every row
            ' lookup on this page depends on the base holding this dataset type.
            Return DirectCast(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

#End Region

#Region "ページ遷移時処理"

    ''' <summary>
    ''' ページ前処理
    ''' </summary>
    ''' <returns>結果(正常fakse、キャンセルtrue)</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        ' GetData runs before CalcControl so the calculation works on the values currently on
        ' screen; returning False lets navigation continue.
        Try
            GetData()
            CalcControl()
            Return False
        Catch ex As Exception
            ' After the error is shown the function ends with no Return, so it yields the Boolean
            ' default, False, and navigation is not cancelled.
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' ページ選択処理
    ''' </summary>
    ''' <returns>結果(正常fakse、キャンセルtrue)</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' A True result from PageCheck is returned at once, so the page is neither saved nor
            ' has F9 disabled in that case.
            If PageCheck() Then Return True

            ' PageSave's own Boolean is ignored here; any error inside it has already been shown
            ' by PageSave itself.
            PageSave()

            ' F9 is disabled on leaving and enabled again by PageAfterSelect after the next
            ' arrival.
            SetF9KeyDisable()

            Return False
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' ページ選択後処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        Try
            '全テーブル計算
            CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

            ' SetData runs after the full-table calculation so the controls show the freshly
            ' calculated row values rather than the ones from before.
            SetData()

            SetF9KeyEnable()

        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "ページ活性・非活性チェック"
    ''' <summary>
    ''' 税率・ページ表示の有無などでページを表示、非表示にする前に呼び出し
    ''' </summary>
    ''' <returns>表示可能な場合はtrue</returns>
    Protected Overrides Function PageCheck() As Boolean
        ' A True result from the base check is passed on without touching the error markers;
        ' otherwise leftover error highlighting on this form is cleared before False is returned.
        If MyBase.PageCheck() = True Then
            Return True
        End If

        ClearErrorField(Me)

        Return False
    End Function
#End Region

#Region "イベント"

    ''' <summary>
    ''' 画面初期表示時に実行されます。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The arrays built here are what SetData and MyDisposed work on, and SetData's For Each
        ' loops would throw NullReferenceException if this handler had not run first. The
        ' read-only array gets no handlers and is used for display only.
        Try

            'コントロールの使用可、非可を設定
            SetEnabled()

            '読み取り専用の数値エディタ配列にオブジェクトを設定
            Me.m_NumericEditorsReadOnly = New JalnorexNumericEditor() _
            {Me.txtKimatsuShihonkinGaku, Me.txtKoyoshaKyuyoGaku, Me.txtHikakuKoyoShaKyuyoGaku _
            , Me.txtShikyuZokaKoyoshaKyuyoZokaGaku, Me.txtChoseiKoyoshaKyuyoGaku, Me.txtChoseiHikakuKoyoshaKyuyoGaku _
            , Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku, Me.txtKeizokuKoyoshaKyuyoShikyuGaku, Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku _
            , Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku, Me.txtHikakuKyoikuKunrenhiGaku, Me.txtKyoikuKunrenhiZokaGaku _
            , Me.txtKojoTaishoKyuyoZokaGaku, Me.txtKoyoshaKyuyoShikyuZokaGaku, Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2 _
            , Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2, Me.txtDai1KuruminEruboshiRate, Me.txtDai1TekiyoZeigakuKojoGendoGaku2 _
            , Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2, Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2, Me.txtDai2KuruminEruboshiRate _
            , Me.txtDai2TekiyoZeigakuKojoGendoGaku2, Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2 _
            , Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2, Me.txtDai3KuruminEruboshiRate, Me.txtDai3TekiyoZeigakuKojoGendoGaku2 _
            , Me.txtHojinTokiKijungaku, Me.txtHojinTokizeiKojoKanogakuResult, Me.txtHojinZeiChokaKoseiGaku _
            , Me.txtTokiZeigakuKojoGaku, Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku, Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku _
            , Me.txtZenkiKurikoshiZeigakukojoKanoGaku, Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku, Me.txtZenkiTokiKurikoshiZeigakuKojoGaku _
            , Me.txtHojinSpecialKojoGaku}

            '数値エディタ配列にオブジェクトを設定
            Me.m_NumericEditors = New JalnorexNumericEditor() _
            {Me.txtKyoikuKunrenhiGaku, Me.txtKoyoshaKyuyoShikyuZokaKojoGaku}

            '数値結果エディタ配列にオブジェクトを設定
            Me.m_ResultNumericEditors = New JalnorexResultNumericEditor() _
            {Me.txtKoyoshaKyuyoShikyuZokaRate, Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate, Me.txtKyoikuKunrenhiZokaRate _
            , Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate, Me.txtHojinZeugakuChoseimaeHojinzeiGaku}


            '数値エディタのバリデータイベントハンドラの作成
            For Each numericEditor As JalnorexNumericEditor In Me.m_NumericEditors
                ' Each editable editor recalculates on Validated. txtKimatsujugyoinSu gets the
                ' same handler separately because it is bound to the M_HtsB06x07 row and is not in
                ' any array.
                AddHandler numericEditor.Validated, New EventHandler(AddressOf NumericEditor_Validated)
            Next
            '年間所得金額算出用従業員数
            AddHandler txtKimatsujugyoinSu.Validated, New EventHandler(AddressOf NumericEditor_Validated)

            '数値結果エディタのイベントハンドラの作成
            For Each resultNumericEditor As JalnorexResultNumericEditor In Me.m_ResultNumericEditors
                ' Each result editor gets four handlers. Enter and Leave switch the F5 key on and
                ' off, Validated recalculates after an edit, and OverWriteCheckedChanged
                ' recalculates when overriding is switched off.
                AddHandler resultNumericEditor.OverWriteCheckedChanged, New JalnorexResultNumericEditor.OverWriteCheckedChangedEventHandler(AddressOf ResultNumericEditor_OverWriteCheckedChanged)
                AddHandler resultNumericEditor.Validated, New EventHandler(AddressOf ResultNumericEditor_Validated)
                AddHandler resultNumericEditor.Enter, New EventHandler(AddressOf ResultNumericEditor_Enter)
                AddHandler resultNumericEditor.Leave, New EventHandler(AddressOf ResultNumericEditor_Leave)
            Next
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 画面終了時に実行されます。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MyDisposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Try
            ' Only the form's references to the three arrays are dropped; the controls themselves
            ' are not touched here.
            Me.m_NumericEditors = Nothing
            Me.m_NumericEditorsReadOnly = Nothing
            Me.m_ResultNumericEditors = Nothing
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F5キーが押下された時に呼ばれます。
    ''' 押されたときにOverWriteの切替を行います
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF5KeyDown()
        Try
            ' F5Enabled is True only between ResultNumericEditor_Enter and
            ' ResultNumericEditor_Leave, so F5 has effect only while a result editor has focus.
            If UclBaseFunction.F5Enabled = False Then
                Return
            End If

            ' The type check guards the DirectCast. IsOverWrite is simply inverted, so pressing F5
            ' twice returns the editor to its earlier state.
            If TypeOf ActiveControl Is JalnorexResultNumericEditor Then
                With DirectCast(ActiveControl, JalnorexResultNumericEditor)
                    .IsOverWrite = Not .IsOverWrite
                End With
            End If

        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 結果数値エディタが選択された時の処理です。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ResultNumericEditor_Enter(ByVal sender As Object, ByVal e As EventArgs)

        Try
            ' The function key label is set here, so F5 shows 上書切替 only while a result editor is
            ' focused.
            UclBaseFunction.F5Enabled = True
            UclBaseFunction.F5KeyText = "上書切替"
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 結果数値エディタが選択解除された時の処理です。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ResultNumericEditor_Leave(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ' Leaving the result editor removes both the F5 function and its label, so F5 stops
            ' working as soon as focus moves to any other control.
            UclBaseFunction.F5Enabled = False
            UclBaseFunction.F5KeyText = String.Empty
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 結果数値エディタの上書き状態が変わったときに呼ばれます。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResultNumericEditor_OverWriteCheckedChanged()
        Try
            ' SetData assigns IsOverWrite on every result editor while IsSettingData is True; any
            ' change notice raised during that load is ignored here rather than recalculating.
            If IsSettingData Then
                Return
            End If

            Dim resultNumericEditor As JalnorexResultNumericEditor
            ' This event carries no sender, so the editor is taken from ActiveControl. A change on
            ' an editor that does not have focus is not acted on.
            If TypeOf ActiveControl Is JalnorexResultNumericEditor Then
                resultNumericEditor = DirectCast(ActiveControl, JalnorexResultNumericEditor)
                ' Only switching override off recalculates, so the computed value is restored;
                ' switching it on does nothing here and leaves the current value in place.
                If Not resultNumericEditor.IsOverWrite Then
                    CalcBeppyo()
                End If
            End If
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 結果数値エディタの値が変わった時に呼ばれます
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ResultNumericEditor_Validated(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim numericEditor As JalnorexResultNumericEditor = DirectCast(sender, JalnorexResultNumericEditor)

            ' Modified is cleared after CalcBeppyo, so a later Validated with no new edit, such as
            ' tabbing through the field again, does not recalculate a second time.
            If numericEditor.Modified Then
                CalcBeppyo()
                numericEditor.Modified = False
            End If
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 数値エディタの値が変わった時に呼ばれます
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub NumericEditor_Validated(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim numericEditor As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)

            ' This handler is shared by the editable editors and txtKimatsujugyoinSu, so the
            ' sender cast relies on each of them being a JalnorexNumericEditor.
            If numericEditor.Modified Then
                CalcBeppyo()
                numericEditor.Modified = False
            End If
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' PreviewKeyDownイベントハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKimatsujugyoinSu_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtKimatsujugyoinSu.PreviewKeyDown
        Try
            ' Enter, or Tab without Shift, recalculates on the key press itself. Clearing Modified
            ' afterwards means the Validated handler also attached to this editor finds nothing to
            ' do, so the edit is calculated once. Shift+Tab and mouse moves are left to that
            ' Validated handler.
            If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                If e.Shift = False Then
                    If txtKimatsujugyoinSu.Modified = True Then
                        CalcBeppyo()

                        txtKimatsujugyoinSu.Modified = False
                    End If
                End If
            End If
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 要除外のチェックボックスがチェック変更された時に呼ばれます
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkMultiStakeHolderKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMultiStakeHolderKbn.CheckedChanged
        Try
            ' This guard stops CalcBeppyo while SetData copies MultiStakeHolderKbn into Checked,
            ' or forces it to False.
            If IsSettingData Then
                Return
            End If
            CalcBeppyo()
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 課税所得金額に対する法人税の税率が警告チェックボックスがチェックされた時に呼ばれます。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkKuruminEruboshiRateGaitoKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDai1KuruminEruboshiRateGaitoKbn.CheckedChanged, chkDai2KuruminEruboshiRateGaitoKbn.CheckedChanged, chkDai3KuruminEruboshiRateGaitoKbn.CheckedChanged
        Try
            ' One handler serves the Dai1, Dai2 and Dai3 check boxes, each guarded by
            ' IsSettingData because SetData assigns all three.
            If IsSettingData Then
                Return
            End If
            CalcBeppyo()
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 適用区分ラジオボタン（継続換のみ）が変わった時に呼ばれます
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optTekiyoKbn2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTekiyoKbn20.CheckedChanged, optTekiyoKbn21.CheckedChanged, optTekiyoKbn22.CheckedChanged
        Try

            ' CheckedChanged fires on both the button being cleared and the one being set. Acting
            ' only on the checked one gives a single CalcBeppyo per switch; for example, moving
            ' from optTekiyoKbn20 to optTekiyoKbn21 runs it once, for optTekiyoKbn21.
            If DirectCast(sender, JalnorexRadioButton).Checked Then
                If IsSettingData Then
                    Return
                End If
                CalcBeppyo()
            End If

        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' 画面にデータをセットします。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()

        Try
            ' The Finally block resets IsSettingData even if a lookup throws. There is no Catch
            ' here, so exceptions reach the caller, such as PageAfterSelect, which shows them.
            Me.IsSettingData = True

            ' Both lookups take row 0, so each table must hold at least one row or the indexer
            ' throws.
            Dim htsB06x24Row As HtsB06x24Data.M_HtsB06x24Row = ShinkokushoInputData.HtsB06x24Data.M_HtsB06x24(0)
            Dim htsB06x07Row As HtsB06x07Data.M_HtsB06x07Row = ShinkokushoInputData.HtsB06x07Data.M_HtsB06x07(0)

            'HTS上の20:適用区分注記の表示を解除した為、条件を元画面(21・22)と同じにする
            If (htsB06x24Row.KimatsuShihonkinGaku >= 1000000000 AndAlso htsB06x07Row.KimatsujugyoinSu >= 1000) _
            OrElse htsB06x07Row.KimatsujugyoinSu > 2000 Then
                ' Example: capital of 1,000,000,000 with 1,000 employees, or any capital with
                ' 2,001 employees, shows the box with its stored value. Capital of 1,000,000,000
                ' with 999 employees hides the box and forces Checked to False, so a hidden box
                ' never shows a stored True.
                chkMultiStakeHolderKbn.Visible = True
                chkMultiStakeHolderKbn.Checked = htsB06x24Row.MultiStakeHolderKbn
            Else
                chkMultiStakeHolderKbn.Visible = False
                chkMultiStakeHolderKbn.Checked = False
            End If

            If htsB06x24Row.TekiyoKahiKbn = False Then
                ' The Boolean TekiyoKahiKbn is shown as text: False is displayed as 否 and True as
                ' 可.
                txtTekiyoKahiKbn.DBValue = "否"
            Else
                txtTekiyoKahiKbn.DBValue = "可"
            End If

            ' The first branch ignores the stored TekiyoKbn2. When ChushoKigyoKbn is False and
            ' there are more than 2000 employees, optTekiyoKbn20 is checked even if Dai3ko was
            ' saved. If TekiyoKbn2 matches none of Dai1ko, Dai2ko or Dai3ko, no button is set and
            ' the previous selection stays.
            If ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ChushoKigyoKbn = False AndAlso htsB06x07Row.KimatsujugyoinSu > 2000 Then
                optTekiyoKbn20.Checked = True
            ElseIf htsB06x24Row.TekiyoKbn2 = Dai1ko Then
                optTekiyoKbn20.Checked = True
            ElseIf htsB06x24Row.TekiyoKbn2 = Dai2ko Then
                optTekiyoKbn21.Checked = True
            ElseIf htsB06x24Row.TekiyoKbn2 = Dai3ko Then
                optTekiyoKbn22.Checked = True
            End If

            chkDai1KuruminEruboshiRateGaitoKbn.Checked = htsB06x24Row.Dai1KuruminEruboshiRateGaitoKbn
            chkDai2KuruminEruboshiRateGaitoKbn.Checked = htsB06x24Row.Dai2KuruminEruboshiRateGaitoKbn
            chkDai3KuruminEruboshiRateGaitoKbn.Checked = htsB06x24Row.Dai3KuruminEruboshiRateGaitoKbn

            'ユーザー入力用のコントロールにデータをセット
            Me.ShowDataToNumericEditor(Me.m_NumericEditors, htsB06x24Row)
            ' The read-only editors are filled from the same row by the same name rule, after the
            ' editable ones.
            Me.ShowDataToNumericEditor(Me.m_NumericEditorsReadOnly, htsB06x24Row)

            '結果用コントロールにデータをセット
            Me.ShowDataToResultNumericEditor(Me.m_ResultNumericEditors, htsB06x24Row)

            'ネームドユーザー入力用のコントロールにデータをセット(一部例外あり)
            SetNValue(Me.txtKimatsujugyoinSu, htsB06x07Row.NKimatsujugyoinSu)

            htsB06x24Row = Nothing
            htsB06x07Row = Nothing

            'コントロールの使用可、非可を設定
            SetEnabled()

        Finally
            Me.IsSettingData = False
        End Try

    End Sub

    '''<summary>
    ''' 画面に取得した数値結果コントロールを画面にSet
    ''' </summary>
    ''' <param name="targetControls">画面の数値結果コントロールの配列</param>
    ''' <param name="sourceDataRow"></param>
    ''' <remarks></remarks>
    Private Sub ShowDataToResultNumericEditor(ByVal targetControls() As JalnorexResultNumericEditor, ByVal sourceDataRow As DataRow)
        Dim columnName As String = String.Empty

        '入力結果用数値コントロールデータバインド
        For Each resultNumericEditor As JalnorexResultNumericEditor In targetControls
            ' The column name is the control name with every "txt" removed; for example,
            ' txtKyoikuKunrenhiZokaRate reads column KyoikuKunrenhiZokaRate. Renaming a control
            ' without a matching column makes the DataRow indexer throw ArgumentException.
            columnName = resultNumericEditor.Name.Replace("txt", String.Empty)

            SetNValue(resultNumericEditor, sourceDataRow(columnName))

            ' The override flag comes from a sibling column with Kbn appended, such as
            ' KyoikuKunrenhiZokaRateKbn, and is passed through NullReplace.NBool before it is
            ' assigned.
            resultNumericEditor.IsOverWrite = NullReplace.NBool(sourceDataRow(columnName + "Kbn"))
        Next

    End Sub

    '''<summary>
    ''' 画面に取得した数値コントロールを画面にSet
    ''' </summary>
    ''' <param name="targetControls">画面の数値コントロールの配列</param>
    ''' <param name="sourceDataRow"></param>
    ''' <remarks></remarks>
    Private Sub ShowDataToNumericEditor(ByVal targetControls() As JalnorexNumericEditor, ByVal sourceDataRow As DataRow)

        '入力結果用数値コントロールデータバインド
        For Each numericEditor As JalnorexNumericEditor In targetControls
            ' The same name rule as for result editors applies, but without a Kbn column, so every
            ' control in the array needs exactly one matching column in the row.
            SetNValue(numericEditor, sourceDataRow(numericEditor.Name.Replace("txt", String.Empty)))
        Next

    End Sub

#End Region

End Class
