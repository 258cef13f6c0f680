' Shows and edits a worksheet held in ShinkokushoInputData: one master row of M_HtsB06x03 plus a
' list of detail rows, each matched by index to arrays of numeric editors. SetData copies every
' stored value onto the screen, and GetData copies back only the editable inputs and override
' flags. CalcBeppyo chains GetData, a gateway calculation and SetData, so the screen shows freshly
' computed results after every change. Validated events and switching a result editor back to
' automatic lead into CalcBeppyo, and F5 flips the override state of the focused result editor.
' The shared IsSettingData flag is raised only inside SetData and keeps screen refreshes from
' starting another calculation.
#Region "Imports"

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

#End Region

Partial Public Class frmHtsB06x03
    Inherits frmHtsTreePageBase

#Region "フィールド"

#End Region

#Region "プロパティ"

#End Region

#Region "イベント"

#Region "フォーム"

#Region "コントロール"

    ''' <summary>
    ''' 上書切替時の処理（結果表示項目用）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResultNumericEditor_OverWriteCheckedChanged() Handles txtKojoGendogakuChihoHojinzei.OverWriteCheckedChanged, txtKojoGendogakuDofukenZei.OverWriteCheckedChanged, txtKojoGendogakuHojinzei.OverWriteCheckedChanged, txtKojoGendogakuShichosonZei.OverWriteCheckedChanged

        ' Runs for each of the four result editors. The state is read from ActiveControl rather
        ' than from the sender, so the handler relies on the toggled editor being the focused one,
        ' as it is when MyF5KeyDown flips it.
        Try

            ' If SetData assigns IsOverWrite from the stored flags and that raises this event, the
            ' handler returns here, so loading the screen never starts a calculation.
            If Me.IsSettingData Then Return

            ' 上書項目にチェックがOFFの場合（自動）は計算し直し
            If Not CType(Me.ActiveControl, JalnorexResultNumericEditor).IsOverWrite Then
                ' Only a switch back to automatic recalculates. After a switch to override the
                ' typed value stays, and an edit to it is picked up later by
                ' ResultNumericEditor_Validated.
                Me.CalcBeppyo()
            End If

        Catch ex As Exception
            Dim msg As String = "上書切替時にエラーが発生しました。"
            ' The error is shown in a message box and not rethrown, so the form stays usable;
            ' every handler in this file follows the same pattern.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Flips between override and automatic on whichever of the four result editors has focus. Any
    ''' other focused control matches no Case and is left unchanged.
    ''' </summary>
    Private Sub MyF5KeyDown()

        Try
            ' F5キー無効の場合、何もしない
            If Not UclBaseFunction.F5Enabled Then
                ' With F5 disabled, no editor changes mode, whatever has focus.
                Return
            End If

            ' Matching is by control name. If ActiveControl is Nothing, the exception thrown here
            ' ends in the error message below.
            Select Case Me.ActiveControl.Name

                Case Me.txtKojoGendogakuHojinzei.Name
                    ' Negating the flag alternates the modes, so pressing F5 twice returns the
                    ' editor to the mode it started in.
                    Me.txtKojoGendogakuHojinzei.IsOverWrite = Not Me.txtKojoGendogakuHojinzei.IsOverWrite

                Case Me.txtKojoGendogakuChihoHojinzei.Name
                    Me.txtKojoGendogakuChihoHojinzei.IsOverWrite = Not Me.txtKojoGendogakuChihoHojinzei.IsOverWrite

                Case Me.txtKojoGendogakuDofukenZei.Name
                    Me.txtKojoGendogakuDofukenZei.IsOverWrite = Not Me.txtKojoGendogakuDofukenZei.IsOverWrite

                Case Me.txtKojoGendogakuShichosonZei.Name
                    Me.txtKojoGendogakuShichosonZei.IsOverWrite = Not Me.txtKojoGendogakuShichosonZei.IsOverWrite

            End Select

        Catch ex As Exception
            Dim msg As String = "F5キー押下時にエラーが発生しました。"
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 入力項目検証時の処理（Zenkikurikoshigaku用）
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント発生時の状態を含んでいるオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub NumericEditor_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtKojoGendogakuOverZenkikurikoshigaku1.Validated, txtDofukenYoyugakuZenkikurikoshigaku1.Validated, txtShichosonYoyugakuZenkikurikoshigaku1.Validated, txtKokuzeiYoyugakuZenkikurikoshigaku1.Validated, txtKojoGendogakuOverZenkikurikoshigaku2.Validated, txtDofukenYoyugakuZenkikurikoshigaku2.Validated, txtShichosonYoyugakuZenkikurikoshigaku2.Validated, txtKokuzeiYoyugakuZenkikurikoshigaku2.Validated, txtKojoGendogakuOverZenkikurikoshigaku3.Validated, txtDofukenYoyugakuZenkikurikoshigaku3.Validated, txtShichosonYoyugakuZenkikurikoshigaku3.Validated, txtKokuzeiYoyugakuZenkikurikoshigaku3.Validated, txtKojoGendogakuOverZenkikurikoshigaku4.Validated, txtDofukenYoyugakuZenkikurikoshigaku4.Validated, txtShichosonYoyugakuZenkikurikoshigaku4.Validated, txtKokuzeiYoyugakuZenkikurikoshigaku4.Validated, txtKojoGendogakuOverZenkikurikoshigaku5.Validated, txtDofukenYoyugakuZenkikurikoshigaku5.Validated, txtShichosonYoyugakuZenkikurikoshigaku5.Validated, txtKokuzeiYoyugakuZenkikurikoshigaku5.Validated, txtKojoGendogakuOverZenkikurikoshigaku6.Validated, txtDofukenYoyugakuZenkikurikoshigaku6.Validated, txtShichosonYoyugakuZenkikurikoshigaku6.Validated, txtKokuzeiYoyugakuZenkikurikoshigaku6.Validated

        Try

            ' Shared by the Zenkikurikoshigaku editors of rows 1 to 6 in four columns. Each of
            ' them is an input that GetData copies back before the calculation.
            Dim editor As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)
            ' Modified limits recalculation to editors whose value actually changed, so tabbing
            ' through an untouched field does nothing.
            If editor.Modified Then
                Me.CalcBeppyo()
                ' The flag is cleared only after CalcBeppyo returns. If the calculation throws, it
                ' stays set and the next Validated tries again.
                editor.Modified = False
            End If

        Catch ex As Exception
            Dim msg As String = "入力項目の検証時の処理でエラーが発生しました。"
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 入力項目検証時の処理（上書項目用）
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント発生時の状態を含んでいるオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub ResultNumericEditor_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtKojoGendogakuHojinzei.Validated, txtKojoGendogakuChihoHojinzei.Validated, txtKojoGendogakuDofukenZei.Validated, txtKojoGendogakuShichosonZei.Validated

        Try

            ' Uses the same change-driven recalculation as NumericEditor_Validated, here for a
            ' value typed into one of the four result editors.
            Dim editor As JalnorexResultNumericEditor = DirectCast(sender, JalnorexResultNumericEditor)
            If editor.Modified Then
                Me.CalcBeppyo()
                ' Clearing the flag after a successful calculation stops the next focus change
                ' from recalculating the same value again.
                editor.Modified = False
            End If

        Catch ex As Exception
            Dim msg As String = "上書連動項目の検証時の処理でエラーが発生しました。"
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#End Region

