' Fills the text boxes of this tax form from the dataset held in ShinkokushoInputData: the header,
' refund bank, tax accountant, amount and basic-information fields. Most Set methods first read
' the box's result text state. In the Actual state they show the value saved in the M_HtsC06 row
' chosen by nowToDoFuKen.editRow; in any other state they fall back to the first row of the client
' information, accountant or local basic-info tables, or to a FwkKomonsakiUtil lookup. The two
' telephone setters also write their fallback back into that row, so later reads of the row match
' the box. getTextState turns a Boolean into Actual or Auto, and SetResultTextStateChk applies
' that state only when the box differs. nowToDoFuKen.editRow must point at an existing row before
' any setter runs.
#Region "Option/Imports"
Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

#End Region

Partial Public Class frmHtsC06_Old
    Inherits frmHtsTreePageBase

#Region "Method"

#Region "SetData"
#Region "フォーム"
#Region "ヘッダ部情報"
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     「事業種目」に値をセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtHeadShumoku()

        ' In the Actual state the saved business type is passed through CutMaxLength with this box
        ' before it is shown; otherwise the value comes from client information row zero, which
        ' this path reads without checking the table's count.
        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtHeadShumoku)) Then
            HtsCommon.SetNValue(Me.txtHeadShumoku, Me.CutMaxLength(ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NJigyoShumoku, Me.txtHeadShumoku))
        Else
            ' The fallback value also goes through CutMaxLength, so both branches are cut to this
            ' box.
            HtsCommon.SetNValue(Me.txtHeadShumoku, Me.CutMaxLength(ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(CommonConst.RowIndexZero).NJigyoShumoku, Me.txtHeadShumoku))
        End If

    End Sub
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     「支店所在地」に値をセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtHeadAddress1()

        ' Both branches read the same editRow row; only the column differs, NShitenAddress in the
        ' Actual state and NShitenAddressJigyosyoRendo otherwise.
        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtHeadAddress1)) Then
            HtsCommon.SetNValue(Me.txtHeadAddress1, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NShitenAddress)
        Else
            HtsCommon.SetNValue(Me.txtHeadAddress1, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NShitenAddressJigyosyoRendo)
        End If

    End Sub
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     「本店所在地」に値をセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtHeadAddress2()

        ' Same pattern for the head office address, but the fallback column is
        ' HontenAddressJigyosyoRendo, the only non N-prefixed column used in this group.
        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtHeadAddress2)) Then
            HtsCommon.SetNValue(Me.txtHeadAddress2, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NHontenAddress)
        Else
            HtsCommon.SetNValue(Me.txtHeadAddress2, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).HontenAddressJigyosyoRendo)
        End If

    End Sub
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     ヘッダー情報「法人フリガナ」にセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtHeadHojinFuri()

        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtHeadHojinFuri)) Then
            HtsCommon.SetNValue(Me.txtHeadHojinFuri, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NHojinFurigana)
        Else
            ' Outside the Actual state the company kana is the client's name kana from client
            ' information row zero.
            HtsCommon.SetNValue(Me.txtHeadHojinFuri, ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(CommonConst.RowIndexZero).KomonsakiNameFurigana)
        End If

    End Sub
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     ヘッダー情報の「法人名」にセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtHeadHojin()

        ' In the Actual state the saved company name is shown; otherwise the client name from
        ' client information row zero is used.
        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtHeadHojin)) Then
            HtsCommon.SetNValue(Me.txtHeadHojin, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NHojinName)
        Else
            HtsCommon.SetNValue(Me.txtHeadHojin, ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(CommonConst.RowIndexZero).NKomonsakiName)
        End If

    End Sub
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     ヘッダー情報の「代表者フリガナ」にセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtHeadDaiFuri()

        ' Only the Actual branch goes through CutMaxLength; the fallback kana from client
        ' information is set as it is.
        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtHeadDaiFuri)) Then
            HtsCommon.SetNValue(Me.txtHeadDaiFuri, Me.CutMaxLength(ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NDaihyoshaFurigana, Me.txtHeadDaiFuri))
        Else
            HtsCommon.SetNValue(Me.txtHeadDaiFuri, ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(CommonConst.RowIndexZero).NDaihyoshaNameFurigana)
        End If

    End Sub
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     「経理責任者フリガナ」に値をセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtKeiriSekininshaFurigana()

        ' In the Actual state the saved accountant kana is shown from the editRow row.
        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtKeiriSekininshaFurigana)) Then
            HtsCommon.SetNValue(Me.txtKeiriSekininshaFurigana, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKeiriSekininshaFurigana)
        Else
            ' When the accountant table has rows, the first row's kana is used; when it has none,
            ' the box is set to String.Empty rather than left as it was. A count cannot be
            ' negative, so one of the two branches always runs.
            If 0 < ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count Then
                HtsCommon.SetNValue(Me.txtKeiriSekininshaFurigana, ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha(CommonConst.RowIndexZero).NKeiriTantoshaNameFurigana)
            ElseIf ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count = 0 Then
                HtsCommon.SetNValue(Me.txtKeiriSekininshaFurigana, String.Empty)
            End If
        End If

    End Sub
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     「経理責任者」に値をセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtHeadKeiriName()

        ' In the Actual state the saved accountant name is shown from the editRow row.
        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtHeadKeiriName)) Then
            HtsCommon.SetNValue(Me.txtHeadKeiriName, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKeiriSekininshaName)
        Else
            ' Same rule as the kana field: first accountant row if any, otherwise String.Empty.
            If 0 < ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count Then
                HtsCommon.SetNValue(Me.txtHeadKeiriName, ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha(CommonConst.RowIndexZero).NKeiriTantoshaName)
            ElseIf ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count = 0 Then
                HtsCommon.SetNValue(Me.txtHeadKeiriName, String.Empty)
            End If
        End If

    End Sub
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     ヘッダー情報の「代表者」にセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtHeadDaiName()

        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtHeadDaiName)) Then
            HtsCommon.SetNValue(Me.txtHeadDaiName, Me.CutMaxLength(ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NDaihyoshaName, Me.txtHeadDaiName))
        Else
            HtsCommon.SetNValue(Me.txtHeadDaiName, ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(CommonConst.RowIndexZero).NDaihyoshaName)
        End If

    End Sub
