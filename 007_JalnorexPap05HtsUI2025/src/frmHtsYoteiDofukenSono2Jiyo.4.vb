' Copies one prefecture's data row between the input dataset and this form's numeric text boxes,
' and runs server-side calculations over the whole input data. SetData fills the controls from the
' row at PreIndex. It raises IsSettingData while it works, so GetData, which writes the controls
' back into the same row, does nothing during that copy. CalcBeppyo runs the full round trip:
' controls to row, a gateway calculation, the results merged back by SetCalcData, then row to
' controls. CalcControl and HtsJigyoshoBunkatsuCalcLogic only send the data and merge the results,
' without touching the controls. EnabledFunction and DisabledFunction switch the F5 function key
' on and off.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI

Partial Public Class frmHtsYoteiDofukenSono2Jiyo
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region "プライベートメソッド"

    ''' <summary>データセット項目をフォームにセット処理する。</summary>
    Private Sub SetData()
        ' The flag goes up before any control is touched, because GetData returns at once while it
        ' is True. Without it, the row could be read back from controls that are only partly
        ' filled.
        IsSettingData = True

        ' PreIndex of -1 means no row is current; the copy is skipped and only the flag is reset
        ' below.
        If PreIndex <> -1 Then
            ' With no prefecture shown, the flag is cleared before leaving, so later GetData calls
            ' are not blocked.
            If cboToDoFuKen.Text.Equals("") Then IsSettingData = False : Exit Sub
            If cboToDoFuKen.Text Is Nothing Then Exit Sub

            Dim row As HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2JiyoRow
            ' The row is looked up by position, so PreIndex must be a valid row index of this
            ' table; an index out of range throws here.
            row = ShinkokushoYoteiInputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo(PreIndex)

            ' Each field goes from its row column into the matching text box through SetNValue.
            ' GetData reads the same boxes back in the same order, so a field added here usually
            ' needs its partner line there.
            Call SetNValue(txtD1ZennenShotokuwariTotal, row.ND1ZennenShotokuwariTotal)
            Call SetNValue(txtD1ZennenShotokuwariShotokuGaku, row.ND1ZennenShotokuwariShotokuGaku)
            Call SetNValue(txtD1ZennenShotokuwariShotokuZeigaku, row.ND1ZennenShotokuwariShotokuZeigaku)
            Call SetNValue(txtD3ZennenShotokuwariTotal, row.ND3ZennenShotokuwariTotal)
            Call SetNValue(txtD3ZennenShotokuwariShotokuGaku, row.ND3ZennenShotokuwariShotokuGaku)
            Call SetNValue(txtD3ZennenShotokuwariZeiritsu, row.ND3ZennenShotokuwariZeiritsu)
            Call SetNValue(txtD3ZennenShotokuwariShotokuZeigaku, row.ND3ZennenShotokuwariShotokuZeigaku)
            ' The Kbn column holds the box's IsOverWrite state for a computed amount. GetData
            ' stores it back at the matching step, so the value and its flag always travel
            ' together.
            txtD3ZennenShotokuwariShotokuZeigaku.IsOverWrite = row.D3ZennenShotokuwariShotokuZeigakuKbn
            Call SetNValue(txtD1ZennenFukakachiwariTotal, row.ND1ZennenFukakachiwariTotal)
            Call SetNValue(txtD1ZennenFukakachiwariKazei, row.ND1ZennenFukakachiwariKazei)
            Call SetNValue(txtD1ZennenFukakachiwariZeiritsu, row.ND1ZennenFukakachiwariZeiritsu)
            Call SetNValue(txtD1ZennenFukakachiwariZeigaku, row.ND1ZennenFukakachiwariZeigaku)
            txtD1ZennenFukakachiwariZeigaku.IsOverWrite = row.D1ZennenFukakachiwariZeigakuKbn
            Call SetNValue(txtD3ZennenFukakachiwariTotal, row.ND3ZennenFukakachiwariTotal)
            Call SetNValue(txtD3ZennenFukakachiwariKazei, row.ND3ZennenFukakachiwariKazei)
            Call SetNValue(txtD3ZennenFukakachiwariZeiritsu, row.ND3ZennenFukakachiwariZeiritsu)
            Call SetNValue(txtD3ZennenFukakachiwariZeigaku, row.ND3ZennenFukakachiwariZeigaku)
            txtD3ZennenFukakachiwariZeigaku.IsOverWrite = row.D3ZennenFukakachiwariZeigakuKbn
            Call SetNValue(txtD1ZennenShihonwariTotal, row.ND1ZennenShihonwariTotal)
            Call SetNValue(txtD1ZennenShihonwariKazei, row.ND1ZennenShihonwariKazei)
            Call SetNValue(txtD1ZennenShihonwariZeiritsu, row.ND1ZennenShihonwariZeiritsu)
            Call SetNValue(txtD1ZennenShihonwariZeigaku, row.ND1ZennenShihonwariZeigaku)
            txtD1ZennenShihonwariZeigaku.IsOverWrite = row.D1ZennenShihonwariZeigakuKbn
            Call SetNValue(txtD3ZennenShihonwariTotal, row.ND3ZennenShihonwariTotal)
            Call SetNValue(txtD3ZennenShihonwariKazei, row.ND3ZennenShihonwariKazei)
            Call SetNValue(txtD3ZennenShihonwariZeiritsu, row.ND3ZennenShihonwariZeiritsu)
            Call SetNValue(txtD3ZennenShihonwariZeigaku, row.ND3ZennenShihonwariZeigaku)
            txtD3ZennenShihonwariZeigaku.IsOverWrite = row.D3ZennenShihonwariZeigakuKbn
            Call SetNValue(txtD3ZennenShunyuwariTotal, row.ND3ZennenShunyuwariTotal)
            Call SetNValue(txtD3ZennenShunyuwariKazei, row.ND3ZennenShunyuwariKazei)
            Call SetNValue(txtD3ZennenShunyuwariZeiritsu, row.ND3ZennenShunyuwariZeiritsu)
            Call SetNValue(txtD3ZennenShunyuwariZeigaku, row.ND3ZennenShunyuwariZeigaku)
            txtD3ZennenShunyuwariZeigaku.IsOverWrite = row.D3ZennenShunyuwariZeigakuKbn
            ' Some values are shown here but never written back by GetData: this total, the paid
            ' business tax, both shotokuwari zeigaku, the two chiho hojin totals and the sashihiki
            ' amount. Their row values therefore change only through loaded data or calculation
            ' results.
            Call SetNValue(txtZennenTotalJigyozei, row.NZennenTotalJigyozei)
            Call SetNValue(txtZennenJigyoTokuteiKifuKojoGaku, row.NZennenJigyoTokuteiKifuKojoGaku)
            Call SetNValue(txtZennenKasouKeiri, row.NZennenKasouKeiri)
            Call SetNValue(txtZennenSozeiJoyaku, row.NZennenSozeiJoyaku)
            Call SetNValue(txtZennenNofuJigyozei, row.NZennenNofuJigyozei)
            Call SetNValue(txtD1NofuJigyoZeiShotokuwariGaku, row.ND1NofuJigyoZeiShotokuwariGaku)
            Call SetNValue(txtD3NofuJigyoZeiShotokuwariGaku, row.ND3NofuJigyoZeiShotokuwariGaku)
            Call SetNValue(txtD1NofuJigyoZeiFukakachiGaku, row.ND1NofuJigyoZeiFukakachiGaku)
            Call SetNValue(txtD3NofuJigyoZeiFukakachiGaku, row.ND3NofuJigyoZeiFukakachiGaku)
            Call SetNValue(txtD1NofuJigyoZeiShihonGaku, row.ND1NofuJigyoZeiShihonGaku)
            Call SetNValue(txtD3NofuJigyoZeiShihonGaku, row.ND3NofuJigyoZeiShihonGaku)
            Call SetNValue(txtD3NofuJigyoZeiShunyuGaku, row.ND3NofuJigyoZeiShunyuGaku)
            Call SetNValue(txtD1ShotokuwariKazei, row.ND1ShotokuwariKazei)
            Call SetNValue(txtD1ShotokuwariZeiritsu, row.ND1ShotokuwariZeiritsu)
            Call SetNValue(txtD1ShotokuwariZeigaku, row.ND1ShotokuwariZeigaku)
            Call SetNValue(txtD3ShotokuwariKazei, row.ND3ShotokuwariKazei)
            Call SetNValue(txtD3ShotokuwariZeiritsu, row.ND3ShotokuwariZeiritsu)
            Call SetNValue(txtD3ShotokuwariZeigaku, row.ND3ShotokuwariZeigaku)
            Call SetNValue(txtTotalChihoHojin, row.NTotalChihoHojin)
            Call SetNValue(txtKasokeiriKojogaku, row.NKasokeiriKojogaku)
            Call SetNValue(txtSozeiKojogaku, row.NSozeiKojogaku)
            Call SetNValue(txtNofuChihoHojin, row.NNofuChihoHojin)
            Call SetNValue(txtZennenMeisaiHojinzeiKobetuKakko, row.NZennenMeisaiHojinzeiKobetuKakko)
            Call SetNValue(txtZennenMeisaiHojinzeiKobetu, row.NZennenMeisaiHojinzeiKobetu)
            Call SetNValue(txtZennenMeisaiHojinzeiWarigaku, row.NZennenMeisaiHojinzeiWarigaku)
            Call SetNValue(txtZennenMeisaiTodofukenKifuKojoGaku, row.NZennenMeisaiTodofukenKifuKojoGaku)
            Call SetNValue(txtZennenMeisaiForeignShotokuKojoGaku, row.NZennenMeisaiForeignShotokuKojoGaku)
            Call SetNValue(txtZennenMeisaiGaikokuHojinKojo, row.NZennenMeisaiGaikokuHojinKojo)
            Call SetNValue(txtZennenMeisaiKasouKeiri, row.NZennenMeisaiKasouKeiri)
            Call SetNValue(txtZennenMeisaiSozeiJoyaku, row.NZennenMeisaiSozeiJoyaku)
            Call SetNValue(txtZennenMeisaiNoufuHojinzei, row.NZennenMeisaiNoufuHojinzei)
            txtZennenMeisaiNoufuHojinzei.IsOverWrite = row.ZennenMeisaiNoufuHojinzeiKbn
            Call SetNValue(txtZennenMeisaiTokubetsuTorimodoshiKojoGaku, row.NZennenMeisaiTokubetsuTorimodoshiKojoGaku)
            Call SetNValue(txtZennenMeisaiSashihikiHojinzeigaku, row.NZennenMeisaiSashihikiHojinzeigaku)
        End If
        ' Reached on both the filled and the skipped path, so the guard against GetData is always
        ' lifted at the end.
        IsSettingData = False
    End Sub

    ''' <summary>フォーム項目をデータセットにセット処理を行う</summary>
    Private Sub GetData()
        ' Stops the write-back while SetData is filling the controls, so the row is not
        ' overwritten with stale or mixed values.
        If IsSettingData Then Exit Sub

        ' Needs at least one prefecture item and a non-empty selection. PreIndex is not checked
        ' here, so callers must make sure it already points to a valid row before this runs.
        If cboToDoFuKen.Items.Count > 0 AndAlso cboToDoFuKen.Text.Equals("") = False Then
            If cboToDoFuKen.Text Is Nothing Then Exit Sub

            Dim row As HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2JiyoRow
            row = ShinkokushoYoteiInputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo(PreIndex)

            '道府県事業税
            row.ND1ZennenShotokuwariTotal = GetNValue(txtD1ZennenShotokuwariTotal)
            ' Amounts are read with GetNValue and stored back into the same row object. The order
            ' follows SetData, with each Kbn flag set right after its amount.
            row.ND1ZennenShotokuwariShotokuGaku = GetNValue(txtD1ZennenShotokuwariShotokuGaku)
            row.ND1ZennenShotokuwariShotokuZeigaku = GetNValue(txtD1ZennenShotokuwariShotokuZeigaku)
            row.ND3ZennenShotokuwariTotal = GetNValue(txtD3ZennenShotokuwariTotal)
            row.ND3ZennenShotokuwariShotokuGaku = GetNValue(txtD3ZennenShotokuwariShotokuGaku)
            row.ND3ZennenShotokuwariZeiritsu = GetNValue(txtD3ZennenShotokuwariZeiritsu)
            row.ND3ZennenShotokuwariShotokuZeigaku = GetNValue(txtD3ZennenShotokuwariShotokuZeigaku)
            row.D3ZennenShotokuwariShotokuZeigakuKbn = txtD3ZennenShotokuwariShotokuZeigaku.IsOverWrite
            row.ND1ZennenFukakachiwariTotal = GetNValue(txtD1ZennenFukakachiwariTotal)
            row.ND1ZennenFukakachiwariKazei = GetNValue(txtD1ZennenFukakachiwariKazei)
            row.ND1ZennenFukakachiwariZeiritsu = GetNValue(txtD1ZennenFukakachiwariZeiritsu)
            row.ND1ZennenFukakachiwariZeigaku = GetNValue(txtD1ZennenFukakachiwariZeigaku)
            row.D1ZennenFukakachiwariZeigakuKbn = txtD1ZennenFukakachiwariZeigaku.IsOverWrite
            row.ND3ZennenFukakachiwariTotal = GetNValue(txtD3ZennenFukakachiwariTotal)
            row.ND3ZennenFukakachiwariKazei = GetNValue(txtD3ZennenFukakachiwariKazei)
            row.ND3ZennenFukakachiwariZeiritsu = GetNValue(txtD3ZennenFukakachiwariZeiritsu)
            row.ND3ZennenFukakachiwariZeigaku = GetNValue(txtD3ZennenFukakachiwariZeigaku)
            row.D3ZennenFukakachiwariZeigakuKbn = txtD3ZennenFukakachiwariZeigaku.IsOverWrite
            row.ND1ZennenShihonwariTotal = GetNValue(txtD1ZennenShihonwariTotal)
            row.ND1ZennenShihonwariKazei = GetNValue(txtD1ZennenShihonwariKazei)
            row.ND1ZennenShihonwariZeiritsu = GetNValue(txtD1ZennenShihonwariZeiritsu)
            row.ND1ZennenShihonwariZeigaku = GetNValue(txtD1ZennenShihonwariZeigaku)
            row.D1ZennenShihonwariZeigakuKbn = txtD1ZennenShihonwariZeigaku.IsOverWrite
            row.ND3ZennenShihonwariTotal = GetNValue(txtD3ZennenShihonwariTotal)
            row.ND3ZennenShihonwariKazei = GetNValue(txtD3ZennenShihonwariKazei)
            row.ND3ZennenShihonwariZeiritsu = GetNValue(txtD3ZennenShihonwariZeiritsu)
            row.ND3ZennenShihonwariZeigaku = GetNValue(txtD3ZennenShihonwariZeigaku)
            row.D3ZennenShihonwariZeigakuKbn = txtD3ZennenShihonwariZeigaku.IsOverWrite
            row.ND3ZennenShunyuwariTotal = GetNValue(txtD3ZennenShunyuwariTotal)
            row.ND3ZennenShunyuwariKazei = GetNValue(txtD3ZennenShunyuwariKazei)
            row.ND3ZennenShunyuwariZeiritsu = GetNValue(txtD3ZennenShunyuwariZeiritsu)
            row.ND3ZennenShunyuwariZeigaku = GetNValue(txtD3ZennenShunyuwariZeigaku)
            row.D3ZennenShunyuwariZeigakuKbn = txtD3ZennenShunyuwariZeigaku.IsOverWrite
            ' The total business tax field is skipped on purpose in this group; the row keeps
            ' whatever value it last received from loading or calculation.
            row.NZennenJigyoTokuteiKifuKojoGaku = GetNValue(txtZennenJigyoTokuteiKifuKojoGaku)
            row.NZennenKasouKeiri = GetNValue(txtZennenKasouKeiri)
            row.NZennenSozeiJoyaku = GetNValue(txtZennenSozeiJoyaku)

            '納付事業税
            row.ND1NofuJigyoZeiShotokuwariGaku = GetNValue(txtD1NofuJigyoZeiShotokuwariGaku)
            ' Only the payment amounts per basis are taken from the screen here; the paid business
            ' tax total shown by SetData is not read back.
            row.ND3NofuJigyoZeiShotokuwariGaku = GetNValue(txtD3NofuJigyoZeiShotokuwariGaku)
            row.ND1NofuJigyoZeiFukakachiGaku = GetNValue(txtD1NofuJigyoZeiFukakachiGaku)
            row.ND3NofuJigyoZeiFukakachiGaku = GetNValue(txtD3NofuJigyoZeiFukakachiGaku)
            row.ND1NofuJigyoZeiShihonGaku = GetNValue(txtD1NofuJigyoZeiShihonGaku)
            row.ND3NofuJigyoZeiShihonGaku = GetNValue(txtD3NofuJigyoZeiShihonGaku)
            row.ND3NofuJigyoZeiShunyuGaku = GetNValue(txtD3NofuJigyoZeiShunyuGaku)

            '特別法人事業税納付額内訳書
            row.ND1ShotokuwariKazei = GetNValue(txtD1ShotokuwariKazei)
            ' Only taxable amounts and rates are read for the shotokuwari lines. Their tax amounts
            ' and the chiho hojin totals stay as calculated.
            row.ND1ShotokuwariZeiritsu = GetNValue(txtD1ShotokuwariZeiritsu)
            row.ND3ShotokuwariKazei = GetNValue(txtD3ShotokuwariKazei)
            row.ND3ShotokuwariZeiritsu = GetNValue(txtD3ShotokuwariZeiritsu)
            row.NKasokeiriKojogaku = GetNValue(txtKasokeiriKojogaku)
            row.NSozeiKojogaku = GetNValue(txtSozeiKojogaku)

            '該当事業年度における法人税額の計算明細書
            row.NZennenMeisaiHojinzeiKobetuKakko = GetNValue(txtZennenMeisaiHojinzeiKobetuKakko)
            ' The sashihiki amount shown by SetData is left out of this group, so it is never
            ' replaced by user input.
            row.NZennenMeisaiHojinzeiKobetu = GetNValue(txtZennenMeisaiHojinzeiKobetu)
            row.NZennenMeisaiHojinzeiWarigaku = GetNValue(txtZennenMeisaiHojinzeiWarigaku)
            row.NZennenMeisaiTodofukenKifuKojoGaku = GetNValue(txtZennenMeisaiTodofukenKifuKojoGaku)
            row.NZennenMeisaiForeignShotokuKojoGaku = GetNValue(txtZennenMeisaiForeignShotokuKojoGaku)
            row.NZennenMeisaiGaikokuHojinKojo = GetNValue(txtZennenMeisaiGaikokuHojinKojo)
            row.NZennenMeisaiKasouKeiri = GetNValue(txtZennenMeisaiKasouKeiri)
            row.NZennenMeisaiSozeiJoyaku = GetNValue(txtZennenMeisaiSozeiJoyaku)
            row.NZennenMeisaiNoufuHojinzei = GetNValue(txtZennenMeisaiNoufuHojinzei)
            row.ZennenMeisaiNoufuHojinzeiKbn = txtZennenMeisaiNoufuHojinzei.IsOverWrite
            row.NZennenMeisaiTokubetsuTorimodoshiKojoGaku = GetNValue(txtZennenMeisaiTokubetsuTorimodoshiKojoGaku)
        End If

    End Sub

    ''' <summary>計算ロジック呼び出し</summary>
    Private Sub CalcControl()
        ' Sends the whole input data, converted by ToDataSetShinkokushoData, to the calculation
        ' gateway. Neither GetData nor SetData is called here. Unsaved edits on screen are not
        ' included unless the caller runs GetData first, and the controls do not show the results
        ' until SetData runs.
        Dim sg As New ServiceGateway2025.HtsYoteiDofukenSono2CalcLogicGW
        Dim ds As New DataSet

        ' ''集計ロジック
        ds = sg.CalcControl(
                    UserContext,
                    ToDataSetShinkokushoData(HtsShinkokushoYoteiInputData))

        ' Merges the returned dataset into the shared input data, which is what the form and later
        ' calculations read from.
        SetCalcData(ds, HtsShinkokushoYoteiInputData)

        ' ''解放
        ds.Dispose()
        ' The result set is disposed only after SetCalcData has finished with it.
        ds = Nothing

    End Sub

    ''' <summary>計算ロジック呼び出し</summary>
    Private Sub CalcBeppyo()
        Dim sg As New ServiceGateway2025.HtsYoteiDofukenSono2CalcLogicGW
        Dim ds As New DataSet
        ' Pulls the current screen values into the row first, so the calculation works on what the
        ' user has typed.
        GetData()

        ' ''集計ロジック
        ds = sg.CalcBeppyo(
                    UserContext,
                    ToDataSetShinkokushoData(HtsShinkokushoYoteiInputData))

        ' Results go into the shared input data before SetData runs, so the refreshed controls
        ' show the recalculated amounts.
        SetCalcData(ds, HtsShinkokushoYoteiInputData)
        ' Refreshes every control from the row at PreIndex, including the amounts that GetData
        ' never writes back.
        Call SetData()

        ' ''解放
        ds.Dispose()
        ds = Nothing

    End Sub


    ''' <summary>計算ロジック呼び出し</summary>
    Private Sub HtsJigyoshoBunkatsuCalcLogic()
        ' Follows the same send-and-merge pattern as CalcControl, but uses the office-split
        ' calculation gateway. The controls are not refreshed here either.
        Dim sg As New ServiceGateway2025.HtsJigyoshoBunkatsuCalcLogicGW
        Dim ds As New DataSet

        ' ''集計ロジック
        ds = sg.CalcControl(
                    UserContext,
                    ToDataSetShinkokushoData(HtsShinkokushoYoteiInputData))

        ' The merged results stay in the input data only; the screen shows them after the next
        ' SetData.
        SetCalcData(ds, HtsShinkokushoYoteiInputData)

        ' ''解放
        ds.Dispose()
        ds = Nothing

    End Sub

    ''' <summary>
    ''' ファンクション機能のEnableボタン制御
    ''' </summary>
    Private Sub EnabledFunction()
        ' The function bar may not exist yet, so the F5 settings are skipped rather than raising
        ' an error on Nothing.
        If Not IsNothing(UclBaseFunction) Then
            '機能の活性化
            UclBaseFunction.F5KeyText = "上書切替"
            ' Label and enabled state are set together, so F5 never shows the text while it cannot
            ' be pressed.
            UclBaseFunction.F5Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' ファンクション機能のDisableボタン制御
    ''' </summary>
    Private Sub DisabledFunction()
        ' The same Nothing guard as in EnabledFunction, so either method can be called before the
        ' bar exists.
        If Not IsNothing(UclBaseFunction) Then
            '機能の非活性化
            UclBaseFunction.F5KeyText = ""
            ' Clearing the label together with disabling F5 leaves no caption on an inactive key.
            UclBaseFunction.F5Enabled = False
        End If
    End Sub

#End Region

End Class
