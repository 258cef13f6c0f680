' Copies what the user entered for one selected municipality back into the shared dataset, and
' rebuilds the submission-destination list when the municipality combo changes. UpdateMeisaiData
' writes up to eight detail rows keyed by slot number. UpdateData writes the matching header row
' and the first basic-info row. Both locate their rows through PreIndex, which indexes arrListCode
' and the header table, so they must run while PreIndex still points at the municipality being
' saved. On a combo change the page is saved for the old index, PreIndex moves to the new one, the
' destination list is rebuilt from the prefecture name, and the page is reloaded.
Imports System
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Common.UI.GrapeCity
Imports Jalnorex.Pap05.Common.UI

Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Framework.Library.Collections
Imports Common2.UI.GrapeCity
Imports Common2.Data
Imports Microsoft.Office.Interop

Partial Public Class frmHtsY20x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region "内部メソッド"

    '-----------------------------------------------
    ' 概要:  明細データ更新
    ' 引数:  なし
    ' 戻り値:なし
    '-----------------------------------------------
    Private Sub UpdateMeisaiData()

        ' Holds either the stored detail row for the current slot or a new detached row created
        ' when none exists yet.
        Dim Knj As HtsC20x03MeisaiData.M_HtsC20x03MeisaiRow
        Dim MeisaiTable As HtsC20x03MeisaiData.M_HtsC20x03MeisaiDataTable = HtsShinkokushoYoteiInputData.HtsC20x03MeisaiData.M_HtsC20x03Meisai

        ' Detail rows are written only when the header table has at least one row; with an empty
        ' header table the method returns without touching any detail row.
        If 0 < HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03.Count Then
            ' There are eight fixed slots, and the loop index is the MeisaiID stored in the row.
            ' Control names use i + 1 as a suffix, so i = 0 reads txtshiteiKumei1 and txtKuCode01,
            ' and i = 7 reads txtshiteiKumei8 and txtKuCode08.
            For i As Integer = 0 To 7
                ' Looks the row up by office ID, NaibuID, the municipality code at PreIndex and
                ' the slot number. Nothing means this slot has not been stored for this
                ' municipality yet.
                Knj = MeisaiTable.FindByJimushoIDNaibuIDShikuchosonCodeMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, arrListCode(PreIndex), i)


                If Knj Is Nothing Then
                    ' The new row is detached until AddM_HtsC20x03MeisaiRow is called below, so
                    ' every column including the key must be filled first.
                    Knj = HtsShinkokushoYoteiInputData.HtsC20x03MeisaiData.M_HtsC20x03Meisai.NewM_HtsC20x03MeisaiRow


                    ' Key columns are set only on a new row; on an existing row they stay as
                    ' found, so the lookup key never changes.
                    Knj.JimushoID = UserContext.JimushoID
                    Knj.NaibuID = UserContext.Komonsaki.NaibuID
                    Knj.ShikuchosonCode = arrListCode(PreIndex)
                    Knj.MeisaiID = i 'iは0から始まり、0～7を入力する
                    ' Empty text is stored as DB null rather than an empty string, so a blank name
                    ' reads back as null.
                    If DirectCast(UIUtil.FindControl(Me, "txtshiteiKumei" & (i + 1).ToString), JalnorexTextEditor).Text = "" Then
                        Knj.SetKuNameNull()
                    Else
                        Knj.KuName = DirectCast(UIUtil.FindControl(Me, "txtshiteiKumei" & (i + 1).ToString), JalnorexTextEditor).Text
                    End If
                    ' This column takes whatever HtsCommon.GetNValue returns for the editor,
                    ' without the Nothing check used by the neighbouring columns.
                    Knj.NKuCode = HtsCommon.GetNValue(DirectCast(UIUtil.FindControl(Me, "txtKuCode0" & (i + 1).ToString), JalnorexTextEditor))
                    ' A numeric editor with no value gives Nothing, which is stored as DB null
                    ' instead of zero.
                    If DirectCast(UIUtil.FindControl(Me, "txtShiteiTsukisu" & (i + 1).ToString), JalnorexNumericEditor).Value Is Nothing Then
                        Knj.SetTsukiNull()
                    Else
                        Knj.Tsuki = DirectCast(UIUtil.FindControl(Me, "txtShiteiTsukisu" & (i + 1).ToString), JalnorexNumericEditor).Value
                    End If
                    If DirectCast(UIUtil.FindControl(Me, "txtShiteiJugyoshaSu" & (i + 1).ToString), JalnorexNumericEditor).Value Is Nothing Then
                        Knj.SetJugyoshaNull()
                    Else
                        Knj.Jugyosha = DirectCast(UIUtil.FindControl(Me, "txtShiteiJugyoshaSu" & (i + 1).ToString), JalnorexNumericEditor).Value
                    End If
                    If DirectCast(UIUtil.FindControl(Me, "txtShiteiKintoWarigaku" & (i + 1).ToString), JalnorexResultNumericEditor).Value Is Nothing Then
                        Knj.SetKintowariGakuNull()
                    Else
                        Knj.KintowariGaku = DirectCast(UIUtil.FindControl(Me, "txtShiteiKintoWarigaku" & (i + 1).ToString), JalnorexResultNumericEditor).Value
                    End If
                    ' The result editor's IsOverWrite flag is saved in the Kbn column next to the
                    ' amount, so the overwrite state is stored along with the value.
                    Knj.KintowariGakuKbn = DirectCast(UIUtil.FindControl(Me, "txtShiteiKintoWarigaku" & (i + 1).ToString), JalnorexResultNumericEditor).IsOverWrite
                    ' A row is added only when the lookup found none, so saving the same
                    ' municipality again updates rows in place instead of adding duplicates.
                    MeisaiTable.AddM_HtsC20x03MeisaiRow(Knj)

                Else
                    ' Existing row: the same columns are copied in the same way as for a new row,
                    ' but the key columns are left untouched.
                    If DirectCast(UIUtil.FindControl(Me, "txtshiteiKumei" & (i + 1).ToString), JalnorexTextEditor).Text = "" Then
                        Knj.SetKuNameNull()
                    Else
                        Knj.KuName = DirectCast(UIUtil.FindControl(Me, "txtshiteiKumei" & (i + 1).ToString), JalnorexTextEditor).Text
                    End If
                    Knj.NKuCode = HtsCommon.GetNValue(DirectCast(UIUtil.FindControl(Me, "txtKuCode0" & (i + 1).ToString), JalnorexTextEditor))
                    If DirectCast(UIUtil.FindControl(Me, "txtShiteiTsukisu" & (i + 1).ToString), JalnorexNumericEditor).Value Is Nothing Then
                        Knj.SetTsukiNull()
                    Else
                        Knj.Tsuki = DirectCast(UIUtil.FindControl(Me, "txtShiteiTsukisu" & (i + 1).ToString), JalnorexNumericEditor).Value
                    End If
                    If DirectCast(UIUtil.FindControl(Me, "txtShiteiJugyoshaSu" & (i + 1).ToString), JalnorexNumericEditor).Value Is Nothing Then
                        Knj.SetJugyoshaNull()
                    Else
                        Knj.Jugyosha = DirectCast(UIUtil.FindControl(Me, "txtShiteiJugyoshaSu" & (i + 1).ToString), JalnorexNumericEditor).Value
                    End If
                    If DirectCast(UIUtil.FindControl(Me, "txtShiteiKintoWarigaku" & (i + 1).ToString), JalnorexResultNumericEditor).Value Is Nothing Then
                        Knj.SetKintowariGakuNull()
                    Else
                        Knj.KintowariGaku = DirectCast(UIUtil.FindControl(Me, "txtShiteiKintoWarigaku" & (i + 1).ToString), JalnorexResultNumericEditor).Value
                    End If
                    ' The overwrite flag is refreshed on every save, even when the amount is null.
                    Knj.KintowariGakuKbn = DirectCast(UIUtil.FindControl(Me, "txtShiteiKintoWarigaku" & (i + 1).ToString), JalnorexResultNumericEditor).IsOverWrite
                End If

            Next
        End If

    End Sub


    '-----------------------------------------------
    ' 概要:  データ更新（定型部分）
    ' 引数:  なし
    ' 戻り値:なし
    '-----------------------------------------------
    Private Sub UpdateData()

        Dim Knj As HtsC20x03Data.M_HtsC20x03Row
        Dim TeiKeiDataR As HtsBasicInfoData.M_HtsBasicInfoDataTable
        Dim JimushoInfoTbl As CmmJimushoInfoData.M_CmmJimushoInfoDataTable

        ' Local reference to the header table, used below to read key values from the row at
        ' PreIndex.
        Dim HtsC20x03DataTableLocal As HtsC20x03Data.M_HtsC20x03DataTable = HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03

        TeiKeiDataR = HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo

        JimushoInfoTbl = HtsShinkokushoYoteiInputData.CmmJimushoInfoData.M_CmmJimushoInfo

        ' PreIndex must be a valid row index here; Item throws for an index outside the table,
        ' before any column is written.
        Dim strRowCode As String = HtsC20x03DataTableLocal.Item(PreIndex).ShikuchosonCode
        Dim strJimushoID As String = HtsC20x03DataTableLocal.Item(PreIndex).JimushoID
        Dim intNaibuID As Integer = HtsC20x03DataTableLocal.Item(PreIndex).NaibuID

        ' With an empty municipality combo nothing is written at all.
        If 0 < cboShikuTyoson.Items.Count Then

            ' The header row is found by the same office, NaibuID and municipality-code key that
            ' the detail rows use. If it is missing, the rest of the method is skipped.
            Knj = HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03.FindByJimushoIDNaibuIDShikuchosonCode(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, arrListCode(PreIndex))
            If Knj IsNot Nothing Then
                '提出先名設定
                If cboTeishutsusakiName.Text Is Nothing Or cboTeishutsusakiName.Text = "" Then
                    Knj.SetTeishutsusakiNameNull()
                Else
                    ' Appending 30 spaces makes sure the text fills the window before MidB takes
                    ' its span from position 1 with length 30. TrimEnd then removes the padding,
                    ' so a short name is stored unchanged and a long one is cut off.
                    Knj.TeishutsusakiName = Jalnorex.Pap05.Framework.Library.Strings.MidB(cboTeishutsusakiName.Text & Space(30), 1, 30).TrimEnd()
                End If

                '整理番号設定
                If txtSeiriNo.Text Is Nothing Then
                    Knj.SetSeiriNumberNull()
                Else
                    Knj.SeiriNumber = txtSeiriNo.Text
                End If
                If txtJimusho.Text Is Nothing Then
                    Knj.SetJimushoCodeNull()
                Else
                    Knj.JimushoCode = txtJimusho.Text
                End If
                If txtHojinNo.Text Is Nothing Then
                    Knj.SetHojinNumberNull()
                Else
                    Knj.HojinNumber = txtHojinNo.Text
                End If
                '種別
                If txtShinkokuKbn.Text Is Nothing Then
                    Knj.SetShinkokuKbnNull()
                Else
                    Knj.ShinkokuKbn = txtShinkokuKbn.Text
                End If
                '当該申告に係る事業所等の所在地上書き区分
                Knj.ShitenAddressKbn = txtShozaichi1.IsOverWrite

                ' The overwrite flag was stored just above; the address text itself becomes null
                ' only when Text is Nothing.
                If txtShozaichi1.Text Is Nothing Then
                    Knj.SetShitenAddressNull()
                Else
                    Knj.ShitenAddress = txtShozaichi1.Text
                End If

                '本店又は主たる事務所の所在地上書き区分
                Knj.HontenAddressKbn = txtShozaichi2.IsOverWrite

                If txtShozaichi2.Text Is Nothing Then
                    Knj.SetHontenAddressNull()
                Else
                    Knj.HontenAddress = txtShozaichi2.Text
                End If

                '事業種目上書き区分
                Knj.JigyoShumokuKbn = txtJugyoShumoku.IsOverWrite
                If txtJugyoShumoku.Text Is Nothing Then
                    Knj.SetJigyoShumokuNull()
                Else
                    Knj.JigyoShumoku = txtJugyoShumoku.Text
                End If

                'フリガナ上書き区分
                Knj.HojinFuriganaKbn = txtHojinFurigana.IsOverWrite

                If txtHojinFurigana.Text Is Nothing Then
                    Knj.SetHojinFuriganaNull()
                Else
                    Knj.HojinFurigana = txtHojinFurigana.Text
                End If

                '名称又は屋号上書き区分
                Knj.HojinNameKbn = txtHojinName.IsOverWrite


                If txtHojinName.Text Is Nothing Then
                    Knj.SetHojinNameNull()
                Else
                    Knj.HojinName = txtHojinName.Text
                End If

                '代表者氏名フリガナ上書き区分
                Knj.DaihyoshaFuriganaKbn = txtDaihyoFrigana.IsOverWrite

                ' This field tests for an empty string, so a cleared box becomes DB null.
                If txtDaihyoFrigana.Text = "" Then
                    Knj.SetDaihyoshaFuriganaNull()
                Else
                    Knj.DaihyoshaFurigana = txtDaihyoFrigana.Text
                End If

                '申告予定額上書き区分
                Knj.YoteiShinkokuZeigakuKbn = txtYoteiShinkokuZeigaku.IsOverWrite

                '申告予定額
                Knj.NYoteiShinkokuZeigaku = DirectCast(txtYoteiShinkokuZeigaku, JalnorexNumericEditor).DBValue

                '経理責任者フリガナ上書き区分
                Knj.KeiriSekininshaFuriganaKbn = txtKeiriSekininshaFurigana.IsOverWrite

                '経理責任者フリガナ
                Knj.NKeiriSekininshaFurigana = HtsCommon.GetNValue(txtKeiriSekininshaFurigana)

                '経理責任者氏名上書き区分
                Knj.KeiriSekininshaNameKbn = txtKeiriSekininshaName.IsOverWrite

                ' Only Nothing becomes null, so empty text is kept as an empty string.
                If txtKeiriSekininshaName.Text Is Nothing Then
                    Knj.SetKeiriSekininshaNameNull()
                Else
                    Knj.KeiriSekininshaName = txtKeiriSekininshaName.Text
                End If

                '代表者氏名上書き区分
                Knj.DaihyoshaNameKbn = txtDaihyoName.IsOverWrite
                ' Like the representative kana field, an empty name is stored as null.
                If txtDaihyoName.Text = "" Then
                    Knj.SetDaihyoshaNameNull()
                Else
                    Knj.DaihyoshaName = txtDaihyoName.Text
                End If

                ' The numeric editors below follow one rule: Value Nothing becomes DB null, and
                ' any other value is assigned directly.
                If txtZenJigyoNendoTsuki.Value Is Nothing Then
                    Knj.SetZenTsukisuNull()
                Else
                    Knj.ZenTsukisu = txtZenJigyoNendoTsuki.Value
                End If

                If txtTokiHojinZeiWarigaku.Value Is Nothing Then
                    Knj.SetShuseiShinkokuHojinzeiGakuNull()
                Else
                    Knj.ShuseiShinkokuHojinzeiGaku = txtTokiHojinZeiWarigaku.Value
                End If

                If txtJimushoTsukisu.Value Is Nothing Then
                    Knj.SetKintoWarigakuJimushoTsukisuNull()
                Else
                    Knj.KintoWarigakuJimushoTsukisu = txtJimushoTsukisu.Value
                End If

                '均等割額上書き区分
                Knj.KintoWarigakuKingakuKbn = txtKintoWarigakuCalc.IsOverWrite

                If txtKintoWarigakuCalc.Value Is Nothing Then
                    Knj.SetKintoWarigakuKingakuNull()
                Else
                    ' The value is converted explicitly to Decimal before it is stored in the
                    ' amount column.
                    Knj.KintoWarigakuKingaku = CType(txtKintoWarigakuCalc.Value, Decimal)
                End If

                '12.事務所等の所在地、名称の名称上書き区分
                Knj.JimushoJigyoushoName1Kbn = txtJimushoMeisho1.IsOverWrite

                ' Name and address pairs 1 and 2 each store their overwrite flag first, then the
                ' text, with null only when Text is Nothing.
                If txtJimushoMeisho1.Text Is Nothing Then
                    Knj.SetJimushoJigyoushoName1Null()
                Else
                    Knj.JimushoJigyoushoName1 = txtJimushoMeisho1.Text
                End If

                '12.事務所等の所在地、名称の所在地上書き区分
                Knj.JimushoJigyoushoAddress1Kbn = txtJimushoShozaichi1.IsOverWrite

                If txtJimushoShozaichi1.Text Is Nothing Then
                    Knj.SetJimushoJigyoushoAddress1Null()
                Else
                    Knj.JimushoJigyoushoAddress1 = txtJimushoShozaichi1.Text
                End If

                '12.事務所等の所在地、名称の名称上書き区分
                Knj.JimushoJigyoushoName2Kbn = txtJimushoMeisho2.IsOverWrite

                If txtJimushoMeisho2.Text Is Nothing Then
                    Knj.SetJimushoJigyoushoName2Null()
                Else
                    Knj.JimushoJigyoushoName2 = txtJimushoMeisho2.Text
                End If

                '12.事務所等の所在地、名称の所在地上書き区分
                Knj.JimushoJigyoushoAddress2Kbn = txtJimushoShozaichi2.IsOverWrite

                If txtJimushoShozaichi2.Text Is Nothing Then
                    Knj.SetJimushoJigyoushoAddress2Null()
                Else
                    Knj.JimushoJigyoushoAddress2 = txtJimushoShozaichi2.Text
                End If

                ' The period From and To columns take the editors' DBValue directly, without a
                ' separate null branch.
                Knj.NZennenFrom = txtZenJigyoNendoFrom.DBValue
                Knj.NZennenTo = txtZenJigyoNendoTo.DBValue
                '13.法人税額の計算
                If txtShitoHitokuKin.Value Is Nothing Then
                    Knj.SetZennenMeisaiHojinzeiGakuKakkoNull()
                Else
                    Knj.ZennenMeisaiHojinzeiGakuKakko = txtShitoHitokuKin.Value
                End If
                If txtCalcHojinzei.Value Is Nothing Then
                    Knj.SetZennenMeisaiHojinzeiGakuNull()
                Else
                    Knj.ZennenMeisaiHojinzeiGaku = txtCalcHojinzei.Value
                End If

                If txtHojinzeiWarigaku.Value Is Nothing Then
                    Knj.SetZennenMeisaiHojinWarigakuNull()
                Else
                    Knj.ZennenMeisaiHojinWarigaku = txtHojinzeiWarigaku.Value
                End If
                ' HtsCommon.GetNValue supplies the N-prefixed column's value as-is.
                Knj.NZennenMeisaiShichosonTokuteiKifuKojo = HtsCommon.GetNValue(txtZennenMeisaiShichosonTokuteiKifuKojo)

                '法③13算出欄[前年度] 「外国関係会社等に係る控除対象所得税額等相当額の損金算入額」
                Knj.NZennenMeisaiForeignShotokuKojoGaku = HtsCommon.GetNValue(txtZennenMeisaiForeignShotokuKojoGaku)

                If txtGaikokuHojinKojo.Value Is Nothing Then
                    Knj.SetZennenMeisaiGaikokuKojoNull()
                Else
                    Knj.ZennenMeisaiGaikokuKojo = txtGaikokuHojinKojo.Value
                End If

                If txtKasoKeiriKojo.Value Is Nothing Then
                    Knj.SetZennenMeisaiKasouKeiriKojoNull()
                Else
                    Knj.ZennenMeisaiKasouKeiriKojo = txtKasoKeiriKojo.Value
                End If

                If txtSozeiJoyakuKojo.Value Is Nothing Then
                    Knj.SetZennenMeisaiSozeiJouyakuNull()
                Else
                    Knj.ZennenMeisaiSozeiJouyaku = txtSozeiJoyakuKojo.Value
                End If

                Knj.ZennenMeisaiNoufuHojinzeiKbn = txtZennenMeisaiNoufuHojinzeiKbn.IsOverWrite
                ' The same editor supplies both the overwrite flag above and, cast to
                ' JalnorexNumericEditor, the amount passed to GetNValue.
                Knj.NZennenMeisaiNoufuHojinzei = HtsCommon.GetNValue(DirectCast(txtZennenMeisaiNoufuHojinzeiKbn, JalnorexNumericEditor))

                If txtShitoHitokuKinWarigaku.Value Is Nothing Then
                    Knj.SetZennenMeisaiShitoHitokukinNull()
                Else
                    Knj.ZennenMeisaiShitoHitokukin = txtShitoHitokuKinWarigaku.Value
                End If

                ' Office name and involved tax accountant name are copied as text without any null
                ' check, each with its overwrite flag.
                Knj.HtsJimushoNameKbn = txtJimushoName.IsOverWrite
                Knj.HtsJimushoName = txtJimushoName.Text
                Knj.KanyoZeirishiNameKbn = txtKanyoZeirishi.IsOverWrite
                Knj.KanyoZeirishiName = txtKanyoZeirishi.Text


                ' Capital figures go to the first basic-info row, so that table must already hold
                ' at least one row. A missing row throws here after the header columns have
                ' already been changed.
                TeiKeiDataR(0).ZenkiShisanOverKbn = txtShihonShutsushiKingaku1.IsOverWrite

                If txtShihonShutsushiKingaku1.Value Is Nothing Then
                    TeiKeiDataR(0).SetZenkiShisanOverNull()
                Else
                    TeiKeiDataR(0).ZenkiShisanOver = txtShihonShutsushiKingaku1.Value
                End If

                If txtHeadZenKimatsuShihonKingaku2.Value Is Nothing Then
                    TeiKeiDataR(0).SetZenkiShisanUnderNull()
                Else
                    TeiKeiDataR(0).ZenkiShisanUnder = txtHeadZenKimatsuShihonKingaku2.Value
                End If

                ' The combined capital total is stored through GetNValue, between the nullable
                ' amount columns.
                TeiKeiDataR(0).NZenKimatsuShihonGassan = HtsCommon.GetNValue(txtZenKimatsuShihonGassan)

                If txtHeadZenKimatsuKobetsuShihonKingaku.Value Is Nothing Then
                    TeiKeiDataR(0).SetZenkiShisanTotalNull()
                Else
                    TeiKeiDataR(0).ZenkiShisanTotal = txtHeadZenKimatsuKobetsuShihonKingaku.Value
                End If

                ' When the client's fiscal year starts on or after the cutoff date in the code and
                ' the address output flag is "0", the stored phone columns are left as they are.
                ' Otherwise all three phone parts and the overwrite flag are overwritten from
                ' txtTelNo. TblHtsChihoBasicInfo must hold a row for this test.
                If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso TblHtsChihoBasicInfo(0).AddressOutputKbn = "0" Then
                    '電話番号非表示対応　電話番号はクリアしない
                Else
                    Knj.NozeichiTelKbn = txtTelNo.IsOverWrite
                    Knj.NozeichiTelShigai = txtTelNo.Tel1
                    Knj.NozeichiTelShinai = txtTelNo.Tel2
                    Knj.NozeichiTelBango = txtTelNo.Tel3
                End If

                ' The tax accountant's phone is stored through DBValue together with its overwrite
                ' flag, whatever the branch above decides.
                Knj.KanyoZeirishiTelKbn = txtKanyoZeirishiTel.IsOverWrite
                Knj.NKanyoZeirishiTel = txtKanyoZeirishiTel.DBValue

                ' 保存データに eLTAX団体コードと所管税務署コードを設定

                If selectedTeishutsusaki.chihoKokyoCode = "" Then
                    Knj.SetEltaxChihoKokyoCodeNull()
                Else
                    Knj.EltaxChihoKokyoCode = selectedTeishutsusaki.chihoKokyoCode
                End If

                If selectedTeishutsusaki.zeimuJimushoCode = "" Then
                    Knj.SetEltaxZeimuJimushoCodeNull()
                Else
                    Knj.EltaxZeimuJimushoCode = selectedTeishutsusaki.zeimuJimushoCode
                End If

            End If

        End If

    End Sub


    '-----------------------------------------------
    ' イベント:  区市町村Combo変更時処理
    '-----------------------------------------------
    Private Sub cboShikuTyoson_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboShikuTyoson.SelectedIndexChanged

        Try
            ' Index -1 means no item is selected, so nothing is saved or reloaded.
            If cboShikuTyoson.SelectedIndex = -1 Then Exit Sub

            ' PreIndex -1 means no municipality has been loaded yet, so there is nothing to save.
            ' Otherwise the outgoing municipality's page is saved while PreIndex still points at
            ' it, before it moves to the new selection.
            If PreIndex <> -1 Then
                PageSave()
            End If

            'PreIndexの再設定
            PreIndex = cboShikuTyoson.SelectedIndex

            ' The combo index is used directly as a row index into the header table, so combo
            ' order must match table row order.
            Dim HtsC20x03DataTblLocal As HtsC20x03Data.M_HtsC20x03DataTable = HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03
            '都道府県名による課税先一覧
            Call GetShikuchosonYakuba(HtsC20x03DataTblLocal(cboShikuTyoson.SelectedIndex).TodofukenName)

            ' IsSettingData is True only while cboShikuTyosonChanged and SetHtsC20x03Meisai refill
            ' the page for the newly selected municipality.
            IsSettingData = True
            cboShikuTyosonChanged()
            SetHtsC20x03Meisai()
            IsSettingData = False
        Catch ex As Exception
            ' Any exception in saving or loading shows one generic error message and is not
            ' rethrown, so the combo keeps its new selection.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the submission-destination combo from a prefecture name. It first maps the name to
    ''' a prefecture code, then lists the municipalities under that code, with two DataTable.Select
    ''' filters built as quoted string literals.
    ''' </summary>
    Private Sub GetShikuchosonYakuba(TodofukenName As String)

        Dim TodofukenCodeDataRow() As DataRow
        Dim eLtaxChihoKokyoDataRow() As DataRow

        ' The list is cleared first, so it holds only this prefecture's entries and stays empty
        ' when nothing matches.
        cboTeishutsusakiName.Items.Clear()

        ' 都道府県コード取得
        Dim sb As New Text.StringBuilder
        sb.Append("TodofukenName = ")
        sb.Append("'")
        ' Single quotes are doubled so the name stays one filter literal; a name O'x becomes
        ' 'O''x'.
        sb.Append(Replace(TodofukenName, "'", "''"))
        sb.Append("'")

        TodofukenCodeDataRow = HtsShinkokushoYoteiInputData.CmmTodofukenCodeData.M_CmmTodofukenCode.Select(sb.ToString)
        Dim TodofukenCode As String = Nothing

        If 0 < TodofukenCodeDataRow.Length Then
            TodofukenCode = CStr(TodofukenCodeDataRow(0)("TodofukenCode"))
        End If

        '市区町村名取得
        sb.Remove(0, sb.Length)
        sb.Append("TodofukenCode = ")
        sb.Append("'")
        sb.Append(Replace(TodofukenCode, "'", "''"))
        sb.Append("'")

        ' 都道府県から市区町村情報取得
        eLtaxChihoKokyoDataRow = HtsShinkokushoYoteiInputData.DssELtaxChihoKokyoData.M_DssELtaxChihoKokyo.Select(sb.ToString)

        For iLoop As Integer = 0 To eLtaxChihoKokyoDataRow.Length - 1
            ' Rows whose municipality name is DBNull or empty are skipped. Each kept name gets 長
            ' appended, so a name N is listed as N長.
            If eLtaxChihoKokyoDataRow(iLoop).Item("ShikuchosonName") IsNot DBNull.Value AndAlso Not CStr(eLtaxChihoKokyoDataRow(iLoop).Item("ShikuchosonName")).Equals("") Then
                cboTeishutsusakiName.Items.Add(CStr(eLtaxChihoKokyoDataRow(iLoop).Item("ShikuchosonName")) & "長")
            End If
        Next

    End Sub

#End Region


End Class
