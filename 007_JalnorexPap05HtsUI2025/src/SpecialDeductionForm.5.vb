' Moves amounts between this screen's numeric editors and the first row of the TokubetsuKojoMeisai
' data, and runs calculations through HtsB06x06CalcLogicGW. GetData copies each editor's value
' into the row through HtsCommon.GetNValue, plus the IsOverWrite state of two editors, and does
' nothing while IsSettingData is true. CalcControl converts ShinkokushoInputData to a DataSet,
' passes it with UserContext to the gateway, and merges the returned DataSet back with
' HtsCommon.SetCalcData. CalcBeppyo makes the same kind of round trip through the gateway's
' CalcBeppyo, calling GetData before it and SetData after it, so edits are captured first and
' results are shown afterwards.
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI2023
Imports Infragistics.Win
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsB06x06
    Inherits frmHtsTreePageBase

#Region " Get "

    ''' <summary>
    ''' データ取得処理
    ''' </summary>
    ''' <remarks>
    ''' 画面に入力された値をデータへ設定する。
    ''' </remarks>
    Private Sub GetData()

        ' While IsSettingData is true, the row is left untouched, so values are not copied back
        ' from the editors while the screen is being filled.
        If Me.IsSettingData Then
            Return
        End If

        ' Only the row at index 0 is written, so the code expects that row to exist before GetData
        ' runs; no other row is read or changed.
        With Me.TokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai(0)

            ' Every amount passes through HtsCommon.GetNValue, so the editor's value is converted
            ' the same way for every field in this block.
            .NTokiHojinzeigaku = HtsCommon.GetNValue(txtTokiHojinzeigaku)
            ' The editor's IsOverWrite state is stored in the Kbn field next to its amount, so the
            ' override state is saved together with the value.
            .NTokiHojinzeigakuKbn = txtTokiHojinzeigaku.IsOverWrite

            .NShikenKenkyuKobetsuHojinzeiSpecialKojogaku = HtsCommon.GetNValue(txtShikenKenkyuKobetsuHojinzeiSpecialKojogaku)

            ' Most items below are written as a group of KojoKanogaku, ChokaKoseigaku and
            ' SpecialKojogaku amounts, each taken from the editor of the same name.
            .NShikenkenkyuhiChokaKoseigakuToki = HtsCommon.GetNValue(txtShikenkenkyuhiChokaKoseigakuToki)
            .NChushoShikenkenkyuhiChokaKoseigakuToki = HtsCommon.GetNValue(txtChushoShikenkenkyuhiChokaKoseigakuToki)

            .NSpecialShikenkenkyuhiChokaKoseigakuToki = HtsCommon.GetNValue(txtSpecialShikenkenkyuhiChokaKoseigakuToki)

            .NChushoKikaishutokuChokaKoseigakuToki = HtsCommon.GetNValue(txtChushoKikaishutokuChokaKoseigakuToki)

            ' The Okinawa group starts with a ZenkiKei amount before its three Toki amounts; the
            ' SangyoKyosoryoku and FukkoSangyoKikaiShutoku groups further down follow the same
            ' pattern.
            .NOkinawaKikaishutokuSpecialKojogakuZenkiKei = HtsCommon.GetNValue(txtOkinawaKikaishutokuSpecialKojogakuZenkiKei)
            .NOkinawaKikaishutokuKojoKanogakuToki = HtsCommon.GetNValue(txtOkinawaKikaishutokuKojoKanogakuToki)
            .NOkinawaKikaishutokuChokaKoseigakuToki = HtsCommon.GetNValue(txtOkinawaKikaishutokuChokaKoseigakuToki)
            .NOkinawaKikaishutokuSpecialKojogakuToki = HtsCommon.GetNValue(txtOkinawaKikaishutokuSpecialKojogakuToki)
            .NKokkasenryakuKikaishutokuKojoKanogakuToki = HtsCommon.GetNValue(txtKokkasenryakuKikaishutokuKojoKanogakuToki)
            .NKokkasenryakuKikaishutokuChokaKoseigakuToki = HtsCommon.GetNValue(txtKokkasenryakuKikaishutokuChokaKoseigakuToki)
            .NKokkasenryakuKikaishutokuSpecialKojogakuToki = HtsCommon.GetNValue(txtKokkasenryakuKikaishutokuSpecialKojogakuToki)

            .NKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki = HtsCommon.GetNValue(txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki)
            .NKokusaisenryakuSpecialKikaishutokuChokaKoseigakuToki = HtsCommon.GetNValue(txtKokusaisenryakuSpecialKikaishutokuChokaKoseigakuToki)
            .NKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki = HtsCommon.GetNValue(txtKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki)

            .NChiikiKeizaiKikaishutokuKojoKanogakuToki = HtsCommon.GetNValue(txtChiikiKeizaiKikaishutokuKojoKanogakuToki)
            .NChiikiKeizaiKikaishutokuChokaKoseigakuToki = HtsCommon.GetNValue(txtChiikiKeizaiKikaishutokuChokaKoseigakuToki)
            .NChiikiKeizaiKikaishutokuSpecialKojogakuToki = HtsCommon.GetNValue(txtChiikiKeizaiKikaishutokuSpecialKojogakuToki)

            .NChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki = HtsCommon.GetNValue(txtChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki)
            .NChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki = HtsCommon.GetNValue(txtChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki)
            .NChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki =
                        HtsCommon.GetNValue(txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki)

            .NChiikiKatsuryokuKoyozokaKojoKanogakuToki = HtsCommon.GetNValue(txtChiikiKatsuryokuKoyozokaKojoKanogakuToki)
            .NChiikiKatsuryokuKoyozokaChokaKoseigakuToki = HtsCommon.GetNValue(txtChiikiKatsuryokuKoyozokaChokaKoseigakuToki)
            .NChiikiKatsuryokuKoyozokaSpecialKojogakuToki = HtsCommon.GetNValue(txtChiikiKatsuryokuKoyozokaSpecialKojogakuToki)
            ' ChiikiKatsuryokuKoyozoka has a second triple with the SpecialToki suffix, so six
            ' fields are set for this item instead of three.
            .NChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki = HtsCommon.GetNValue(txtChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki)
            .NChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki = HtsCommon.GetNValue(txtChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki)
            .NChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki =
                        HtsCommon.GetNValue(txtChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki)


            ' Blank lines mark the end of one item group; each group only sets fields of the same
            ' row and does not depend on the order of the others.
            .NNinteiKokyoKifuKojoKanogakuToki = HtsCommon.GetNValue(txtNinteiKokyoKifuKojoKanogakuToki)
            .NNinteiKokyoKifuChokaKoseigakuToki = HtsCommon.GetNValue(txtNinteiKokyoKifuChokaKoseigakuToki)
            .NNinteiKokyoKifuSpecialKojogakuToki = HtsCommon.GetNValue(txtNinteiKokyoKifuSpecialKojogakuToki)

            .NChushoTokuteiKeieiKojoKojoKanogakuToki = HtsCommon.GetNValue(txtChushoTokuteiKeieiKojoKojoKanogakuToki)
            ' This is the second editor whose IsOverWrite state is saved. Like
            ' txtTokiHojinzeigaku, it is a JalnorexResultNumericEditor rather than a
            ' JalnorexNumericEditor.
            .ChushoTokuteiKeieiKojoKojoKanogakuTokiKbn = txtChushoTokuteiKeieiKojoKojoKanogakuToki.IsOverWrite
            ' This group sets only KojoKanogaku and ChokaKoseigaku amounts plus the Kbn flag; no
            ' SpecialKojogaku field is written for it.
            .NChushoTokuteiKeieiKojoChokaKoseigakuToki = HtsCommon.GetNValue(txtChushoTokuteiKeieiKojoChokaKoseigakuToki)

            .NKyuyoUpKojoKanogakuToki = HtsCommon.GetNValue(txtKyuyoUpKojoKanogakuToki)
            .NKyuyoChokaKoseigakuToki = HtsCommon.GetNValue(txtKyuyoChokaKoseigakuToki)
            .NKyuyoSpecialKojogakuToki = HtsCommon.GetNValue(txtKyuyoSpecialKojogakuToki)

            .NNinteiKodoJohoSetsubiKojoKanogakuToki = HtsCommon.GetNValue(txtNinteiKodoJohoSetsubiKojoKanogakuToki)
            .NNinteiKodoJohoSetsubiChokaKoseigakuToki = HtsCommon.GetNValue(txtNinteiKodoJohoSetsubiChokaKoseigakuToki)
            .NNinteiKodoJohoSetsubiSpecialKojogakuToki = HtsCommon.GetNValue(txtNinteiKodoJohoSetsubiSpecialKojogakuToki)


            ' JigyoTekioSetsubi is written three times, with the Jyoho, Kurinobe and Koritsuka
            ' suffixes, and each version gets its own triple of amounts.
            .NJigyoTekioSetsubiKojoKanogakuJyohoToki = HtsCommon.GetNValue(txtJigyoTekioSetsubiKojoKanogakuJyohoToki)
            .NJigyoTekioSetsubiChokaKoseigakuJyohoToki = HtsCommon.GetNValue(txtJigyoTekioSetsubiChokaKoseigakuJyohoToki)
            .NJigyoTekioSetsubiSpecialKojogakuJyohoToki = HtsCommon.GetNValue(txtJigyoTekioSetsubiSpecialKojogakuJyohoToki)


            .NJigyoTekioSetsubiKojoKanogakuKurinobeToki = HtsCommon.GetNValue(txtJigyoTekioSetsubiKojoKanogakuKurinobeToki)
            .NJigyoTekioSetsubiChokaKoseigakuKurinobeToki = HtsCommon.GetNValue(txtJigyoTekioSetsubiChokaKoseigakuKurinobeToki)
            .NJigyoTekioSetsubiSpecialKojogakuKurinobeToki = HtsCommon.GetNValue(txtJigyoTekioSetsubiSpecialKojogakuKurinobeToki)

            .NJigyoTekioSetsubiKojoKanogakuKoritsukaToki = HtsCommon.GetNValue(txtJigyoTekioSetsubiKojoKanogakuKoritsukaToki)
            .NJigyoTekioSetsubiChokaKoseigakuKoritsukaToki = HtsCommon.GetNValue(txtJigyoTekioSetsubiChokaKoseigakuKoritsukaToki)
            .NJigyoTekioSetsubiSpecialKojogakuKoritsukaToki = HtsCommon.GetNValue(txtJigyoTekioSetsubiSpecialKojogakuKoritsukaToki)

            ' Two ZenkiKei amounts, Handotai and Tokutei, are written before the two
            ' SangyoKyosoryoku Toki triples that follow.
            .NSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei =
                HtsCommon.GetNValue(txtSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei)
            .NSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei =
                HtsCommon.GetNValue(txtSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei)

            .NSangyoKyosoryokuHandotaiKojoKanogakuToki = HtsCommon.GetNValue(txtSangyoKyosoryokuHandotaiKojoKanogakuToki)
            .NSangyoKyosoryokuHandotaiChokaKoseigakuToki = HtsCommon.GetNValue(txtSangyoKyosoryokuHandotaiChokaKoseigakuToki)
            .NSangyoKyosoryokuHandotaiSpecialKojogakuToki = HtsCommon.GetNValue(txtSangyoKyosoryokuHandotaiSpecialKojogakuToki)

            .NSangyoKyosoryokuTokuteiKojoKanogakuToki = HtsCommon.GetNValue(txtSangyoKyosoryokuTokuteiKojoKanogakuToki)
            .NSangyoKyosoryokuTokuteiChokaKoseigakuToki = HtsCommon.GetNValue(txtSangyoKyosoryokuTokuteiChokaKoseigakuToki)
            .NSangyoKyosoryokuTokuteiSpecialKojogakuToki = HtsCommon.GetNValue(txtSangyoKyosoryokuTokuteiSpecialKojogakuToki)

            ' The FukkoSangyo groups end the block; any field added later must be read here to
            ' reach the row, because no other method here writes it.
            .NFukkoSangyoKikaiShutokuSpecialKojogakuZenkiKei =
                HtsCommon.GetNValue(txtFukkoSangyoKikaiShutokuSpecialKojogakuZenkiKei)
            .NFukkoSangyoKikaiShutokuKojoKanogakuToki = HtsCommon.GetNValue(txtFukkoSangyoKikaiShutokuKojoKanogakuToki)
            .NFukkoSangyoKikaiShutokuChokaKoseigakuToki = HtsCommon.GetNValue(txtFukkoSangyoKikaiShutokuChokaKoseigakuToki)
            .NFukkoSangyoKikaiShutokuSpecialKojogakuToki = HtsCommon.GetNValue(txtFukkoSangyoKikaiShutokuSpecialKojogakuToki)

            .NFukkoSangyoKoyoKojoKanogakuToki = HtsCommon.GetNValue(txtFukkoSangyoKoyoKojoKanogakuToki)
            .NFukkoSangyoKoyoChokaKoseigakuToki = HtsCommon.GetNValue(txtFukkoSangyoKoyoChokaKoseigakuToki)
            .NFukkoSangyoKoyoSpecialKojogakuToki = HtsCommon.GetNValue(txtFukkoSangyoKoyoSpecialKojogakuToki)

        End With

    End Sub

