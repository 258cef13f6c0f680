' Moves one M_HtsC06x05 row of the return-input data between this page's controls and the data
' set. SetDataC06x05x fills the option buttons and text boxes from the row that
' nowJigyoYoshikiKbn.editRow selects. Only when the page is selected or the combo selection has
' changed does it also restore each result box's Auto/Manual state and overwrite mark from the
' row's Kbn flags. PageSave goes the other way: GetData copies the controls back into the same
' row, or into a new row when the table is empty, and then CalcControlHtsC06x05 runs. The Kbn
' flags are the shared state that lets a box's manual or overwritten status survive a save and a
' reload.
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Linq
Imports Jalnorex.Pap05.Hts.UI2025.HtsCommon

Partial Public Class frmHtsC06x05
    Inherits frmHtsTreePageBase

#Region " 画面データ設定 "

    ''' <summary>
    ''' Copies the stored row into the controls. isPageSelect, together with
    ''' iscboSelectedIndexChanged, decides whether text states and overwrite marks are reset too.
    ''' Plain values are refreshed on every call.
    ''' </summary>
    Private Sub SetDataC06x05x(isPageSelect As Boolean)
        ' Nothing is shown unless both this form's table and the related-schedule table hold rows,
        ' so an empty data set leaves the controls as they are.
        If 0 = ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05.Count _
            OrElse 0 = ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Count Then
                Exit Sub
        End If
        Dim gw As New Hts.UI.ServiceGateway2025.HtsC06x05CalcLogicGW
        Dim hts As Data2025.HtsC06x05Data.M_HtsC06x05Row

        ' editRow is used as the row index here and again in GetDataC06x05x, so both directions
        ' work on the same row.
        hts = ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05.Item(Me.nowJigyoYoshikiKbn.editRow)

        ' The two option buttons are driven from one Boolean, so exactly one of them is checked:
        ' False checks option 0 and True checks option 1.
        Me.optIryoHojinShotokuKeisanSakuseiKbn0.Checked = Not hts.IryoHojinShotokuKeisanSakuseiKbn
        Me.optIryoHojinShotokuKeisanSakuseiKbn1.Checked = hts.IryoHojinShotokuKeisanSakuseiKbn
        HtsCommon.SetNValue(Me.txt01ShotokuKobetsuShotoku, hts.NShotokuGaku)
        HtsCommon.SetNValue(Me.txt28GaikokuJigyoKimatsuJugyoinsu, hts.NForeignKimatsuJugyosha)
        HtsCommon.SetNValue(Me.txt02SonkinKobetsuKizokusonKingaku, hts.NKasanShotokuZeigaku)
        HtsCommon.SetNValue(Me.txt29KimatsuSoJyugyoinsu, hts.NForeignKimatsuSoJugyosha)
        HtsCommon.SetNValue(Me.txt03KasanBumpaiChoseiForeignGaku, hts.NKasanBumpaiChoseiForeignGaku)
        HtsCommon.SetNValue(Me.txt03KaigaiToshiSonshitsuKuriire, hts.NKasanReserveKuriireGaku)
        HtsCommon.SetNValue(Me.txt30GaikokuJigyoShotoku, hts.NForeignJigyoShotokuGaku)
        HtsCommon.SetNValue(Me.txt04GaikokuhojinZei, hts.NKasanForeignZeigaku)
        HtsCommon.SetNValue(Me.txt31KobutsuSanteiShotoku, hts.NSaikutsuSanteiShotokuGaku)
        HtsCommon.SetNValue(Me.txt06ItenShisanJodoRieki, hts.NKasanItenShisanJotoRiekiGaku)
        HtsCommon.SetNValue(Me.txt12TokuteiMokutekiToshihojinSonkinSannyu, hts.NGenzanTokuteiHojinHaitoGaku)
        HtsCommon.SetNValue(Me.txt14HitekikakugoItenshisanJodoSonshitsu, hts.NGenzanItenShisanJotoSonshitsuGaku)
        HtsCommon.SetNValue(Me.txt32SeisanhinShunyu, hts.NSaikutsuSeisanhinShunyuGaku)
        HtsCommon.SetNValue(Me.txt07Shokei, hts.NKasanSubTotal)
        HtsCommon.SetNValue(Me.txt08KaigaiSonshitsuJunbikinReinyu, hts.NGenzanReserveReinyuGaku)
        HtsCommon.SetNValue(Me.txt33KosanzeiKobutsuKakaku, hts.NSaikutsuKobutsuGaku)
        HtsCommon.SetNValue(Me.txt09GaikokuJigyoGaikokuHojinzei, hts.NGenzanJigyoShotokuGaiForeignZeigaku)
        HtsCommon.SetNValue(Me.txt34KobutsuShotoku, hts.NSaikutsuJigyoShotokuGaku)
        HtsCommon.SetNValue(Me.txt10GaikokuJigyoGaikokuHojinZei, hts.NGenzanJigyoShotokuForeignZeigaku)
        HtsCommon.SetNValue(Me.txtBiko, hts.NBiko)
        HtsCommon.SetNValue(Me.txt13TokuteiShintakuRiekiSonkinSannyu, hts.NGenzanTokuteiShintakuBumpaiGaku)
        HtsCommon.SetNValue(Me.txt15Shokei, hts.NGenzanSubTotal)
        HtsCommon.SetNValue(Me.txt16KariKei, hts.NKariTotal)
        HtsCommon.SetNValue(Me.txt17GaikokuJigyoKizokuShotoku, hts.NForeignKizokuShotoku)
        ' Text states are restored only on page selection or after a combo change, so a routine
        ' refresh does not undo a state the user has just set. A True flag means Auto and False
        ' means Manual. GetDataC06x05x writes the flag back from the same state, so the pair
        ' round-trips.
        If isPageSelect OrElse Me.iscboSelectedIndexChanged Then
            If hts.ForeignKizokuShotokuKbn Then
                UIUtil.SetResultTextState(Me.txt17GaikokuJigyoKizokuShotoku, UIUtil.TextState.Auto)
            Else
                UIUtil.SetResultTextState(Me.txt17GaikokuJigyoKizokuShotoku, UIUtil.TextState.Manual)
            End If
        End If
        HtsCommon.SetNValue(Me.txt18SaiKariKei, hts.NReKariTotal)
        HtsCommon.SetNValue(Me.txt19RingyoShotoku, hts.NHikazeiRingyoShotokuGaku)
        HtsCommon.SetNValue(Me.txt20KobutsuShotoku, hts.NHikazeiSaikutsuShotokuGaku)
        HtsCommon.SetNValue(Me.txt21ShakaiHokenIryoShotoku, hts.NHikazeiIryoShotokuGaku)
        If isPageSelect OrElse Me.iscboSelectedIndexChanged Then
            If hts.HikazeiIryoShotokuGakuKbn Then
                UIUtil.SetResultTextState(Me.txt21ShakaiHokenIryoShotoku, UIUtil.TextState.Auto)
            Else
                UIUtil.SetResultTextState(Me.txt21ShakaiHokenIryoShotoku, UIUtil.TextState.Manual)
            End If
        End If
        HtsCommon.SetNValue(Me.txt22NojiKumiaiHojinShotoku, hts.NHikazeiNogyoShotokuGaku)
        HtsCommon.SetNValue(Me.txt23Shokei, hts.NHikazeiSubTotal)
        HtsCommon.SetNValue(Me.txt24ShotokuKingakuSashihikiKei, hts.NSahihikiShotokuTotal)
        HtsCommon.SetNValue(Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo, hts.NSaigaiKessonToukiKojoGaku)
        If isPageSelect OrElse Me.iscboSelectedIndexChanged Then
            If hts.SaigaiKessonToukiKojoGakuKbn Then
                UIUtil.SetResultTextState(Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo, UIUtil.TextState.Auto)
            Else
                UIUtil.SetResultTextState(Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo, UIUtil.TextState.Manual)
            End If
        End If
        HtsCommon.SetNValue(Me.txt26SaimuMenjoKessonTokiKojo, hts.NSaimuKessonToukiKojoGaku)
        If isPageSelect OrElse Me.iscboSelectedIndexChanged Then
            If hts.SaimuKessonToukiKojoGakuKbn Then
                UIUtil.SetResultTextState(Me.txt26SaimuMenjoKessonTokiKojo, UIUtil.TextState.Auto)
            Else
                UIUtil.SetResultTextState(Me.txt26SaimuMenjoKessonTokiKojo, UIUtil.TextState.Manual)
            End If
        End If
        HtsCommon.SetNValue(Me.txt27ShotokuKingakuSashihikiKei, hts.NReSahihikiShotokuTotal)
        HtsCommon.SetNValue(Me.txtShinKoshoTankoSpecialKojo, hts.NShinKoshoTankoSpecialKojo)
        HtsCommon.SetNValue(Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu, hts.NNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu)
        HtsCommon.SetNValue(Me.txtKukoSeibiJumbiKinSonkinsannyu, hts.NKukoSeibiJumbiKinSonkinsannyu)
        HtsCommon.SetNValue(Me.txtChubuKukoSeibiJumbiKinSonkinsannyu, hts.NChubuKukoSeibiJumbiKinSonkinsannyu)
        HtsCommon.SetNValue(Me.txtSaitoshiJumbiKinSonkinsannyu, hts.NSaitoshiJumbiKinSonkinsannyu)
        HtsCommon.SetNValue(Me.txtTokubetsuJigyoEkikinsannyu, hts.NTokubetsuJigyoEkikinsannyu)
        HtsCommon.SetNValue(Me.txtTokubetsuJigyoSonkinsannyu, hts.NTokubetsuJigyoSonkinsannyu)
        HtsCommon.SetNValue(Me.txtPatentJotoSpecialKojoSogaku, hts.NPatentJotoSpecialKojoSogaku)
        HtsCommon.SetNValue(Me.txtShotokuTotal, hts.NShotokuTotal)
        ' Overwrite marks come from the stored Kbn flags under the same page-select or
        ' combo-change condition. GetDataC06x05x reads them back from IsOverWrite for the same ten
        ' boxes.
        If isPageSelect OrElse Me.iscboSelectedIndexChanged Then
            SetIsOverWrite(Me.txt01ShotokuKobetsuShotoku, hts.ShotokuGakuKbn)
            SetIsOverWrite(Me.txt07Shokei, hts.KasanSubTotalKbn)
            SetIsOverWrite(Me.txt15Shokei, hts.GenzanSubTotalKbn)
            SetIsOverWrite(Me.txt16KariKei, hts.KariTotalKbn)
            SetIsOverWrite(Me.txt18SaiKariKei, hts.ReKariTotalKbn)
            SetIsOverWrite(Me.txt20KobutsuShotoku, hts.HikazeiSaikutsuShotokuGakuKbn)
            SetIsOverWrite(Me.txt23Shokei, hts.HikazeiSubTotalKbn)
            SetIsOverWrite(Me.txt24ShotokuKingakuSashihikiKei, hts.SahihikiShotokuTotalKbn)
            SetIsOverWrite(Me.txt27ShotokuKingakuSashihikiKei, hts.ReSahihikiShotokuTotalKbn)
            SetIsOverWrite(Me.txtShotokuTotal, hts.ShotokuTotalKbn)
        End If
    End Sub

#End Region

#Region " データロード "

    ''' <summary>
    ''' Saving is done in two steps: the controls are written into the row, then the page
    ''' calculation runs on the updated row. A missing data set returns False before either step.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        Try
            If ShinkokushoInputData Is Nothing Then
                Return False
            End If
            ' GetData must come first so that CalcControlHtsC06x05 works on the values the user
            ' has just entered rather than on the previously stored ones.
            Me.GetData()
            Me.CalcControlHtsC06x05()
        Catch ex As Exception
            ' The exception message is passed on as an error code, and HtsCommon.GetErrorMessage
            ' turns it into the text that is shown. Any failure in either step ends in this
            ' message box and a False result.
            Dim errorCode As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errorCode, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()

        ' While IsSettingData is set, nothing is read back, so no control value is written into
        ' the row.
        If IsSettingData Then
            Exit Sub
        End If

        GetDataC06x05x()

    End Sub

    ''' <summary>
    ''' Writes every editable value on the page into the M_HtsC06x05 row. Read-only boxes and Etched
    ''' result boxes are skipped, so their stored amounts stay as they were. The Kbn flags are
    ''' refreshed from each box's text state or overwrite mark.
    ''' </summary>
    Private Sub GetDataC06x05x()
        Dim hts As Data2025.HtsC06x05Data.M_HtsC06x05Row
        ' With an empty table, a detached new row is built and stamped with the office and client
        ' IDs from UserContext. It is added to the table only at the end, once it is filled.
        If 0 = ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05.Count Then
            hts = ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05.NewM_HtsC06x05Row()
            hts.JimushoID = UserContext.JimushoID
            hts.NaibuID = UserContext.Komonsaki.NaibuID
        Else
            ' Otherwise the existing row at editRow is edited in place, and no add is needed.
            hts = ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05.Item(Me.nowJigyoYoshikiKbn.editRow)
        End If

        With hts
            ' Only option 1 is read. Option 0 being checked is stored as False.
            .IryoHojinShotokuKeisanSakuseiKbn = optIryoHojinShotokuKeisanSakuseiKbn1.Checked
            .NShotokuGaku = HtsCommon.GetNValue(Me.txt01ShotokuKobetsuShotoku)
            ' Boxes that can be read-only are copied only while editable. When read-only, the row
            ' keeps its previous value instead of taking the displayed one.
            If False = Me.txt02SonkinKobetsuKizokusonKingaku.ReadOnly Then
                .NKasanShotokuZeigaku = HtsCommon.GetNValue(Me.txt02SonkinKobetsuKizokusonKingaku)
            End If
            .NKasanBumpaiChoseiForeignGaku = HtsCommon.GetNValue(Me.txt03KasanBumpaiChoseiForeignGaku)
            If False = Me.txt03KaigaiToshiSonshitsuKuriire.ReadOnly Then
                .NKasanReserveKuriireGaku = HtsCommon.GetNValue(Me.txt03KaigaiToshiSonshitsuKuriire)
            End If
            .NKasanForeignZeigaku = HtsCommon.GetNValue(Me.txt04GaikokuhojinZei)
            If False = Me.txt06ItenShisanJodoRieki.ReadOnly Then
                .NKasanItenShisanJotoRiekiGaku = HtsCommon.GetNValue(Me.txt06ItenShisanJodoRieki)
            End If
            .NKasanSubTotal = HtsCommon.GetNValue(Me.txt07Shokei)
            If False = Me.txt08KaigaiSonshitsuJunbikinReinyu.ReadOnly Then
                .NGenzanReserveReinyuGaku = HtsCommon.GetNValue(Me.txt08KaigaiSonshitsuJunbikinReinyu)
            End If
            If False = Me.txt09GaikokuJigyoGaikokuHojinzei.ReadOnly Then
                .NGenzanJigyoShotokuGaiForeignZeigaku = HtsCommon.GetNValue(Me.txt09GaikokuJigyoGaikokuHojinzei)
            End If
            .NGenzanJigyoShotokuForeignZeigaku = HtsCommon.GetNValue(Me.txt10GaikokuJigyoGaikokuHojinZei)
            .NGenzanTokuteiHojinHaitoGaku = HtsCommon.GetNValue(Me.txt12TokuteiMokutekiToshihojinSonkinSannyu)
            .NGenzanTokuteiShintakuBumpaiGaku = HtsCommon.GetNValue(Me.txt13TokuteiShintakuRiekiSonkinSannyu)
            If False = Me.txt14HitekikakugoItenshisanJodoSonshitsu.ReadOnly Then
                .NGenzanItenShisanJotoSonshitsuGaku = HtsCommon.GetNValue(Me.txt14HitekikakugoItenshisanJodoSonshitsu)
            End If
            ' Result boxes in the Etched state are left out. For example, if txt15Shokei is
            ' Etched, the stored NGenzanSubTotal stays unchanged whatever the box shows. In Auto
            ' or Manual, the box value is copied.
            If Not UIUtil.TextState.Etched = UIUtil.GetResultTextState(Me.txt15Shokei) Then
                .NGenzanSubTotal = HtsCommon.GetNValue(Me.txt15Shokei)
            End If
            If Not UIUtil.TextState.Etched = UIUtil.GetResultTextState(Me.txt16KariKei) Then
                .NKariTotal = HtsCommon.GetNValue(Me.txt16KariKei)
            End If
            ' This amount is copied in every state. Its Auto/Manual flag is set further down from
            ' the box's text state.
            .NForeignKizokuShotoku = HtsCommon.GetNValue(Me.txt17GaikokuJigyoKizokuShotoku)
            If Not UIUtil.TextState.Etched = UIUtil.GetResultTextState(Me.txt18SaiKariKei) Then
                .NReKariTotal = HtsCommon.GetNValue(Me.txt18SaiKariKei)
            End If
            .NHikazeiRingyoShotokuGaku = HtsCommon.GetNValue(Me.txt19RingyoShotoku)
            If Not UIUtil.TextState.Etched = UIUtil.GetResultTextState(Me.txt20KobutsuShotoku) Then
                .NHikazeiSaikutsuShotokuGaku = HtsCommon.GetNValue(Me.txt20KobutsuShotoku)
            End If
            ' For this field the flag follows the text state, as the flags for txt25, txt26 and
            ' txt17 do. Manual stores False, and Auto or Etched stores True.
            .HikazeiIryoShotokuGakuKbn = Not (UIUtil.TextState.Manual = UIUtil.GetResultTextState(Me.txt21ShakaiHokenIryoShotoku))
            .NHikazeiIryoShotokuGaku = HtsCommon.GetNValue(Me.txt21ShakaiHokenIryoShotoku)
            .NHikazeiNogyoShotokuGaku = HtsCommon.GetNValue(Me.txt22NojiKumiaiHojinShotoku)
            If Not UIUtil.TextState.Etched = UIUtil.GetResultTextState(Me.txt23Shokei) Then
                .NHikazeiSubTotal = HtsCommon.GetNValue(Me.txt23Shokei)
            End If
            If Not UIUtil.TextState.Etched = UIUtil.GetResultTextState(Me.txt24ShotokuKingakuSashihikiKei) Then
                .NSahihikiShotokuTotal = HtsCommon.GetNValue(Me.txt24ShotokuKingakuSashihikiKei)
            End If
            .SaigaiKessonToukiKojoGakuKbn = Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo.IsOverWrite
            .NSaigaiKessonToukiKojoGaku = HtsCommon.GetNValue(Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo)
            .SaimuKessonToukiKojoGakuKbn = Me.txt26SaimuMenjoKessonTokiKojo.IsOverWrite
            .NSaimuKessonToukiKojoGaku = HtsCommon.GetNValue(Me.txt26SaimuMenjoKessonTokiKojo)
            ' The final SaimuKessonToukiKojoGakuKbn depends on the text state: Manual gives False,
            ' and any other state gives True, so an Etched box is stored as True and comes back as
            ' Auto after reload.
            If UIUtil.TextState.Manual = UIUtil.GetResultTextState(Me.txt26SaimuMenjoKessonTokiKojo) Then
                .SaimuKessonToukiKojoGakuKbn = False
            Else
                .SaimuKessonToukiKojoGakuKbn = True
            End If
            If Not UIUtil.TextState.Etched = UIUtil.GetResultTextState(Me.txt27ShotokuKingakuSashihikiKei) Then
                .NReSahihikiShotokuTotal = HtsCommon.GetNValue(Me.txt27ShotokuKingakuSashihikiKei)
            End If
            If False = Me.txtShinKoshoTankoSpecialKojo.ReadOnly Then
                .NShinKoshoTankoSpecialKojo = HtsCommon.GetNValue(Me.txtShinKoshoTankoSpecialKojo)
            End If
            If False = Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu.ReadOnly Then
                .NNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu = HtsCommon.GetNValue(Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu)
            End If
            .NKukoSeibiJumbiKinSonkinsannyu = HtsCommon.GetNValue(Me.txtKukoSeibiJumbiKinSonkinsannyu)
            .NChubuKukoSeibiJumbiKinSonkinsannyu = HtsCommon.GetNValue(Me.txtChubuKukoSeibiJumbiKinSonkinsannyu)
            .NSaitoshiJumbiKinSonkinsannyu = HtsCommon.GetNValue(Me.txtSaitoshiJumbiKinSonkinsannyu)
            .NTokubetsuJigyoEkikinsannyu = HtsCommon.GetNValue(Me.txtTokubetsuJigyoEkikinsannyu)
            .NTokubetsuJigyoSonkinsannyu = HtsCommon.GetNValue(Me.txtTokubetsuJigyoSonkinsannyu)
            If False = Me.txtPatentJotoSpecialKojoSogaku.ReadOnly Then
                .NPatentJotoSpecialKojoSogaku = HtsCommon.GetNValue(Me.txtPatentJotoSpecialKojoSogaku)
            End If
            ' The overall total follows the same Etched rule as the other result boxes, so an
            ' Etched total keeps the stored figure.
            If Not UIUtil.TextState.Etched = UIUtil.GetResultTextState(Me.txtShotokuTotal) Then
                .NShotokuTotal = HtsCommon.GetNValue(Me.txtShotokuTotal)
            End If
            .NForeignKimatsuJugyosha = HtsCommon.GetNValue(Me.txt28GaikokuJigyoKimatsuJugyoinsu)
            .NForeignKimatsuSoJugyosha = HtsCommon.GetNValue(Me.txt29KimatsuSoJyugyoinsu)
            .NSaikutsuSanteiShotokuGaku = HtsCommon.GetNValue(Me.txt31KobutsuSanteiShotoku)
            .NSaikutsuSeisanhinShunyuGaku = HtsCommon.GetNValue(Me.txt32SeisanhinShunyu)
            .NSaikutsuKobutsuGaku = HtsCommon.GetNValue(Me.txt33KosanzeiKobutsuKakaku)
            ' The final SaigaiKessonToukiKojoGakuKbn is decided here from the text state: Manual
            ' stores False and any other state stores True, matching the Auto/Manual restore in
            ' SetDataC06x05x.
            If UIUtil.TextState.Manual = UIUtil.GetResultTextState(Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo) Then
                .SaigaiKessonToukiKojoGakuKbn = False
            Else
                .SaigaiKessonToukiKojoGakuKbn = True
            End If
            ' The same rule applies to the foreign business income box: for example, a Manual box
            ' saves False, and the next page selection shows it as Manual again.
            If UIUtil.TextState.Manual = UIUtil.GetResultTextState(Me.txt17GaikokuJigyoKizokuShotoku) Then
                .ForeignKizokuShotokuKbn = False
            Else
                .ForeignKizokuShotokuKbn = True
            End If
            ' These ten overwrite flags mirror the SetIsOverWrite calls in SetDataC06x05x, box for
            ' box. A box added there needs a matching line here, or its overwrite mark will not
            ' persist.
            .ShotokuGakuKbn = Me.txt01ShotokuKobetsuShotoku.IsOverWrite
            .KasanSubTotalKbn = Me.txt07Shokei.IsOverWrite
            .GenzanSubTotalKbn = Me.txt15Shokei.IsOverWrite
            .KariTotalKbn = Me.txt16KariKei.IsOverWrite
            .ReKariTotalKbn = Me.txt18SaiKariKei.IsOverWrite
            .HikazeiSaikutsuShotokuGakuKbn = Me.txt20KobutsuShotoku.IsOverWrite
            .HikazeiSubTotalKbn = Me.txt23Shokei.IsOverWrite
            .SahihikiShotokuTotalKbn = Me.txt24ShotokuKingakuSashihikiKei.IsOverWrite
            .ReSahihikiShotokuTotalKbn = Me.txt27ShotokuKingakuSashihikiKei.IsOverWrite
            .ShotokuTotalKbn = Me.txtShotokuTotal.IsOverWrite
            .NBiko = HtsCommon.GetNValue(Me.txtBiko)
        End With

        ' The count is still zero only when a new row was built above. Adding it after filling
        ' means the table never holds a half-set row, and an existing row is never added twice.
        If 0 = ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05.Count Then
            ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05.AddM_HtsC06x05Row(hts)
        End If
        hts = Nothing
    End Sub

#End Region

End Class
