' Supplies the prefecture, tax-office and submission-target handling, function keys and server
' recalculation for one page of the filing form. Choosing a prefecture in cboToDoFuKen drives
' ShowZeimuJimushoGuide, which chains three DataTable lookups and leaves the result in guideResult
' for the tax-office field's Enter event to display. The submission-target guide is driven through
' guiTeishutsusakiObserver: the field's Enter builds it, ProcessDialogKey forwards Enter/Tab
' presses, and GuideClose stores the choice in selectedTeishutsusaki. Both calculation routines
' send ShinkokushoInputData to the calculation gateway, merge the returned DataSet back, and then
' refresh the parent form's backup copy.
Imports System.Text

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsC06
    Inherits frmHtsTreePageBase

#Region "コントロール"
#End Region

#Region "定数宣言"
#End Region

#Region "フィールド"

    ''' <summary>
    ''' 事業所情報を保持する構造体
    ''' </summary>
    ''' <remarks></remarks>
    Private Structure jigyosyoType
        ''' <summary>
        ''' Index of the matched office row in M_HtsJigyoshoInfo; GetJigyoshoInfoInfo resets it to
        ''' -1, and it stays -1 when no row matches.
        ''' </summary>
        Public editRow As Integer
        Public code As String
        Public name As String
        Public address1 As String
        Public address2 As String
        Public tel As String
    End Structure

    ''' <summary>
    ''' 申出先を保持する構造体
    ''' </summary>
    ''' <remarks></remarks>
    Private Structure teishutsusakiType
        ''' <summary>地方公共団体コード</summary>
        Public chihoKokyoCode As String
        ''' <summary>実際に申請書データへ格納する税務署情報</summary>
        Public zeimuJimushoCode As String
    End Structure

    ''' <summary>
    ''' 都道府県情報を保持する構造体
    ''' </summary>
    ''' <remarks></remarks>
    Private Structure toDoFuKenType
        ''' <summary>
        ''' Mirrors cboToDoFuKen.SelectedIndex, so -1 means no prefecture is selected.
        ''' </summary>
        Public editRow As Integer
        Public code As String
        Public name As String
    End Structure
#End Region

#Region "コントロールデータバインド"
    ''' <summary>
    ''' 都道府県数分繰り返し、コンボボックスに表示する。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetcboToDoFuKen()
        ' Adds one combo item per M_HtsC06 row, in table order, so a combo index is also a row
        ' index into M_HtsC06.
        Dim iCount As Integer
        cboToDoFuKen.Clear()
        If 0 < ShinkokushoInputData.HtsC06Data.M_HtsC06.Count Then
            With ShinkokushoInputData.HtsC06Data
                'コンボの方へ連結
                For iCount = 0 To .M_HtsC06.Count - 1
                    cboToDoFuKen.Items.Add(.M_HtsC06(iCount).TodofukenName)
                Next iCount
            End With
        End If
        ' The selection is always cleared after a refill, even when rows were added, and the
        ' struct is synced to that -1.
        cboToDoFuKen.SelectedIndex = -1
        nowToDoFuKen.editRow = cboToDoFuKen.SelectedIndex
    End Sub

    ''' <summary>
    ''' 税務署のガイドを表示します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataTodofukenZeiJimusho()
        ' The guide data is rebuilt only when the combo has items and its text is not blank, so
        ' guideResult keeps its previous contents otherwise.
        If 0 < cboToDoFuKen.Items.Count AndAlso Trim(cboToDoFuKen.Text) <> "" Then
            '税務署のガイドデータを作成
            ShowZeimuJimushoGuide()
        End If
    End Sub

    ''' <summary>
    ''' 事業所情報を保持する構造体を作成します
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetJigyoshoInfoInfo() As String
        ' Resets every field first, so a blank prefecture or a failed search leaves the struct
        ' with editRow -1 and empty strings.
        nowjigyosyo.editRow = -1
        nowjigyosyo.code = ""
        nowjigyosyo.name = Trim(cboToDoFuKen.Text)
        nowjigyosyo.address1 = ""
        nowjigyosyo.address2 = ""
        nowjigyosyo.tel = ""
        Dim zeimokuZeimusho As String = Nothing

        ' With no prefecture text the search is skipped and Nothing is returned.
        If Trim(nowjigyosyo.name) = "" Then
            '都道府県が選択されていない場合
        Else
            Dim FindFlag As Boolean = False
            With ShinkokushoInputData.HtsJigyoshoInfoData
                If 0 < .M_HtsJigyoshoInfo.Count Then
                    Dim intCnt As Integer
                    For intCnt = 0 To .M_HtsJigyoshoInfo.Count - 1
                        If nowjigyosyo.editRow = -1 AndAlso _
                          Trim(nowjigyosyo.name) = Trim(.M_HtsJigyoshoInfo(intCnt).Todoufuken) AndAlso _
                           .M_HtsJigyoshoInfo(intCnt).ShuJigyoshoKbn = True Then

                            nowjigyosyo.editRow = intCnt
                            nowjigyosyo.code = CType(HtsCommon.GetTodofukenCode(nowjigyosyo.name, ShinkokushoInputData.CmmTodofukenCodeData), String)
                            nowjigyosyo.address1 = .M_HtsJigyoshoInfo(intCnt).Address
                            nowjigyosyo.tel = .M_HtsJigyoshoInfo(intCnt).Tel
                            FindFlag = True
                        End If
                        ' Every row visited up to and including the match is checked for Shurui
                        ' "0". A later such row overwrites address2 and the returned value from an
                        ' earlier one.
                        If Trim(.M_HtsJigyoshoInfo(intCnt).Shurui) = "0" Then
                            nowjigyosyo.address2 = .M_HtsJigyoshoInfo(intCnt).Address
                            ' The return value is the first two bytes of that row's
                            ' NShichosonCode, as cut by MidB from position 1 for length 2.
                            zeimokuZeimusho = Framework.Library.Strings.MidB(Framework.Library.NullReplace.NStr(.M_HtsJigyoshoInfo(intCnt).NShichosonCode), 1, 2)
                        End If

                        'フラグが立った場合はループを抜ける
                        If FindFlag = True Then
                            ' Stops at the first match, so Shurui "0" rows after it are never
                            ' examined.
                            Exit For
                        End If
                    Next
                    ' With a single office row, any address2 it supplied is cleared again, leaving
                    ' only address1.
                    If .M_HtsJigyoshoInfo.Count = 1 And nowjigyosyo.address2 <> "" Then
                        nowjigyosyo.address2 = ""
                    End If
                End If
            End With
        End If
        ' Nothing unless some visited row had Shurui "0".
        Return zeimokuZeimusho
    End Function

    ''' <summary>
    ''' 機能キー有効化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnabledFunction()
        ' Each of the three keys gets a label and is enabled; the CR+LF pair splits the F7 and F8
        ' labels over two lines.
        If Not IsNothing(Me.UclBaseFunction) Then
            Me.UclBaseFunction.F6KeyText = "税率表示"
            Me.UclBaseFunction.F6Enabled = True

            Me.UclBaseFunction.F7KeyText = "所在地" & Chr(13) & Chr(10) & "切替"
            Me.UclBaseFunction.F7Enabled = True

            Me.UclBaseFunction.F8KeyText = "資本金" & Chr(13) & Chr(10) & "等の額"
            Me.UclBaseFunction.F8Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 機能キー無効化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisabledFunction()
        ' Also clears and disables F5, which EnabledFunction does not touch.
        If Not IsNothing(Me.UclBaseFunction) Then
            Me.UclBaseFunction.F5KeyText = ""
            Me.UclBaseFunction.F5Enabled = False

            Me.UclBaseFunction.F6KeyText = ""
            Me.UclBaseFunction.F6Enabled = False

            Me.UclBaseFunction.F7KeyText = ""
            Me.UclBaseFunction.F7Enabled = False

            Me.UclBaseFunction.F8KeyText = ""
            Me.UclBaseFunction.F8Enabled = False
        End If
    End Sub

#End Region

#Region "共通処理"
    ''' <summary>
    ''' サーバ計算処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControlHtsC06()
        ' No calculation runs while IsSettingData is True.
        If IsSettingData = True Then
            Exit Sub
        End If

        With (New HtsC06CalcLogicGW)
            Dim ShinkokushoData As DataSet = New DataSet
            '計算実行
            ShinkokushoData = .CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

            ' Writes the gateway's results back into ShinkokushoInputData. Unlike
            ' CalcBeppyoHtsC06, the page's controls are not refreshed here.
            HtsCommon.SetCalcData(ShinkokushoData, ShinkokushoInputData)
            ' Refreshes the parent form's backup of the C06 data after every recalculation.
            Call UpdateZeiritsuChangeCheckData()
            ShinkokushoData.Dispose()
            ShinkokushoData = Nothing
        End With
    End Sub

    ''' <summary>
    ''' 空白行の作成処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyoHtsC06()
        ' Skipped while IsSettingData is True, like CalcControlHtsC06.
        If IsSettingData = True Then
            Exit Sub
        End If

        With (New HtsC06CalcLogicGW)
            Dim ShinkokushoData As DataSet = New DataSet
            '計算実行
            GetData()
            ShinkokushoData = .CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

            HtsCommon.SetCalcData(ShinkokushoData, ShinkokushoInputData)
            ' Pushes the recalculated data back into the controls before the parent backup is
            ' refreshed.
            Call SetData()
            Call UpdateZeiritsuChangeCheckData()
            ShinkokushoData.Dispose()
            ShinkokushoData = Nothing
        End With
    End Sub
    ''' <summary>
    ''' フォーマットから小数点付金額を示すAmountの数を１減らし、ゼロ非表示にする。
    ''' また、Rendo_Onlyと連動している項目は小数点付となる
    ''' </summary>
    ''' <param name="format"></param>
    ''' <param name="isRendoOnly"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertKingakuFormat(format As GrapeCity.Win.Input.NumberFormat, isRendoOnly As Boolean) As GrapeCity.Win.Input.NumberFormat
        Dim digit As String

        ' A Digit pattern with a "." after its first character is returned unchanged.
        digit = format.Digit
        If digit.IndexOf("."c) > 0 Then
            Return format
        End If

        ' Only the last character of the pattern is replaced. For example "###,###,##0" stays
        ' ending in "0" for linked items and becomes "###,###,###" otherwise, so a zero value
        ' shows nothing.
        If isRendoOnly Then
            '連動項目は小数点付とする
            digit = digit.Substring(0, digit.Length - 1) & "0"
        Else
            'それ以外はゼロを空白とする為「"#"」に置き換える
            digit = digit.Substring(0, digit.Length - 1) & "#"
        End If

        format.Digit = digit
        ' Zero and null values both display as empty text in either case.
        format.Zero = ""
        format.Null = ""

        Return format
    End Function

    ''' <summary>
    ''' 特定の項目がすべてゼロの場合にtrueを返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function DisplayCheck() As Boolean
        ' Only the first M_HtsC06x05 row is examined; with no rows the method returns True.
        With ShinkokushoInputData.HtsC06x05Data
            If 0 < .M_HtsC06x05.Count Then
                With .M_HtsC06x05(0)
                    ' Any one non-zero amount among the listed fields is enough to return False.
                    If .KasanBumpaiChoseiForeignGaku <> 0 Then Return False
                    If .KasanForeignZeigaku <> 0 Then Return False
                    If .KasanItenShisanJotoRiekiGaku <> 0 Then Return False
                    If .GenzanJigyoShotokuForeignZeigaku <> 0 Then Return False
                    If .GenzanTokuteiHojinHaitoGaku <> 0 Then Return False
                    If .GenzanTokuteiShintakuBumpaiGaku <> 0 Then Return False
                    If .GenzanItenShisanJotoSonshitsuGaku <> 0 Then Return False
                    If .ForeignKizokuShotoku <> 0 Then Return False
                    If .HikazeiSubTotal <> 0 Then Return False
                    If .ShinKoshoTankoSpecialKojo <> 0 Then Return False
                    If .NogyoKeieiJumbiKinSonkinsannyu <> 0 Then Return False
                    If .NoyochiAsshukuGakuSonkinsannyu <> 0 Then Return False
                    If .KukoSeibiJumbiKinSonkinsannyu <> 0 Then Return False
                    If .ChubuKukoSeibiJumbiKinSonkinsannyu <> 0 Then Return False
                    If .SaitoshiJumbiKinSonkinsannyu <> 0 Then Return False
                    If .TokubetsuJigyoEkikinsannyu <> 0 Then Return False
                    If .TokubetsuJigyoSonkinsannyu <> 0 Then Return False
                    If .ForeignKimatsuJugyosha <> 0 Then Return False
                    If .ForeignKimatsuSoJugyosha <> 0 Then Return False
                    If .SaikutsuSanteiShotokuGaku <> 0 Then Return False
                    If .SaikutsuSeisanhinShunyuGaku <> 0 Then Return False
                    If .SaikutsuKobutsuGaku <> 0 Then Return False
                End With
            End If
        End With
        Return True
    End Function

#End Region

#Region "税務署ガイド機能"

    ''' <summary>
    ''' 税務署ガイドのデータを作成します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowZeimuJimushoGuide()
        Dim dataSet As New DataSet
        ' The table name and the four columns form the row layout the tax-office guide reads;
        ' NarrowCode and NarrowName are left empty.
        Dim dataTable As New DataTable("DssELtaxZeimuJimusho")
        dataTable.Columns.Add(New DataColumn("NarrowCode", GetType(String)))
        dataTable.Columns.Add(New DataColumn("NarrowName", GetType(String)))
        dataTable.Columns.Add(New DataColumn("Code", GetType(String)))
        dataTable.Columns.Add(New DataColumn("Name", GetType(String)))

        Dim stWhere As New StringBuilder
        ' First lookup: find the M_HtsC06 row for the selected prefecture name. Single quotes are
        ' doubled so the name is a valid DataTable.Select string literal.
        stWhere.Append("TodofukenName = ")
        stWhere.Append("'")
        stWhere.Append(Replace(cboToDoFuKen.Text, "'", "''"))
        stWhere.Append("'")

        Dim JoinData As DataRow() = ShinkokushoInputData.HtsC06Data.M_HtsC06.Select(stWhere.ToString)
        If 0 < JoinData.Length Then
            stWhere.Remove(0, stWhere.Length)
            ' Second lookup: the local-government row with the same prefecture code and an empty
            ' ShikuchosonName, that is the prefecture-level entry. Only the first match of each
            ' step is used.
            stWhere.Append("TodofukenCode = ")
            stWhere.Append("'")
            stWhere.Append(JoinData(0)("TodofukenCode"))
            stWhere.Append("'")
            stWhere.Append(" AND ShikuchosonName = ")
            stWhere.Append("''")
            JoinData = ShinkokushoInputData.DssELtaxChihoKokyoData.M_DssELtaxChihoKokyo.Select(stWhere.ToString)
            If 0 < JoinData.Length Then
                stWhere.Remove(0, stWhere.Length)
                ' Third lookup: tax offices registered for that ChihoKokyoCode and the page's
                ' ZeimokuKbn, sorted by ZeimuJimushoCode.
                stWhere.Append("ChihoKokyoCode = ")
                stWhere.Append("'")
                stWhere.Append(JoinData(0)("ChihoKokyoCode"))
                stWhere.Append("'")
                stWhere.Append(" AND ZeimokuKbn = '" & ZeimokuKbn & "'")
                JoinData = ShinkokushoInputData.DssELtaxZeimuJimushoData.M_DssELtaxZeimuJimusho.Select(stWhere.ToString, "ZeimuJimushoCode ASC")

                ' Each office becomes one guide row, with its code as Code and
                ' ToriatsukaiShichoName as Name.
                For intcount As Integer = 0 To JoinData.Length - 1
                    dataTable.Rows.Add(dataTable.NewRow)
                    dataTable.Rows(intcount).Item("NarrowCode") = ""
                    dataTable.Rows(intcount).Item("NarrowName") = ""
                    dataTable.Rows(intcount).Item("Code") = JoinData(intcount).Item("ZeimuJimushoCode")
                    dataTable.Rows(intcount).Item("Name") = JoinData(intcount).Item("ToriatsukaiShichoName")
                Next
            End If
        End If
        ' If any lookup finds nothing, guideResult still receives a DataSet whose table has no
        ' rows.
        dataSet.Tables.Add(dataTable)
        guideResult.GuideView = dataSet
    End Sub

    ''' <summary>
    ''' 税務署ガイドを表示します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtHeadZeiJimusho_KeyExit(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHeadZeiJimusho.Enter
        ' Shows whatever guideResult holds; it relies on ShowZeimuJimushoGuide having run after
        ' the last prefecture change.
        If cboToDoFuKen.Text.Equals("") Then Exit Sub
        ZeimuJimushoGuide.DisplayGuide(guideResult)
    End Sub

    ''' <summary>
    ''' 税務署ガイドを消去します
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtHeadZeiJimusho_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHeadZeiJimusho.Leave
        ZeimuJimushoGuide.DeleteGuide()
    End Sub

    ''' <summary>
    ''' ガイドの応答以降を設定します。
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <param name="IsOKClose"></param>
    ''' <remarks></remarks>
    Private Sub NofuBankNameGuide_GuideClose(ByVal SelectData As JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) Handles ZeimuJimushoGuide.GuideClose
        ' OK copies the selected Name into the field and moves focus forward; cancel puts focus
        ' back on the field.
        If IsOKClose = True Then
            'ガイドで選択されたデータをコントロールに反映させる
            txtHeadZeiJimusho.Text = SelectData.Name
            Me.SelectNextControl(txtHeadZeiJimusho, True, True, True, True)
        Else
            txtHeadZeiJimusho.Focus()
        End If
    End Sub

    ''' <summary>
    ''' 電話番号上書チェック変更時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtHeadTel_OverWriteCheckedChanged() Handles txtHeadTel.OverWriteCheckedChanged
        ' A negative SelectedIndex means no prefecture is selected, so the phone number is cleared
        ' instead of rebuilt.
        If Not (cboToDoFuKen.SelectedIndex < 0) Then
            '電話番号上書チェック変更時
            SettxtHeadTel()
        Else
            '都道府県が選択されていない場合、電話番号をクリアする
            txtHeadTel.DBValue = DBNull.Value
        End If

    End Sub

    ''' <summary>
    ''' 電話番号上書チェック変更時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtZeirishiTel_OverWriteCheckedChanged() Handles txtZeirishiTel.OverWriteCheckedChanged
        ' Same rule as the head phone number: no prefecture selected means the tax accountant's
        ' phone number is cleared.
        If Not (cboToDoFuKen.SelectedIndex < 0) Then
            '電話番号上書チェック変更時
            SettxtZeirishiTel()
        Else
            '都道府県が選択されていない場合、電話番号をクリアする
            txtZeirishiTel.DBValue = DBNull.Value
        End If
    End Sub

    ''' <summary>
    ''' Eltax送信先ガイドを表示します
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtEltaxTeishutsusakiGuide_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtEltaxTeishutsusakiGuide.Enter
        ' Any failure while building or showing the guide is reported in an error dialog instead
        ' of propagating from the Enter event.
        Try
            SetEltaxTeishutsusakiGuideData()
        Catch ex As Exception
            Dim message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Ｅｌｔａｘ事前提出先のガイドデータをバインドします。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEltaxTeishutsusakiGuideData()
        Dim teishutsusakiGuideResult As New GuideResultData
        With teishutsusakiGuideResult
            ' The guide rows come from the taxpayer item info and tax-office data, filtered by
            ' ZeimokuKbn and selectedTodoufukenCode.
            .GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData( _
                                                                ShinkokushoInputData.DssELtaxNozeishaZeimokuInfo, ShinkokushoInputData.DssELtaxZeimuJimushoData _
                                                                , ZeimokuKbn, selectedTodoufukenCode)
            ' Reads row 0 of M_CmmKomonsakiInfo, so that table needs at least one row. With a
            ' non-blank RiyoshaID and a guide of exactly one row, an information message is shown,
            ' focus jumps to txtHeadSeiri and the guide does not open.
            If Trim(ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).RiyoshaID) <> "" Then
                If .GuideView.Tables(0).Rows.Count = 1 Then
                    UIUtil.ShowMessage(UserContext, "Hts_Inf_DenTeishutsusaki", "", "", "", "", "", "")
                    With txtHeadSeiri
                        .Focus()
                        .SelectAll()
                    End With
                    Exit Sub
                End If
            End If
            guiTeishutsusakiObserver.ShowGuide(teishutsusakiGuideResult)
        End With
    End Sub

    ''' <summary>
    ''' 文字列が null または""のときDBNullを返す
    ''' </summary>
    ''' <param name="stringData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetBlankString(ByVal stringData As String) As Object
        ' Both Nothing and the empty string map to DBNull, which lets an unset text be stored as a
        ' database null.
        If stringData Is Nothing OrElse stringData = "" Then
            Return DBNull.Value
        End If

        Return stringData
    End Function

