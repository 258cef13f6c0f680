' Fills this page's editors from the in-memory input data. The first row of the HtsB06x24f1 table
' supplies most amounts, the first row of the HtsB06x07 table supplies the middle block, and the
' basic-info row supplies one month value that is reused in several places. Two flags decide
' whether a block is filled or blanked: TekiyoKbn2 of the HtsB06x24 row governs the HtsB06x07
' fields, and ChushoKigyoKbn of the CmmKomonsakiInfo row governs the numbered rows of
' pnlGendoChokagakuCalc, whose controls are found by name at run time. Each table read here must
' already hold a row, because each one is read at index 0.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library

Partial Class frmHtsB06x24f1
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    ''' <summary>
    ''' Only control values and overwrite flags are written; no data row is changed here.
    ''' </summary>
    Private Sub SetData()

        ' The form-level row supplies almost every field outside the HtsB06x07 block and the
        ' numbered panel rows.
        Dim dr As HtsB06x24f1Data.M_HtsB06x24f1Row =
            CType(Me.ShinkokushoInputData.HtsB06x24f1Data.M_HtsB06x24f1(0), HtsB06x24f1Data.M_HtsB06x24f1Row)

        ' The middle block's dates, amounts and month count come from this row, but only when
        ' TekiyoKbn2 is not "2".
        Dim dr総括票 As HtsB06x07Data.M_HtsB06x07Row = Me.ShinkokushoInputData.HtsB06x07Data.M_HtsB06x07(0)
        Dim BasicInfoDr As HtsBasicInfoData.M_HtsBasicInfoRow = Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
        ' Unlike the variables above, this holds the whole detail table, because both loops below
        ' walk every row and number the controls by row position.
        Dim dr明細 As HtsB06x24f1MeisaiData.M_HtsB06x24f1MeisaiDataTable = Me.ShinkokushoInputData.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai

        'レイアウト１
        Me.txtKoyoshaKokunaiKyuyoShiharaiGaku.DBValue = dr.NKoyoshaKokunaiKyuyoShiharaiGaku
        Me.txtKoyoshaShiharaiGaku.DBValue = dr.NKoyoshaShiharaiGaku
        Me.txtKoyoshaKoyoAnteiJoseikinGaku.DBValue = dr.NKoyoshaKoyoAnteiJoseikinGaku
        Me.txtKoyoshaKoyoshaKyuyoGaku.DBValue = dr.NKoyoshaKoyoshaKyuyoGaku
        Me.txtKoyoshaChoseiKoyoshaKyuyoGaku.DBValue = dr.NKoyoshaChoseiKoyoshaKyuyoGaku

        'レイアウト挿入： NXG仕様バージョンUP対応
        Me.txtHikakuKoyoshaJigyoNendoFrom.DBValue = dr.NHikakuKoyoshaJigyoNendoFrom
        Me.txtHikakuKoyoshaJigyoNendoTo.DBValue = dr.NHikakuKoyoshaJigyoNendoTo

        ' Each Hikaku amount has a Soto companion that is read from its own column, so the two are
        ' loaded independently.
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto.DBValue = dr.NHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto
        Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGaku.DBValue = dr.NHikakuKoyoshaKokunaiKyuyoShiharaiGaku
        Me.txtHikakuKoyoshaShiharaiGakuSoto.DBValue = dr.NHikakuKoyoshaShiharaiGakuSoto
        Me.txtHikakuKoyoshaShiharaiGaku.DBValue = dr.NHikakuKoyoshaShiharaiGaku
        Me.txtHikakuKoyoshaKoyoJoseiGakuSoto.DBValue = dr.NHikakuKoyoshaKoyoJoseiGakuSoto
        Me.txtHikakuKoyoshaKoyoJoseiGaku.DBValue = dr.NHikakuKoyoshaKoyoJoseiGaku

        ' NJigyoNendoTsukiRoundUp from the basic-info row fills this field and three other Bunshi
        ' fields, so all four show the same value, while each Bunbo field reads its own column of
        ' the form row.
        Me.txtHikakuKoyoshaZenJigyoTsukiBunshi.DBValue = BasicInfoDr.NJigyoNendoTsukiRoundUp
        Me.txtHikakuKoyoshaZenJigyoTsukiBunbo.DBValue = dr.NHikakuKoyoshaZenJigyoTsuki

        Me.txtHikakuKoyoshaCalcKyuyoGaku.DBValue = dr.NHikakuKoyoshaCalcKyuyoGaku
        ' IsOverWrite is restored from the row's matching Kbn flag, so the editor pairs its amount
        ' with the saved overwrite state. The other Calc field and each panel row's KojoKanoGaku
        ' follow the same pattern.
        Me.txtHikakuKoyoshaCalcKyuyoGaku.IsOverWrite = dr.HikakuKoyoshaCalcKyuyoGakuKbn

        Me.txtHikakuKoyoshaCalcChoseiKyuyoGaku.DBValue = dr.NHikakuKoyoshaCalcChoseiKyuyoGaku
        Me.txtHikakuKoyoshaCalcChoseiKyuyoGaku.IsOverWrite = dr.HikakuKoyoshaCalcChoseiKyuyoGakuKbn
        '****題無し用の処理
        If ShinkokushoInputData.HtsB06x24Data.M_HtsB06x24(0).TekiyoKbn2 = "2" Then

            ' When TekiyoKbn2 is "2", the whole HtsB06x07 block is blanked instead of filled. Date
            ' editors are set to DBNull, numeric editors use Clear, and the HtsB06x07 row itself
            ' is left unchanged.
            txtZenJigyoNendoJigyoNendoFrom.DBValue = System.DBNull.Value
            txtZenJigyoNendoJigyoNendoTo.DBValue = System.DBNull.Value
            txtTokuteiKikanJigyoNendoFrom.DBValue = System.DBNull.Value
            txtTokuteiKikanJigyoNendoTo.DBValue = System.DBNull.Value

            txtTekiyoKoyoshaKyuyoShikyuGaku.Clear()
            txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Clear()
            txtTokuteiKoyoshaKyuyoShikyuGaku.Clear()

            txtTekiyoKyuyoTashaShiharaiGaku.Clear()
            txtZenJigyoNendoKyuyoTashaShiharaiGaku.Clear()
            txtTokuteiKyuyoTashaShiharaiGaku.Clear()

            txtTekiyoKoyoAnteiJoseiGaku.Clear()
            txtZenJigyoNendoKoyoAnteiJoseiGaku.Clear()
            txtTokuteiKoyoAnteiJoseiGaku.Clear()

            txtTekiyoSashihikiGaku.Clear()
            txtZenJigyoNendoSashihikiGaku.Clear()
            txtTokuteiSashihikiGaku.Clear()

            txtJigyoNendoTsukisuBunshi.Clear()
            txtTokuteiKikanJigyoNendoTsukisu.Clear()

            txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Clear()
            txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Clear()
            txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Clear()
        Else

            ' Any TekiyoKbn2 value other than "2" lands here, and the same fields are filled from
            ' the HtsB06x07 row.
            Me.txtZenJigyoNendoJigyoNendoFrom.DBValue = dr総括票.NZenJigyoNendoJigyoNendoFrom
            Me.txtZenJigyoNendoJigyoNendoTo.DBValue = dr総括票.NZenJigyoNendoJigyoNendoTo
            Me.txtTokuteiKikanJigyoNendoFrom.DBValue = dr総括票.NTokuteiKikanJigyoNendoFrom
            Me.txtTokuteiKikanJigyoNendoTo.DBValue = dr総括票.NTokuteiKikanJigyoNendoTo

            Me.txtTekiyoKoyoshaKyuyoShikyuGaku.DBValue = dr総括票.NTekiyoKoyoshaKyuyoShikyuGaku
            Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.DBValue = dr総括票.NZenJigyoNendoKoyoshaKyuyoShikyuGaku
            Me.txtTokuteiKoyoshaKyuyoShikyuGaku.DBValue = dr総括票.NTokuteiKoyoshaKyuyoShikyuGaku

            Me.txtTekiyoKyuyoTashaShiharaiGaku.DBValue = dr総括票.NTekiyoKyuyoTashaShiharaiGaku
            Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku.DBValue = dr総括票.NZenJigyoNendoKyuyoTashaShiharaiGaku
            Me.txtTokuteiKyuyoTashaShiharaiGaku.DBValue = dr総括票.NTokuteiKyuyoTashaShiharaiGaku

            Me.txtTekiyoKoyoAnteiJoseiGaku.DBValue = dr総括票.NTekiyoKoyoAnteiJoseiGaku
            Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.DBValue = dr総括票.NZenJigyoNendoKoyoAnteiJoseiGaku
            Me.txtTokuteiKoyoAnteiJoseiGaku.DBValue = dr総括票.NTokuteiKoyoAnteiJoseiGaku

            Me.txtTekiyoSashihikiGaku.DBValue = dr総括票.NTekiyoSashihikiGaku
            Me.txtZenJigyoNendoSashihikiGaku.DBValue = dr総括票.NZenJigyoNendoSashihikiGaku
            Me.txtTokuteiSashihikiGaku.DBValue = dr総括票.NTokuteiSashihikiGaku

            ' This is the same basic-info month value shown in the HikakuKoyosha Bunshi field
            ' above.
            Me.txtJigyoNendoTsukisuBunshi.DBValue = BasicInfoDr.NJigyoNendoTsukiRoundUp
            Me.txtTokuteiKikanJigyoNendoTsukisu.DBValue = dr総括票.NTokuteiKikanJigyoNendoTsukisu

            Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DBValue = dr総括票.NTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku
            Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DBValue = dr総括票.NZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku
            ' Of the three KeizokuKoyoshaHikaku amounts, only the ZenJigyoNendo one carries an
            ' overwrite flag, taken from the row's Kbn column.
            Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.IsOverWrite = dr総括票.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn
            Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.DBValue = dr総括票.NTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku
        End If

        'レイアウト挿入： NXG仕様バージョンUP対応

        Me.txtHikakuKyoikuJigyoNendoFrom1.DBValue = dr.NHikakuKyoikuJigyoNendoFrom1
        Me.txtHikakuKyoikuJigyoNendoTo1.DBValue = dr.NHikakuKyoikuJigyoNendoTo1
        Me.txtHikakuKyoikuJigyoNendoFrom2.DBValue = dr.NHikakuKyoikuJigyoNendoFrom2
        Me.txtHikakuKyoikuJigyoNendoTo2.DBValue = dr.NHikakuKyoikuJigyoNendoTo2

        Me.txtHikakuKyoikuKyoikuKunrenhi1.DBValue = dr.NHikakuKyoikuKyoikuKunrenhi1
        Me.txtHikakuKyoikuKyoikuKunrenhi2.DBValue = dr.NHikakuKyoikuKyoikuKunrenhi2

        ' Both Kyoiku fractions share the basic-info value; they differ only in their Bunbo
        ' fields, which read the separate Tsukisu1 and Tsukisu2 columns.
        Me.txtHikakuKyoikuJigyoTsukisuBunshi1.DBValue = BasicInfoDr.NJigyoNendoTsukiRoundUp
        Me.txtHikakuKyoikuJigyoTsukisuBunbo1.DBValue = dr.NHikakuKyoikuJigyoTsukisu1

        Me.txtHikakuKyoikuJigyoTsukisuBunshi2.DBValue = BasicInfoDr.NJigyoNendoTsukiRoundUp
        Me.txtHikakuKyoikuJigyoTsukisuBunbo2.DBValue = dr.NHikakuKyoikuJigyoTsukisu2

        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi1.DBValue = dr.NHikakuKyoikuKaiteiKyoikuKunrenhi1
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi2.DBValue = dr.NHikakuKyoikuKaiteiKyoikuKunrenhi2
        Me.txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal.DBValue = dr.NHikakuKyoikuKaiteiKyoikuKunrenhiTotal

        Me.txtHikakuKyoikuKunrenhi.DBValue = dr.NHikakuKyoikuKunrenhi

        ' ChushoKigyoKbn is tested as a Boolean. When it is true, the panel is filled from the
        ' detail rows and from the form row's totals; otherwise the same controls are blanked.
        If Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ChushoKigyoKbn Then

            ' Row i maps to controls whose names end in i + 1, so detail row 0 fills
            ' txtJigyoNendoFrom1 and row 2 fills txtJigyoNendoFrom3. The panel must hold a control
            ' of the expected editor type for every number reached.
            For i As Integer = 0 To dr明細.Rows.Count - 1

                CType(Framework.UI.UIUtil.FindControl(
                Me.pnlGendoChokagakuCalc, String.Format("txtJigyoNendoFrom{0}", NullReplace.NStr(i + 1))), Framework.UI.JalnorexDateTimeEditor3).DBValue = dr明細(i).NJigyoNendoFrom
                CType(Framework.UI.UIUtil.FindControl(
                Me.pnlGendoChokagakuCalc, String.Format("txtJigyoNendoTo{0}", NullReplace.NStr(i + 1))), Framework.UI.JalnorexDateTimeEditor3).DBValue = dr明細(i).NJigyoNendoTo
                CType(Framework.UI.UIUtil.FindControl(
                Me.pnlGendoChokagakuCalc, String.Format("txtZenkiKurikoshiGaku{0}", NullReplace.NStr(i + 1))), Framework.UI.JalnorexNumericEditor).DBValue = dr明細(i).NZenkiKurikoshiGaku

                ' The same control is looked up twice, once for its amount and once for the
                ' overwrite flag taken from KojoKanoGakuKbn.
                CType(Framework.UI.UIUtil.FindControl(
                Me.pnlGendoChokagakuCalc, String.Format("txtKojoKanoGaku{0}", NullReplace.NStr(i + 1))), Framework.UI.JalnorexResultNumericEditor).DBValue = dr明細(i).NKojoKanoGaku
                CType(Framework.UI.UIUtil.FindControl(
                Me.pnlGendoChokagakuCalc, String.Format("txtKojoKanoGaku{0}", NullReplace.NStr(i + 1))), Framework.UI.JalnorexResultNumericEditor).IsOverWrite = dr明細(i).KojoKanoGakuKbn

                ' The first detail row does not get a YokukiKurikoshiGaku pair. With three rows,
                ' suffixes 2 and 3 receive both the Soto and plain amounts, and suffix 1 receives
                ' neither.
                If 0 < i Then

                    CType(Framework.UI.UIUtil.FindControl(
                    Me.pnlGendoChokagakuCalc, String.Format("txtYokukiKurikoshiGakuSoto{0}", NullReplace.NStr(i + 1))), Framework.UI.JalnorexNumericEditor).DBValue = dr明細(i).NYokukiKurikoshiGakuSoto
                    CType(Framework.UI.UIUtil.FindControl(
                    Me.pnlGendoChokagakuCalc, String.Format("txtYokukiKurikoshiGaku{0}", NullReplace.NStr(i + 1))), Framework.UI.JalnorexNumericEditor).DBValue = dr明細(i).NYokukiKurikoshiGaku
                End If
            Next

            ' Subtotals and current-year totals are read from the form row rather than summed from
            ' the detail rows here.
            Me.txtSubtotalZenkiKurikoshiGaku.DBValue = dr.NSubtotalZenkiKurikoshiGaku
            Me.txtSubtotalTokiKojoKanoGaku.DBValue = dr.NSubtotalTokiKojoKanoGaku
            Me.txtSubtotalYokukiKurikoshiGaku.DBValue = dr.NSubtotalYokukiKurikoshiGaku

            Me.txtTokiZenkiKurikoshiGaku.DBValue = dr.NTokiZenkiKurikoshiGaku
            Me.txtTokiTokiKojoKanoGaku.DBValue = dr.NTokiTokiKojoKanoGaku
            Me.txtTokiYokukiKurikoshiGakuSoto.DBValue = dr.NTokiYokukiKurikoshiGakuSoto
            Me.txtTokiYokukiKurikoshiGaku.DBValue = dr.NTokiYokukiKurikoshiGaku
            Me.txtTotalYokukiKurikoshiGaku.DBValue = dr.NTotalYokukiKurikoshiGaku

        Else
            ' Blanking also follows the detail table's row count. With two detail rows, only
            ' controls numbered 1 and 2 are reset, and any higher-numbered controls keep whatever
            ' they held.
            For i As Integer = 0 To dr明細.Rows.Count - 1

                CType(Framework.UI.UIUtil.FindControl(
                Me.pnlGendoChokagakuCalc, String.Format("txtJigyoNendoFrom{0}", NullReplace.NStr(i + 1))), Framework.UI.JalnorexDateTimeEditor3).DBValue = System.DBNull.Value

                CType(Framework.UI.UIUtil.FindControl(
                Me.pnlGendoChokagakuCalc, String.Format("txtJigyoNendoTo{0}", NullReplace.NStr(i + 1))), Framework.UI.JalnorexDateTimeEditor3).DBValue = System.DBNull.Value

                CType(Framework.UI.UIUtil.FindControl(
                Me.pnlGendoChokagakuCalc, String.Format("txtZenkiKurikoshiGaku{0}", NullReplace.NStr(i + 1))), Framework.UI.JalnorexNumericEditor).DBValue = System.DBNull.Value

                CType(Framework.UI.UIUtil.FindControl(
                Me.pnlGendoChokagakuCalc, String.Format("txtKojoKanoGaku{0}", NullReplace.NStr(i + 1))), Framework.UI.JalnorexResultNumericEditor).DBValue = System.DBNull.Value
                ' The overwrite flag is reset to False along with the value, so a blanked row does
                ' not keep a flag from earlier data.
                CType(Framework.UI.UIUtil.FindControl(
                Me.pnlGendoChokagakuCalc, String.Format("txtKojoKanoGaku{0}", NullReplace.NStr(i + 1))), Framework.UI.JalnorexResultNumericEditor).IsOverWrite = False

                ' As in the fill loop, the YokukiKurikoshiGaku pair is touched only from the
                ' second row on.
                If 0 < i Then

                    CType(Framework.UI.UIUtil.FindControl(
                    Me.pnlGendoChokagakuCalc, String.Format("txtYokukiKurikoshiGakuSoto{0}", NullReplace.NStr(i + 1))), Framework.UI.JalnorexNumericEditor).DBValue = System.DBNull.Value
                    CType(Framework.UI.UIUtil.FindControl(
                    Me.pnlGendoChokagakuCalc, String.Format("txtYokukiKurikoshiGaku{0}", NullReplace.NStr(i + 1))), Framework.UI.JalnorexNumericEditor).DBValue = System.DBNull.Value

                End If
            Next

            ' The totals are reset with Clear rather than DBNull, matching how the numeric fields
            ' of the TekiyoKbn2 branch are blanked.
            Me.txtSubtotalZenkiKurikoshiGaku.Clear()
            Me.txtSubtotalTokiKojoKanoGaku.Clear()
            Me.txtSubtotalYokukiKurikoshiGaku.Clear()

            Me.txtTokiZenkiKurikoshiGaku.Clear()
            Me.txtTokiTokiKojoKanoGaku.Clear()
            Me.txtTokiYokukiKurikoshiGakuSoto.Clear()
            Me.txtTokiYokukiKurikoshiGaku.Clear()
            Me.txtTotalYokukiKurikoshiGaku.Clear()

        End If

    End Sub

End Class