#End Region
#Region "還付金融機関"
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     「還付金融機関 銀行名」に値をセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtKampuKinyuBankName()

        ' Refund bank fields fall back to row zero of the local basic info table. There is no Else
        ' here, so with an empty table the box keeps whatever value it already held.
        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtKampuKinyuBankName)) Then
            HtsCommon.SetNValue(Me.txtKampuKinyuBankName, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKampuKinyuBankName)
        Else
            If 0 < ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
                HtsCommon.SetNValue(Me.txtKampuKinyuBankName, ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(CommonConst.RowIndexZero).NKampuKinyuBankName)
            End If
        End If

    End Sub
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     「還付金融機関 支店名」に値をセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtKampuKinyuShitenName()

        ' Same rule as the bank name: if the local basic info table is empty, the branch name box
        ' is not touched.
        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtKampuKinyuShitenName)) Then
            HtsCommon.SetNValue(Me.txtKampuKinyuShitenName, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKampuKinyuShitenName)
        Else
            If 0 < ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
                HtsCommon.SetNValue(Me.txtKampuKinyuShitenName, ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(CommonConst.RowIndexZero).NKampuKinyuShitenName)
            End If
        End If

    End Sub
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     「還付金融機関 預金種類」に値をセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtKampuKinyuYokinName()

        ' Same rule for the deposit type: it is copied only when the local basic info table has a
        ' row.
        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtKampuKinyuYokinName)) Then
            HtsCommon.SetNValue(Me.txtKampuKinyuYokinName, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKampuKinyuYokinName)
        Else
            If 0 < ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
                HtsCommon.SetNValue(Me.txtKampuKinyuYokinName, ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(CommonConst.RowIndexZero).NKampuKinyuYokinName)
            End If
        End If

    End Sub
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     「還付金融機関 口座番号」に値をセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtKampuKinyuKozaNumber()

        ' Same rule for the account number: no local basic info row means no change to the box.
        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtKampuKinyuKozaNumber)) Then
            HtsCommon.SetNValue(Me.txtKampuKinyuKozaNumber, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKampuKinyuKozaNumber)
        Else
            If 0 < ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
                HtsCommon.SetNValue(Me.txtKampuKinyuKozaNumber, ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(CommonConst.RowIndexZero).NKampuKinyuKozaNumber)
            End If
        End If

    End Sub
