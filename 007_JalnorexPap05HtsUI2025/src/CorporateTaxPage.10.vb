' Keeps the figures on a tax-return entry form in step with what the user types: the whole screen
' goes to a calculation gateway and the results are drawn back. Numeric editors raise Validated,
' and each handler checks the IsSettingData guard and the editor's Modified flag before calling
' CalcBeppyo. CalcBeppyo runs GetData, the gateway's CalcBeppyo, HtsCommon.SetCalcData and SetData
' in that order, and every step shares ShinkokushoInputData. Nine result editors can be switched
' into override with F5, which their Enter handlers enable and their Leave handlers disable; a
' change of override state can start the gateway's CalcControl pass in the same way. Shift+F12
' enables F8, which opens a breakdown dialog, and the recalculation button runs a full calculation
' under a progress dialog.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB05x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

#Region "メンバー変数"

#End Region

#Region "ファンクション入力設定"

    ''' <summary>
    ''' F1～F12までの入力可・不可を設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnabledFunction()

        '上書き文字列を設定
        Me.UclBaseFunction.F5KeyText = "上書切替"
        ' Called from the Enter handlers of the override-capable editors. Caption and availability
        ' are set together so the key bar and frmHtsB05x02_F5KeyDown agree, because that handler
        ' returns at once unless F5Enabled is True.
        Me.UclBaseFunction.F5Enabled = True      '上書き

        '他のキーは使用不可
        '(基本クラスの処理で不許可になります。)

    End Sub

    ''' <summary>
    ''' F1～F12までの入力可・不可を設定します。(全キーOFF)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisabledFunction()

        '上書き文字列を設定
        Me.UclBaseFunction.F5KeyText = ""
        ' Counterpart of EnabledFunction, run from the Leave handlers. Once focus has left an
        ' override-capable editor, clearing F5Enabled makes any further F5 press stop at the first
        ' check in the F5 handler.
        Me.UclBaseFunction.F5Enabled = False

        '他のキーは使用不可
        '(基本クラスの処理で不許可になります。)

    End Sub

#End Region

#Region "計算処理"