#End Region

#Region "Enable・Visibleの設定"

    ''' <summary>
    ''' 再チェック用Enable設定 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEnable()
        '「所得税額の特別控除額」
        UIUtil.SetEnable(lblKingaku05, False, UIUtil.TextState.Normal)
        ' The label is greyed directly and its neighbours go through UIUtil.SetEnable with Normal
        ' text state.
        Me.lblKojoChokaKasanGakuNo.ForeColor = Color.Gray
        UIUtil.SetEnable(lblKojoChokaKasanGaku, False, UIUtil.TextState.Normal)

    End Sub

    ''' <summary>
    ''' 住所出力区分によるVisible設定 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetVisible()
        ' True only when a basic-info row exists and its AddressOutputKbn is "0"; with no rows the
        ' head address fields are shown instead.
        Dim visible As Boolean = (0 < ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count _
                        AndAlso ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn = "0")

        btnShozichiTeisei.Visible = visible
        txtHojinNozeichiAddress1.Visible = visible

        txtHeadAddress1.Visible = Not visible
        txtHeadAddress2.Visible = Not visible

        ' In that mode the head phone number is fully read-only and has no overwrite option;
        ' otherwise overwriting is allowed.
        txtHeadTel.ReadOnlyAll = visible
        txtHeadTel.UseOverWrite = Not visible
    End Sub

    ''' <summary>
    ''' 地方税様式 電話番号を整形する
    ''' </summary>
    ''' <param name="tel"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FormatTel(ByVal tel As String) As String
        Dim telHeads As String()
        Dim telSplitter As Char() = "-".ToCharArray
        ' Expects two hyphens, giving three parts. Each part is padded with trailing spaces to a
        ' fixed width of 5, 4 and 4 characters.
        telHeads = tel.Split(telSplitter)
        Dim ret As String

        ' For example "03-1234-5678": "03" gets three spaces, giving "03   -1234-5678".
        If telHeads(0).Length = 5 Then
            ret += telHeads(0)
        ElseIf telHeads(0).Length = 4 Then
            ret += telHeads(0)
            ret += " "
        ElseIf telHeads(0).Length = 3 Then
            ret += telHeads(0)
            ret += "  "
        ElseIf telHeads(0).Length = 2 Then
            ret += telHeads(0)
            ret += "   "
        ElseIf telHeads(0).Length = 1 Then
            ret += telHeads(0)
            ret += "    "
            'この場合も空白を5個入れる
        ElseIf telHeads(0).Length = 0 Then
            ' An empty first part becomes five spaces, keeping the hyphens in fixed positions.
            ret += "     "
        End If

        ret += "-"

        If telHeads(1).Length = 4 Then
            ret += telHeads(1)
        ElseIf telHeads(1).Length = 3 Then
            ret += telHeads(1)
            ret += " "
        ElseIf telHeads(1).Length = 2 Then
            ret += telHeads(1)
            ret += "  "
        ElseIf telHeads(1).Length = 1 Then
            ret += telHeads(1)
            ret += "   "
        ElseIf telHeads(1).Length = 0 Then
            ret += "    "
        End If

        ret += "-"

        If telHeads(2).Length = 4 Then
            ret += telHeads(2)
        ElseIf telHeads(2).Length = 3 Then
            ret += telHeads(2)
            ret += " "
        ElseIf telHeads(2).Length = 2 Then
            ret += telHeads(2)
            ret += "  "
        ElseIf telHeads(2).Length = 1 Then
            ret += telHeads(2)
            ret += "   "
        ElseIf telHeads(2).Length = 0 Then
            ret += "    "
        End If

        Return ret
    End Function