#End Region
#Region "関与税理士"
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     「事務所名」に値をセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtJimushoName()

        ' The fallback office name is looked up through FwkKomonsakiUtil with the current
        ' UserContext, not read from the dataset.
        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtJimushoName)) Then
            HtsCommon.SetNValue(Me.txtJimushoName, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NHtsJimushoName)
        Else
            HtsCommon.SetNValue(Me.txtJimushoName, FwkKomonsakiUtil.GetKomonsakiJimushoName(UserContext))
        End If

    End Sub
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     「税理士名」に値をセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtZeirishiName()

        ' In the Actual state the saved accountant name is shown; otherwise it is looked up from
        ' UserContext in the same way as the office name.
        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtZeirishiName)) Then
            HtsCommon.SetNValue(Me.txtZeirishiName, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKanyoZeirishiName)
        Else
            HtsCommon.SetNValue(Me.txtZeirishiName, FwkKomonsakiUtil.GetKomonsakiZeirishiName(UserContext))
        End If

    End Sub
#End Region
#Region "金額"
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     「均等割額」に値をセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtKingaku18a()

        ' Both branches read NKintowariNenKintowariGaku from the same row, so the box shows the
        ' stored per-capita amount whatever its state.
        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtKingaku18a)) Then
            HtsCommon.SetNValue(Me.txtKingaku18a, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKintowariNenKintowariGaku)
        Else
            HtsCommon.SetNValue(Me.txtKingaku18a, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKintowariNenKintowariGaku)
        End If

    End Sub
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     「納付道府県民税」に値をセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtKingaku21()

        ' Both branches read NNofuDofukenminZei, so the text state does not change the value
        ' shown.
        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtKingaku21)) Then
            HtsCommon.SetNValue(Me.txtKingaku21, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NNofuDofukenminZei)
        Else
            HtsCommon.SetNValue(Me.txtKingaku21, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NNofuDofukenminZei)
        End If

    End Sub
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     「還付中間納付額」に値をセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtKanpuchukanNofuGaku()

        ' Both branches show NKanpuchukanNofuGaku from the editRow row.
        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtKanpuchukanNofuGaku)) Then
            HtsCommon.SetNValue(Me.txtKanpuchukanNofuGaku, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKanpuchukanNofuGaku)
        Else
            HtsCommon.SetNValue(Me.txtKanpuchukanNofuGaku, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKanpuchukanNofuGaku)
        End If

    End Sub
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     「確定当期事業税額」に値をセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtZeigaku47a()

        ' Both branches read NKakuteiToukiJigyoZeiGaku from the same row.
        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtZeigaku47a)) Then
            HtsCommon.SetNValue(Me.txtZeigaku47a, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKakuteiToukiJigyoZeiGaku)
        Else
            HtsCommon.SetNValue(Me.txtZeigaku47a, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKakuteiToukiJigyoZeiGaku)
        End If

    End Sub
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     「確定当期事業税中間額」に値をセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtZeigaku47b()

        ' Both branches read NKakuteiToukiJigyoZeiChukanGaku from the same row.
        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtZeigaku47b)) Then
            HtsCommon.SetNValue(Me.txtZeigaku47b, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKakuteiToukiJigyoZeiChukanGaku)
        Else
            HtsCommon.SetNValue(Me.txtZeigaku47b, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NKakuteiToukiJigyoZeiChukanGaku)
        End If

    End Sub
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     「納付事業税 所得割額」に値をセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtZeigaku50()

        ' Both branches read NNofuJigyoZeiShotokuwariGaku, so the state only selects between
        ' identical sources.
        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtZeigaku50)) Then
            HtsCommon.SetNValue(Me.txtZeigaku50, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NNofuJigyoZeiShotokuwariGaku)
        Else
            HtsCommon.SetNValue(Me.txtZeigaku50, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NNofuJigyoZeiShotokuwariGaku)
        End If

    End Sub
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     「納付事業税 付加価値額」に値をセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtZeigaku51()

        ' Both branches read NNofuJigyoZeiFukakachiGaku from the editRow row.
        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtZeigaku51)) Then
            HtsCommon.SetNValue(Me.txtZeigaku51, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NNofuJigyoZeiFukakachiGaku)
        Else
            HtsCommon.SetNValue(Me.txtZeigaku51, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NNofuJigyoZeiFukakachiGaku)
        End If

    End Sub
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     「納付事業税 資本額」に値をセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtZeigaku52()

        ' Both branches read NNofuJigyoZeiShihonGaku from the editRow row.
        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtZeigaku52)) Then
            HtsCommon.SetNValue(Me.txtZeigaku52, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NNofuJigyoZeiShihonGaku)
        Else
            HtsCommon.SetNValue(Me.txtZeigaku52, ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NNofuJigyoZeiShihonGaku)
        End If

    End Sub
