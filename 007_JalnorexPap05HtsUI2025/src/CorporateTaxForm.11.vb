' Fills the controls of a corporate tax form page from ShinkokushoInputData and UserContext, and
' starts the write-back of edited values. Most SetData methods read only row 0 of one table, and
' the table's Count guard decides whether controls are touched at all. The municipality combo gets
' one entry per HtsC20Meisai row. The office detail slots show only the rows whose ShikuchosonCode
' matches the code returned by SetShikuchosonCode. A ShinkokuKbn of "1" in the basic info row
' decides how the two Warigaku2 boxes behave and which filing-basis date fields and labels
' SetDataChihoBasicInfo fills. GetData runs the write-back methods only when not setting data and
' a municipality is selected.
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsC20
    Inherits frmHtsTreePageBase

#Region "変数"
    '共通処理クラス
#End Region

#Region "データ設定処理"
    Private Sub SetDataBasicInfo()
        ' An empty basic info table leaves every control on this page as it was, including the
        ' calculation period.
        If 0 < ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Count Then
            Dim Data As HtsBasicInfoData.M_HtsBasicInfoRow = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)

            HtsCommon.SetNValue(txtKimatsuShihonGassan, Data.NKimatsuShihonGassan)
            HtsCommon.SetNValue(txtKimatsuShihonGokei, Data.NKimatsuShihonTotal)

            ' A null ShinkokuKbn skips both the filing kind text and the Warigaku2 mode change, so
            ' those keep their earlier state.
            If Not Data.IsShinkokuKbnNull Then
                Select Case Data.ShinkokuKbn
                    Case "0"
                        Me.txtShinkokusho.Text = "確　　定"
                    Case "1"
                        Me.txtShinkokusho.Text = "修正確定"
                    Case "2"
                        Me.txtShinkokusho.Text = "中　　間"
                    Case Else
                        Me.txtShinkokusho.Text = ""
                End Select
                ' The same flag goes to SetRendoOnly and to ConvertKingakuFormat for both boxes,
                ' so mode and formats change together. It is True for every kind except "1": "0"
                ' or "2" gives True, "1" gives False.
                HtsCommon.SetRendoOnly(Me.txtNofuToukiHojinzeiWarigaku2, (Not Data.ShinkokuKbn = "1"))
                HtsCommon.SetRendoOnly(Me.txtNofuToukiKintoWarigaku2, (Not Data.ShinkokuKbn = "1"))
                Me.txtNofuToukiHojinzeiWarigaku2.Format = ConvertKingakuFormat(Me.txtNofuToukiHojinzeiWarigaku2.Format, (Not Data.ShinkokuKbn = "1"))
                Me.txtNofuToukiHojinzeiWarigaku2.DisplayFormat = ConvertKingakuFormat(Me.txtNofuToukiHojinzeiWarigaku2.DisplayFormat, (Not Data.ShinkokuKbn = "1"))
                Me.txtNofuToukiKintoWarigaku2.Format = ConvertKingakuFormat(Me.txtNofuToukiKintoWarigaku2.Format, (Not Data.ShinkokuKbn = "1"))
                Me.txtNofuToukiKintoWarigaku2.DisplayFormat = ConvertKingakuFormat(Me.txtNofuToukiKintoWarigaku2.DisplayFormat, (Not Data.ShinkokuKbn = "1"))
            End If
            HtsCommon.SetNValue(txtCalcKikanFrom, Data.NChukanCalcDateFrom)
            HtsCommon.SetNValue(txtCalcKikanTo, Data.NChukanCalcDateTo)
            Data = Nothing
        End If
    End Sub
    Private Sub SetDataCmmKomonsakiInfo()
        If 0 < ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Count Then
            Dim Data As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0)
            HtsCommon.SetNValue(txtTelNo2, Data.NKanyoZeirishiTel)
            HtsCommon.SetNValue(txtShihonShutsushiKingaku, Data.NShihonkin)
            HtsCommon.SetNValue(txtShihonTsumitateKingaku, Data.NShihonTsumitatekin)
            ' Only a non-null True flag gives 青色. A null or False flag shows 白色.
            If Not Data.IsAoiroShinkokuKbnNull AndAlso Data.AoiroShinkokuKbn Then
                txtHojinShinkokuShurui.Text = "青色"
            Else
                txtHojinShinkokuShurui.Text = "白色"
            End If
            Data = Nothing
        End If
    End Sub
    Private Sub SetDataChihoBasicInfo()
        If 0 < ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
            Dim Data As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow = ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)

            ' When the flag is False, the address shown is Address1 followed directly by Address2
            ' from the first advisor info row. When it is True, the stored address is shown.
            If Not Data.HojinNozeichiAddress2Kbn Then
                HtsCommon.SetNValue(txtHojinNozeichiAddress2, ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Address1 + ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Address2)
            Else
                HtsCommon.SetNValue(txtHojinNozeichiAddress2, Data.NHojinNozeichiAddress2)
            End If

            ' A null or False flag marks the field Manual, and True marks it Auto. The state is
            ' set before the value is written.
            If Not Data.IsKimatsuShihontoKbnNull AndAlso Data.KimatsuShihontoKbn Then
                SetResultTextState(txtKimatsuShihonto, UIUtil.TextState.Auto)
            Else
                SetResultTextState(txtKimatsuShihonto, UIUtil.TextState.Manual)
            End If
            HtsCommon.SetNValue(txtKimatsuShihonto, Data.NKimatsuShihonto)
            HtsCommon.SetNValue(txtShitoHitokuKingaku1, Data.NKazeiStandardShitohitokuZeigaku)
            HtsCommon.SetNValue(txtShitoHitokuKingaku2, Data.NKazeiStandardZeigaku)
            HtsCommon.SetNValue(txtHojinzeigakuTokubetsuKojo, Data.NKazeiStandardSpecialKojoGaku)
            HtsCommon.SetNValue(txtKanpuHojinzeigakuKojo, Data.NKazeiStandardKampuKojoGaku)

            ' A null flag is shown as 無, the same as False.
            If Not Data.IsShinkokuEnchoHojinKbnNull AndAlso Data.ShinkokuEnchoHojinKbn Then
                txtShinkokuKigenEntyoShobunUmu.Text = "有"
            Else
                txtShinkokuKigenEntyoShobunUmu.Text = "無"
            End If

            Dim dataJigyoNendoTo As String = String.Empty
            Dim dataShuseiShinkokuEra As String = String.Empty
            ' The filing kind comes from the first basic info row, not from the local government
            ' row. Only kind "1" fills any filing-basis dates, and every other kind clears all
            ' seven fields.
            If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn = "1" Then
                Dim util As New DateUtil
                With New JapaneseEra
                    '修正申告
                    If Data.ShinkokuKisoKbn <> "0" AndAlso Data.ShinkokuKisoKbn <> "1" Then

                        ' This branch covers ShinkokuKisoKbn values other than "0" and "1". It
                        ' empties the first date set and fills the second date set, whose era name
                        ' goes to the second label.
                        txtShuseiShinkokuKisoDateYear.Clear()
                        txtShuseiShinkokuKisoDateMonth.Clear()
                        txtShuseiShinkokuKisoDateDay.Clear()

                        dataShuseiShinkokuEra = New DateUtil().GetEraName(NullReplace.NInt(Data.NShinkokuKisoEra))
                        txtShinkokuKisoDateYear.DBValue = Data.NShinkokuKisoYear
                        txtShinkokuKisoDateMonth.DBValue = Data.NShinkokuKisoMonth
                        txtShinkokuKisoDateDay.DBValue = Data.NShinkokuKisoDay

                        ' Example: with kind "1" and ShinkokuKisoKbn "3", the text shows 決定, the
                        ' second date set is filled, and label 1 falls back to the default era. An
                        ' unlisted value such as "5" still fills the dates but clears the text.
                        Select Case Data.ShinkokuKisoKbn
                            Case "2"
                                HtsCommon.SetNValue(txtShinkokuKisoKbn, "更正")
                            Case "3"
                                HtsCommon.SetNValue(txtShinkokuKisoKbn, "決定")
                            Case "4"
                                HtsCommon.SetNValue(txtShinkokuKisoKbn, "再更正")
                            Case Else
                                txtShinkokuKisoKbn.Clear()
                        End Select
                        txtShinkokuKisoKbn.IsEqualizeText = True

                    ElseIf Data.ShinkokuKisoKbn = "1" Then
                        ' With ShinkokuKisoKbn "1", the row's era is used for the first label and
                        ' the first date set is filled. The second date set and its kind text are
                        ' cleared.
                        dataJigyoNendoTo = New DateUtil().GetEraName(NullReplace.NInt(Data.NShinkokuKisoEra))

                        txtShuseiShinkokuKisoDateYear.DBValue = Data.NShinkokuKisoYear
                        txtShuseiShinkokuKisoDateMonth.DBValue = Data.NShinkokuKisoMonth
                        txtShuseiShinkokuKisoDateDay.DBValue = Data.NShinkokuKisoDay

                        txtShinkokuKisoDateYear.Clear()
                        txtShinkokuKisoDateMonth.Clear()
                        txtShinkokuKisoDateDay.Clear()
                        txtShinkokuKisoKbn.Clear()
                    Else
                        ' This is ShinkokuKisoKbn "0": both date sets and the kind text are
                        ' emptied and neither era is taken from the row.
                        txtShuseiShinkokuKisoDateYear.Clear()
                        txtShuseiShinkokuKisoDateMonth.Clear()
                        txtShuseiShinkokuKisoDateDay.Clear()


                        txtShinkokuKisoDateYear.Clear()
                        txtShinkokuKisoDateMonth.Clear()
                        txtShinkokuKisoDateDay.Clear()

                        txtShinkokuKisoKbn.Clear()
                    End If
                End With
            Else
                ' Filing kinds other than "1" use no filing-basis dates, so everything is cleared.
                txtShuseiShinkokuKisoDateYear.Clear()
                txtShuseiShinkokuKisoDateMonth.Clear()
                txtShuseiShinkokuKisoDateDay.Clear()


                txtShinkokuKisoDateYear.Clear()
                txtShinkokuKisoDateMonth.Clear()
                txtShinkokuKisoDateDay.Clear()

                txtShinkokuKisoKbn.Clear()
            End If
            ' If no era was taken from the row, each label falls back to HtsCommon.GetDefaultEra,
            ' so neither label is left without an era.
            If String.IsNullOrEmpty(dataJigyoNendoTo) Then
                dataJigyoNendoTo = HtsCommon.GetDefaultEra(UserContext)
            End If
            Me.lblShinkokuKiso2.Text = String.Format("１．法人税の{0}", dataJigyoNendoTo)
            If String.IsNullOrEmpty(dataShuseiShinkokuEra) Then
                dataShuseiShinkokuEra = HtsCommon.GetDefaultEra(UserContext)
            End If
            Me.lblShinkokuKiso4.Text = String.Format("２．法人税の{0}", dataShuseiShinkokuEra)

            Data = Nothing
        End If
    End Sub
    Private Sub SetCboShichosonName()
        ' Clearing first keeps repeated calls from adding duplicates.
        cboShichosonName.Items.Clear()
        With ShinkokushoInputData.HtsC20MeisaiData
            ' Items are added in row order, so item i always names row i. An empty table leaves
            ' the combo empty, and its SelectedIndex then stays below zero.
            For i As Integer = 0 To .M_HtsC20Meisai.Count - 1
                If 0 < .M_HtsC20Meisai.Count Then
                    cboShichosonName.Items.Add(.M_HtsC20Meisai(i).ShichosonName)
                End If
            Next
        End With
    End Sub
    Private Sub SetDataCmmKomonsakiKeiriTantosha()
        If 0 < ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count Then
            Dim Data As CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantoshaRow = ShinkokushoInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha(0)
            Data = Nothing
        End If
    End Sub
    Private Sub SetDataHtsC20JigyoshoMeisai()
        Dim cnt As Integer = 0
        Dim jugyosyoCnt As Integer = 0
        Dim i As Integer
        ' All eight slots are blanked first, so nothing from a previously shown municipality
        ' remains when fewer rows match.
        For i = 0 To 7
            Me.txtKbn(i).Text = ""
            txtKuCode(i).Text = ""
            txtGetsusu(i).Text = ""
            txtJugyoinsu(i).Text = ""
            txtKintoWarigaku(i).Text = ""
        Next

        ' Only office rows whose ShikuchosonCode equals this code are shown.
        Dim code As String = SetShikuchosonCode()

        With ShinkokushoInputData.HtsC20JigyoshoMeisaiData
            If 0 < .M_HtsC20JigyoshoMeisai.Count Then
                For cnt = 0 To .M_HtsC20JigyoshoMeisai.Count - 1
                    ' Matching rows are packed into consecutive slots from 0 in table order.
                    ' Example: rows coded A, B, A with code A put rows 0 and 2 into slots 0 and 1.
                    If .M_HtsC20JigyoshoMeisai(cnt).ShikuchosonCode = code Then
                        With .M_HtsC20JigyoshoMeisai(cnt)
                            HtsCommon.SetNValue(Me.txtKbn(jugyosyoCnt), .NKuName)
                            HtsCommon.SetNValue(txtKuCode(jugyosyoCnt), .NKuCode)
                            HtsCommon.SetNValue(txtGetsusu(jugyosyoCnt), .NTsuki)
                            HtsCommon.SetNValue(txtJugyoinsu(jugyosyoCnt), .NJugyosha)
                            Dim txt As Framework.UI.JalnorexResultNumericEditor = txtKintoWarigaku(jugyosyoCnt)
                            HtsCommon.SetNValue(txt, .NKintowariGaku)
                            ' The row's KintowariGakuKbn is copied to the amount box's IsOverWrite
                            ' property right after its value is set.
                            txt.IsOverWrite = .KintowariGakuKbn
                            jugyosyoCnt += 1
                        End With
                    End If
                Next
            End If
        End With
    End Sub
    Private Sub SetDataHtsB010Common()
        ' An empty table leaves the three date controls unchanged.
        If 0 < ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common.Count Then
            Dim Data As HtsB010CommonData.M_HtsB010CommonRow = ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0)
            HtsCommon.SetNValue(txtKessanKakuteiDate, Data.NKessanKakuteiDate)
            HtsCommon.SetNValue(txtKaisaniDate, Data.NKaisaniDate)
            HtsCommon.SetNValue(txtZanyoZaisamBumpaiDate, Data.NZanyoZaisamBumpaiDate)
            Data = Nothing
        End If
    End Sub
    Private Sub SetDataB05x01()
        ' Both header capital amounts come from the first HtsB05x01 row.
        With ShinkokushoInputData.HtsB05x01Data.M_HtsB05x01(0)
            HtsCommon.SetNValue(txtHeadKimatsuShihonKingaku, .NShihonShusshiSashihikiTsumitate)
            HtsCommon.SetNValue(txtHeadKimatsuKobetsuShihonKingaku, .NShihonSashihikiTsumitate)
        End With
    End Sub
    Private Sub SetDataCmmKomonsakiShoriKbn()
        ' The fiscal year range comes from the signed-in advisor context rather than from any form
        ' table.
        HtsCommon.SetNValue(txtJigyoNendoFrom, UserContext.Komonsaki.FromJigyoNendo)
        HtsCommon.SetNValue(txtJigyoNendoTo, UserContext.Komonsaki.ToJigyoNendo)
    End Sub
#End Region

#Region "データ取得処理"

    '''<summary>データ取得</summary>
    Private Sub GetData()

        ' Nothing is read back while IsSettingData is set.
        If IsSettingData Then
            Return
        End If

        ' A SelectedIndex of -1 means no municipality is chosen, for example when the combo is
        ' empty. In that case none of the four reads run.
        If Not Me.cboShichosonName.SelectedIndex < 0 Then

            '表・明細単位に行う
            Call GetDataHtsC20Meisai()
            ' The four reads run in a fixed order: the meisai table, then the office detail rows,
            ' then the common B010 data, then the local government basic info.
            Call GetDataHtsC20JigyoshoMeisai()
            Call GetDataHtsB010Common()
            Call GetDataChihoBasicInfo()

        End If
    End Sub

#End Region

End Class