#Region "申告書別表計算"
    ''' <summary>
    ''' 申告書別表計算
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyo()

        'サービスゲートウェイのインスタンスを生成
        Dim ServiceGateway As New HtsB05x02CalcLogicGW
        '計算後のデータを保持するためのデータセットを生成
        Dim CalcFinishedDataSet As New DataSet

        '画面の値取得
        GetData()

        '計算後のデータセットを取得する
        CalcFinishedDataSet = ServiceGateway.CalcBeppyo(UserContext, _
                                         HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        '計算後のデータセットの値を変数にセット
        HtsCommon.SetCalcData(CalcFinishedDataSet, Me.ShinkokushoInputData)

        '計算後の値を画面にセットする
        SetData()

        'DS解放
        CalcFinishedDataSet.Dispose()
        ' The order above is required. GetData must fill ShinkokushoInputData before it is
        ' converted for the gateway, SetCalcData must copy the returned values back before SetData
        ' redraws the screen, and the DataSet is released only after both have used it.
        CalcFinishedDataSet = Nothing
        ' A new gateway object is made for every calculation, and the form keeps no reference to
        ' it, so each pass starts only from UserContext and the current ShinkokushoInputData.
        ServiceGateway = Nothing

    End Sub


#End Region

#End Region

#Region "値が変更された時の処理"
    ''' <summary>
    ''' txtHojinNendo1_1Kin1のValidatedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtHojinNendo1_1Kin1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                    Handles txtHojinNendo1_1Kin1.Validated _
                                            , txtHojinNendo1_1Kin3.Validated _
                                            , txtHojinNendo1_1Kin4.Validated _
                                            , txtHojinNendo1_1Kin5.Validated _
                                            , txtHojinNendo1_1Kin6.Validated _
                                            , txtHojinNendo1_2Kin1.Validated _
                                            , txtHojinNendo1_2Kin3.Validated _
                                            , txtHojinNendo1_2Kin4.Validated _
                                            , txtHojinNendo1_2Kin5.Validated _
                                            , txtHojinNendo2_1Kin1.Validated _
                                            , txtHojinNendo2_1Kin3.Validated _
                                            , txtHojinNendo2_1Kin4.Validated _
                                            , txtHojinNendo2_1Kin5.Validated _
                                            , txtHojinNendo2_1Kin6.Validated _
                                            , txtHojinNendo2_2Kin1.Validated _
                                            , txtHojinNendo2_2Kin3.Validated _
                                            , txtHojinNendo2_2Kin4.Validated _
                                            , txtHojinNendo2_2Kin5.Validated _
                                            , txtHojinTyukan3.Validated _
                                            , txtHojinTyukan4.Validated _
                                            , txtHojinTyukan5.Validated

        '値が設定されている最中なら、処理を行わない。
        If (Me.IsSettingData) Then
            ' Returning here keeps the form's own writing of values from starting another gateway
            ' call in the middle of a redraw.
            Exit Sub
        End If

        ' DirectCast, not TryCast, is used here. Every control in the Handles list must be a
        ' JalnorexNumericEditor or derive from it, or this line throws InvalidCastException.
        Dim txtEdit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        txtEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

        '変更されている場合のみ計算を行う。
        If txtEdit.Modified = True Then
            ' Validated also fires when focus just passes through a field. Modified tells a real
            ' edit from a visit, so tabbing across the form does not send one gateway request per
            ' field.
            Me.CalcBeppyo()
        End If
        ' Cleared whether or not a calculation ran. Example: type 1200 and tab out, Modified is
        ' True, CalcBeppyo runs and the flag is reset; tab back in and out without typing,
        ' Modified is False, and nothing runs. If CalcBeppyo throws, this line is skipped and the
        ' flag stays True.
        txtEdit.Modified = False

    End Sub

    ''' <summary>
    ''' 値変更時の処理を行います。（上書きが発生する項目）
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub ResultNumericEditor_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                    Handles txtHojinTyukan2.Validated _
                                    , txtHojinKakuteiToukiHasseiZeiKampu.Validated

        ' Unlike the plain editors' handlers, this one runs inside Try, so a failure in either
        ' gateway pass is shown to the user instead of leaving the Validated event with an
        ' exception.
        Try
            '値が設定されている最中なら、処理を行わない。
            If (Me.IsSettingData) Then
                Exit Sub
            End If

            Dim txtResultEdit As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
            ' Both senders must be JalnorexResultNumericEditor or a subtype. Any other type throws
            ' InvalidCastException, which the Catch below reports.
            txtResultEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor)

            '変更されている場合のみ計算を行う。
            If txtResultEdit.Modified = True Then
                ' CalcBeppyo runs first for either field. It calls GetData itself, so
                ' ShinkokushoInputData holds this edit before the second pass below.
                Me.CalcBeppyo()

                ' Editors are told apart by Name, not by reference. Only txtHojinTyukan2 gets the
                ' extra CalcControl pass; for txtHojinKakuteiToukiHasseiZeiKampu the work ends
                ' after CalcBeppyo.
                If txtResultEdit.Name.Equals(Me.txtHojinTyukan2.Name) Then
                    'サービスゲートウェイのインスタンスを生成
                    Dim ServiceGateway As New HtsB05x02CalcLogicGW
                    '計算後のデータを保持するためのデータセットを生成
                    Dim CalcFinishedDataSet As New DataSet
                    ' No GetData precedes this call. CalcControl therefore works on
                    ' ShinkokushoInputData exactly as the CalcBeppyo pass just left it, with the
                    ' calculated values already merged in by SetCalcData.
                    CalcFinishedDataSet = ServiceGateway.CalcControl(UserContext, _
                                     HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
                    '計算後のデータセットの値を変数にセット
                    HtsCommon.SetCalcData(CalcFinishedDataSet, Me.ShinkokushoInputData)
                    '計算後の値を画面にセットする
                    SetData()
                    'DS解放
                    CalcFinishedDataSet.Dispose()
                    ' As in CalcBeppyo, the DataSet is released only after SetCalcData and SetData
                    ' have finished with it.
                    CalcFinishedDataSet = Nothing
                    ServiceGateway = Nothing
                End If

            End If
            ' Not reached when any step above throws, so a failed calculation leaves Modified True
            ' and the next Validated from this editor tries again.
            txtResultEdit.Modified = False

        Catch ex As Exception
            ' Exceptions from the cast, either gateway pass or SetData all end here. A fixed
            ' message is shown with the exception, and the event returns normally.
            UIUtil.ShowErrorMessage("上書連動項目の検証時にエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' txtDofukenNendo1_1Kin1のValidatedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtDofukenNendo1_1Kin1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                    Handles txtDofukenNendo1_1Kin1.Validated _
                                            , txtDofukenNendo1_1Kin3.Validated _
                                            , txtDofukenNendo1_1Kin4.Validated _
                                            , txtDofukenNendo1_1Kin5.Validated _
                                            , txtDofukenNendo1_1Kin6.Validated _
                                            , txtDofukenNendo1_2Kin1.Validated _
                                            , txtDofukenNendo1_2Kin3.Validated _
                                            , txtDofukenNendo1_2Kin4.Validated _
                                            , txtDofukenNendo1_2Kin5.Validated _
                                            , txtDofukenNendo2_1Kin1.Validated _
                                            , txtDofukenNendo2_1Kin3.Validated _
                                            , txtDofukenNendo2_1Kin4.Validated _
                                            , txtDofukenNendo2_1Kin5.Validated _
                                            , txtDofukenNendo2_1Kin6.Validated _
                                            , txtDofukenNendo2_2Kin1.Validated _
                                            , txtDofukenNendo2_2Kin3.Validated _
                                            , txtDofukenNendo2_2Kin4.Validated _
                                            , txtDofukenNendo2_2Kin5.Validated

        '値が設定されている最中なら、処理を行わない。
        If (Me.IsSettingData) Then
            ' Same guard as the corporation-tax handler: values the form writes itself must not
            ' start a recalculation.
            Exit Sub
        End If

        Dim txtEdit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        ' All 18 prefectural-tax year fields in the Handles list share this handler, so each one
        ' must be a JalnorexNumericEditor for this cast to succeed.
        txtEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

        '変更されている場合のみ計算を行う。
        If txtEdit.Modified = True Then
            ' There is no calculation per field. Any one of these 18 fields changing reruns the
            ' form-wide CalcBeppyo, and the gateway receives all of ShinkokushoInputData.
            Me.CalcBeppyo()
        End If
        ' Reset after every visit, so a later focus pass without typing causes no gateway call.
        txtEdit.Modified = False

    End Sub

    ''' <summary>
    ''' 都道府県民税の中間・当期発生額の項目のValidatedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtDofukenRishikan3_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                    Handles txtDofukenKakuteiToukiHasseiNoufuZei.Validated _
                                            , txtDofukenKakuteiToukiHasseiKampuZei.Validated _
                                            , txtDofukenChukanToukiHasseiZei.Validated _
                                            , txtDofukenTyukan3.Validated _
                                            , txtDofukenTyukan4.Validated _
                                            , txtDofukenTyukan5.Validated

        '値が設定されている最中なら、処理を行わない。
        If (Me.IsSettingData) Then
            ' Six further prefectural-tax fields share this guard; a return here leaves their
            ' Modified flags untouched.
            Exit Sub
        End If

        Dim txtEdit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        ' Covers the three Kakutei/Chukan fields and Tyukan3 to 5. Every one of them must be
        ' castable to JalnorexNumericEditor.
        txtEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

        '変更されている場合のみ計算を行う。
        If txtEdit.Modified = True Then
            ' These six fields use the same CalcBeppyo path as the year fields, not the
            ' CalcControl path of the override handlers.
            Me.CalcBeppyo()
        End If
        ' Clearing happens only when the guard let the handler get this far.
        txtEdit.Modified = False

    End Sub

    ''' <summary>
    ''' txtShityosonNendo1_1Kin1のValidatedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtShityosonNendo1_1Kin1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                    Handles txtShityosonNendo1_1Kin1.Validated _
                                            , txtShityosonNendo1_1Kin3.Validated _
                                            , txtShityosonNendo1_1Kin4.Validated _
                                            , txtShityosonNendo1_1Kin5.Validated _
                                            , txtShityosonNendo1_1Kin6.Validated _
                                            , txtShityosonNendo1_2Kin1.Validated _
                                            , txtShityosonNendo1_2Kin3.Validated _
                                            , txtShityosonNendo1_2Kin4.Validated _
                                            , txtShityosonNendo1_2Kin5.Validated

        '値が設定されている最中なら、処理を行わない。
        If (Me.IsSettingData) Then
            ' Stops the Nendo1 municipal-tax fields from recalculating while the form is loading
            ' its own values.
            Exit Sub
        End If

        Dim txtEdit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        ' Nine municipal-tax editors arrive here, and the sender decides which flag is read and
        ' cleared.
        txtEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

        '変更されている場合のみ計算を行う。
        If txtEdit.Modified = True Then
            ' One edited field among the nine is enough to run a full recalculation of the form.
            Me.CalcBeppyo()
        End If
        ' Example: edit txtShityosonNendo1_2Kin3 and leave it, and CalcBeppyo runs once and this
        ' flag goes False; leaving txtShityosonNendo1_1Kin1 untouched then runs nothing.
        txtEdit.Modified = False

    End Sub

    ''' <summary>
    ''' txtShityosonNendo2_1Kin1のValidatedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtShityosonNendo2_1Kin1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                    Handles txtShityosonNendo2_1Kin1.Validated _
                                            , txtShityosonNendo2_1Kin3.Validated _
                                            , txtShityosonNendo2_1Kin4.Validated _
                                            , txtShityosonNendo2_1Kin5.Validated _
                                            , txtShityosonNendo2_1Kin6.Validated _
                                            , txtShityosonNendo2_2Kin1.Validated _
                                            , txtShityosonNendo2_2Kin3.Validated _
                                            , txtShityosonNendo2_2Kin4.Validated _
                                            , txtShityosonNendo2_2Kin5.Validated _
                                            , txtShityosonTyukan3.Validated _
                                            , txtShityosonTyukan4.Validated _
                                            , txtShityosonTyukan5.Validated _
                                            , txtShichosonKakuteiToukiHasseiNoufuZei.Validated _
                                            , txtShichosonKakuteiToukiHasseiKampuZei.Validated _
                                            , txtShichosonChukanToukiHasseiZei.Validated

        '値が設定されている最中なら、処理を行わない。
        If (Me.IsSettingData) Then
            ' Guard shared with the Nendo2 municipal-tax, Tyukan and Kakutei/Chukan municipal
            ' fields.
            Exit Sub
        End If

        Dim txtEdit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        ' Fifteen editors are listed for this handler, and each must be a JalnorexNumericEditor.
        txtEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

        '変更されている場合のみ計算を行う。
        If txtEdit.Modified = True Then
            ' Recalculates through CalcBeppyo, which rereads the whole screen, so the order in
            ' which these fields are edited does not matter to the result.
            Me.CalcBeppyo()
        End If
        ' Each editor owns its flag, so clearing it here does not affect the other fourteen
        ' fields.
        txtEdit.Modified = False

    End Sub

    ''' <summary>
    ''' txtJigyozeiNendo1Kin1のValidatedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtJigyozeiNendo1Kin1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                    Handles txtJigyozeiNendo1Kin1.Validated _
                                    , txtJigyozeiNendo1Kin2.Validated _
                                    , txtJigyozeiNendo1Kin3.Validated _
                                    , txtJigyozeiNendo1Kin4.Validated _
                                    , txtJigyozeiNendo1Kin5.Validated _
                                    , txtJigyozeiNendo2Kin1.Validated _
                                    , txtJigyozeiNendo2Kin2.Validated _
                                    , txtJigyozeiNendo2Kin3.Validated _
                                    , txtJigyozeiNendo2Kin4.Validated _
                                    , txtJigyozeiNendo2Kin5.Validated _
                                    , txtJigyozeiToukiTyukan3.Validated _
                                    , txtJigyozeiToukiTyukan4.Validated _
                                    , txtJigyozeiToukiTyukan5.Validated _
                                    , txtJigyoChukanToukiHasseiZei.Validated

        '値が設定されている最中なら、処理を行わない。
        If (Me.IsSettingData) Then
            ' Enterprise-tax fields skip recalculation while the form is setting data.
            Exit Sub
        End If

        Dim txtEdit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        ' Fourteen editors route here: the Nendo1 and Nendo2 amounts, three ToukiTyukan fields and
        ' txtJigyoChukanToukiHasseiZei.
        txtEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

        '変更されている場合のみ計算を行う。
        If txtEdit.Modified = True Then
            ' A changed enterprise-tax amount triggers the same full CalcBeppyo pass as every
            ' other plain editor.
            Me.CalcBeppyo()
        End If
        ' Cleared so the same value is not sent to the gateway again on the next focus change.
        txtEdit.Modified = False

    End Sub

    ''' <summary>
    ''' txtRishizei1のValidatedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtRishizei1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                    Handles txtRishizei1.Validated _
                                            , txtRishizei2.Validated _
                                            , txtRishizei3.Validated _
                                            , txtRishizei4.Validated _
                                            , txtRishizei5.Validated _
                                            , txtRishizei6.Validated

        '値が設定されている最中なら、処理を行わない。
        If (Me.IsSettingData) Then
            ' Guard for the six txtRishizei fields.
            Exit Sub
        End If

        Dim txtEdit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        ' Every one of txtRishizei1 to 6 must be castable to JalnorexNumericEditor.
        txtEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

        '変更されている場合のみ計算を行う。
        If txtEdit.Modified = True Then
            ' Any change among the six reruns the form calculation.
            Me.CalcBeppyo()
        End If
        txtEdit.Modified = False

    End Sub

    ''' <summary>
    ''' txtEntaiKin1_1のValidatedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtEntaiKin1_1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                    Handles txtEntaiKin1_1.Validated _
                                            , txtEntaiKin1_2.Validated _
                                            , txtEntaiKin1_3.Validated _
                                            , txtEntaiKin1_4.Validated _
                                            , txtEntaiKin1_5.Validated

        '値が設定されている最中なら、処理を行わない。
        If (Me.IsSettingData) Then
            ' Guard for the first group of txtEntaiKin fields.
            Exit Sub
        End If

        Dim txtEdit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        ' txtEntaiKin1_1 to 1_5 share this cast and flag handling.
        txtEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

        '変更されている場合のみ計算を行う。
        If txtEdit.Modified = True Then
            ' Recalculation runs only for a field whose Modified flag is set.
            Me.CalcBeppyo()
        End If
        txtEdit.Modified = False

    End Sub


    ''' <summary>
    ''' txtSpace1Kin1のValidatedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtSpace1Kin1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                    Handles txtSpace1Kin1.Validated _
                                            , txtSpace1Kin2.Validated _
                                            , txtSpace1Kin3.Validated _
                                            , txtSpace1Kin4.Validated _
                                            , txtSpace1Kin5.Validated

        '値が設定されている最中なら、処理を行わない。
        If (Me.IsSettingData) Then
            ' Guard for txtSpace1Kin1 to 5.
            Exit Sub
        End If

        Dim txtEdit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        txtEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

        '変更されている場合のみ計算を行う。
        If txtEdit.Modified = True Then
            ' Same whole-form recalculation as the other groups; the five Space1 fields have no
            ' separate calculation.
            Me.CalcBeppyo()
        End If
        txtEdit.Modified = False

    End Sub

    ''' <summary>
    ''' txtSpace2Kin1のValidatedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtSpace2Kin1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                    Handles txtSpace2Kin1.Validated _
                                            , txtSpace2Kin2.Validated _
                                            , txtSpace2Kin3.Validated _
                                            , txtSpace2Kin4.Validated _
                                            , txtSpace2Kin5.Validated
        '値が設定されている最中なら、処理を行わない。
        If (Me.IsSettingData) Then
            ' Guard for txtSpace2Kin1 to 5, checked before the sender is cast.
            Exit Sub
        End If

        Dim txtEdit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        txtEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

        '変更されている場合のみ計算を行う。
        If txtEdit.Modified = True Then
            ' A change in any of the five Space2 fields reruns CalcBeppyo.
            Me.CalcBeppyo()
        End If
        txtEdit.Modified = False

    End Sub

    ''' <summary>
    ''' txtKasan1のValidatedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtKasan1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                    Handles txtKasan1.Validated _
                                            , txtKasan2.Validated _
                                            , txtKasan3.Validated _
                                            , txtKasan4.Validated _
                                            , txtKasan5.Validated

        '値が設定されている最中なら、処理を行わない。
        If (Me.IsSettingData) Then
            ' Guard for the five txtKasan fields.
            Exit Sub
        End If

        Dim txtEdit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        txtEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

        '変更されている場合のみ計算を行う。
        If txtEdit.Modified = True Then
            ' An edited Kasan amount sends the full screen to the gateway through CalcBeppyo.
            Me.CalcBeppyo()
        End If
        txtEdit.Modified = False

    End Sub

    ''' <summary>
    ''' txtEntaizei1のValidatedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtEntaizei1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                    Handles txtEntaizei1.Validated _
                                            , txtEntaizei2.Validated _
                                            , txtEntaizei3.Validated _
                                            , txtEntaizei4.Validated _
                                            , txtEntaizei5.Validated

        '値が設定されている最中なら、処理を行わない。
        If (Me.IsSettingData) Then
            ' Guard for the five txtEntaizei fields.
            Exit Sub
        End If

        Dim txtEdit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        txtEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

        '変更されている場合のみ計算を行う。
        If txtEdit.Modified = True Then
            ' Recalculates the form when one of the Entaizei amounts was typed into.
            Me.CalcBeppyo()
        End If
        txtEdit.Modified = False

    End Sub

    ''' <summary>
    ''' txtEntaiKin2_1のValidatedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtEntaiKin2_1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                    Handles txtEntaiKin2_1.Validated _
                                            , txtEntaiKin2_2.Validated _
                                            , txtEntaiKin2_3.Validated _
                                            , txtEntaiKin2_4.Validated _
                                            , txtEntaiKin2_5.Validated

        '値が設定されている最中なら、処理を行わない。
        If (Me.IsSettingData) Then
            ' Guard for the second txtEntaiKin group, 2_1 to 2_5.
            Exit Sub
        End If

        Dim txtEdit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        txtEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

        '変更されている場合のみ計算を行う。
        If txtEdit.Modified = True Then
            ' Same CalcBeppyo path as the first EntaiKin group.
            Me.CalcBeppyo()
        End If
        txtEdit.Modified = False

    End Sub

    ''' <summary>
    ''' txtKataizei1のValidatedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtKataizei1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                    Handles txtKataizei1.Validated _
                                            , txtKataizei2.Validated _
                                            , txtKataizei3.Validated _
                                            , txtKataizei4.Validated _
                                            , txtKataizei5.Validated

        '値が設定されている最中なら、処理を行わない。
        If (Me.IsSettingData) Then
            ' Guard for txtKataizei1 to 5.
            Exit Sub
        End If

        Dim txtEdit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        txtEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

        '変更されている場合のみ計算を行う。
        If txtEdit.Modified = True Then
            ' An edited Kataizei field reruns the whole calculation.
            Me.CalcBeppyo()
        End If
        txtEdit.Modified = False

    End Sub

    ''' <summary>
    ''' txtSpace3Kin1のValidatedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtSpace3Kin1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                    Handles txtSpace3Kin1.Validated _
                                            , txtSpace3Kin2.Validated _
                                            , txtSpace3Kin3.Validated _
                                            , txtSpace3Kin4.Validated _
                                            , txtSpace3Kin5.Validated

        '値が設定されている最中なら、処理を行わない。
        If (Me.IsSettingData) Then
            ' Guard for txtSpace3Kin1 to 5.
            Exit Sub
        End If

        Dim txtEdit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        txtEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

        '変更されている場合のみ計算を行う。
        If txtEdit.Modified = True Then
            ' Any edited Space3 field triggers CalcBeppyo.
            Me.CalcBeppyo()
        End If
        txtEdit.Modified = False

    End Sub

    ''' <summary>
    ''' txtSpace4Kin1のValidatedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtSpace4Kin1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                    Handles txtSpace4Kin1.Validated _
                                            , txtSpace4Kin2.Validated _
                                            , txtSpace4Kin3.Validated _
                                            , txtSpace4Kin4.Validated _
                                            , txtSpace4Kin5.Validated

        '値が設定されている最中なら、処理を行わない。
        If (Me.IsSettingData) Then
            ' Guard for txtSpace4Kin1 to 5.
            Exit Sub
        End If

        Dim txtEdit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        txtEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

        '変更されている場合のみ計算を行う。
        If txtEdit.Modified = True Then
            ' Recalculation for the Space4 fields follows the same Modified rule.
            Me.CalcBeppyo()
        End If
        txtEdit.Modified = False

    End Sub

    ''' <summary>
    ''' txtZenkiSihonShutsushiのValidatedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtZenkiSihonShutsushi_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZenkiSihonShutsushi.Validated

        '値が設定されている最中なら、処理を行わない。
        If (Me.IsSettingData) Then
            ' Single-field handler for txtZenkiSihonShutsushi; the guard applies as in the grouped
            ' handlers.
            Exit Sub
        End If

        Dim txtEdit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        txtEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

        '変更されている場合のみ計算を行う。
        If txtEdit.Modified = True Then
            ' One edited field here is enough to recalculate the whole form.
            Me.CalcBeppyo()
        End If
        txtEdit.Modified = False

    End Sub

    ''' <summary>
    ''' 非課税繰越欠損金の損金算入額に関する控除計のValidatedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtSannyuNozeiJyutokin_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSannyuNozeiJyutokin.Validated

        '値が設定されている最中なら、処理を行わない。
        If (Me.IsSettingData) Then
            ' This return happens before the relation check below, so the data is not consulted
            ' while values are being set.
            Exit Sub
        End If

        'トラブルシューティング№116,117
        'ラジオボタンが非接続の場合の処理
        If ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).ShotokuCalcNozeiJutoKbn = False Then

            ' Reached only when ShotokuCalcNozeiJutoKbn on row 0 of M_HtsBeppyoRelation is False,
            ' so that table needs at least one row. When the flag is True the edit neither
            ' recalculates nor clears Modified, and the flag stays set until a later Validated
            ' finds the relation flag False.
            Dim txtEdit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
            txtEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

            '変更されている場合のみ計算を行う。
            If txtEdit.Modified = True Then
                ' Under the False setting, an edit of this field is recalculated like any other
                ' plain field.
                Me.CalcBeppyo()
            End If
            txtEdit.Modified = False

        End If

    End Sub

    ''' <summary>
    ''' 非課税繰越欠損金の損金算入額に関する差引のValidatedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtSpace5Kin_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSpace5Kin.Validated

        '値が設定されている最中なら、処理を行わない。
        If (Me.IsSettingData) Then
            ' Guard for the single txtSpace5Kin field.
            Exit Sub
        End If

        Dim txtEdit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        txtEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

        '変更されている場合のみ計算を行う。
        If txtEdit.Modified = True Then
            ' Runs CalcBeppyo for txtSpace5Kin with no extra condition, unlike the relation check
            ' in the handler above.
            Me.CalcBeppyo()
        End If
        txtEdit.Modified = False

    End Sub

    ''' <summary>
    ''' 控除不足額に関する控除計のValidatedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtSpace6Kin_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSpace6Kin.Validated

        '値が設定されている最中なら、処理を行わない。
        If (Me.IsSettingData) Then
            ' Guard for the single txtSpace6Kin field.
            Exit Sub
        End If

        Dim txtEdit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        txtEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

        '変更されている場合のみ計算を行う。
        If txtEdit.Modified = True Then
            ' An edited txtSpace6Kin reruns the whole calculation.
            Me.CalcBeppyo()
        End If
        txtEdit.Modified = False

    End Sub

    ''' <summary>
    ''' txtKaribaraiZeikinKeshiinのValidatedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtKaribaraiZeikinKeshiin_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKaribaraiZeikinKeshiin.Validated

        '値が設定されている最中なら、処理を行わない。
        If (Me.IsSettingData) Then
            ' Guard for txtKaribaraiZeikinKeshiin.
            Exit Sub
        End If

        Dim txtEdit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        txtEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

        '変更されている場合のみ計算を行う。
        If txtEdit.Modified = True Then
            ' Same Modified-gated CalcBeppyo call as the other single-field handlers.
            Me.CalcBeppyo()
        End If
        txtEdit.Modified = False

    End Sub

    ''' <summary>
    ''' 当期利益の処分額又は不足額の計のValidatedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtToukiRiekiShobunTsumitate_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs)

        '値が設定されている最中なら、処理を行わない。
        If (Me.IsSettingData) Then
            ' Same guard as the other Validated handlers.
            Exit Sub
        End If

        Dim txtEdit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        ' The sender must be a JalnorexNumericEditor for this cast to succeed.
        txtEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

        '変更されている場合のみ計算を行う。
        If txtEdit.Modified = True Then
            Me.CalcBeppyo()
        End If
        txtEdit.Modified = False

    End Sub

    ''' <summary>
    ''' txtSonekiSannyuのValidatedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtSonekiSannyu_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSonekiSannyu.Validated _
                                                                                                   , txtSonekiFusannyu.Validated _
                                                                                                   , txtHojinKakutei2.Validated _
                                                                                                   , txtHojinzeigakutou.Validated _
                                                                                                   , txtJigyozei.Validated _
                                                                                                   , txtHojinKakutei6.Validated _
                                                                                                   , txtHojinKakuteiKimatsuMinouZeiKampu.Validated

        '値が設定されている最中なら、処理を行わない。
        If (Me.IsSettingData) Then
            ' These seven fields also have OverWriteCheckedChanged handlers below; this Validated
            ' path only reacts to typed edits.
            Exit Sub
        End If

        Dim txtEdit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        ' These result editors are cast to JalnorexNumericEditor, not
        ' JalnorexResultNumericEditor. The cast works only because every editor in this
        ' Handles list is of a type assignable to JalnorexNumericEditor.
        txtEdit = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

        '変更されている場合のみ計算を行う。
        If txtEdit.Modified = True Then
            ' A typed change to one of these fields runs CalcBeppyo. Switching the field into
            ' override goes through CalcControl in the handlers below instead.
            Me.CalcBeppyo()
        End If
        ' Cleared even when nothing was typed, matching the other handlers.
        txtEdit.Modified = False

    End Sub
