' Code-behind for one page of a tree-style input form, built around a prefecture combo box.
' PageAfterSelect fills the header amount fields from the first row of the basic-info and
' advisory-client tables, then always finishes with SetEnabled and SetVisible. A tax-office guide
' list is built by chaining DataTable.Select lookups from prefecture name to prefecture code, then
' to local government code, then to office rows. A second guide picks the e-Tax submission
' destination through guiTeishutsusakiObserver; ProcessDialogKey sends Enter and Tab keys to that
' observer while the guide's target control has focus. Controls shown and the F7 key depend on
' whether the client's fiscal-year start is on or after a fixed date.
#Region "Imports"

Option Explicit On
Option Strict On

Imports System.Text
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports GrapeCity.Win.Input


#End Region

Partial Public Class frmHtsYoteiDofuken
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region "メンバー変数"

#End Region

#Region "コントロール"

#End Region

    ''' <summary>
    ''' 各項目の値変更時に発生するActionをオーバーライド
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()

        ' Selects the first prefecture only when office rows exist and the combo has items, so an
        ' empty combo never gets a SelectedIndex of 0.
        Try

            '***** ▼▼ 事業所削除クリア対応  ▼▼ *****
            If HtsShinkokushoYoteiInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count <> 0 AndAlso cboToDoFuKen.Items.Count <> 0 Then
                ' ***** ▲▲　事業所削除クリア対応  ▲▲ *****

                cboToDoFuKen.SelectedIndex = 0

            End If

            '初期フォーカス
            ActiveControl = txtHeadSeiri

            '初期表示時のF7,F9有効・無効の設定する
            SetF7KeyEnable()
            SetF9KeyEnable()

            ' With no prefecture chosen, the amount fields are not loaded, but the Finally block
            ' still runs SetEnabled and SetVisible.
            If cboToDoFuKen.Text.Equals("") OrElse cboToDoFuKen.Text Is Nothing Then

                '（処理終了）
                Exit Sub

            End If

            ' Every lookup below reads Item(0), so both tables must hold at least one row when a
            ' prefecture is set.
            TblHtsBasicInfo = HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo
            TblCmmKomonsakiInfo = HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo

            ' A DBNull flag is stored as False before it is tested, so a missing value takes the
            ' read-only capital path below.
            If IsDBNull(TblHtsBasicInfo.Item(0).ZenkiShisanOverKbn) = True Then TblHtsBasicInfo.Item(0).ZenkiShisanOverKbn = False

            ' The flag picks the capital source. False shows the client master's Shihonkin and
            ' locks the field. True shows ZenkiShisanOver and lets the user overwrite it.
            If TblHtsBasicInfo.Item(0).ZenkiShisanOverKbn = False Then

                '資本金等判定区分＝Falseの場合は、資本金を上書き不可にする（資本金が設定されている場合はON固定）
                If Not TblCmmKomonsakiInfo.Item(0).IsShihonkinNull() Then

                    ' A zero capital is left blank here, while the Under, reserve and total fields
                    ' below show an explicit "0". For example, Shihonkin 0 gives an empty box, and
                    ' 50000000 is displayed as is.
                    If TblCmmKomonsakiInfo.Item(0).Shihonkin = 0 Then

                        txtHeadShihonKingaku1.Value = Nothing
                    Else

                        ' The same bounds, ±99999999999, are passed to CutDecimal for every amount
                        ' field on this page.
                        txtHeadShihonKingaku1.Value = DecimalUtil.CutDecimal(TblCmmKomonsakiInfo.Item(0).Shihonkin, 99999999999D, -99999999999D)
                    End If

                Else

                    txtHeadShihonKingaku1.Value = Nothing

                End If

                ' Overwrite and ReadOnly are set as a pair, so the field cannot be edited in
                ' either mode.
                txtHeadShihonKingaku1.IsOverWrite = False

                txtHeadShihonKingaku1.ReadOnly = True

            Else

                '資本金等判定区分＝Trueの時、資本金を上書き可にする
                If TblHtsBasicInfo.Item(0).IsZenkiShisanOverNull() Then

                    txtHeadShihonKingaku1.Value = Nothing
                Else
                    If TblHtsBasicInfo.Item(0).ZenkiShisanOver = 0 Then

                        txtHeadShihonKingaku1.Value = Nothing
                    Else

                        txtHeadShihonKingaku1.Value = DecimalUtil.CutDecimal(TblHtsBasicInfo.Item(0).ZenkiShisanOver, 99999999999D, -99999999999D)
                    End If
                End If


                txtHeadShihonKingaku1.IsOverWrite = True

                txtHeadShihonKingaku1.ReadOnly = False

            End If

            If Not TblHtsBasicInfo.Item(0).IsZenkiShisanUnderNull() Then

                If TblHtsBasicInfo.Item(0).ZenkiShisanUnder = 0 Then

                    ' A zero is written through Text as "0", so the field shows zero rather than
                    ' going blank as Value = Nothing would.
                    txtHeadShihonKingaku2.Text = "0"
                Else

                    txtHeadShihonKingaku2.Value = DecimalUtil.CutDecimal(TblHtsBasicInfo.Item(0).ZenkiShisanUnder, 99999999999D, -99999999999D)
                End If

            Else

                txtHeadShihonKingaku2.Value = Nothing

            End If
            '***** ▼▼　準備金積立額対応 　▼▼ *****

            If Not TblHtsBasicInfo.Item(0).IsZenkiShisanTsumitateNull() Then

                If TblHtsBasicInfo.Item(0).ZenkiShisanTsumitate = 0 Then

                    txtHeadTsumitateKingaku.Text = "0"
                Else

                    txtHeadTsumitateKingaku.Value = DecimalUtil.CutDecimal(TblHtsBasicInfo.Item(0).ZenkiShisanTsumitate, 99999999999D, -99999999999D)
                End If
            Else

                txtHeadTsumitateKingaku.Value = Nothing

            End If

            '***** ▲▲　準備金積立額対応　▲▲ *****
            If Not TblHtsBasicInfo.Item(0).IsZenkiShisanTotalNull() Then

                If TblHtsBasicInfo.Item(0).ZenkiShisanTotal = 0 Then
                    txtHeadShihonTotal.Text = "0"
                Else
                    txtHeadShihonTotal.Value = DecimalUtil.CutDecimal(TblHtsBasicInfo.Item(0).ZenkiShisanTotal, 99999999999D, -99999999999D)
                End If
            Else

                txtHeadShihonTotal.Value = Nothing

            End If


            '初年度または合併以外の時、初期表示する
            If TblCmmKomonsakiInfo.Item(0).IsShihonkinNull() Then

                ' The previous-period capital always comes from the client master, whatever the
                ' flag tested above.
                txtHeadZenKimatsuShihonKingaku1.Value = Nothing

            ElseIf TblCmmKomonsakiInfo.Item(0).Shihonkin = 0 Then

                txtHeadZenKimatsuShihonKingaku1.Text = "0"

            Else

                txtHeadZenKimatsuShihonKingaku1.Value = DecimalUtil.CutDecimal(TblCmmKomonsakiInfo.Item(0).Shihonkin, 99999999999D, -99999999999D)

            End If

            If TblHtsBasicInfo.Item(0).IsZenkiShisanUnderNull() Then

                txtHeadZenKimatsuShihonKingaku2.Value = Nothing

            ElseIf TblHtsBasicInfo.Item(0).ZenkiShisanUnder = 0 Then

                txtHeadZenKimatsuShihonKingaku2.Text = "0"

            Else

                txtHeadZenKimatsuShihonKingaku2.Value = DecimalUtil.CutDecimal(TblHtsBasicInfo.Item(0).ZenkiShisanUnder, 99999999999D, -99999999999D)

            End If

            ' Both combined totals are assigned through HtsCommon.SetNValue, not through the null
            ' and zero branches used above.
            HtsCommon.SetNValue(txtHeadZenKimatsuShihonGassan, TblHtsBasicInfo.Item(0).NZenKimatsuShihonGassan)

            HtsCommon.SetNValue(txtHeadZenkiShisanTotal, TblHtsBasicInfo.Item(0).NZenkiShisanTotal)

            ' Called last, after every header amount is filled in, so it runs on the values just
            ' loaded.
            CalcClass(True)

        Catch ex As Exception

            '★★★異常処理は処理中に発生した例外に対してのcatchの中だけに書く★★★
            'エラーメッセージ出力
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        Finally

            'Enable制御
            SetEnabled()

            'Visible制御
            SetVisible()

        End Try

    End Sub

    ''' <summary>
    ''' 入力値が0～12の範囲外の場合は入力を元に戻す
    ''' </summary>
    ''' <param name="sender">発生元</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub txtZenJigyoZeiMonth_ValueChanged(sender As Object, e As EventArgs) Handles txtZenJigyoZeiMonth.ValueChanged

        Try

            ' Keeps only values from 0 to 12 inclusive; 13 or -1 makes Undo restore the previous
            ' text. Both sides are evaluated because And does not short-circuit.
            If NullReplace.NDec(txtZenJigyoZeiMonth.Text) < 13 And 0 <= NullReplace.NDec(txtZenJigyoZeiMonth.Text) Then

                '（処理無し）
            Else
                txtZenJigyoZeiMonth.Undo()
            End If

        Catch ex As Exception

            '★★★異常処理は処理中に発生した例外に対してのcatchの中だけに書く★★★
            'エラーメッセージ出力
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#Region "県税事務所"

    ''' <summary>
    ''' 県税事務所ガイドの表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowZeimuJimushoGuide()

        ' Builds the guide list in three filtered steps. A miss at the first or second step leaves
        ' the list empty, but it is still handed to the guide.
        Dim shikuchoson As Data.DataRow()
        Dim zeimuJimushoRows As Data.DataRow()
        Dim zeimuJimusho As Data.DataRow()
        Dim dtlGuide As Data.DataSet = New Data.DataSet
        ' The four columns match the layout the guide reads: NarrowCode, NarrowName, Code, Name.
        Dim dtl As Data.DataTable = New Data.DataTable("DssELtaxZeimuJimusho")
        dtl.Columns.Add(New Data.DataColumn("NarrowCode", GetType(String)))
        dtl.Columns.Add(New Data.DataColumn("NarrowName", GetType(String)))
        dtl.Columns.Add(New Data.DataColumn("Code", GetType(String)))
        dtl.Columns.Add(New Data.DataColumn("Name", GetType(String)))
        Dim sql As StringBuilder = New StringBuilder()

        '都道府県コードを取得
        sql.Append("TodofukenName = ")
        sql.Append("'")
        ' Single quotes in the prefecture name are doubled, so a quote cannot end the string
        ' literal in the DataTable.Select expression.
        sql.Append(Replace(cboToDoFuKen.Text, "'", "''"))
        sql.Append("'")
        zeimuJimusho = HtsShinkokushoYoteiInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Select(sql.ToString())
        ' Only the first matching prefecture row is used to get the code.
        If 0 < zeimuJimusho.Length Then

            sql.Remove(0, sql.Length)
            sql.Append("TodofukenCode = ")
            sql.Append("'")
            sql.Append(zeimuJimusho(0).Item("TodofukenCode"))
            sql.Append("'")
            sql.Append(" AND ShikuchosonName = ")
            sql.Append("''")
            ' Looks up the prefecture-level row of the local government table, the one whose
            ' ShikuchosonName is empty.
            shikuchoson = HtsShinkokushoYoteiInputData.DssELtaxChihoKokyoData.M_DssELtaxChihoKokyo.Select(sql.ToString())
            If 0 < shikuchoson.Length Then

                '地方公共団体コードを取得
                sql.Remove(0, sql.Length)
                sql.Append("ChihoKokyoCode = ")
                sql.Append("'")
                sql.Append(shikuchoson(0).Item("ChihoKokyoCode"))
                sql.Append("'")
                ' Offices are also limited to the fixed ZeimokuKbn value written in this filter.
                sql.Append(" AND ZeimokuKbn = '102'")
                ' Rows are sorted by ZeimuJimushoCode, so the guide lists offices in code order.
                zeimuJimushoRows = HtsShinkokushoYoteiInputData.DssELtaxZeimuJimushoData.M_DssELtaxZeimuJimusho.Select(sql.ToString(), "ZeimuJimushoCode ASC")
                For count As Integer = 0 To zeimuJimushoRows.Length - 1

                    ' Each new row is appended before it is filled, so dtl.Rows(count) is always
                    ' the row just added. Narrow columns stay empty, and only Code and Name carry
                    ' the office.
                    dtl.Rows.Add(dtl.NewRow)
                    dtl.Rows(count).Item("NarrowCode") = ""
                    dtl.Rows(count).Item("NarrowName") = ""
                    dtl.Rows(count).Item("Code") = zeimuJimushoRows(count).Item("ZeimuJimushoCode")
                    dtl.Rows(count).Item("Name") = zeimuJimushoRows(count).Item("ToriatsukaiShichoName")

                Next
            End If
        End If


        dtlGuide.Tables.Add(dtl)
        ' Stores the list in the form-level guideResult that the Enter handler passes to
        ' DisplayGuide.
        guideResult.GuideView = dtlGuide


    End Sub

    ''' <summary>
    ''' 県税事務所Click処理
    ''' </summary>
    ''' <param name="sender">発生元</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub txtHeadZeiJimusho_Click(sender As Object, e As EventArgs) Handles txtHeadZeiJimusho.Enter

        ' Despite the name, this runs on the Enter event, so the guide opens when the field gains
        ' focus by keyboard or by mouse.
        Try

            '都道府県に設定されていれば、県税事務所ガイドの表示
            If Not cboToDoFuKen.Text.Equals("") Then

                'ガイドの表示
                ZeimuJimushoGuide.DisplayGuide(guideResult)

            End If

        Catch ex As Exception

            '★★★異常処理は処理中に発生した例外に対してのcatchの中だけに書く★★★
            'エラーメッセージ出力
            UIUtil.ShowErrorMessage("県税事務所ガイド表示処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 県税事務所Leave処理
    ''' </summary>
    ''' <param name="sender">発生元</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub txtHeadZeiJimusho_Leave(sender As Object, e As EventArgs) Handles txtHeadZeiJimusho.Leave

        Try

            ' Removes the guide whenever focus leaves the field, whether or not a choice was made.
            ZeimuJimushoGuide.DeleteGuide()

        Catch ex As Exception

            '★★★異常処理は処理中に発生した例外に対してのcatchの中だけに書く★★★
            'エラーメッセージ出力
            UIUtil.ShowErrorMessage("県税事務所選択Leave処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 県税事務所ガイドクローズのイベント
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <param name="IsOKClose"></param>
    ''' <remarks></remarks>
    Private Sub NofuBankNameGuide_GuideClose(ByVal SelectData As JalnorexGuide.GuideRowData, _
                                         ByVal IsOKClose As Boolean) Handles ZeimuJimushoGuide.GuideClose

        Try

            ' On OK, the chosen name fills the field and focus moves forward. On cancel, focus
            ' returns to the field.
            If IsOKClose = True Then

                txtHeadZeiJimusho.Text = SelectData.Name
                '次項目にフォーカス移動
                SelectNextControl(txtHeadZeiJimusho, True, True, True, True)


            Else

                ' 呼出元にフォーカス移動
                txtHeadZeiJimusho.Focus()

            End If

        Catch ex As Exception

            '★★★異常処理は処理中に発生した例外に対してのcatchの中だけに書く★★★
            'エラーメッセージ出力
            UIUtil.ShowErrorMessage("県税事務所ガイドクローズの処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    ''' <summary>
    ''' 文字列がブランクまたはNothingかチェックする
    ''' </summary>
    ''' <param name="stringData">チェックする文字列</param>
    ''' <returns>True：ブランク、Nothingなし　False：ブランク、Nothingあり</returns>
    ''' <remarks></remarks>
    Private Function IsBlankString(ByVal stringData As String) As Boolean

        ' Returns False for Nothing or an empty string and True otherwise. No trimming is done, so
        ' " " returns True.
        Dim resultReturn As Boolean = True

        If stringData Is Nothing OrElse stringData = "" Then
            resultReturn = False
        End If

        Return resultReturn
    End Function

#End Region

#Region " 電話番号 "


    ''' <summary>
    ''' 電話番号を各区分の桁数に合わせて空白埋めする
    ''' </summary>
    ''' <param name="tel"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FormatTel(ByVal tel As String) As String
        ' Splits on hyphens and pads each part with trailing spaces to fixed widths of 5, 4 and 4,
        ' giving a 15-character result. For example, "03-1234-5678" becomes "03   -1234-5678".
        Dim telSplit As String()
        Dim telTmp As String
        Dim spSign As String = "-"
        Dim spString As Char()

        ' VB converts the one-character string into a Char array, the type String.Split accepts
        ' here.
        spString = CType(spSign, Char())
        telSplit = tel.Split(spString)

        '市内局番
        If telSplit(0).Length = 5 Then
            ' telTmp starts as Nothing; VB's & operator treats it as an empty string, so the first
            ' append needs no initial value.
            telTmp = telTmp & telSplit(0)
        ElseIf telSplit(0).Length = 4 Then
            telTmp = telTmp & telSplit(0)
            telTmp = telTmp & " "
        ElseIf telSplit(0).Length = 3 Then
            telTmp = telTmp & telSplit(0)
            telTmp = telTmp & "  "
        ElseIf telSplit(0).Length = 2 Then
            telTmp = telTmp & telSplit(0)
            telTmp = telTmp & "   "
        ElseIf telSplit(0).Length = 1 Then
            telTmp = telTmp & telSplit(0)
            telTmp = telTmp & "    "
        ElseIf telSplit(0).Length = 0 Then
            telTmp = telTmp & "     "
        End If

        'ハイフン
        telTmp = telTmp & "-"

        '中間番号
        If telSplit(1).Length = 4 Then
            telTmp = telTmp & telSplit(1)
        ElseIf telSplit(1).Length = 3 Then
            telTmp = telTmp & telSplit(1)
            telTmp = telTmp & " "
        ElseIf telSplit(1).Length = 2 Then
            telTmp = telTmp & telSplit(1)
            telTmp = telTmp & "  "
        ElseIf telSplit(1).Length = 1 Then
            telTmp = telTmp & telSplit(1)
            telTmp = telTmp & "   "
        ElseIf telSplit(1).Length = 0 Then
            telTmp = telTmp & "    "
        End If

        'ハイフン
        telTmp = telTmp & "-"

        '加入者番号
        If telSplit(2).Length = 4 Then
            telTmp = telTmp & telSplit(2)
        ElseIf telSplit(2).Length = 3 Then
            telTmp = telTmp & telSplit(2)
            telTmp = telTmp & " "
        ElseIf telSplit(2).Length = 2 Then
            telTmp = telTmp & telSplit(2)
            telTmp = telTmp & "  "
        ElseIf telSplit(2).Length = 1 Then
            telTmp = telTmp & telSplit(2)
            telTmp = telTmp & "   "
        ElseIf telSplit(2).Length = 0 Then
            telTmp = telTmp & "    "
        End If

        ' Hyphens are always put back between the parts, so the output keeps the same three-part
        ' shape as the input.
        Return telTmp

    End Function

#End Region

#Region "e-Tax提出先"

    ''' <summary>
    ''' Enter処理
    ''' </summary>
    ''' <param name="sender">発生元</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub txtEltaxTeishutsusakiGuide_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEltaxTeishutsusakiGuide.Enter

        ' Builds the guide data each time the field gains focus, so the list reflects the current
        ' selectedTodoufukenCode.
        Try

            'e-Tax提出先ガイドデータの設定
            SetEltaxTeishutsusakiGuideData()

        Catch ex As Exception

            '★★★異常処理は処理中に発生した例外に対してのcatchの中だけに書く★★★
            'エラーメッセージ出力
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' ガイドクローズイベント
    ''' </summary>
    ''' <param name="SelectData">選択したガイド行</param>
    ''' <param name="IsOKClose">IsOKClose</param>
    ''' <remarks></remarks>
    Private Sub EltaxTeishutsusakiGuide_GuideClose(ByVal SelectData As JalnorexGuide.GuideRowData, _
                                                   ByVal IsOKClose As Boolean) Handles guiEltaxTeishutsusaki.GuideClose

        ' This local guideResult comes from the observer. It hides the form-level guideResult used
        ' by the tax office guide.
        Try

            'オブザーバー
            Dim guideResult As HtsGuideObserver.GuideResult = guiTeishutsusakiObserver.GetGuideCloseInfo(SelectData, IsOKClose)

            'ガイドをクローズされた場合は、先に以下の処理を実行
            '(TargetControlのIsDBNull制御による空表示を1度実施してから、ガイドによる値の設定を行う)
            '1.オーナーコントロールに選択データのコードをセットし、ガイドを非表示
            guiEltaxTeishutsusaki.TargetControl.Text = Nothing
            '2.ガイド補足名数をクリア
            txtEltaxTeishutsusakiGuide.Text = String.Empty

            ' The old target text and the supplementary name are cleared first. A selection then
            ' writes the new name, and a close with no selection leaves both blank.
            If guideResult.NameSelected = True Then
                '名称の表示
                txtEltaxTeishutsusaki.Text = SelectData.Name

                '選択した提出先の地方公共団体コードと事務所コードを保持
                selectedTeishutsusaki.chihoKokyoCode = SelectData.Code
                ' The guide row's Code is stored as the local government code and its NarrowCode
                ' as the office code.
                selectedTeishutsusaki.zeimuJimushoCode = SelectData.NarrowCode
            End If

            'フォーカス移動
            Select Case guideResult.FocusInfo

                ' Focus moves backward for PrevControl and forward for NameControl or NextControl.
                ' A mouse close or any other value leaves focus where it is.
                Case HtsGuideObserver.FocusMethod.PrevControl
                    SelectNextControl(txtEltaxTeishutsusakiGuide, False, True, True, True)

                Case HtsGuideObserver.FocusMethod.NameControl, HtsGuideObserver.FocusMethod.NextControl
                    SelectNextControl(txtEltaxTeishutsusakiGuide, True, True, True, True)

                Case HtsGuideObserver.FocusMethod.MouseClick
                Case Else

            End Select

        Catch ex As Exception

            '★★★異常処理は処理中に発生した例外に対してのcatchの中だけに書く★★★
            'エラーメッセージ出力
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' e-Tax提出先ガイドデータの設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEltaxTeishutsusakiGuideData()

        'e-Tax提出先ガイドデータクラス生成
        Dim guiTeishutsusakiData As GuideResultData = New GuideResultData

        ' The guide rows come from the taxpayer tax-item info and the tax office data, filtered by
        ' ZeimokuKbn and the selected prefecture code.
        guiTeishutsusakiData.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData(HtsShinkokushoYoteiInputData.DssELtaxNozeishaZeimokuInfo, _
                                                                                            HtsShinkokushoYoteiInputData.DssELtaxZeimuJimushoData, _
                                                                                            ZeimokuKbn, _
                                                                                            selectedTodoufukenCode)

        '173664 県税からe-Tax対応
        '体験モードでない かつ 提出先に1件だけ該当する(ガイドが表示されない)の場合は、エラーとする

        If Trim(HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Item(0).RiyoshaID) <> "" AndAlso _
           guiTeishutsusakiData.GuideView.Tables(0).Rows.Count = 1 Then

            'メッセージを表示して提出先整理番号を選択
            UIUtil.ShowMessage(UserContext, _
                                "Hts_Inf_DenTeishutsusaki", _
                                "", "", "", "", "", "")

            ' When the user ID is non-blank and exactly one row matches, the message is shown,
            ' focus goes to txtHeadSeiri with its text selected, and no guide opens. With zero
            ' rows, two or more rows, or a blank ID, the guide is shown.
            With txtHeadSeiri
                .Focus()
                .SelectAll()
            End With

            Exit Sub

        End If


        'オブザーバーに一覧データを設定し、ガイドを表示
        guiTeishutsusakiObserver.ShowGuide(guiTeishutsusakiData)

    End Sub

    ''' <summary>
    ''' 提出先ESCキー対応
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Applies only while the guide's target control has focus; all other keys and controls go
        ' to the base class.
        If guiEltaxTeishutsusaki IsNot Nothing AndAlso _
           guiEltaxTeishutsusaki.TargetControl IsNot Nothing AndAlso _
           guiEltaxTeishutsusaki.TargetControl Is Me.ActiveControl Then

            'ガイド表示中の制御
            If keyData = Keys.Enter OrElse keyData = Keys.Tab Then

                ' Keys.Shift + Keys.Enter combines the modifier flag with the key code, so plain
                ' and shifted keys are told apart and sent to the observer as separate kinds.
                guiTeishutsusakiObserver.Notify(HtsGuideObserver.NotifyShurui.EnterOrTabKeyDown)
            ElseIf keyData = Keys.Shift + Keys.Enter OrElse keyData = Keys.Shift + Keys.Tab Then
                guiTeishutsusakiObserver.Notify(HtsGuideObserver.NotifyShurui.ShiftEnterOrTabKeyDown)
            End If


            ' Returns False without calling the base class, so the form does not move focus
            ' itself; the observer's close result decides where focus goes.
            Return False
        End If

        Return MyBase.ProcessDialogKey(keyData)

    End Function

#End Region

#Region "内部プロシージャ"

    ''' <summary>
    ''' 税率Versionアップチェック用データの更新
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateZeiritsuChangeCheckData()

        '【Versionアップ対象】バックアップ処理
        CType(ParentForm, frmHtsShinkokushoYoteiInput).BackupYoteiDofukenData(1)

    End Sub

    ''' <summary>
    ''' Enable制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEnabled()
        ' Runs from the Finally block of PageAfterSelect, so these labels are greyed and disabled
        ' after every page selection, even after an error.
        lblNoZeigakuKojoCyokaGaku.ForeColor = Color.Gray
        UIUtil.SetEnable(lblZeigakuKojoCyokaGaku, False, UIUtil.TextState.DisableNothing)
        UIUtil.SetEnable(lblTusanOyaHojinJigyoNendoKikan1, False, UIUtil.TextState.DisableNothing)
        UIUtil.SetEnable(lblTusanOyaHojinJigyoNendoKikan2, False, UIUtil.TextState.DisableNothing)
    End Sub

    ''' <summary>
    ''' Visible制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetVisible()

        '2018/09/03 印刷製本要件対応
        If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then

            ' AndAlso checks the row count before Item(0) is read, so an empty table takes the
            ' Else branch instead of throwing.
            If HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count > 0 AndAlso _
                HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Item(0).AddressOutputKbn = "0" Then
                ' The correction button and txtHojinNozeichiAddress2 replace the two header
                ' address fields, and the phone field becomes read-only with overwrite turned off.
                btnShozichiTeisei.Visible = True
                txtHojinNozeichiAddress2.Visible = True
                txtHeadAddress1.Visible = False
                txtHeadAddress2.Visible = False
                txtHeadTel.ReadOnlyAll = True
                txtHeadTel.UseOverWrite = False
            Else
                btnShozichiTeisei.Visible = False
                txtHojinNozeichiAddress2.Visible = False
                txtHeadAddress1.Visible = True
                txtHeadAddress2.Visible = True
                txtHeadTel.ReadOnlyAll = False
                txtHeadTel.UseOverWrite = True
            End If
        Else
            ' Before the threshold, the layout matches the inner Else branch: header addresses are
            ' shown and the phone stays editable.
            btnShozichiTeisei.Visible = False
            txtHojinNozeichiAddress2.Visible = False
            txtHeadAddress1.Visible = True
            txtHeadAddress2.Visible = True
            txtHeadTel.ReadOnlyAll = False
            txtHeadTel.UseOverWrite = True
        End If



    End Sub

    ''' <summary>
    ''' 所在地訂正ボタンクリック時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnShozichiTeisei_Click() Handles btnShozichiTeisei.Click
        Try
            ' UpdateData runs before the dialog opens.
            UpdateData()

            Using f As New frmHtsShozichiHenko2
                '本社所在地訂正フォームの生成
                f.CmmKomonsakiInfoData = HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData
                ' The dialog gets this page's client and local basic-info data objects through its
                ' properties.
                f.HtsChihoBasicInfoData = HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData

                ' Only an OK result re-runs cboToDoFuKenChanged; cancelling leaves the page as it
                ' is. Using disposes the dialog either way.
                If FormController.Instance.ShowDialog(f, TreeBase, Nothing) = DialogResult.OK Then
                    cboToDoFuKenChanged()
                End If


            End Using

        Catch ex As Exception
            Dim mes As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(mes, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 初期表示時のF7キーの利用可・不可の設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetF7KeyEnable()


        ' With no function-key bar, nothing is changed.
        If Not IsNothing(UclBaseFunction) Then

            '2018/09/03 印刷製本要件対応
            If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                ' vbCrLf splits the key caption over two lines. The key is enabled only when the
                ' fiscal-year start is on or after the same date that SetVisible checks.
                UclBaseFunction.F7KeyText = "所在地" & vbCrLf & "切替"
                UclBaseFunction.F7Enabled = True
            Else
                UclBaseFunction.F7KeyText = ""
                UclBaseFunction.F7Enabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' F7キーの利用不可の設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetF7KeyDisable()

        ' Clears the caption and disables F7 unconditionally, apart from the null check on the
        ' bar.
        If Not IsNothing(UclBaseFunction) Then

            UclBaseFunction.F7KeyText = ""
            UclBaseFunction.F7Enabled = False

        End If

    End Sub

#End Region

#Region "構造体"

    ''' <summary>
    ''' e-Tax提出先
    ''' </summary>
    ''' <remarks></remarks>
    Private Structure teishutsusakiType

        ''' <summary>
        ''' Set from the chosen guide row's Code in EltaxTeishutsusakiGuide_GuideClose.
        ''' </summary>
        Dim chihoKokyoCode As String

        ''' <summary>
        ''' Set from the chosen guide row's NarrowCode in the same handler.
        ''' </summary>
        Dim zeimuJimushoCode As String

    End Structure

#End Region

End Class