#End Region
#End Region

#Region "結果テキスト状態"
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     結果テキストの状態が異なる場合に状態をセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SetResultTextStateChk(ByVal ResultText As Control, ByVal setKbn As Boolean)

        ' The state is compared first so SetResultTextState runs only on a real change. For
        ' example, a box already in Auto with setKbn False is left alone, while the same box with
        ' setKbn True is switched to Actual.
        If UIUtil.GetResultTextState(ResultText) <> getTextState(setKbn) Then
            UIUtil.SetResultTextState(ResultText, getTextState(setKbn))
        End If

    End Sub
#End Region

#Region "電話番号"
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     ヘッダー情報の「電話番号」にセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtHeadTel()

        Dim row As HtsC06Data.M_HtsC06Row
        Dim tel As String
        Dim telParts As String()

        ' In the Actual state the number is rebuilt from the three stored parts of the editRow row
        ' instead of being taken from a single column.
        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtHeadTel)) Then
            row = ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow)
            ' If at least one of TelShigai, TelShinai and TelBango is not null, they are joined
            ' with "-" in that order and passed through FormatTel; only when all three are null is
            ' the box cleared to DBNull.
            If Not row.IsTelShigaiNull() OrElse Not row.IsTelShinaiNull() OrElse Not row.IsTelBangoNull() Then
                tel = row.TelShigai & "-" & row.TelShinai & "-" & row.TelBango
                HtsCommon.SetNValue(Me.txtHeadTel, FormatTel(tel))
            Else
                Me.txtHeadTel.DBValue = DBNull.Value
            End If
        ElseIf Not IsDBNull(_currentBusinessOffice.tel) AndAlso _currentBusinessOffice.tel.Length <> 0 Then
            HtsCommon.SetNValue(Me.txtHeadTel, _currentBusinessOffice.tel)
            ' The office number is split on Haifun and each piece goes back into the row through
            ' GetBlankString, so the row matches the box. For example, a value that splits into
            ' two pieces sets NTelShigai and NTelShinai only, and NTelBango keeps its earlier
            ' content.
            telParts = _currentBusinessOffice.tel.Split(Haifun)
            ' String.Split returns at least one element, so this test always passes; the two
            ' checks after it guard the case where a number has fewer than three pieces.
            If telParts.Length > 0 Then
                ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NTelShigai = GetBlankString(telParts(0))
            End If
            If telParts.Length > 1 Then
                ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NTelShinai = GetBlankString(telParts(1))
            End If
            If telParts.Length > 2 Then
                ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).NTelBango = GetBlankString(telParts(2))
            End If
        Else
            ' No saved parts and no office number: the box is cleared and the row's telephone
            ' parts are not changed.
            Me.txtHeadTel.DBValue = DBNull.Value
        End If

    End Sub
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     「税理士電話番号」に値をセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SettxtZeirishiTel()

        If UIUtil.TextState.Actual.Equals(UIUtil.GetResultTextState(Me.txtZeirishiTel)) Then
            ' In the Actual state the row's KanyoZeirishiTel is shown directly, with no null check
            ' as the header telephone has.
            Dim row As HtsC06Data.M_HtsC06Row = ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow)
            HtsCommon.SetNValue(Me.txtZeirishiTel, row.KanyoZeirishiTel)
        Else
            ' The fallback reads client information row zero without checking the table's count.
            Dim komonsakiRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(CommonConst.RowIndexZero)
            ' When the client has an accountant telephone, it is both shown and copied into the
            ' editRow row; when it is null, the box is cleared and the row is left as it was.
            If Not komonsakiRow.IsKanyoZeirishiTelNull() Then
                HtsCommon.SetNValue(Me.txtZeirishiTel, komonsakiRow.NKanyoZeirishiTel)
                ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow).KanyoZeirishiTel = ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(CommonConst.RowIndexZero).KanyoZeirishiTel
            Else
                Me.txtZeirishiTel.DBValue = DBNull.Value
            End If
        End If

    End Sub
