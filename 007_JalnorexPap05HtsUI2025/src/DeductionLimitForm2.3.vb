' Moves values between the form's editors and three tables: the first row of HtsC07x02x01, and six
' rows each of the HtsB06x03Meisai and HtsC07x02x01Meisai tables. SetDataBeppyo and
' SetDataBeppyoMeisai push stored values into the controls. GetData pulls edited values back,
' first the single row through GetDataBeppyo, then the six detail lines through
' GetDataBeppyoMeisai. Detail controls are looked up by name inside pnlSub2, with names ending in
' 1 to 6 for table rows 0 to 5. The set side fills many totals and carryover amounts that the get
' side never reads back, so those fields are shown but not collected here.
Partial Public Class frmHtsC07x02x01
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

#Region "設定"

    '------------------------------------------------------------
    '        Name : SetDataBeppyo
    ' Description : 情報を設定
    '------------------------------------------------------------
    Private Sub SetDataBeppyo()
        ' Only row 0 of HtsC07x02x01 is used, so the table must already hold a row at index 0 or
        ' the indexer throws.
        Dim row = Me.ShinkokushoInputData.HtsC07x02x01Data.M_HtsC07x02x01(0)

        ' The IsOverWrite flags of the two Hojinzei editors are restored only when
        ' HojinKojinRendoKbn on the first relation row is True; otherwise those editors keep the
        ' flag they already have. Their values on the next two lines are set in either case.
        If Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).HojinKojinRendoKbn = True Then
            Me.txtKojoGendogakuHojinzei.IsOverWrite = row.KojoGendogakuHojinzeiKbn
            Me.txtKojoGendogakuChihoHojinzei.IsOverWrite = row.KojoGendogakuChihoHojinzeiKbn
        End If
        Call HtsCommon.SetNValue(Me.txtKojoGendogakuHojinzei, row.NKojoGendogakuHojinzei)
        Call HtsCommon.SetNValue(Me.txtKojoGendogakuChihoHojinzei, row.NKojoGendogakuChihoHojinzei)

        'データをセット
        Me.txtKojoGendogakuDofukenZei.IsOverWrite = row.KojoGendogakuDofukenZeiKbn
        Call HtsCommon.SetNValue(Me.txtKojoGendogakuDofukenZei, row.NKojoGendogakuDofukenZei)
        Me.txtKojoGendogakuShichosonZei.IsOverWrite = row.KojoGendogakuShichosonZeiKbn
        Call HtsCommon.SetNValue(Me.txtKojoGendogakuShichosonZei, row.NKojoGendogakuShichosonZei)


        ' From here on the fields are only displayed. GetDataBeppyo reads back none of them except
        ' NKojoForeignZeigaku, so edits to the others are not stored by this file.
        Call HtsCommon.SetNValue(Me.txtKojoGendogakuKei, row.NKojoGendogakuKei)
        Call HtsCommon.SetNValue(Me.txtKojoForeignZeigaku, row.NKojoForeignZeigaku)
        Call HtsCommon.SetNValue(Me.txtKojoYoyuGakuKokuzei, row.NKojoYoyuGakuKokuzei)
        Call HtsCommon.SetNValue(Me.txtKojoYoyuGakuDofukenZei, row.NKojoYoyuGakuDofukenZei)
        Call HtsCommon.SetNValue(Me.txtKojoYoyuGakuShichosonZei, row.NKojoYoyuGakuShichosonZei)
        Call HtsCommon.SetNValue(Me.txtKojoYoyuGakuKei, row.NKojoYoyuGakuKei)
        Call HtsCommon.SetNValue(Me.txtKojoGendogakuOver, row.NKojoGendogakuOver)
        Call HtsCommon.SetNValue(Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku, row.NTotalKokuzeiYoyugakuZenkikurikoshigaku)
        Call HtsCommon.SetNValue(Me.txtTotalKokuzeiYoyugakuTokiKasangaku, row.NTotalKokuzeiYoyugakuTokiKasangaku)
        Call HtsCommon.SetNValue(Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku, row.NTotalKokuzeiYoyugakuYokukiKurikoshigaku)
        Call HtsCommon.SetNValue(Me.txtTotalDofukenYoyugakuZenkikurikoshigaku, row.NTotalDofukenYoyugakuZenkikurikoshigaku)
        Call HtsCommon.SetNValue(Me.txtTotalDofukenYoyugakuTokiKasangaku, row.NTotalDofukenYoyugakuTokiKasangaku)
        Call HtsCommon.SetNValue(Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku, row.NTotalDofukenYoyugakuYokukiKurikoshigaku)
        Call HtsCommon.SetNValue(Me.txtTotalShichosonYoyugakuZenkikurikoshigaku, row.NTotalShichosonYoyugakuZenkikurikoshigaku)
        Call HtsCommon.SetNValue(Me.txtTotalShichosonYoyugakuTokiKasangaku, row.NTotalShichosonYoyugakuTokiKasangaku)
        Call HtsCommon.SetNValue(Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku, row.NTotalShichosonYoyugakuYokukiKurikoshigaku)
        Call HtsCommon.SetNValue(Me.txtTotalYoyugakuZenkikurikoshigaku, row.NTotalYoyugakuZenkikurikoshigaku)
        Call HtsCommon.SetNValue(Me.txtTotalYoyugakuTokiMinashigaku, row.NTotalYoyugakuTokiMinashigaku)
        Call HtsCommon.SetNValue(Me.txtTotalYoyugakuYokukiKurikoshigaku, row.NTotalYoyugakuYokukiKurikoshigaku)
        Call HtsCommon.SetNValue(Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku, row.NTokiKokuzeiYoyugakuZenkikurikoshigaku)
        Call HtsCommon.SetNValue(Me.txtTokiKokuzeiYoyugakuTokiKasangaku, row.NTokiKokuzeiYoyugakuTokiKasangaku)
        Call HtsCommon.SetNValue(Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku, row.NTokiKokuzeiYoyugakuYokukiKurikoshigaku)
        Call HtsCommon.SetNValue(Me.txtTokiDofukenYoyugakuZenkikurikoshigaku, row.NTokiDofukenYoyugakuZenkikurikoshigaku)
        Call HtsCommon.SetNValue(Me.txtTokiDofukenYoyugakuTokiKasangaku, row.NTokiDofukenYoyugakuTokiKasangaku)
        Call HtsCommon.SetNValue(Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku, row.NTokiDofukenYoyugakuYokukiKurikoshigaku)
        Call HtsCommon.SetNValue(Me.txtTokiShichosonYoyugakuZenkikurikoshigaku, row.NTokiShichosonYoyugakuZenkikurikoshigaku)
        Call HtsCommon.SetNValue(Me.txtTokiShichosonYoyugakuTokiKasangaku, row.NTokiShichosonYoyugakuTokiKasangaku)
        Call HtsCommon.SetNValue(Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku, row.NTokiShichosonYoyugakuYokukiKurikoshigaku)
        Call HtsCommon.SetNValue(Me.txtTokiKojoGendogakuOverZenkikurikoshigaku, row.NTokiKojoGendogakuOverZenkikurikoshigaku)
        Call HtsCommon.SetNValue(Me.txtTokiKojoGendogakuOverTokiMinashigaku, row.NTokiKojoGendogakuOverTokiMinashigaku)
        Call HtsCommon.SetNValue(Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku, row.NTokiKojoGendogakuOverYokukiKurikoshigaku)
        Call HtsCommon.SetNValue(Me.txtZen3nenKojoYoyuGakuKokuzei, row.NZen3nenKojoYoyuGakuKokuzei)
        Call HtsCommon.SetNValue(Me.txtZen3nenKojoYoyuGakuDofukenZei, row.NZen3nenKojoYoyuGakuDofukenZei)
        Call HtsCommon.SetNValue(Me.txtZen3nenKojoYoyuGakuShichosonZei, row.NZen3nenKojoYoyuGakuShichosonZei)
        Call HtsCommon.SetNValue(Me.txtZen3nenKojoGendogakuOverKokuzei, row.NZen3nenKojoGendogakuOverKokuzei)
        Call HtsCommon.SetNValue(Me.txtZen3nenKojoGendogakuOverDofukenZei, row.NZen3nenKojoGendogakuOverDofukenZei)
        Call HtsCommon.SetNValue(Me.txtZen3nenKojoGendogakuOverShichosonZei, row.NZen3nenKojoGendogakuOverShichosonZei)
        Call HtsCommon.SetNValue(Me.txtZen3nenKojoGendogakuOverKei, row.NZen3nenKojoGendogakuOverKei)
        ' Clearing the local drops only this reference; the row itself stays in the table.
        row = Nothing
    End Sub

    ''' <summary>
    ''' Fills six detail lines by pairing table row idx with the controls whose names end in idx +
    ''' 1: row 0 drives txtJigyoNendoFrom1, and row 5 drives txtJigyoNendoFrom6. The date pair comes
    ''' from HtsB06x03Meisai and the amounts from HtsC07x02x01Meisai, so both tables need at least
    ''' six rows.
    ''' </summary>
    Private Sub SetDataBeppyoMeisai()
        Dim rowB06x03Meisai As Data2025.HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow
        Dim rowC07x02x01Meisai As Data2025.HtsC07x02x01MeisaiData.M_HtsC07x02x01MeisaiRow
        'データをセット
        For idx As Integer = 0 To 5
            rowB06x03Meisai = Me.ShinkokushoInputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai(idx)
            rowC07x02x01Meisai = Me.ShinkokushoInputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai(idx)
            ' FindControl searches pnlSub2 by the built name, and the CType picks the date-editor
            ' form of SetNValue here and the numeric-editor form below. A control of the wrong
            ' type under that name makes the CType throw an InvalidCastException.
            Call HtsCommon.SetNValue(
                CType(Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(pnlSub2,
                    String.Format("txtJigyoNendoFrom{0}", idx + 1)),
                        Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3), rowB06x03Meisai.NJigyoNendoFrom)
            Call HtsCommon.SetNValue(
                CType(Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(pnlSub2,
                    String.Format("txtJigyoNendoTo{0}", idx + 1)),
                        Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3), rowB06x03Meisai.NJigyoNendoTo)
            Call HtsCommon.SetNValue(CType(
                Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(pnlSub2,
                            String.Format("txtKokuzeiYoyugakuZenkikurikoshigaku{0}", idx + 1)),
                        Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor), rowC07x02x01Meisai.NKokuzeiYoyugakuZenkikurikoshigaku)
            Call HtsCommon.SetNValue(CType(
                Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(pnlSub2,
                            String.Format("txtKokuzeiYoyugakuTokiKasangaku{0}", idx + 1)),
                        Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor), rowC07x02x01Meisai.NKokuzeiYoyugakuTokiKasangaku)
            Call HtsCommon.SetNValue(CType(
                Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(pnlSub2,
                            String.Format("txtDofukenYoyugakuZenkikurikoshigaku{0}", idx + 1)),
                        Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor), rowC07x02x01Meisai.NDofukenYoyugakuZenkikurikoshigaku)
            Call HtsCommon.SetNValue(CType(
                Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(pnlSub2,
                            String.Format("txtDofukenYoyugakuTokiKasangaku{0}", idx + 1)),
                        Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor), rowC07x02x01Meisai.NDofukenYoyugakuTokiKasangaku)
            Call HtsCommon.SetNValue(CType(
                Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(pnlSub2,
                            String.Format("txtShichosonYoyugakuZenkikurikoshigaku{0}", idx + 1)),
                        Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor), rowC07x02x01Meisai.NShichosonYoyugakuZenkikurikoshigaku)
            Call HtsCommon.SetNValue(CType(
                Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(pnlSub2,
                            String.Format("txtShichosonYoyugakuTokiKasangaku{0}", idx + 1)),
                        Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor), rowC07x02x01Meisai.NShichosonYoyugakuTokiKasangaku)
            Call HtsCommon.SetNValue(CType(
                Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(pnlSub2,
                            String.Format("txtKojoGendogakuOverZenkikurikoshigaku{0}", idx + 1)),
                        Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor), rowC07x02x01Meisai.NKojoGendogakuOverZenkikurikoshigaku)
            Call HtsCommon.SetNValue(CType(
                Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(pnlSub2,
                            String.Format("txtKojoGendogakuOverTokiMinashigaku{0}", idx + 1)),
                        Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor), rowC07x02x01Meisai.NKojoGendogakuOverTokiMinashigaku)

            ' The four YokukiKurikoshigaku columns are filled only for idx 1 to 5, that is
            ' controls with suffix 2 to 6. For idx 0 no suffix-1 control is looked up, and row 0's
            ' values in these columns are not shown.
            If 0 < idx Then
                Call HtsCommon.SetNValue(CType(
                    Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(pnlSub2,
                                String.Format("txtKokuzeiYoyugakuYokukiKurikoshigaku{0}", idx + 1)),
                            Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor), rowC07x02x01Meisai.NKokuzeiYoyugakuYokukiKurikoshigaku)
                Call HtsCommon.SetNValue(CType(
                    Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(pnlSub2,
                                String.Format("txtDofukenYoyugakuYokukiKurikoshigaku{0}", idx + 1)),
                            Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor), rowC07x02x01Meisai.NDofukenYoyugakuYokukiKurikoshigaku)
                Call HtsCommon.SetNValue(CType(
                    Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(pnlSub2,
                                String.Format("txtShichosonYoyugakuYokukiKurikoshigaku{0}", idx + 1)),
                            Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor), rowC07x02x01Meisai.NShichosonYoyugakuYokukiKurikoshigaku)
                Call HtsCommon.SetNValue(CType(
                    Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(pnlSub2,
                                String.Format("txtKojoGendogakuOverYokukiKurikoshigaku{0}", idx + 1)),
                            Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor), rowC07x02x01Meisai.NKojoGendogakuOverYokukiKurikoshigaku)
            End If
        Next
    End Sub