#End Region

#Region "上書き設定に変わった時の処理"

    ''' <summary>
    ''' 法人税額に関する控除計のOverWriteCheckedChangedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtHojinKakutei2_OverWriteCheckedChanged() Handles txtHojinKakutei2.OverWriteCheckedChanged
        ' Each OverWriteCheckedChanged handler wraps its work in Try, so a gateway failure during
        ' an override switch is reported, not thrown into the editor's event.
        Try
            '値が設定されている最中なら、処理を行わない。
            If (Me.IsSettingData) Then
                Exit Sub
            End If

            '通常金額に戻ったときには処理を行わない。
            If UIUtil.GetResultTextState(txtHojinKakutei2) = UIUtil.TextState.OverWriteInput Then
                ' Reached only when the editor now reports OverWriteInput, that is, when the
                ' switch went into override. GetData comes first so the overridden value and the
                ' rest of the screen are in ShinkokushoInputData before conversion.
                Me.GetData()
                '計算処理
                Dim sv As New HtsB05x02CalcLogicGW

                Dim cal As New DataSet
                ' The CalcControl pass is used here, not CalcBeppyo, while the handling of the
                ' returned DataSet matches CalcBeppyo.
                cal = sv.CalcControl(UserContext, _
                                         HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

                '計算後のデータセットの値を変数にセット
                HtsCommon.SetCalcData(cal, Me.ShinkokushoInputData)

                '計算後の値を画面にセットする
                Me.SetData()

                'DS解放
                cal.Dispose()
                cal = Nothing
                sv = Nothing
            End If
        Catch ex As Exception
            ' Unlike the override-field Validated handler, these handlers show the exception's own
            ' message.
            UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' 所得の金額に係る地方法人税額に関する控除計のOverWriteCheckedChangedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtHojinKakuteiKimatsuMinouZeiKampu_OverWriteCheckedChanged() Handles txtHojinKakuteiKimatsuMinouZeiKampu.OverWriteCheckedChanged
        Try
            '値が設定されている最中なら、処理を行わない。
            If (Me.IsSettingData) Then
                Exit Sub
            End If

            '通常金額に戻ったときには処理を行わない。
            If UIUtil.GetResultTextState(txtHojinKakuteiKimatsuMinouZeiKampu) = UIUtil.TextState.OverWriteInput Then
                ' Same rule for txtHojinKakuteiKimatsuMinouZeiKampu: only a switch into override
                ' reads the screen and calls the gateway.
                Me.GetData()
                '計算処理
                Dim sv As New HtsB05x02CalcLogicGW

                Dim cal As New DataSet
                ' The gateway returns a new DataSet, which SetCalcData copies into
                ' ShinkokushoInputData before SetData draws it.
                cal = sv.CalcControl(UserContext, _
                                         HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

                '計算後のデータセットの値を変数にセット
                HtsCommon.SetCalcData(cal, Me.ShinkokushoInputData)

                '計算後の値を画面にセットする
                Me.SetData()

                'DS解放
                cal.Dispose()
                cal = Nothing
                sv = Nothing
            End If
        Catch ex As Exception
            ' Any exception from GetData, CalcControl or SetData is shown with its own message.
            UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' 控除外国税額の中間申告額計算（他の令に関するもの）のOverWriteCheckedChangedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtHojinKakutei6_OverWriteCheckedChanged() Handles txtHojinKakutei6.OverWriteCheckedChanged
        Try
            '値が設定されている最中なら、処理を行わない。
            If (Me.IsSettingData) Then
                Exit Sub
            End If

            '通常金額に戻ったときには処理を行わない。
            If UIUtil.GetResultTextState(txtHojinKakutei6) = UIUtil.TextState.OverWriteInput Then
                ' For txtHojinKakutei6, returning to the calculated amount leaves the data
                ' untouched and makes no gateway call.
                Me.GetData()
                '計算処理
                Dim sv As New HtsB05x02CalcLogicGW

                Dim cal As New DataSet
                ' UserContext and the converted input travel together to CalcControl, just as in
                ' the other override handlers.
                cal = sv.CalcControl(UserContext, _
                                         HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

                '計算後のデータセットの値を変数にセット
                HtsCommon.SetCalcData(cal, Me.ShinkokushoInputData)

                '計算後の値を画面にセットする
                Me.SetData()

                'DS解放
                cal.Dispose()
                cal = Nothing
                sv = Nothing
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' 控除外国税額の損金経理額又は未納付額に関する控除計のOverWriteCheckedChangedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtSonekiFusannyu_OverWriteCheckedChanged() Handles txtSonekiFusannyu.OverWriteCheckedChanged
        Try
            '値が設定されている最中なら、処理を行わない。
            If (Me.IsSettingData) Then
                Exit Sub
            End If

            '通常金額に戻ったときには処理を行わない。
            If UIUtil.GetResultTextState(txtSonekiFusannyu) = UIUtil.TextState.OverWriteInput Then
                ' txtSonekiFusannyu follows the same rule: a gateway pass only on the switch into
                ' OverWriteInput.
                Me.GetData()
                '計算処理
                Dim sv As New HtsB05x02CalcLogicGW

                Dim cal As New DataSet
                ' CalcControl recalculates from the data just read, with the overridden amount
                ' already in it.
                cal = sv.CalcControl(UserContext, _
                                         HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

                '計算後のデータセットの値を変数にセット
                HtsCommon.SetCalcData(cal, Me.ShinkokushoInputData)

                '計算後の値を画面にセットする
                Me.SetData()

                'DS解放
                cal.Dispose()
                cal = Nothing
                sv = Nothing
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' 所得の金額又は欠損金額,差額に関するOverWriteCheckedChangedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtSonekiSannyu_OverWriteCheckedChanged() Handles txtSonekiSannyu.OverWriteCheckedChanged
        Try
            '値が設定されている最中なら、処理を行わない。
            If (Me.IsSettingData) Then
                Exit Sub
            End If

            '通常金額に戻ったときには処理を行わない。
            If UIUtil.GetResultTextState(txtSonekiSannyu) = UIUtil.TextState.OverWriteInput Then
                ' txtSonekiSannyu: the state is read from the editor itself, not from the focused
                ' control, so this works however the switch was made.
                Me.GetData()
                '計算処理
                Dim sv As New HtsB05x02CalcLogicGW

                Dim cal As New DataSet
                ' The result set replaces the empty DataSet created above before SetCalcData reads
                ' it.
                cal = sv.CalcControl(UserContext, _
                                         HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

                '計算後のデータセットの値を変数にセット
                HtsCommon.SetCalcData(cal, Me.ShinkokushoInputData)

                '計算後の値を画面にセットする
                Me.SetData()

                'DS解放
                cal.Dispose()
                cal = Nothing
                sv = Nothing
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' 法人税額等に関する控除計のOverWriteCheckedChangedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtHojinzeigakutou_OverWriteCheckedChanged() Handles txtHojinzeigakutou.OverWriteCheckedChanged
        Try
            '値が設定されている最中なら、処理を行わない。
            If (Me.IsSettingData) Then
                Exit Sub
            End If

            '通常金額に戻ったときには処理を行わない。
            If UIUtil.GetResultTextState(txtHojinzeigakutou) = UIUtil.TextState.OverWriteInput Then
                ' txtHojinzeigakutou uses the same state test, so a switch back out of override is
                ' ignored here.
                Me.GetData()
                '計算処理
                Dim sv As New HtsB05x02CalcLogicGW

                Dim cal As New DataSet
                ' The converted input includes the overridden txtHojinzeigakutou value because
                ' GetData ran on the line before.
                cal = sv.CalcControl(UserContext, _
                                         HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

                '計算後のデータセットの値を変数にセット
                HtsCommon.SetCalcData(cal, Me.ShinkokushoInputData)

                '計算後の値を画面にセットする
                Me.SetData()

                'DS解放
                cal.Dispose()
                cal = Nothing
                sv = Nothing
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' 事業税額に関するOverWriteCheckedChangedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtJigyozei_OverWriteCheckedChanged() Handles txtJigyozei.OverWriteCheckedChanged
        Try
            '値が設定されている最中なら、処理を行わない。
            If (Me.IsSettingData) Then
                Exit Sub
            End If

            '通常金額に戻ったときには処理を行わない。
            If UIUtil.GetResultTextState(txtJigyozei) = UIUtil.TextState.OverWriteInput Then
                ' txtJigyozei: only OverWriteInput leads to GetData and CalcControl.
                Me.GetData()
                '計算処理
                Dim sv As New HtsB05x02CalcLogicGW

                Dim cal As New DataSet
                ' Same CalcControl call and result handling as the other override handlers.
                cal = sv.CalcControl(UserContext, _
                                         HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

                '計算後のデータセットの値を変数にセット
                HtsCommon.SetCalcData(cal, Me.ShinkokushoInputData)

                '計算後の値を画面にセットする
                Me.SetData()

                'DS解放
                cal.Dispose()
                cal = Nothing
                sv = Nothing
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' 中間納付（法人税額（２の（１）又は（３））に関するOverWriteCheckedChangedイベントが発生した時に呼び出されます。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtHojinTyukan2_OverWriteCheckedChanged() Handles txtHojinTyukan2.OverWriteCheckedChanged _
                                                                , txtHojinKakuteiToukiHasseiZeiKampu.OverWriteCheckedChanged
        Try
            '値が設定されている最中なら、処理を行わない。
            If (Me.IsSettingData) Then
                ' The guard comes before the focused-control test, so no cast is tried while
                ' values are being set.
                Exit Sub
            End If

            '通常金額に戻ったときには処理を行わない。
            If Not IsNothing(Me.ActiveControl) AndAlso DirectCast(Me.ActiveControl, Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor).IsOverWrite = False Then
                ' This handler runs the calculation when the focused editor's IsOverWrite is
                ' False, so it acts when a field leaves override. That is the opposite
                ' direction from the other OverWriteCheckedChanged handlers. The event has no
                ' sender, so the focused control stands for the field that changed. F5 only
                ' ever toggles the focused field, so the two match when F5 does the switching.
                ' If the active control is not a JalnorexResultNumericEditor, the DirectCast
                ' in the test throws and the Catch below shows the fixed error text.
                Me.GetData()
                '計算処理
                Dim sv As New HtsB05x02CalcLogicGW

                ' GetData runs first so CalcControl sees the screen as it stands after the switch
                ' out of override.
                Dim cal As New DataSet
                cal = sv.CalcControl(UserContext, _
                                         HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

                '計算後のデータセットの値を変数にセット
                HtsCommon.SetCalcData(cal, Me.ShinkokushoInputData)

                '計算後の値を画面にセットする
                Me.SetData()

                'DS解放
                cal.Dispose()
                cal = Nothing
                sv = Nothing
            End If
        Catch ex As Exception
            ' Errors here, including a failed cast of the focused control, are shown with a fixed
            ' message plus the exception.
            UIUtil.ShowErrorMessage("上書切替時にエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "汎用ファンクションの処理"

    ''' <summary>
    ''' 上書き切替F5キー押下時の処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB05x02_F5KeyDown() Handles Me.F5KeyDown

        ' Enter handlers set F5Enabled True and Leave handlers set it False, so F5 acts only while
        ' one of the nine override-capable editors has focus, and for txtHojinTyukan2 only when it
        ' was not empty on entry.
        If UclBaseFunction.F5Enabled = False Then
            Exit Sub
        End If

        ' Select Case True checks each editor's Focused in order, and the first True case runs. At
        ' most one control has focus, so a single press toggles at most one editor; a focused
        ' control missing from this list is ignored.
        Select Case True
            Case Me.txtHojinTyukan2.Focused
                ' Not flips the flag each press. Example: txtHojinTyukan2 with IsOverWrite False
                ' becomes True, and a second F5 returns it to False.
                Me.txtHojinTyukan2.IsOverWrite = Not (Me.txtHojinTyukan2.IsOverWrite)
            Case Me.txtHojinKakuteiToukiHasseiZeiKampu.Focused
                Me.txtHojinKakuteiToukiHasseiZeiKampu.IsOverWrite = Not (Me.txtHojinKakuteiToukiHasseiZeiKampu.IsOverWrite)
            Case Me.txtHojinKakutei2.Focused
                Me.txtHojinKakutei2.IsOverWrite = Not (Me.txtHojinKakutei2.IsOverWrite)
            Case Me.txtHojinzeigakutou.Focused
                Me.txtHojinzeigakutou.IsOverWrite = Not (Me.txtHojinzeigakutou.IsOverWrite)
            Case Me.txtJigyozei.Focused
                Me.txtJigyozei.IsOverWrite = Not (Me.txtJigyozei.IsOverWrite)
            Case Me.txtSonekiFusannyu.Focused
                Me.txtSonekiFusannyu.IsOverWrite = Not (Me.txtSonekiFusannyu.IsOverWrite)
            Case Me.txtSonekiSannyu.Focused
                Me.txtSonekiSannyu.IsOverWrite = Not (Me.txtSonekiSannyu.IsOverWrite)
            Case Me.txtHojinKakuteiKimatsuMinouZeiKampu.Focused
                Me.txtHojinKakuteiKimatsuMinouZeiKampu.IsOverWrite = Not (Me.txtHojinKakuteiKimatsuMinouZeiKampu.IsOverWrite)
            Case Me.txtHojinKakutei6.Focused
                Me.txtHojinKakutei6.IsOverWrite = Not (Me.txtHojinKakutei6.IsOverWrite)
        End Select

    End Sub

    ''' <summary>
    ''' 法人税額の内訳画面を表示します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB06x09_F8KeyDown() Handles Me.F8KeyDown
        ' Any failure while reading the screen, opening the dialog or redrawing is caught and
        ' reported below.
        Try
            ' The breakdown form is created before GetData so it is ready to hand to
            ' FormController once the data holder is filled.
            Dim frm As New frmHtsHojinzeiUchiwake
            '1.画面の値を取得
            GetData()

            'ファンクション遷移の際にデータを受け取るデータホルダーの作成
            Dim dataHolder As New HtsHojinzeiUchiwakeDataHoldr

            'ファンクション遷移の際にデータを受け取るデータホルダーに、画面のデータをコピー
            dataHolder.ShinkokushoInputData = Me.ShinkokushoInputData

            'フォームの移動
            FormController.Instance.ShowDialog(frm, TreeBase, dataHolder)

            ' Runs after the modal dialog closes, so the form redraws from ShinkokushoInputData as
            ' the dialog left it.
            SetData()
        Catch ex As Exception
            ' A fixed message and the exception are shown; the form stays open.
            UIUtil.ShowErrorMessage("F8押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub


    ''' <summary>
    ''' F12キー押下時の処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB05x02_F12KeyDown() Handles Me.F12KeyDown
        ' Records that F12 was pressed; this handler does nothing else.
        m_F12KeyDown = True
    End Sub

    ''' <summary>
    ''' SHIFTキーが押されている時にF12キーが押離された時、即ちShift＋F12キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB05x02_SF12KeyDown() Handles Me.SF12KeyDown
        '内訳文字列を設定
        Me.UclBaseFunction.F8KeyText = "法人税" & vbCrLf & "内訳"
        ' F8 becomes usable only after Shift+F12, and the caption is set with it. The F8 handler
        ' itself does not check F8Enabled.
        Me.UclBaseFunction.F8Enabled = True
    End Sub

#End Region

#Region "入力用ファンクションの文言を制御"

    ''' <summary>
    ''' Shift+F12切り替え用のフォーカス取得時イベント（入力可）
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtSonekiSannyu_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
                                        Handles txtSonekiSannyu.Enter _
                                        , txtSonekiFusannyu.Enter _
                                        , txtHojinKakutei2.Enter _
                                        , txtHojinzeigakutou.Enter _
                                        , txtJigyozei.Enter _
                                        , txtHojinKakutei6.Enter _
                                        , txtHojinKakuteiKimatsuMinouZeiKampu.Enter _
                                        , txtHojinKakuteiToukiHasseiZeiKampu.Enter _
                                        , txtHojinTyukan2.Enter

        '中間納付(法人税額（２の（１）又は（３）)項目を選択している場合
        If CType(sender, Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor).Name.Equals(txtHojinTyukan2.Name) Then
            '手入力（空の場合）は処理を行わない。
            If UIUtil.GetResultTextState(txtHojinTyukan2) = UIUtil.TextState.Empty Then
                ' An empty txtHojinTyukan2 does not turn F5 on when it gets focus, so its override
                ' cannot be toggled with F5 from that state.
                Exit Sub
            End If
        End If

        ' For every other listed editor, and for a non-empty txtHojinTyukan2, entering the field
        ' enables F5 with its caption.
        EnabledFunction()

    End Sub

    ''' <summary>
    ''' Shift+F12切り替え用のフォーカス消失時イベント（入力不可）
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub txtSonekiSannyu_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
                                        Handles txtSonekiSannyu.Leave _
                                        , txtSonekiFusannyu.Leave _
                                        , txtHojinKakutei2.Leave _
                                        , txtHojinzeigakutou.Leave _
                                        , txtJigyozei.Leave _
                                        , txtHojinKakutei6.Leave _
                                        , txtHojinKakuteiKimatsuMinouZeiKampu.Leave _
                                        , txtHojinKakuteiToukiHasseiZeiKampu.Leave _
                                        , txtHojinTyukan2.Leave
        '中間納付(法人税額（２の（１）又は（３）)項目を選択している場合
        If CType(sender, Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor).Name.Equals(txtHojinTyukan2.Name) Then
            '手入力（空の場合）は処理を行わない。
            If UIUtil.GetResultTextState(txtHojinTyukan2) = UIUtil.TextState.Empty Then
                ' Mirrors the Enter rule: an empty txtHojinTyukan2 does not turn F5 off on leaving
                ' either, so the Enter and Leave decisions for that field match.
                Exit Sub
            End If
        End If

        ' Leaving any other listed editor disables F5 and clears its caption.
        DisabledFunction()

    End Sub

#End Region

#Region "再計算ボタン"
    ''' <summary>
    ''' 再計算ボタン
    ''' </summary>
    ''' <param name="sender">イベントの発生オブジェクト</param>
    ''' <param name="e">イベントに関する情報</param>
    ''' <remarks></remarks>
    Private Sub btnReCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReCalc.Click
        ' Created outside Try so that Finally can always dispose it, whatever happens inside.
        Dim dlg As New JalnorexProgressDialog
        Try
            '計算中ダイアログを表示します。
            dlg.Title = "処理中"
            dlg.Message = "ただ今、処理をおこなっています。　　　　しばらくお待ちください. . ."
            dlg.UseWaitMessage = True
            ' Show is modeless, so the calculation below runs while the message is on screen.
            dlg.Show()

            ' With no ShinkokushoInputData loaded, the dialog simply opens and closes and no
            ' calculation runs.
            If Not Me.ShinkokushoInputData Is Nothing Then

                '1.画面の値を取得
                Me.GetData()

                '2.計算処理(上限チェックは行わない)
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, Me.ShinkokushoInputData)

                '3.画面を再表示
                Me.SetData()
            End If
        Catch ex As Exception
            ' The exception's message is passed with the exception to HtsCommon.GetErrorMessage,
            ' which builds the text to show.
            Dim str As String
            str = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(str, ex))
        Finally
            ' Disposing in Finally closes the progress dialog on success, on failure and when
            ' there is no data.
            dlg.Dispose()
        End Try
    End Sub
#End Region


End Class
