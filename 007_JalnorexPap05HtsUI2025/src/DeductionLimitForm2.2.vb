' Implements the page that shows deduction limits and six rows of carried-forward balances for a
' tax return and recalculates them. Controls read from and write to the shared return data through
' GetData and SetData, and CalcBeppyo runs a full read, remote calculation and redisplay cycle.
' Edits, overwrite toggles (F5) and copying figures from the HtsB06x03 detail table (F8) all start
' that cycle. Page selection checks the date ranges, saves and runs CalcControl when the user
' leaves the page, and recalculates everything when the user enters it. IsSettingData is set while
' values are being redisplayed, so change handlers ignore updates that the program makes itself.
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsC07x02x01
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' 申告書入力データ
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' Casts the base page's HtsData to the return-specific type; CType throws
            ' InvalidCastException if HtsData holds an object of another type.
            Return CType(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    Private Sub frmHtsC07x02x01_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '法人個人連動してなければ外貨分は入力コントロール
        If ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).HojinKojinRendoKbn = False Then
            ' When the corporate/individual link flag of the first relation row is off, these two
            ' result editors are put back to their normal state, and the foreign tax editor is
            ' made editable. The relation table must therefore hold at least one row before the
            ' form loads.
            UIUtil.SetResultTextState(Me.txtKojoGendogakuHojinzei, UIUtil.TextState.Normal)
            UIUtil.SetResultTextState(Me.txtKojoGendogakuChihoHojinzei, UIUtil.TextState.Normal)

            UIUtil.SetEnable(Me.txtKojoForeignZeigaku, True, UIUtil.TextState.Normal)
            ' The display format and the edit format use the same grouping pattern with "-" as the
            ' negative prefix, so the value looks the same while it is being edited as when it is
            ' shown.
            DirectCast(Me.txtKojoForeignZeigaku, Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtKojoForeignZeigaku.Format = New NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        End If

        ' Creates the six detail rows only when the table is completely empty. A table that
        ' already holds some rows is left as it is, so a later loop that expects six rows depends
        ' on earlier saves having kept all of them.
        If Me.ShinkokushoInputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.Rows.Count = 0 Then
            ' MeisaiID runs from 0 to 5, giving one row for each of the six year lines on the
            ' page; each row is stamped with the current office and client IDs.
            For i As Integer = 0 To 5
                Dim row = Me.ShinkokushoInputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.NewM_HtsC07x02x01MeisaiRow
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                row.MeisaiID = i
                Me.ShinkokushoInputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.AddM_HtsC07x02x01MeisaiRow(row)
            Next
        End If

    End Sub

    ''' <summary>
    ''' 金額コントロールエンター時処理
    ''' </summary>
    Private Sub txtKojoGendogakuZei_Enter(sender As Object, e As EventArgs) Handles txtKojoGendogakuHojinzei.Enter _
                                                                                  , txtKojoGendogakuShichosonZei.Enter _
                                                                                  , txtKojoGendogakuDofukenZei.Enter _
                                                                                  , txtKojoGendogakuChihoHojinzei.Enter
        ' Shows F5 as the overwrite toggle while one of the four limit editors has focus; the F5
        ' handler uses F5Enabled to decide whether to do anything.
        Try
            '法人個人連動してなければ法人個人税額は処理しない
            If Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).HojinKojinRendoKbn = False Then
                ' Without the corporate/individual link, the corporate tax and local corporate tax
                ' editors do not offer F5, so overwrite cannot be toggled on them with the key.
                If sender Is Me.txtKojoGendogakuHojinzei OrElse
                   sender Is Me.txtKojoGendogakuChihoHojinzei Then

                    Exit Sub
                End If
            End If

            ' UclBaseFunction may not be set yet, so it is checked before the function-key label
            ' is changed.
            If IsNothing(Me.UclBaseFunction) = False Then
                Me.UclBaseFunction.F5KeyText = "上書切替"
                Me.UclBaseFunction.F5Enabled = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' 金額コントロールリーブ時処理
    ''' </summary>
    Private Sub txtKojoGendogakuZei_Leave(sender As Object, e As EventArgs) Handles txtKojoGendogakuHojinzei.Leave _
                                                                                  , txtKojoGendogakuShichosonZei.Leave _
                                                                                  , txtKojoGendogakuDofukenZei.Leave _
                                                                                  , txtKojoGendogakuChihoHojinzei.Leave
        Try
            ' Always clears and disables F5 when focus leaves a limit editor, which ensures F5
            ' cannot act on a control that does not support overwrite.
            If IsNothing(Me.UclBaseFunction) = False Then
                Me.UclBaseFunction.F5KeyText = String.Empty
                Me.UclBaseFunction.F5Enabled = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' 上書きチェック状態変更
    ''' </summary>
    Private Sub txtKojoGendogakuZei_OverWriteCheckedChanged() Handles txtKojoGendogakuHojinzei.OverWriteCheckedChanged _
                                                                     , txtKojoGendogakuShichosonZei.OverWriteCheckedChanged _
                                                                     , txtKojoGendogakuDofukenZei.OverWriteCheckedChanged _
                                                                     , txtKojoGendogakuChihoHojinzei.OverWriteCheckedChanged
        ' Recalculates when a limit editor's overwrite state changes, but not while SetData is
        ' repopulating the controls; otherwise every redisplay could start another calculation.
        Try
            '画面初期表示の場合は以降の処理を行わない
            If Me.IsSettingData = True Then
                Exit Sub
            End If

            'アクティブコントロールが上書き中の場合は処理しない
            If CType(Me.ActiveControl, JalnorexResultNumericEditor).IsOverWrite = True Then
                Exit Sub
            End If

            Me.CalcBeppyo()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' Ｆ５キー押下時処理
    ''' </summary>
    Private Sub frmHtsC07x02x01_F5KeyDown() Handles Me.F5KeyDown
        ' F5Enabled is true only while a supported limit editor has focus (see the Enter and Leave
        ' handlers), so this guard keeps the toggle from being applied to other controls.
        Try
            'F5が無効の場合は処理しない
            If Me.UclBaseFunction.F5Enabled = False Then
                Exit Sub
            End If

            With CType(Me.ActiveControl, JalnorexResultNumericEditor)
                ' Inverts the overwrite flag on the focused editor; for example, an editor showing
                ' calculated values moves to manual entry, and pressing F5 again moves it back.
                .IsOverWrite = Not (.IsOverWrite)
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' Ｆ８キー押下時処理
    ''' </summary>
    Private Sub frmHtsC07x02x01_F8KeyDown() Handles Me.F8KeyDown
        ' Copies the four carried-forward amounts for each of the six lines from the HtsB06x03
        ' detail table into this page's editors, after the user confirms.
        Try
            '確認メッセージ表示
            Dim rc = UIUtil.ShowMessage(UserContext, "Hts_Con_KokuzeiInyo")

            'いいえの場合は処理しない
            If rc = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            Dim row As Data2025.HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow
            ' Reads rows 0 to 5 with Item(i), so the source table must hold at least six rows. A
            ' shorter table throws, and the catch block below shows the error before any
            ' recalculation runs.
            For i As Integer = 0 To 5
                row = Me.ShinkokushoInputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai.Item(i)
                Dim fieldName As String
                '国税余裕額_前期繰越額
                fieldName = String.Format("txtKokuzeiYoyugakuZenkikurikoshigaku{0}", i + 1)
                HtsCommon.SetNValue(CType(UIUtil.FindControl(Me.pnlSub2, fieldName), JalnorexNumericEditor), row.NKokuzeiYoyugakuZenkikurikoshigaku)
                '道府県余裕額_前期繰越額
                fieldName = String.Format("txtDofukenYoyugakuZenkikurikoshigaku{0}", i + 1)
                HtsCommon.SetNValue(CType(UIUtil.FindControl(Me.pnlSub2, fieldName), JalnorexNumericEditor), row.NDofukenYoyugakuZenkikurikoshigaku)
                '市町村余裕額_前期繰越額
                fieldName = String.Format("txtShichosonYoyugakuZenkikurikoshigaku{0}", i + 1)
                HtsCommon.SetNValue(CType(UIUtil.FindControl(Me.pnlSub2, fieldName), JalnorexNumericEditor), row.NShichosonYoyugakuZenkikurikoshigaku)
                '控除限度額を超える前期繰越額
                fieldName = String.Format("txtKojoGendogakuOverZenkikurikoshigaku{0}", i + 1)
                HtsCommon.SetNValue(CType(UIUtil.FindControl(Me.pnlSub2, fieldName), JalnorexNumericEditor), row.NKojoGendogakuOverZenkikurikoshigaku)
            Next

            '別表計算
            Me.CalcBeppyo()

            '終了メッセージ表示
            UIUtil.ShowMessage(UserContext, "Hts_Inf_InyoFinished")
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' 国税・道府県余裕額_前期繰越額コントロール[Validated]イベント処理
    ''' </summary>
    Private Sub txtKokuzeiYoyugakuZenkikurikoshigaku_Validated(sender As Object, e As EventArgs) Handles txtKokuzeiYoyugakuZenkikurikoshigaku6.Validated _
                                                                                                      , txtKokuzeiYoyugakuZenkikurikoshigaku5.Validated _
                                                                                                      , txtKokuzeiYoyugakuZenkikurikoshigaku4.Validated _
                                                                                                      , txtKokuzeiYoyugakuZenkikurikoshigaku3.Validated _
                                                                                                      , txtKokuzeiYoyugakuZenkikurikoshigaku2.Validated _
                                                                                                      , txtKokuzeiYoyugakuZenkikurikoshigaku1.Validated _
                                                                                                      , txtDofukenYoyugakuZenkikurikoshigaku6.Validated _
                                                                                                      , txtDofukenYoyugakuZenkikurikoshigaku5.Validated _
                                                                                                      , txtDofukenYoyugakuZenkikurikoshigaku4.Validated _
                                                                                                      , txtDofukenYoyugakuZenkikurikoshigaku3.Validated _
                                                                                                      , txtDofukenYoyugakuZenkikurikoshigaku2.Validated _
                                                                                                      , txtDofukenYoyugakuZenkikurikoshigaku1.Validated _
                                                                                                      , txtShichosonYoyugakuZenkikurikoshigaku6.Validated _
                                                                                                      , txtShichosonYoyugakuZenkikurikoshigaku5.Validated _
                                                                                                      , txtShichosonYoyugakuZenkikurikoshigaku4.Validated _
                                                                                                      , txtShichosonYoyugakuZenkikurikoshigaku3.Validated _
                                                                                                      , txtShichosonYoyugakuZenkikurikoshigaku2.Validated _
                                                                                                      , txtShichosonYoyugakuZenkikurikoshigaku1.Validated _
                                                                                                      , txtKojoGendogakuOverZenkikurikoshigaku6.Validated _
                                                                                                      , txtKojoGendogakuOverZenkikurikoshigaku5.Validated _
                                                                                                      , txtKojoGendogakuOverZenkikurikoshigaku4.Validated _
                                                                                                      , txtKojoGendogakuOverZenkikurikoshigaku3.Validated _
                                                                                                      , txtKojoGendogakuOverZenkikurikoshigaku2.Validated _
                                                                                                      , txtKojoGendogakuOverZenkikurikoshigaku1.Validated _
                                                                                                      , txtKojoForeignZeigaku.Validated

        ' Shared by the carried-forward editors of all six lines and by the foreign tax editor.
        Try
            Dim targetControl As JalnorexNumericEditor = CType(sender, JalnorexNumericEditor)

            ' Recalculates only if the user changed the value, then clears Modified so that
            ' leaving the field again without editing does not run the calculation a second time.
            If targetControl.Modified = True Then
                Me.CalcBeppyo()
                targetControl.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' 控除限度額コントロール処理
    ''' </summary>
    Private Sub txtKojoGendogakuZei_Validated(sender As Object, e As EventArgs) Handles txtKojoGendogakuHojinzei.Validated _
                                                                                      , txtKojoGendogakuShichosonZei.Validated _
                                                                                      , txtKojoGendogakuDofukenZei.Validated _
                                                                                      , txtKojoGendogakuChihoHojinzei.Validated
        ' Works the same way as the handler above, but for the four result-style limit editors,
        ' which are cast to JalnorexResultNumericEditor.
        Try
            Dim targetControl As JalnorexResultNumericEditor = CType(sender, JalnorexResultNumericEditor)

            If targetControl.Modified = True Then
                Me.CalcBeppyo()
                targetControl.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

#Region " Page Common Process "

    ''' <summary>
    ''' Runs when the user leaves this page. A True result from PageCheck returns True at once and
    ''' skips saving and the function-key reset. Otherwise the data is saved, F8 is cleared and F9
    ''' is disabled.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            If PageCheck() = True Then
                Return True
            End If

            ' The return value of PageSave is not used here; errors inside it are reported by its
            ' own catch block.
            PageSave()

            Me.UclBaseFunction.F8KeyText = String.Empty
            Me.UclBaseFunction.F8Enabled = False
            Me.SetF9KeyDisable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Function

    ''' <summary>
    ''' Runs when the page is shown. The whole return is recalculated before SetData, so the
    ''' controls display results that are current with the other pages.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            HtsCommon.CalcHtsAllNoLimitCheck(UserContext, Me.ShinkokushoInputData)
            Me.SetData()

            ' Labels F8 as the command that copies figures from table 6(3) and enables it; the F8
            ' handler above performs the copy.
            Me.UclBaseFunction.F8KeyText = "別六(三)" & vbCrLf & "引　　用"
            Me.UclBaseFunction.F8Enabled = True
            Me.SetF9KeyEnable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' The base class check runs first, and its True result is passed straight through without
    ''' checking the dates.
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean
        If MyBase.PageCheck() = True Then
            Return True
        End If

        Dim timeFromEditors As JalnorexDateTimeEditor3() = New JalnorexDateTimeEditor3() {Me.txtJigyoNendoFrom1 _
                                                                                   , Me.txtJigyoNendoFrom2 _
                                                                                   , Me.txtJigyoNendoFrom3 _
                                                                                   , Me.txtJigyoNendoFrom4 _
                                                                                   , Me.txtJigyoNendoFrom5 _
                                                                                   , Me.txtJigyoNendoFrom6}
        Dim timeToEditors As JalnorexDateTimeEditor3() = New JalnorexDateTimeEditor3() {Me.txtJigyoNendoTo1 _
                                                                                   , Me.txtJigyoNendoTo2 _
                                                                                   , Me.txtJigyoNendoTo3 _
                                                                                   , Me.txtJigyoNendoTo4 _
                                                                                   , Me.txtJigyoNendoTo5 _
                                                                                   , Me.txtJigyoNendoTo6}
        Return HtsCommon.DateCheck(UserContext, timeFromEditors, timeToEditors)

    End Function

    ''' <summary>
    ''' GetData must run before CalcControl, because the calculation converts the shared return
    ''' data, which holds only what GetData has just read from the controls.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        Try
            Me.GetData()
            Me.CalcControl()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))

        End Try
    End Function

    ''' <summary>
    ''' Only a cancelled close restores the base state and the F8 label; when the close is not
    ''' cancelled, F8 stays as PageBeforeSelect left it.
    ''' </summary>
    Public Overrides Sub PageCloseAfter(isCancel As Boolean)
        If isCancel = True Then
            MyBase.PageCloseAfter(isCancel)

            Me.UclBaseFunction.F8KeyText = "別六(三)" & vbCrLf & "引　　用"
            Me.UclBaseFunction.F8Enabled = True
        End If
    End Sub