#End Region

#Region "メソッド"

    ''' <summary>
    ''' データを画面に表示します
    ''' </summary>
    Private Sub SetData()

        ' Raised for the whole refresh so that handlers guarded by IsSettingData ignore changes
        ' made by assignment. It is reset only at the very end of this method.
        Me.IsSettingData = True

        'ローカル変数宣言
        Dim MainData As Hts.Data2025.HtsB06x03Data.M_HtsB06x03Row = Me.ShinkokushoInputData.HtsB06x03Data.M_HtsB06x03(0)
        Dim MeisaiData As HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow

        'マスタデータ表示
        HtsCommon.SetNValue(Me.txtKojoGendogakuHojinzei, MainData.NKojoGendogakuHojinzei)
        ' The stored Kbn flag restores override or automatic mode for each result editor, and
        ' GetData writes it back the same way.
        Me.txtKojoGendogakuHojinzei.IsOverWrite = MainData.KojoGendogakuHojinzeiKbn

        HtsCommon.SetNValue(Me.txtKojoGendogakuChihoHojinzei, MainData.NKojoGendogakuChihoHojinzei)
        Me.txtKojoGendogakuChihoHojinzei.IsOverWrite = MainData.KojoGendogakuChihoHojinzeiKbn

        ' GetData never reads this editor, so its value comes only from the stored or calculated
        ' data.
        HtsCommon.SetNValue(Me.txtKojoGendogakuDofukenZeiritsu, MainData.NKojoGendogakuDofukenZeiritsu)

        HtsCommon.SetNValue(Me.txtKojoGendogakuDofukenZei, MainData.NKojoGendogakuDofukenZei)
        Me.txtKojoGendogakuDofukenZei.IsOverWrite = MainData.KojoGendogakuDofukenZeiKbn

        HtsCommon.SetNValue(Me.txtKojoGendogakuShichosonZeiritsu, MainData.NKojoGendogakuShichosonZeiritsu)

        HtsCommon.SetNValue(Me.txtKojoGendogakuShichosonZei, MainData.NKojoGendogakuShichosonZei)
        Me.txtKojoGendogakuShichosonZei.IsOverWrite = MainData.KojoGendogakuShichosonZeiKbn

        ' This total and the other master values below are outputs that GetData never reads back.
        HtsCommon.SetNValue(Me.txtKojoGendogakuTotal, MainData.NKojoGendogakuTotal)

        HtsCommon.SetNValue(Me.txtKojoForeignHojinZeigaku, MainData.NKojoForeignHojinZeigaku)

        HtsCommon.SetNValue(Me.txtKojoYoyuGakuKokuzei, MainData.NKojoYoyuGakuKokuzei)

        HtsCommon.SetNValue(Me.txtKojoYoyuGakuDofukenZei, MainData.NKojoYoyuGakuDofukenZei)

        HtsCommon.SetNValue(Me.txtKojoYoyuGakuShichosonZei, MainData.NKojoYoyuGakuShichosonZei)

        HtsCommon.SetNValue(Me.txtKojoYoyuGaku, MainData.NKojoYoyuGaku)

        HtsCommon.SetNValue(Me.txtKojoGendogakuOver, MainData.NKojoGendogakuOver)

        ' Detail rows map by position onto the editor arrays, so each array needs at least as many
        ' elements as M_HtsB06x03Meisai has rows. With six rows, i runs from 0 to 5.
        For i As Integer = 0 To Me.ShinkokushoInputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai.Count - 1

            MeisaiData = Me.ShinkokushoInputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai(i)

            HtsCommon.SetNValue(Me.txtJigyoNendoFrom(i), MeisaiData.NJigyoNendoFrom)

            HtsCommon.SetNValue(Me.txtJigyoNendoTo(i), MeisaiData.NJigyoNendoTo)

            HtsCommon.SetNValue(Me.txtKokuzeiYoyugakuZenkikurikoshigaku(i), MeisaiData.NKokuzeiYoyugakuZenkikurikoshigaku)
            HtsCommon.SetNValue(Me.txtKokuzeiYoyugakuTokiShiyogaku(i), MeisaiData.NKokuzeiYoyugakuTokiShiyogaku)

            HtsCommon.SetNValue(Me.txtDofukenYoyugakuZenkikurikoshigaku(i), MeisaiData.NDofukenYoyugakuZenkikurikoshigaku)
            HtsCommon.SetNValue(Me.txtDofukenYoyugakuTokiShiyogaku(i), MeisaiData.NDofukenYoyugakuTokiShiyogaku)

            HtsCommon.SetNValue(Me.txtShichosonYoyugakuZenkikurikoshigaku(i), MeisaiData.NShichosonYoyugakuZenkikurikoshigaku)
            HtsCommon.SetNValue(Me.txtShichosonYoyugakuTokiShiyogaku(i), MeisaiData.NShichosonYoyugakuTokiShiyogaku)

            HtsCommon.SetNValue(Me.txtKojoGendogakuOverZenkikurikoshigaku(i), MeisaiData.NKojoGendogakuOverZenkikurikoshigaku)
            HtsCommon.SetNValue(Me.txtKojoGendogakuOverTokiShiyogakuSoto(i), MeisaiData.NKojoGendogakuOverTokiShiyogakuSoto)
            HtsCommon.SetNValue(Me.txtKojoGendogakuOverTokiShiyogaku(i), MeisaiData.NKojoGendogakuOverTokiShiyogaku)

            ' Row 0 gets no YokukiKurikoshigaku values. With six rows, only indices 1 to 5 fill
            ' these four editor arrays.
            If 0 < i Then

                HtsCommon.SetNValue(Me.txtKokuzeiYoyugakuYokukiKurikoshigaku(i), MeisaiData.NKokuzeiYoyugakuYokukiKurikoshigaku)

                HtsCommon.SetNValue(Me.txtDofukenYoyugakuYokukiKurikoshigaku(i), MeisaiData.NDofukenYoyugakuYokukiKurikoshigaku)

                HtsCommon.SetNValue(Me.txtShichosonYoyugakuYokukiKurikoshigaku(i), MeisaiData.NShichosonYoyugakuYokukiKurikoshigaku)

                HtsCommon.SetNValue(Me.txtKojoGendogakuOverYokukiKurikoshigaku(i), MeisaiData.NKojoGendogakuOverYokukiKurikoshigaku)

            End If

        Next

        ' Column totals and the Toki summary line are taken from the master row, not summed from
        ' the detail editors on screen.
        HtsCommon.SetNValue(Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku, MainData.NTotalKokuzeiYoyugakuZenkikurikoshigaku)
        HtsCommon.SetNValue(Me.txtTotalKokuzeiYoyugakuTokiShiyogaku, MainData.NTotalKokuzeiYoyugakuTokiShiyogaku)
        HtsCommon.SetNValue(Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku, MainData.NTotalKokuzeiYoyugakuYokukiKurikoshigaku)

        HtsCommon.SetNValue(Me.txtTotalDofukenYoyugakuZenkikurikoshigaku, MainData.NTotalDofukenYoyugakuZenkikurikoshigaku)
        HtsCommon.SetNValue(Me.txtTotalDofukenYoyugakuTokiShiyogaku, MainData.NTotalDofukenYoyugakuTokiShiyogaku)
        HtsCommon.SetNValue(Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku, MainData.NTotalDofukenYoyugakuYokukiKurikoshigaku)

        HtsCommon.SetNValue(Me.txtTotalShichosonYoyugakuZenkikurikoshigaku, MainData.NTotalShichosonYoyugakuZenkikurikoshigaku)
        HtsCommon.SetNValue(Me.txtTotalShichosonYoyugakuTokiShiyogaku, MainData.NTotalShichosonYoyugakuTokiShiyogaku)
        HtsCommon.SetNValue(Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku, MainData.NTotalShichosonYoyugakuYokukiKurikoshigaku)

        HtsCommon.SetNValue(Me.txtTotalSubYoyugakuZenkikurikoshigaku, MainData.NTotalSubYoyugakuZenkikurikoshigaku)
        HtsCommon.SetNValue(Me.txtTotalSubYoyugakuTokiShiyogaku, MainData.NTotalSubYoyugakuTokiShiyogaku)
        HtsCommon.SetNValue(Me.txtTotalSubYoyugakuYokukiKurikoshigaku, MainData.NTotalSubYoyugakuYokukiKurikoshigaku)

        HtsCommon.SetNValue(Me.txtTotalYoyugakuZenkikurikoshigaku, MainData.NTotalYoyugakuZenkikurikoshigaku)
        HtsCommon.SetNValue(Me.txtTotalYoyugakuTokiShiyogakuSoto, MainData.NTotalYoyugakuTokiShiyogakuSoto)
        HtsCommon.SetNValue(Me.txtTotalYoyugakuTokiShiyogaku, MainData.NTotalYoyugakuTokiShiyogaku)
        HtsCommon.SetNValue(Me.txtTotalYoyugakuYokukiKurikoshigaku, MainData.NTotalYoyugakuYokukiKurikoshigaku)

        HtsCommon.SetNValue(Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku, MainData.NTokiKokuzeiYoyugakuZenkikurikoshigaku)
        HtsCommon.SetNValue(Me.txtTokiKokuzeiYoyugakuTokiShiyogaku, MainData.NTokiKokuzeiYoyugakuTokiShiyogaku)
        HtsCommon.SetNValue(Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku, MainData.NTokiKokuzeiYoyugakuYokukiKurikoshigaku)

        HtsCommon.SetNValue(Me.txtTokiDofukenYoyugakuZenkikurikoshigaku, MainData.NTokiDofukenYoyugakuZenkikurikoshigaku)
        HtsCommon.SetNValue(Me.txtTokiDofukenYoyugakuTokiShiyogaku, MainData.NTokiDofukenYoyugakuTokiShiyogaku)
        HtsCommon.SetNValue(Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku, MainData.NTokiDofukenYoyugakuYokukiKurikoshigaku)

        HtsCommon.SetNValue(Me.txtTokiShichosonYoyugakuZenkikurikoshigaku, MainData.NTokiShichosonYoyugakuZenkikurikoshigaku)
        HtsCommon.SetNValue(Me.txtTokiShichosonYoyugakuTokiShiyogaku, MainData.NTokiShichosonYoyugakuTokiShiyogaku)
        HtsCommon.SetNValue(Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku, MainData.NTokiShichosonYoyugakuYokukiKurikoshigaku)

        HtsCommon.SetNValue(Me.txtTokiSubYoyugakuZenkikurikoshigaku, MainData.NTokiSubYoyugakuZenkikurikoshigaku)
        HtsCommon.SetNValue(Me.txtTokiSubYoyugakuTokiShiyogaku, MainData.NTokiSubYoyugakuTokiShiyogaku)
        HtsCommon.SetNValue(Me.txtTokiSubYoyugakuYokukiKurikoshigaku, MainData.NTokiSubYoyugakuYokukiKurikoshigaku)

        HtsCommon.SetNValue(Me.txtTokiKojoGendogakuOverZenkikurikoshigaku, MainData.NTokiKojoGendogakuOverZenkikurikoshigaku)
        HtsCommon.SetNValue(Me.txtTokiKojoGendogakuOverTokishiyogakuSoto, MainData.NTokiKojoGendogakuOverTokishiyogakuSoto)
        HtsCommon.SetNValue(Me.txtTokiKojoGendogakuOverTokishiyogaku, MainData.NTokiKojoGendogakuOverTokishiyogaku)
        HtsCommon.SetNValue(Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku, MainData.NTokiKojoGendogakuOverYokukiKurikoshigaku)

        ' From here on, toggles and validations can recalculate again.
        Me.IsSettingData = False

    End Sub

    ''' <summary>
    ''' 画面入力値をデータテーブルに設定 
    ''' </summary>
    Private Sub GetData()

        'ローカル変数宣言
        Dim MainData As Hts.Data2025.HtsB06x03Data.M_HtsB06x03Row = Me.ShinkokushoInputData.HtsB06x03Data.M_HtsB06x03(0)
        Dim MeisaiData As HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow

        ' Only the editable fields are copied back: the four result editors with their override
        ' flags, and for each detail row the year range and four Zenkikurikoshigaku amounts.
        ' Everything else keeps its last calculated value.
        MainData.NKojoGendogakuHojinzei = HtsCommon.GetNValue(Me.txtKojoGendogakuHojinzei)
        ' Saving the flag next to the amount lets SetData restore the same mode after the
        ' calculation round trip.
        MainData.KojoGendogakuHojinzeiKbn = Me.txtKojoGendogakuHojinzei.IsOverWrite

        MainData.NKojoGendogakuChihoHojinzei = HtsCommon.GetNValue(Me.txtKojoGendogakuChihoHojinzei)
        MainData.KojoGendogakuChihoHojinzeiKbn = Me.txtKojoGendogakuChihoHojinzei.IsOverWrite

        MainData.NKojoGendogakuDofukenZei = HtsCommon.GetNValue(Me.txtKojoGendogakuDofukenZei)
        MainData.KojoGendogakuDofukenZeiKbn = Me.txtKojoGendogakuDofukenZei.IsOverWrite

        MainData.NKojoGendogakuShichosonZei = HtsCommon.GetNValue(Me.txtKojoGendogakuShichosonZei)
        MainData.KojoGendogakuShichosonZeiKbn = Me.txtKojoGendogakuShichosonZei.IsOverWrite

        ' Uses the same index mapping as SetData. The TokiShiyogaku and YokukiKurikoshigaku
        ' editors are output only and are not read here.
        For i As Integer = 0 To Me.ShinkokushoInputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai.Count - 1

            MeisaiData = Me.ShinkokushoInputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai(i)
            MeisaiData.NJigyoNendoFrom = HtsCommon.GetNValue(Me.txtJigyoNendoFrom(i))
            MeisaiData.NJigyoNendoTo = HtsCommon.GetNValue(Me.txtJigyoNendoTo(i))

            MeisaiData.NKokuzeiYoyugakuZenkikurikoshigaku = HtsCommon.GetNValue(Me.txtKokuzeiYoyugakuZenkikurikoshigaku(i))
            MeisaiData.NDofukenYoyugakuZenkikurikoshigaku = HtsCommon.GetNValue(Me.txtDofukenYoyugakuZenkikurikoshigaku(i))
            MeisaiData.NShichosonYoyugakuZenkikurikoshigaku = HtsCommon.GetNValue(Me.txtShichosonYoyugakuZenkikurikoshigaku(i))

            MeisaiData.NKojoGendogakuOverZenkikurikoshigaku = HtsCommon.GetNValue(Me.txtKojoGendogakuOverZenkikurikoshigaku(i))

        Next

    End Sub

    ''' <summary>
    ''' 金額を計算（全て計算）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControl()

        ' Runs a calculation without GetData or SetData. It works on ShinkokushoInputData as it
        ' stands and leaves the screen untouched, so a caller that needs current input or a
        ' refreshed display must pair it with those methods.
        Dim gateway As New HtsB06x03CalcLogicGW
        ' The input is converted to a DataSet for the gateway, and the result comes back as a
        ' separate DataSet.
        Dim ds As DataSet = gateway.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        ' The results are written into ShinkokushoInputData, which is where SetData reads from.
        HtsCommon.SetCalcData(ds, ShinkokushoInputData)
        ' The returned DataSet is disposed once its results have been applied.
        ds.Dispose()
        ds = Nothing

    End Sub

    ''' <summary>
    ''' 金額を計算（別表のみ計算）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyo()

        ' Must run first so that the calculation works on what is on screen rather than on the
        ' last stored values.
        Me.GetData()     ' データ取得

        Dim gateway As New HtsB06x03CalcLogicGW
        Dim ds As DataSet = gateway.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(ds, ShinkokushoInputData)

        ' SetData raises IsSettingData while it rewrites the editors, so the override handler
        ' skips any toggles this refresh causes instead of calling CalcBeppyo again.
        Me.SetData()     ' 計算結果表示

        ' The DataSet is released only after its results have been applied and displayed.
        ds.Dispose()
        ds = Nothing

    End Sub

#End Region

End Class