#End Region

#Region " CalcControl "

    ''' <summary>
    ''' 計算・チェック処理
    ''' </summary>
    ''' <remarks>
    ''' 画面に入力された値を集めて、計算・チェック処理を実行する。
    ''' </remarks>
    Private Sub CalcControl()

        ' The input data is serialized to a DataSet for the gateway, and the DataSet it returns is
        ' merged back into ShinkokushoInputData by SetCalcData. Neither GetData nor SetData is
        ' called here, so this method does not read or refresh the editors.
        Dim ds As DataSet = New HtsB06x06CalcLogicGW().CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        HtsCommon.SetCalcData(ds, Me.ShinkokushoInputData)
        ' The returned DataSet is needed only for the merge, so it is disposed right after
        ' SetCalcData.
        ds.Dispose()

    End Sub

#End Region

#Region " Calc 別表 "

    ''' <summary>
    ''' 計算処理（別表用）
    ''' </summary>
    ''' <remarks>
    ''' 画面呼び出しした際（読込後、戻る時）に実行する計算処理。
    ''' </remarks>
    Private Sub CalcBeppyo()

        ' GetData runs first so that the row holds the current editor values before the input data
        ' is converted and sent.
        GetData()

        ' This uses the same gateway type and conversion as CalcControl but calls its CalcBeppyo
        ' entry instead.
        Dim ds As DataSet = New HtsB06x06CalcLogicGW().CalcBeppyo(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        HtsCommon.SetCalcData(ds, Me.ShinkokushoInputData)

        ' SetData runs only after SetCalcData has merged the results, so the editors show the
        ' calculated values and not the values read by GetData.
        SetData()

        ' ds is not used after SetCalcData. It is disposed last, once the screen has been
        ' refreshed.
        ds.Dispose()

    End Sub

#End Region


End Class