#End Region

#Region "Guideから応答以降を設定します。"
    ''' <summary>
    ''' ガイドの応答以降を設定します。
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <param name="IsOKClose"></param>
    ''' <remarks></remarks>
    Private Sub EltaxTeishutsusakiGuide_GuideClose(ByVal SelectData As JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) Handles guiEltaxTeishutsusaki.GuideClose
        Try
            ' まず戻ってきた情報を整理する
            Dim result As HtsGuideObserver.GuideResult = guiTeishutsusakiObserver.GetGuideCloseInfo(SelectData, IsOKClose)

            '　各コントロールに戻り値を設定する
            guiEltaxTeishutsusaki.TargetControl.Text = vbNullString
            txtEltaxTeishutsusakiGuide.Text = String.Empty
            ' Only a selected name updates the field and the stored target: Code goes to
            ' chihoKokyoCode and NarrowCode to zeimuJimushoCode.
            If result.NameSelected Then
                txtEltaxTeishutsusaki.Text = SelectData.Name
                selectedTeishutsusaki.chihoKokyoCode = SelectData.Code
                selectedTeishutsusaki.zeimuJimushoCode = SelectData.NarrowCode
            End If

            ' The observer decides where focus goes next: backward, forward, or left where the
            ' mouse click put it.
            Select Case result.FocusInfo
                Case HtsGuideObserver.FocusMethod.PrevControl
                    '　btPrevControlにフォーカスをあわせる
                    Me.SelectNextControl(txtEltaxTeishutsusakiGuide, False, True, True, True)
                Case HtsGuideObserver.FocusMethod.NameControl, HtsGuideObserver.FocusMethod.NextControl
                    '　txtDataControlにフォーカスを合わせる
                    Me.SelectNextControl(txtEltaxTeishutsusakiGuide, True, True, True, True)
                Case HtsGuideObserver.FocusMethod.MouseClick
                    '　何もしない：クリックした項目にフォーカスを合わせる
            End Select

        Catch ex As Exception
            Dim message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "キー押下によるガイドの応答"
    ''' <summary>
    ''' Ｅｎｔｅｒ・Ｔａｂキー押下を受け取る
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(keyData As System.Windows.Forms.Keys) As Boolean
        ' Applies only while the submission-target guide exists and focus is on its target
        ' control; other keys and controls go to the base handling.
        If Not guiEltaxTeishutsusaki Is Nothing AndAlso Not guiEltaxTeishutsusaki.TargetControl Is Nothing Then
            ' フォーカスがガイドの対象コントロールに居る場合
            If Not guiEltaxTeishutsusaki.TargetControl Is Nothing AndAlso _
               guiEltaxTeishutsusaki.TargetControl Is Me.ActiveControl Then
                ' Enter/Tab and their Shift variants are compared as exact key combinations and
                ' reported to the observer.
                If keyData = Keys.Enter OrElse keyData = Keys.Tab Then
                    ' Ｅｎｔｅｒ又はＴａｂキーだったら
                    guiTeishutsusakiObserver.Notify(HtsGuideObserver.NotifyShurui.EnterOrTabKeyDown)
                ElseIf keyData = (Keys.Tab Or Keys.Shift) _
                      OrElse keyData = (Keys.Enter Or Keys.Shift) Then
                    ' Shift+Ｅｎｔｅｒ又はShift+Ｔａｂキーだったら
                    guiTeishutsusakiObserver.Notify(HtsGuideObserver.NotifyShurui.ShiftEnterOrTabKeyDown)
                End If
                ' Every key pressed on the target control returns False here, so the base
                ' dialog-key handling is skipped there.
                Return False
            End If
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function
#End Region

#Region "画面固有処理"
    ''' <summary>
    ''' 税率区分等変更チェックのためのデータ更新
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateZeiritsuChangeCheckData()
        Dim parent As frmHtsShinkokushoInput
        ' The page must be hosted inside a frmHtsShinkokushoInput; any other parent makes the cast
        ' fail, and no parent leaves parent as Nothing.
        parent = CType(Me.ParentForm, frmHtsShinkokushoInput)

        parent.BackupC06Data()
    End Sub

    ''' <summary>
    ''' 所在地訂正ボタン押下時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub OnShozichiTeiseiClicked(ByVal sender As Object, ByVal e As EventArgs) Handles btnShozichiTeisei.Click
        ' The Click event is forwarded to the parameterless btnShozichiTeisei_Click routine.
        btnShozichiTeisei_Click()
    End Sub
#End Region

End Class