#End Region

#Region "収集"

    '------------------------------------------------------------
    '        Name : GetData
    ' Description : データを収集する
    '------------------------------------------------------------
    Private Sub GetData()
        ' Returns at once while IsSettingData is True, so a call made while the Set methods are
        ' filling controls does not copy the controls back into the tables.
        If Me.IsSettingData = True Then Exit Sub
        Call GetDataBeppyo()
        Call GetDataBeppyoMeisai()
    End Sub

    '------------------------------------------------------------
    '        Name : GetDataBeppyo
    ' Description : 別表情報 をデータテーブルにセットする 
    '------------------------------------------------------------
    Private Sub GetDataBeppyo()
        ' Each IsOverWrite flag is written back together with its value, so the four editors whose
        ' flags SetDataBeppyo restores keep both through a round trip. The two Hojinzei flags are
        ' written here whatever HojinKojinRendoKbn holds, whereas SetDataBeppyo restores them only
        ' when it is True.
        Dim row = Me.ShinkokushoInputData.HtsC07x02x01Data.M_HtsC07x02x01(0)
        row.KojoGendogakuHojinzeiKbn = Me.txtKojoGendogakuHojinzei.IsOverWrite
        row.NKojoGendogakuHojinzei = HtsCommon.GetNValue(Me.txtKojoGendogakuHojinzei)
        row.KojoGendogakuChihoHojinzeiKbn = Me.txtKojoGendogakuChihoHojinzei.IsOverWrite
        row.NKojoGendogakuChihoHojinzei = HtsCommon.GetNValue(Me.txtKojoGendogakuChihoHojinzei)

        row.KojoGendogakuDofukenZeiKbn = Me.txtKojoGendogakuDofukenZei.IsOverWrite
        row.NKojoGendogakuDofukenZei = HtsCommon.GetNValue(Me.txtKojoGendogakuDofukenZei)
        row.KojoGendogakuShichosonZeiKbn = Me.txtKojoGendogakuShichosonZei.IsOverWrite
        row.NKojoGendogakuShichosonZei = HtsCommon.GetNValue(Me.txtKojoGendogakuShichosonZei)

        ' Apart from the four flag and value pairs, NKojoForeignZeigaku is the only displayed
        ' amount read back. The totals and carryover fields set in SetDataBeppyo stay as stored.
        row.NKojoForeignZeigaku = HtsCommon.GetNValue(Me.txtKojoForeignZeigaku)
        row = Nothing
    End Sub

    ''' <summary>
    ''' Reads the six detail lines back using the same idx-to-suffix pairing as SetDataBeppyoMeisai.
    ''' Only the date pair and the four Zenkikurikoshigaku columns are collected. TokiKasangaku,
    ''' TokiMinashigaku and YokukiKurikoshigaku stay as stored in the table.
    ''' </summary>
    Private Sub GetDataBeppyoMeisai()
        For idx As Integer = 0 To 5
            Dim rowB06x03Meisai = Me.ShinkokushoInputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai(idx)
            rowB06x03Meisai.NJigyoNendoFrom = HtsCommon.GetNValue(CType(
                Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(pnlSub2, String.Format("txtJigyoNendoFrom{0}", idx + 1)),
                    Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3))
            rowB06x03Meisai.NJigyoNendoTo = HtsCommon.GetNValue(CType(
                Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(pnlSub2, String.Format("txtJigyoNendoTo{0}", idx + 1)),
                    Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3))
            ' The assignments above have already changed the row in the table; clearing the local
            ' releases only the reference.
            rowB06x03Meisai = Nothing

            Dim rowC07x02x01Meisai = Me.ShinkokushoInputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai(idx)
            ' Each Zenkikurikoshigaku column is read for all six lines, including suffix 1. This
            ' differs from the Yokuki columns, which SetDataBeppyoMeisai skips for idx 0.
            rowC07x02x01Meisai.NKokuzeiYoyugakuZenkikurikoshigaku = HtsCommon.GetNValue(CType(
                Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(pnlSub2,
                            String.Format("txtKokuzeiYoyugakuZenkikurikoshigaku{0}", idx + 1)),
                        Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor))
            rowC07x02x01Meisai.NDofukenYoyugakuZenkikurikoshigaku = HtsCommon.GetNValue(CType(
                Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(pnlSub2,
                            String.Format("txtDofukenYoyugakuZenkikurikoshigaku{0}", idx + 1)),
                        Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor))
            rowC07x02x01Meisai.NShichosonYoyugakuZenkikurikoshigaku = HtsCommon.GetNValue(CType(
                Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(pnlSub2,
                            String.Format("txtShichosonYoyugakuZenkikurikoshigaku{0}", idx + 1)),
                        Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor))
            rowC07x02x01Meisai.NKojoGendogakuOverZenkikurikoshigaku = HtsCommon.GetNValue(CType(
                Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(pnlSub2,
                            String.Format("txtKojoGendogakuOverZenkikurikoshigaku{0}", idx + 1)),
                        Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor))
            rowC07x02x01Meisai = Nothing
        Next
    End Sub
#End Region


End Class
