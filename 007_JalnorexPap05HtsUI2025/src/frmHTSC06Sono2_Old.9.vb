' Fills the result text boxes of a tax-form page from the M_HtsC06Sono2 row selected by
' nowToDoFuKen.editRow, and sets up several Tokyo-related boxes depending on whether the trimmed
' prefecture combo text equals Syuto. Each Settxt method first reads the box's result text state.
' In ResultInput it reloads the value saved in the current row. Otherwise it takes a default from
' another source, such as the first M_HtsChihoBasicInfo row, FwkKomonsakiUtil or the first
' M_CmmKomonsakiInfo row. getTextState and SetResultTextStateChk turn a Boolean into ResultInput
' or ResultDeemSet and apply it only when it differs. The setters index M_HtsC06Sono2 by editRow,
' and GetData runs the load only when editRow is not negative.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsC06Sono2_Old
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '-----------------------------------------------------------------------------
    '　フィールド定数宣言
    '-----------------------------------------------------------------------------

    '-----------------------------------------------------------------------------
    '　コントロール設定処理
    '-----------------------------------------------------------------------------
    ''' <summary>
    ''' [ｾｯﾄ計]  確定当期事業税額
    ''' </summary>
    Private Sub SettxtKakuteiToukiJigyoZeiGaku()
        ' The branch depends on the box's current result text state, but both branches load
        ' NKakuteiToukiJigyoZeiGaku from the current row, so the text state never changes the
        ' value shown here.
        If UIUtil.TextState.ResultInput.Equals(GetResultTextState(txtKakuteiToukiJigyoZeiGaku)) Then
            SetNValue(txtKakuteiToukiJigyoZeiGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKakuteiToukiJigyoZeiGaku)
        Else
            SetNValue(txtKakuteiToukiJigyoZeiGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKakuteiToukiJigyoZeiGaku)
        End If
    End Sub

    ''' <summary>
    ''' [ｾｯﾄ計]   D.地方経済臨時緩和措置
    ''' </summary>
    Private Sub SettxtD1NofuJigyoZeiShotokuwariGaku()
        ' Same pattern as above: both branches read ND1NofuJigyoZeiShotokuwariGaku from the row at
        ' editRow.
        If UIUtil.TextState.ResultInput.Equals(GetResultTextState(txtD1NofuJigyoZeiShotokuwariGaku)) Then
            SetNValue(txtD1NofuJigyoZeiShotokuwariGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).ND1NofuJigyoZeiShotokuwariGaku)
        Else
            SetNValue(txtD1NofuJigyoZeiShotokuwariGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).ND1NofuJigyoZeiShotokuwariGaku)
        End If

    End Sub

    ''' <summary>
    ''' [ｾｯﾄ計]   D.地方経済臨時緩和措置
    ''' </summary>
    Private Sub SettxtD1NofuJigyoZeiFukakachiGaku()
        ' Both branches load ND1NofuJigyoZeiFukakachiGaku, so the state check has no effect on the
        ' value shown.
        If UIUtil.TextState.ResultInput.Equals(GetResultTextState(txtD1NofuJigyoZeiFukakachiGaku)) Then
            SetNValue(txtD1NofuJigyoZeiFukakachiGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).ND1NofuJigyoZeiFukakachiGaku)
        Else
            SetNValue(txtD1NofuJigyoZeiFukakachiGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).ND1NofuJigyoZeiFukakachiGaku)
        End If

    End Sub

    ''' <summary>
    ''' [ｾｯﾄ計]   D.地方経済臨時緩和措置
    ''' </summary>
    Private Sub SettxtD1NofuJigyoZeiShihonGaku()
        ' Both branches load ND1NofuJigyoZeiShihonGaku from the current row.
        If UIUtil.TextState.ResultInput.Equals(GetResultTextState(txtD1NofuJigyoZeiShihonGaku)) Then
            SetNValue(txtD1NofuJigyoZeiShihonGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).ND1NofuJigyoZeiShihonGaku)
        Else
            SetNValue(txtD1NofuJigyoZeiShihonGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).ND1NofuJigyoZeiShihonGaku)
        End If

    End Sub

    ''' <summary>
    ''' [ｾｯﾄ計]   D.地方経済臨時緩和措置
    ''' </summary>
    Private Sub SettxtD3NofuJigyoZeiShotokuwariGaku()
        ' Both branches load D3NofuJigyoZeiShotokuwariGaku from the current row.
        If UIUtil.TextState.ResultInput.Equals(GetResultTextState(txtD3NofuJigyoZeiShotokuwariGaku)) Then
            SetNValue(txtD3NofuJigyoZeiShotokuwariGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).D3NofuJigyoZeiShotokuwariGaku)
        Else
            SetNValue(txtD3NofuJigyoZeiShotokuwariGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).D3NofuJigyoZeiShotokuwariGaku)
        End If

    End Sub

    ''' <summary>
    ''' [ｾｯﾄ計]   D.地方経済臨時緩和措置
    ''' </summary>
    Private Sub SettxtD3NofuJigyoZeiFukakachiGaku()
        ' Both branches load D3NofuJigyoZeiFukakachiGaku from the current row.
        If UIUtil.TextState.ResultInput.Equals(GetResultTextState(txtD3NofuJigyoZeiFukakachiGaku)) Then
            SetNValue(txtD3NofuJigyoZeiFukakachiGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).D3NofuJigyoZeiFukakachiGaku)
        Else
            SetNValue(txtD3NofuJigyoZeiFukakachiGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).D3NofuJigyoZeiFukakachiGaku)
        End If

    End Sub

    ''' <summary>
    ''' [ｾｯﾄ計]   D.地方経済臨時緩和措置
    ''' </summary>
    Private Sub SettxtD3NofuJigyoZeiShihonGaku()
        ' Both branches load D3NofuJigyoZeiShihonGaku from the current row.
        If UIUtil.TextState.ResultInput.Equals(GetResultTextState(txtD3NofuJigyoZeiShihonGaku)) Then
            SetNValue(txtD3NofuJigyoZeiShihonGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).D3NofuJigyoZeiShihonGaku)
        Else
            SetNValue(txtD3NofuJigyoZeiShihonGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).D3NofuJigyoZeiShihonGaku)
        End If

    End Sub

    ''' <summary>
    ''' [ｾｯﾄ計]   D.地方経済臨時緩和措置
    ''' </summary>
    Private Sub SettxtD3NofuJigyoZeiShunyuGaku()
        ' Both branches load D3NofuJigyoZeiShunyuGaku from the current row.
        If UIUtil.TextState.ResultInput.Equals(GetResultTextState(txtD3NofuJigyoZeiShunyuGaku)) Then
            SetNValue(txtD3NofuJigyoZeiShunyuGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).D3NofuJigyoZeiShunyuGaku)
        Else
            SetNValue(txtD3NofuJigyoZeiShunyuGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).D3NofuJigyoZeiShunyuGaku)
        End If

    End Sub

    ''' <summary>
    ''' [ｾｯﾄ計]   　還付中間納付額　
    ''' </summary>
    Private Sub SettxtKanpuchukanNofuGaku()
        ' Both branches load NKanpuchukanNofuGaku from the current row.
        If UIUtil.TextState.ResultInput.Equals(GetResultTextState(txtKanpuchukanNofuGaku)) Then
            SetNValue(txtKanpuchukanNofuGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKanpuchukanNofuGaku)
        Else
            SetNValue(txtKanpuchukanNofuGaku, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKanpuchukanNofuGaku)
        End If

    End Sub

    ''' <summary>
    ''' [ｾｯﾄ計]  　還付金融機関
    ''' </summary>
    Private Sub SettxtKampuKinyuBankName()
        ' In ResultInput the box shows the value saved for this prefecture. Otherwise the default
        ' comes from the first M_HtsChihoBasicInfo row, so every prefecture shares the same
        ' fallback.
        If UIUtil.TextState.ResultInput.Equals(GetResultTextState(txtKampuKinyuBankName)) Then
            SetNValue(txtKampuKinyuBankName, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKampuKinyuBankName)
        Else
            ' An empty M_HtsChihoBasicInfo table skips the assignment, which leaves the box
            ' holding whatever it had, rather than indexing row 0.
            If 0 < ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
                SetNValue(txtKampuKinyuBankName, ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).NKampuKinyuBankName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' [ｾｯﾄ計]　　還付金融機関
    ''' </summary>
    Private Sub SettxtKampuKinyuShitenName()
        ' Same split as the bank name: the saved row value is used in ResultInput, otherwise the
        ' first M_HtsChihoBasicInfo row.
        If UIUtil.TextState.ResultInput.Equals(GetResultTextState(txtKampuKinyuShitenName)) Then
            SetNValue(txtKampuKinyuShitenName, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKampuKinyuShitenName)
        Else
            ' The count check guards index 0. With no rows, the box is left unchanged.
            If 0 < ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
                SetNValue(txtKampuKinyuShitenName, ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).NKampuKinyuShitenName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' [ｾｯﾄ計]  　還付金融機関
    ''' </summary>
    Private Sub SettxtKampuKinyuYokinName()
        ' The saved row value is used in ResultInput. Otherwise the first M_HtsChihoBasicInfo row
        ' is used when one exists.
        If UIUtil.TextState.ResultInput.Equals(GetResultTextState(txtKampuKinyuYokinName)) Then
            SetNValue(txtKampuKinyuYokinName, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKampuKinyuYokinName)
        Else
            If 0 < ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
                SetNValue(txtKampuKinyuYokinName, ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).NKampuKinyuYokinName)
            End If
        End If

    End Sub

    ''' <summary>
    ''' [ｾｯﾄ計]  　還付金融機関
    ''' </summary>
    Private Sub SettxtKampuKinyuKozaNumber()
        ' The saved row value is used in ResultInput. Otherwise the first M_HtsChihoBasicInfo row
        ' is used when one exists, and an empty table leaves the box untouched.
        If UIUtil.TextState.ResultInput.Equals(GetResultTextState(txtKampuKinyuKozaNumber)) Then
            SetNValue(txtKampuKinyuKozaNumber, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKampuKinyuKozaNumber)
        Else
            If 0 < ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
                SetNValue(txtKampuKinyuKozaNumber, ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).NKampuKinyuKozaNumber)
            End If
        End If
    End Sub


    ''' <summary>
    ''' [ｾｯﾄ計]  事務所名
    ''' </summary>
    Private Sub SettxtJimushoName()
        ' In ResultInput the office name stored in the row is shown. Otherwise it is fetched
        ' through FwkKomonsakiUtil with this form's UserContext.
        If UIUtil.TextState.ResultInput.Equals(GetResultTextState(txtJimushoName)) Then
            SetNValue(txtJimushoName, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NHtsJimushoName)
        Else
            SetNValue(txtJimushoName, FwkKomonsakiUtil.GetKomonsakiJimushoName(Me.UserContext))
        End If
    End Sub

    ''' <summary>
    ''' [ｾｯﾄ計]  税理士名
    ''' </summary>
    Private Sub SettxtZeirishiName()
        ' Like SettxtJimushoName, the default name comes from FwkKomonsakiUtil using
        ' Me.UserContext.
        If UIUtil.TextState.ResultInput.Equals(GetResultTextState(txtZeirishiName)) Then
            SetNValue(txtZeirishiName, ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).NKanyoZeirishiName)
        Else
            SetNValue(txtZeirishiName, FwkKomonsakiUtil.GetKomonsakiZeirishiName(Me.UserContext))
        End If
    End Sub

    ''' <summary>
    ''' [ｾｯﾄ計]  　税理士電話
    ''' </summary>
    Private Sub SettxtZeirishiTel()
        ' In ResultInput this reads KanyoZeirishiTel, not the N-prefixed property the other
        ' setters use.
        If UIUtil.TextState.ResultInput.Equals(GetResultTextState(txtZeirishiTel)) Then
            Dim row = ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow)
            SetNValue(txtZeirishiTel, row.KanyoZeirishiTel)
        Else
            ' This indexes row 0 without a count check, so M_CmmKomonsakiInfo must hold at least
            ' one row when the default branch runs.
            Dim row = ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0)
            ' A null phone column sends control to the DBNull branch. It is tested with
            ' IsKanyoZeirishiTelNull before the N-prefixed value is read.
            If Not row.IsKanyoZeirishiTelNull Then
                SetNValue(txtZeirishiTel, row.NKanyoZeirishiTel)
                ' This default branch also copies the raw phone value into the current
                ' M_HtsC06Sono2 row, so the stored row matches what the box now shows.
                ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow).KanyoZeirishiTel = ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).KanyoZeirishiTel
            Else
                ' With no phone on file, the box is cleared through DBValue and the row is not
                ' written, so it keeps whatever phone it already held.
                txtZeirishiTel.DBValue = DBNull.Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' [設定チェック] 結果テキストボックスの型状態を設定する
    ''' </summary>
    ''' <param name="resultText">設定を行うコントロール</param>
    ''' <param name="setKbn">有効・無効設定(True:有効/False:無効</param>
    Private Sub SetResultTextStateChk(ByVal resultText As Control, ByVal setKbn As Boolean)
        ' An unchanged state returns early, so SetResultTextState runs only on a real change. For
        ' example, setKbn True on a box already in ResultInput returns here.
        If GetResultTextState(resultText) = getTextState(setKbn) Then
            Return
        End If
        SetResultTextState(resultText, getTextState(setKbn))
    End Sub
    ''' <summary>
    ''' [設定チェック] 設定状態状態を返す
    ''' </summary>
    ''' <param name="setKbn">有効・無効設定(True:有効/False:無効</param>
    ''' <returns>設定状態状態</returns>
    Private Function getTextState(ByVal setKbn As Boolean) As UIUtil.TextState
        ' True maps to ResultInput and False to ResultDeemSet. No other state is ever returned.
        If setKbn Then
            Return UIUtil.TextState.ResultInput
        Else
            Return UIUtil.TextState.ResultDeemSet
        End If
    End Function

    ''' <summary>
    ''' [C06　const]  使用可能設定を行います。（Maxlength自動設定の関係で使用）
    ''' </summary>
    Private Sub SetEnableB06Sono2()
        ' When the prefecture is Syuto, the four Tokyo boxes become enabled calculated-result
        ' boxes.
        If Trim(cboToDoFuKen.Text) = Syuto Then
            '貴社計算欄の設定
            UIUtil.SetEnable(txtTokyoSpecialKazeiGaku, True, UIUtil.TextState.ResultCalc)
            UIUtil.SetEnable(txtTokyoSpecialKazeiZei, True, UIUtil.TextState.ResultCalc)
            UIUtil.SetEnable(txtTokyoshichosonKazeiGaku, True, UIUtil.TextState.ResultCalc)
            UIUtil.SetEnable(txtTokyoshichosonlKazeiZei, True, UIUtil.TextState.ResultCalc)
        Else
            ' Outside Syuto the four boxes are disabled in Normal state, then emptied with DBNull,
            ' so no amount stays in them.
            UIUtil.SetEnable(txtTokyoSpecialKazeiGaku, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(txtTokyoSpecialKazeiZei, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(txtTokyoshichosonKazeiGaku, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(txtTokyoshichosonlKazeiZei, False, UIUtil.TextState.Normal)
            SetNValue(txtTokyoSpecialKazeiGaku, DBNull.Value)
            SetNValue(txtTokyoSpecialKazeiZei, DBNull.Value)
            SetNValue(txtTokyoshichosonKazeiGaku, DBNull.Value)
            SetNValue(txtTokyoshichosonlKazeiZei, DBNull.Value)
        End If
    End Sub

    ''' <summary>
    ''' [C06　const]  結果用テキストボックスの設定を行う(C10、C16,17から）
    ''' </summary>
    Private Sub SetResultNumericEditorTextStateC06Sono2()
        ' The rate box is emptied first, so it starts blank in either state. It is enabled in both
        ' branches, and only the text state differs.
        SetNValue(txtHojinZeiwariRitsu, DBNull.Value)
        '貴社計算欄の設定
        If Trim(cboToDoFuKen.Text) = Syuto Then
            ' For Syuto the rate is a calculated result.
            UIUtil.SetEnable(txtHojinZeiwariRitsu, True, UIUtil.TextState.ResultCalc)
        Else
            ' For any other prefecture the rate box is put in ResultDeemSet instead.
            UIUtil.SetEnable(txtHojinZeiwariRitsu, True, UIUtil.TextState.ResultDeemSet)
        End If
    End Sub

    ''' <summary>
    ''' [C06　const]  結果用テキストボックスの設定を行う(基底クラスから）
    ''' </summary>
    Private Sub SetResultNumericEditorEnableC06Sono2()
        ' Both Tokyo rate boxes are emptied before their state is set, whichever branch follows.
        SetNValue(txtTokyoSpecialKazeiRitsu, DBNull.Value)
        SetNValue(txtTokyoshichosonlKazeiRitsu, DBNull.Value)
        '貴社計算欄の設定
        If Trim(cboToDoFuKen.Text) = Syuto Then
            ' For Syuto both rate boxes stay enabled in ResultDeemSet.
            UIUtil.SetEnable(txtTokyoSpecialKazeiRitsu, True, UIUtil.TextState.ResultDeemSet)
            UIUtil.SetEnable(txtTokyoshichosonlKazeiRitsu, True, UIUtil.TextState.ResultDeemSet)
        Else
            ' Each rate box is set to True and then False, both in Normal. The False call comes
            ' last for each box.
            UIUtil.SetEnable(txtTokyoSpecialKazeiRitsu, True, UIUtil.TextState.Normal)
            UIUtil.SetEnable(txtTokyoSpecialKazeiRitsu, False, UIUtil.TextState.Normal)
            UIUtil.SetEnable(txtTokyoshichosonlKazeiRitsu, True, UIUtil.TextState.Normal)
            UIUtil.SetEnable(txtTokyoshichosonlKazeiRitsu, False, UIUtil.TextState.Normal)
        End If
    End Sub

    ''' <summary>
    ''' [例外処理] テキスト最大長を超えた場合の例外処理用関数(テンキー対策)
    ''' </summary>
    ''' <param name="esmText">対象テキスト</param>
    ''' <param name="obj">対象コントロール</param>
    ''' <returns>対象テキスト</returns>
    Private Function CutMaxLength(ByVal esmText As Object, ByVal obj As JalnorexTextEditor) As Object
        ' A DBNull input is passed back unchanged, so an empty database value stays DBNull and
        ' never becomes text.
        If esmText Is DBNull.Value Then
            Return esmText
        Else
            ' Other values are turned into text and cut to the editor's MaxLength. For example,
            ' "1234567" with MaxLength 5 gives "12345", while a shorter string comes back whole.
            ' The input must not be Nothing, because ToString is called on it.
            Return Strings.Left(esmText.ToString, obj.MaxLength)
        End If
    End Function

    ''' <summary>
    ''' データ取得処理
    ''' </summary>
    Private Sub GetData()
        ' editRow is the index the setters use into M_HtsC06Sono2. A negative value skips
        ' GetDataB06Sono2 entirely.
        If 0 <= nowToDoFuKen.editRow Then
            GetDataB06Sono2()
        End If
    End Sub

End Class