#End Region

    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     区分に応じた結果テキストの状態を返します。</summary>
    ''' ---------------------------------------------------------------------
    Private Function getTextState(ByVal setKbn As Boolean) As UIUtil.TextState

        ' True maps to Actual and False to Auto; SetResultTextStateChk relies on this mapping to
        ' decide whether the state must change.
        If setKbn Then
            Return UIUtil.TextState.Actual
        End If
        Return UIUtil.TextState.Auto

    End Function

#Region "法人基本情報"
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     顧問先情報から事業年度と申告の種類をセットします。</summary>
    ''' ---------------------------------------------------------------------
    Private Sub SetDataKomonsakiInfo()

        ' Runs only when client information has a row; with an empty table the fiscal year and
        ' return type boxes stay as they were.
        If 0 < ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Count Then
            With ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(CommonConst.RowIndexZero)
                ' The fiscal year range comes from UserContext.Komonsaki, not from the With row;
                ' only AoiroShinkokuKbn is read from that row.
                HtsCommon.SetNValue(Me.txtJigyoNendoFr, UserContext.Komonsaki.FromJigyoNendo)
                HtsCommon.SetNValue(Me.txtJigyoNendoTo, UserContext.Komonsaki.ToJigyoNendo)
                ' AoiroShinkokuKbn True shows "青色"; False shows "その他".
                If .AoiroShinkokuKbn Then
                    HtsCommon.SetNValue(Me.txtHojinShinkokuShurui, "青色")
                Else
                    HtsCommon.SetNValue(Me.txtHojinShinkokuShurui, "その他")
                End If
            End With
        End If

    End Sub
    ''' ---------------------------------------------------------------------
    ''' <summary>
    '''     法人基本情報の「申告区分」等を表示し、申告区分を返します。</summary>
    ''' ---------------------------------------------------------------------
    Private Function SetDataBasicInfo() As String

        ' Starts as Nothing so that, with no basic info row, the caller gets Nothing back and no
        ' box is touched.
        Dim shinkokuKbn As String = Nothing

        If 0 < ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Count Then
            With ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(CommonConst.RowIndexZero)
                HtsCommon.SetNValue(Me.txtKimatsuShihonGassan, .NKimatsuShihonGassan)
                ' Codes "0", "1" and "2" map to fixed labels that keep their full-width spaces as
                ' written; any other code clears the box instead of leaving an old label.
                Select Case .ShinkokuKbn
                    Case "0"
                        HtsCommon.SetNValue(Me.txtShinkoku, "確　　定")
                    Case "1"
                        HtsCommon.SetNValue(Me.txtShinkoku, "修正確定")
                    Case "2"
                        HtsCommon.SetNValue(Me.txtShinkoku, "中　　間")
                    Case Else
                        HtsCommon.SetNValue(Me.txtShinkoku, String.Empty)
                End Select
                ' The calculation period from and to values come from the same basic info row as
                ' the return code.
                HtsCommon.SetNValue(Me.txtCalcKikanFr, .NChukanCalcDateFrom)
                HtsCommon.SetNValue(Me.txtCalcKikanTo, .NChukanCalcDateTo)
                ' The raw code is returned, not the label. For example, code "1" shows 修正確定 in the
                ' box and returns "1".
                shinkokuKbn = .ShinkokuKbn
            End With
        End If

        Return shinkokuKbn

    End Function
#End Region

#End Region

#End Region

End Class
