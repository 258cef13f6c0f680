' Copies this prefecture interim-return screen's control values into the shared input data, runs
' calculation gateways over that data and builds the lookup guides for El-tax tax offices and
' filing destinations. GetData writes into the prefecture row chosen by PreIndex and into
' basic-info row 0. CalcBeppyo calls GetData first, then follows the same sequence as the other
' calc routines: convert the input data to a DataSet, calculate, merge the result back with
' HtsCommon.SetCalcData, and refresh the parent form's tax-rate-change backup; it then redisplays
' with SetData. A fixed cutoff, compared with the client's fiscal-year start, decides the address
' and phone layout, whether the phone is written back, and whether F7 is offered.
Imports System.Text
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Guide
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI
Imports Jalnorex.Pap05.Hts.UI.Common

''' <summary>
''' 道府県からの申告書予定納税額
'''   入力画面
''' </summary>
Partial Public Class frmHtsYoteiDofukenSono2
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region "定数定義 "
    '税目区分コード
#End Region

#Region "変数定義 "
    ' メイン
#End Region

#Region "Guide変数定義 "
#End Region

#Region "プライベート変数定義 "
    ''' <summary>
    ''' Holds the chosen El-tax destination's local government code and tax office code; GetData
    ''' writes each member to its Eltax column, or sets that column to null when the member is an
    ''' empty string.
    ''' </summary>
    Private Structure teishutsusakiType
        Public chihoKokyoCode As String
        Public zeimuJimushoCode As String
    End Structure
#End Region

#Region "コントロール定義 "

#End Region

#Region "Dataデータ取得 "
    ''' <summary>
    ''' 画面内のコントロールのデータをDataDataに作成する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()

        ' データセット中は処理をしない
        If (IsSettingData = True) Then
            ' While IsSettingData is set, values are being loaded into the controls, so nothing is
            ' copied back into the rows.
            Exit Sub
        End If

        'データのあるコンボボックスだけ取得する。
        If (cboToDoFuKen.Items.Count > 0 AndAlso Not (cboToDoFuKen.Text.Equals(""))) Then
            If cboToDoFuKen.Text Is Nothing Then
                Exit Sub
            End If

            ' PreIndex picks which prefecture row receives the values; row 0 of the basic-info
            ' table receives the prior-period capital figures further down.
            Dim dofukenRow As HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row = ShinkokushoYoteiInputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2(PreIndex)
            Dim honninRow As HtsBasicInfoData.M_HtsBasicInfoRow = ShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0)

            With dofukenRow
                .NTeishutsuKenzeiName = HtsCommon.GetNValue(Me.txtHeadZeiJimusho)
                ' An empty destination code clears the column to null instead of storing an empty
                ' string; the tax office code below follows the same rule.
                If selectedTeishutsusaki.chihoKokyoCode = "" Then
                    .SetEltaxChihoKokyoCodeNull()
                Else
                    .NEltaxChihoKokyoCode = selectedTeishutsusaki.chihoKokyoCode
                End If
                If selectedTeishutsusaki.zeimuJimushoCode = "" Then
                    .SetEltaxZeimuJimushoCodeNull()
                Else
                    .NEltaxZeimuJimushoCode = selectedTeishutsusaki.zeimuJimushoCode
                End If
                .NSeiriNumber = HtsCommon.GetNValue(Me.txtHeadSeiri)
                .NJimushoNumber = HtsCommon.GetNValue(Me.txtHeadJimusho)
                .NHojinNumber = HtsCommon.GetNValue(Me.txtHeadHojinNumber)
                .NShinokuKbn = HtsCommon.GetNValue(Me.txtHeadShinkokuKbn)

                ' Most fields are written as a pair: the value goes through HtsCommon.GetNValue,
                ' and the matching Kbn column receives the control's IsOverWrite state.
                .NSheitenAddress = HtsCommon.GetNValue(txtHeadAddress1)
                .ShitenAddressKbn = txtHeadAddress1.IsOverWrite
                .NHontenAddress = HtsCommon.GetNValue(txtHeadAddress2)
                .HontenAddressKbn = txtHeadAddress2.IsOverWrite

                '電話区分
                If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso ShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn = "0" Then
                    ' 所在地出力区分が「0」の場合は電話番号を設定しない
                Else
                    ' Phone parts are written only when the fiscal year starts before the cutoff
                    ' or AddressOutputKbn is not "0"; otherwise the phone columns keep their
                    ' earlier values. This matches SetVisible, which makes the phone control
                    ' read-only in that same case.
                    .NNozeichiTelShigai = Me.txtHeadTel.Tel1
                    .NNozeichiTelShinai = Me.txtHeadTel.Tel2
                    .NNozeichiTelBango = Me.txtHeadTel.Tel3
                    .NozeichiTelKbn = txtHeadTel.IsOverWrite
                End If
                .NHojinFurigana = HtsCommon.GetNValue(txtHeadHojinFuri)
                .HojinFuriganaKbn = txtHeadHojinFuri.IsOverWrite
                .NHojinName = HtsCommon.GetNValue(Me.txtHeadHojin)
                .HojinNameKbn = txtHeadHojin.IsOverWrite
                .NDaihyoshaFurigana = HtsCommon.GetNValue(Me.txtHeadDaiFuri)
                .DaihyoshaFuriganaKbn = txtHeadDaiFuri.IsOverWrite
                .NDaihyoshaName = HtsCommon.GetNValue(Me.txtHeadDaiName)
                .DaihyoshaNameKbn = txtHeadDaiName.IsOverWrite
                .NKeiriSekininshaFurigana = HtsCommon.GetNValue(Me.txtKeiriSekininshaFurigana)
                .KeiriSekininshaFuriganaKbn = txtKeiriSekininshaFurigana.IsOverWrite
                .NKeiriSekininshaName = HtsCommon.GetNValue(Me.txtHeadKeiriName)
                .KeiriSekininshaNameKbn = txtHeadKeiriName.IsOverWrite
                .NJigyoShumoku = HtsCommon.GetNValue(Me.txtHeadShumoku)
                .JigyoShumokuKbn = txtHeadShumoku.IsOverWrite
                ' These three figures go into the basic-info row, not the prefecture row, even
                ' though they sit inside the With block.
                honninRow.NZenkiShisanUnder = HtsCommon.GetNValue(txtHeadZenKimatsuShihonKingaku2)
                honninRow.NZenKimatsuShihonGassan = HtsCommon.GetNValue(txtHeadZenKimatsuShihonGassan)
                honninRow.NZenkiShisanTotal = HtsCommon.GetNValue(txtHeadZenkiShisanTotal)
                .NZenTsukisu = HtsCommon.GetNValue(txtZenTsukisu)

                .ND1ShotokuWarigaku = HtsCommon.GetNValue(txtD1ShotokuWarigaku)
                .D1ShotokuWarigakuKbn = txtD1ShotokuWarigaku.IsOverWrite
                .ND1FukakachiWarigaku = HtsCommon.GetNValue(txtD1FukakachiWarigaku)
                .D1FukakachiWarigakuKbn = txtD1FukakachiWarigaku.IsOverWrite
                .ND1ShihonWarigaku = HtsCommon.GetNValue(txtD1ShihonWarigaku)
                .D1ShihonWarigakuKbn = txtD1ShihonWarigaku.IsOverWrite
                .ND3ShotokuWarigaku = HtsCommon.GetNValue(txtD3ShotokuWarigaku)
                .D3ShotokuWarigakuKbn = txtD3ShotokuWarigaku.IsOverWrite
                '2024/04/24 ADD-STR
                .ND3FukakachiWarigaku = HtsCommon.GetNValue(txtD3FukakachiWarigaku)
                .ND3FukakachiWarigakuKbn = txtD3FukakachiWarigaku.IsOverWrite
                .ND3ShihonWarigaku = HtsCommon.GetNValue(txtD3ShihonWarigaku)
                .ND3ShihonWarigakuKbn = txtD3ShihonWarigaku.IsOverWrite
                '2024/04/24 ADD-END
                .ND3ShunyuWarigaku = HtsCommon.GetNValue(txtD3ShunyuWarigaku)
                .D3ShunyuWarigakuKbn = txtD3ShunyuWarigaku.IsOverWrite
                .NTokubetsuzeigaku = HtsCommon.GetNValue(txtTokubetsuzeigaku)
                .TokubetsuzeigakuKbn = txtTokubetsuzeigaku.IsOverWrite
                .NShuseiJigyozeigaku = HtsCommon.GetNValue(txtShuseiJigyozeigaku)
                .NTominzeiYoteiShinkoku = HtsCommon.GetNValue(txtTominzeiYoteiShinkoku)
                .TominzeiYoteiShinkokuKbn = txtTominzeiYoteiShinkoku.IsOverWrite
                .NTominzeiShuseiToukiHojinzei = HtsCommon.GetNValue(txtTominzeiShuseiToukiHojinzei)
                .NTominzeiKintowariTsukisu = HtsCommon.GetNValue(txtTominzeiKintowariTsukisu)
                .NTominzeiKintowariCalc = HtsCommon.GetNValue(txtTominzeiKintowariCalc)
                .TominzeiKintowariCalcKbn = txtTominzeiKintowariCalc.IsOverWrite

                .NZennendoFrom = HtsCommon.GetNValue(txtZennendoFrom)
                .NZennendoTo = HtsCommon.GetNValue(txtZennendoTo)
                .NBikou = HtsCommon.GetNValue(txtBikou)
                .NHtsJimushoName = HtsCommon.GetNValue(Me.txtJimushoName)
                .HtsJimushoNameKbn = Me.txtJimushoName.IsOverWrite
                .NKanyoZeirishiName = HtsCommon.GetNValue(Me.txtZeirishiName)
                .KanyoZeirishiNameKbn = Me.txtZeirishiName.IsOverWrite
                ' The tax accountant's phone is read from the control's DBValue directly, not
                ' through HtsCommon.GetNValue like the neighbouring fields.
                .NKanyoZeirishiTel = Me.txtKanyoZeirishiTel.DBValue
                .KanyoZeirishiTelKbn = txtKanyoZeirishiTel.IsOverWrite

            End With

        End If
    End Sub

#End Region

#Region "データセットへデータ設定(計算) "
    ''' <summary>
    ''' 税額控除画面コントロール
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControl()

        Dim calcData As DataSet
        ' Does not call GetData or SetData, so any edits still in the controls are not sent, and
        ' merged results are not redisplayed, unless the caller does it.
        Dim calc As New Hts.UI.ServiceGateway2025.HtsYoteiDofukenSono2CalcLogicGW

        calcData = New DataSet
        ' The whole input data set is converted for the gateway, and HtsCommon.SetCalcData merges
        ' the returned set back into the same in-memory data.
        calcData = calc.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(HtsShinkokushoYoteiInputData))
        HtsCommon.SetCalcData(calcData, HtsShinkokushoYoteiInputData)

        ' 税率変更チェック用データ更新
        Me.UpdateZeiritsuChangeCheckData()

        ' The result set is disposed only after SetCalcData has finished with it.
        calcData.Dispose()
        calcData = Nothing

    End Sub
    ''' <summary>
    ''' 別表計算部分
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyo()

        Dim calcData As DataSet
        Dim calc As New Hts.UI.ServiceGateway2025.HtsYoteiDofukenSono2CalcLogicGW

        calcData = New DataSet

        '2024/03/01 UPD-STR
        '計算前にデータ取得部分を追加(HTS101)

        Me.GetData()

        ' GetData has already run, so edits still sitting in the controls reach the calculation;
        ' without that call the gateway would see values from before the last edit. After the
        ' merge, SetData redisplays the calculated values.
        calcData = calc.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(HtsShinkokushoYoteiInputData))
        '2024/03/01 UPD-END
        HtsCommon.SetCalcData(calcData, HtsShinkokushoYoteiInputData)

        ' 税率変更チェック用データ更新
        Me.UpdateZeiritsuChangeCheckData()

        '再表示
        Me.SetData()

        calcData.Dispose()
        calcData = Nothing

    End Sub

    ''' <summary>
    ''' 事業所分割計算部分
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HtsJigyoshoBunkatsuCalcLogic()

        Dim calcData As DataSet
        ' Same convert, calculate, merge and backup sequence as CalcControl, but through the
        ' office-division gateway; it does not collect from or redisplay the controls.
        Dim calc As New Hts.UI.ServiceGateway2025.HtsJigyoshoBunkatsuCalcLogicGW

        calcData = New DataSet

        calcData = calc.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(HtsShinkokushoYoteiInputData))
        HtsCommon.SetCalcData(calcData, HtsShinkokushoYoteiInputData)

        ' 税率変更チェック用データ更新
        Me.UpdateZeiritsuChangeCheckData()

        calcData.Dispose()
        calcData = Nothing

    End Sub

#End Region

#Region "ShowGuide "
    ''' <summary>
    ''' El-tax事務所ガイドを表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowZeimuJimushoGuide()

        ' The guide reads a four-column table; the Narrow columns are filled with empty strings,
        ' and the offices go into Code and Name.
        Dim resultView As New DataSet
        Dim viewTable As New DataTable("DssELtaxZeimuJimusho")
        viewTable.Columns.Add(New DataColumn("NarrowCode", GetType(String)))
        viewTable.Columns.Add(New DataColumn("NarrowName", GetType(String)))
        viewTable.Columns.Add(New DataColumn("Code", GetType(String)))
        viewTable.Columns.Add(New DataColumn("Name", GetType(String)))
        Dim where As New StringBuilder
        Dim hit As DataRow()
        Dim hitDostf As DataRow()
        Dim hitZeim As DataRow()
        Dim i As Integer

        where.Append("TodofukenName = ")
        where.Append("'")
        ' Single quotes are doubled so the combo text stays one literal in the Select filter; for
        ' example, O'x becomes 'O''x'.
        where.Append(Replace(cboToDoFuKen.Text, "'", "''"))
        where.Append("'")

        hitDostf = HtsShinkokushoYoteiInputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Select(where.ToString)

        If (hitDostf.Length > 0) Then
            where.Remove(0, where.Length)
            where.Append("TodofukenCode = ")
            where.Append("'")
            where.Append(hitDostf(0)("TodofukenCode"))
            where.Append("'")    '道府県コード
            where.Append(" AND ShikuchosonName = ")
            ' Matches only local government rows whose municipality name is empty, and only the
            ' first such hit is used below.
            where.Append("''")

            hit = HtsShinkokushoYoteiInputData.DssELtaxChihoKokyoData.M_DssELtaxChihoKokyo.Select(where.ToString)

            If (hit.Length > 0) Then
                where.Remove(0, where.Length)
                where.Append("ChihoKokyoCode = ")
                where.Append("'")
                where.Append(hit(0)("ChihoKokyoCode"))
                where.Append("'")    '地方公共団体コード
                where.Append(" AND ZeimokuKbn = '" & ZeimokuKbn & "'")    '税目区分

                ' Tax offices are filtered by that local government code and by ZeimokuKbn, and
                ' sorted by ZeimuJimushoCode, so the guide lists them in code order.
                hitZeim = HtsShinkokushoYoteiInputData.DssELtaxZeimuJimushoData.M_DssELtaxZeimuJimusho.Select(where.ToString, "ZeimuJimushoCode ASC")

                For i = 0 To hitZeim.Length - 1

                    ' Rows(i) lines up with hitZeim(i) because the table starts empty and gets
                    ' exactly one row per loop pass.
                    viewTable.Rows.Add(viewTable.NewRow())
                    viewTable.Rows(i).Item("NarrowCode") = ""
                    viewTable.Rows(i).Item("NarrowName") = ""
                    viewTable.Rows(i).Item("Code") = hitZeim(i)("ZeimuJimushoCode")
                    viewTable.Rows(i).Item("Name") = hitZeim(i)("ToriatsukaiShichoName")

                Next

            End If

        End If

        ' The table is attached even when a lookup found nothing, so the guide always receives a
        ' view, possibly with no rows.
        resultView.Tables.Add(viewTable)
        Me.guideResult.GuideView = resultView

    End Sub

    ''' <summary>
    ''' El-tax提出先ガイドを表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEltaxTeishutsusakiGuideData()
        ' Candidates come from the taxpayer tax-item info and the tax office data, narrowed by
        ' ZeimokuKbn and selectedTodoufukenCode.
        Dim guideResultElTax As New GuideResultData

        ' El-tax提出先選択ガイドデータ作成
        guideResultElTax.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData(HtsShinkokushoYoteiInputData.DssELtaxNozeishaZeimokuInfo, HtsShinkokushoYoteiInputData.DssELtaxZeimuJimushoData, ZeimokuKbn, Me.selectedTodoufukenCode)
        '先に代理入力で合致するものがあればガイドスキップ
        If Trim(HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).RiyoshaID) <> "" AndAlso guideResultElTax.GuideView.Tables(0).Rows.Count = 1 Then
            '自動反映メッセージ
            UIUtil.ShowMessage(UserContext, "Hts_Inf_DenTeishutsusaki", "", "", "", "", "", "")
            ' The guide is skipped when RiyoshaID is not blank and there is exactly one candidate;
            ' then a message is shown and focus moves to the serial-number field. With a blank ID,
            ' or with zero or several candidates, the guide opens.
            txtHeadSeiri.Focus()
            txtHeadSeiri.SelectAll()
        Else
            ' ガイドを起動する
            guiTeishutsusakiObserver.ShowGuide(guideResultElTax)
        End If

    End Sub

#End Region

#Region "ファンクション設定 "
    ''' <summary>
    ''' F5 ファンクション使用可
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnabledFunction()
        ' Guards against UclBaseFunction not being assigned; this method and DisabledFunction are
        ' a pair that set or clear the F5 caption together with its enabled state.
        If Not IsNothing(Me.UclBaseFunction) Then
            Me.UclBaseFunction.F5KeyText = "上書切替"
            Me.UclBaseFunction.F5Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' F5 ファンクション使用不可
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisabledFunction()
        If Not IsNothing(Me.UclBaseFunction) Then
            Me.UclBaseFunction.F5KeyText = ""
            Me.UclBaseFunction.F5Enabled = False
        End If
    End Sub

#End Region

#Region "コントロールの使用、色、表示等設定 "

    ''' <summary>
    ''' コントロールの使用、非使用処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEnabled()

        ' These labels are disabled every time, with no condition.
        UIUtil.SetEnable(Me.lblTitleD2, False)
        UIUtil.SetEnable(Me.lblD1ShunyuWarigaku1, False)

        '2023/04/05 UPD-STR
        UIUtil.SetEnable(Me.lblD1ShunyuWarigaku2, False)
        ' These two are JalnorexTransparentLabel and are greyed through ForeColor only, unlike the
        ' labels passed to SetEnable.
        Me.lblD1ShunyuWarigaku3.ForeColor = Color.Gray
        Me.lblD1ShunyuWarigakuNo.ForeColor = Color.Gray
        '2023/04/05 UPD-END

        UIUtil.SetEnable(Me.lblTsusanOyaHoujinJigyoNendo1, False)
        UIUtil.SetEnable(Me.lblTsusanOyaHoujinJigyoNendo2, False)
    End Sub

    ''' <summary>
    ''' コントロールの表示設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetVisible()

        ' Three outcomes. If the fiscal year starts on or after the cutoff and AddressOutputKbn is
        ' "0", the correction button and the alternate address are shown, the editable addresses
        ' are hidden, and the phone becomes read-only with overwrite off. Any other combination,
        ' including a pre-cutoff year, shows the editable layout. The Count check keeps row 0 from
        ' being read on an empty table.
        If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
            If HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count > 0 AndAlso HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn = "0" Then
                Me.btnShozichiTeisei.Visible = True
                txtHojinNozeichiAddress2.Visible = True
                Me.txtHeadAddress1.Visible = False
                Me.txtHeadAddress2.Visible = False
                Me.txtHeadTel.ReadOnlyAll = True
                Me.txtHeadTel.UseOverWrite = False
            Else
                Me.btnShozichiTeisei.Visible = False
                txtHojinNozeichiAddress2.Visible = False
                Me.txtHeadAddress1.Visible = True
                Me.txtHeadAddress2.Visible = True
                Me.txtHeadTel.ReadOnlyAll = False
                Me.txtHeadTel.UseOverWrite = True
            End If
        Else
            Me.btnShozichiTeisei.Visible = False
            txtHojinNozeichiAddress2.Visible = False
            Me.txtHeadAddress1.Visible = True
            Me.txtHeadAddress2.Visible = True
            Me.txtHeadTel.ReadOnlyAll = False
            Me.txtHeadTel.UseOverWrite = True
        End If


    End Sub

#End Region

#Region "エラーチェック "
    ''' <summary>
    ''' 期間とその期間のエラーチェック
    ''' </summary>
    ''' <param name="fromDate"></param>
    ''' <param name="toDate"></param>
    ''' <remarks></remarks>
    Private Function DateErrorCheck(ByVal fromDate As JalnorexDateTimeEditor3, ByVal toDate As JalnorexDateTimeEditor3) As Boolean

        ' 両方未入力の場合
        If fromDate.DBValue Is DBNull.Value AndAlso toDate.DBValue Is DBNull.Value Then
            ' True means an error was flagged, a message was shown and focus was moved; False
            ' means the pair is acceptable. A pair with both dates blank is acceptable.
            Return False
            ' 開始日付は未入力、終了日は未入力でない
        ElseIf fromDate.DBValue Is DBNull.Value AndAlso toDate.DBValue IsNot DBNull.Value Then
            ' When only one date is filled, only the blank editor is flagged and given focus.
            fromDate.SetError()
            UIUtil.ShowMessage(UserContext, "Hts_Err_Date", "", "", "", "", "", "")
            fromDate.Focus()
            Return True
            ' 開始日付は未入力でない、終了日は未入力
        ElseIf toDate.DBValue Is DBNull.Value AndAlso fromDate.DBValue IsNot DBNull.Value Then
            toDate.SetError()
            UIUtil.ShowMessage(UserContext, "Hts_Err_Date", "", "", "", "", "", "")
            toDate.Focus()
            Return True
        End If
        ' 終了日付が開始日付より前の場合は、エラーメッセージを表示する
        If toDate.Value < fromDate.Value Then
            ' エラー状態にする 
            fromDate.SetError()
            ' For a reversed range both editors are flagged; equal dates pass this check. A
            ' complete range that passes reaches End Function and returns False, the Boolean
            ' default.
            toDate.SetError()
            UIUtil.ShowMessage(UserContext, "Hts_Err_Date", "", "", "", "", "", "")
            fromDate.Focus()
            Return True
        End If

    End Function

#End Region

#Region "F7 所在地切替制御 "
    ''' <summary>
    ''' F7 所在地切替ファンクション使用可
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetF7KeyEnable()
        ' F7 is offered only when the fiscal year starts on or after the cutoff; vbCrLf splits the
        ' caption over two lines. SetF7KeyDisable clears F7 with no date check.
        If Not IsNothing(Me.UclBaseFunction) Then
            '2025/04/01以降なら常に有効(F7所在地切替表示)
            '2025/04/01以前なら常に無効
            If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                Me.UclBaseFunction.F7KeyText = "所在地" & vbCrLf & "切替"
                Me.UclBaseFunction.F7Enabled = True
            Else
                Me.UclBaseFunction.F7KeyText = ""
                Me.UclBaseFunction.F7Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' F7 所在地切替ファンクション使用不可
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetF7KeyDisable()
        If Not IsNothing(Me.UclBaseFunction) Then
            Me.UclBaseFunction.F7KeyText = ""
            Me.UclBaseFunction.F7Enabled = False
        End If
    End Sub

#End Region

#Region "税率変更チェック "
    ''' <summary>
    ''' 税率変更チェック用データ更新
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateZeiritsuChangeCheckData()
        ' This screen must be hosted by frmHtsShinkokushoYoteiInput, because the CType cast fails
        ' with any other parent form. Every calc routine here calls this method after merging its
        ' results.
        CType(MyBase.ParentForm, frmHtsShinkokushoYoteiInput).BackupYoteiDofukenSono2Data(1)
    End Sub
#End Region

#Region "イベント "
    Private Sub HandleShozichiTeiseiClick(ByVal sender As Object, ByVal e As EventArgs) Handles btnShozichiTeisei.Click
        ' The button is visible only in the SetVisible case where the cutoff applies and
        ' AddressOutputKbn is "0", so the click can only come from that layout.
        btnShozichiTeisei_Click()
    End Sub
#End Region

End Class