#End Region

#Region " Private Methods "

    ''' <summary>
    ''' 別表計算
    ''' </summary>
    Private Sub CalcBeppyo()
        '計算前データ取得
        Me.GetData()

        '計算処理
        Using calcDataSet = New HtsC07x02x01CalcLogicGW().CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
            '計算結果格納
            HtsCommon.SetCalcData(calcDataSet, Me.ShinkokushoInputData)
        End Using

        '再表示
        Me.SetData()
    End Sub

    ''' <summary>
    ''' コントロール計算
    ''' </summary>
    Private Sub CalcControl()
        ' Unlike CalcBeppyo, this neither reads from nor writes to the controls; the caller must
        ' run GetData first, and any change to the results is not shown until the next SetData.
        Using calcDataSet = New HtsC07x02x01CalcLogicGW().CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
            '計算結果格納
            HtsCommon.SetCalcData(calcDataSet, Me.ShinkokushoInputData)
        End Using
    End Sub

    ''' <summary>
    ''' データ設定
    ''' </summary>
    Private Sub SetData()
        'データセット中フラグ設定
        IsSettingData = True

        'データ設定
        Me.SetDataBeppyo()               '別表情報設定
        ' Both setters run while IsSettingData is True, so OverWriteCheckedChanged events raised
        ' while the controls are being filled do not start CalcBeppyo again.
        Me.SetDataBeppyoMeisai()         '別表明細情報設定

        'データセット中フラグ解除
        IsSettingData = False
    End Sub

#End Region

End Class
