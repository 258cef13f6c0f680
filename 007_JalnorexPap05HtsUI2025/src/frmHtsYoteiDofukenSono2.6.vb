' Fills the result text boxes on this page from one of two sources, and pads phone numbers into
' fixed-width slots. SetResultTextData picks the field to fill by the control's Name. When
' isOverWrite is False, values come from the fields ending in Rendo, the first client info row and
' FwkKomonsakiUtil. When it is True, values come from fields stored on the same row. Phone parts
' are joined with dashes and passed through FormatTel, and while IsSettingData is True the chosen
' mode is also written to the control's IsOverWrite.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsYoteiDofukenSono2
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    '設定済みフラグ

    '前回表示時Index

    'テキストボックスの値をセット
    Private Sub SetResultTextData(ByVal resultControl As System.Windows.Forms.Control,
                                  ByVal isOverWrite As Boolean)

        '申告書作成予定結果情報
        With Me.ShinkokushoYoteiInputData
            ' Both branches read from this row, chosen by PreIndex, so PreIndex must be a valid
            ' index into the table before this method is called.
            Dim dt1Row =
               .HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2(Me.PreIndex)
            ' Only the first client info row is used, so that table must hold at least one row. It
            ' supplies names, furigana, business type and the accountant phone when not
            ' overwriting.
            Dim c As Data2025.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow =
                .CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0)
            ' The accounting staff table may be empty, so the two staff cases below check its row
            ' count before reading row 0.
            Dim dtCmmKomonsakiKeiriTantosha As Data2025.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantoshaDataTable =
                .CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha

            ' False takes linked or master values; True takes the values already held on dt1Row
            ' for this page.
            If isOverWrite = False Then
                ' Matching is by control Name, so a control whose name is not listed leaves its
                ' value unchanged, though its IsOverWrite flag below is still set.
                Select Case resultControl.Name
                    Case txtHeadAddress1.Name
                        SetNValue(txtHeadAddress1, dt1Row.NSheitenAddressJigyosyoRendo)
                    Case txtHeadAddress2.Name
                        SetNValue(txtHeadAddress2, dt1Row.NHontenAddressJigyosyoRendo)
                    Case txtHeadTel.Name
                        ' The three linked phone parts are joined with two dashes so FormatTel can
                        ' split them back into three slots; for example 03, 1234 and 5678 give
                        ' 03-1234-5678.
                        Dim tel As String = NStr(dt1Row.NNozeichiTelShigaiRendo) + "-" + NStr(dt1Row.NNozeichiTelShinaiRendo) + "-" + NStr(dt1Row.NNozeichiTelBangoRendo)
                        SetNValue(txtHeadTel, FormatTel(tel))
                    Case txtHeadHojinFuri.Name
                        SetNValue(txtHeadHojinFuri, c.NKomonsakiNameFurigana)
                    Case txtHeadHojin.Name
                        SetNValue(txtHeadHojin, c.NKomonsakiName)
                    Case txtHeadDaiFuri.Name
                        SetNValue(txtHeadDaiFuri, c.NDaihyoshaNameFurigana)
                    Case txtHeadDaiName.Name
                        SetNValue(txtHeadDaiName, c.NDaihyoshaName)
                    Case txtKeiriSekininshaFurigana.Name
                        ' With no staff rows the box is cleared directly instead of reading a row
                        ' that does not exist.
                        If 0 < dtCmmKomonsakiKeiriTantosha.Rows.Count Then
                            SetNValue(txtKeiriSekininshaFurigana, dtCmmKomonsakiKeiriTantosha(0).NKeiriTantoshaNameFurigana)
                        Else
                            txtKeiriSekininshaFurigana.Text = String.Empty
                        End If
                    Case txtHeadKeiriName.Name
                        If 0 < dtCmmKomonsakiKeiriTantosha.Rows.Count Then
                            SetNValue(txtHeadKeiriName, dtCmmKomonsakiKeiriTantosha(0).NKeiriTantoshaName)
                        Else
                            txtHeadKeiriName.Text = String.Empty
                        End If
                    Case txtHeadShumoku.Name
                        ' The business type is cut to the box's MaxLength; Strings.Left returns
                        ' the whole text when it is already shorter.
                        SetNValue(txtHeadShumoku, Strings.Left(c.NJigyoShumoku.ToString, txtHeadShumoku.MaxLength))
                    ' The D1, D3, special tax and Tominzei amounts read the same dt1Row fields in
                    ' both branches, so the mode only changes the header and preparer fields.
                    Case txtD1ShotokuWarigaku.Name
                        SetNValue(txtD1ShotokuWarigaku, dt1Row.ND1ShotokuWarigaku)
                    Case txtD1FukakachiWarigaku.Name
                        SetNValue(txtD1FukakachiWarigaku, dt1Row.ND1FukakachiWarigaku)
                    Case txtD1ShihonWarigaku.Name
                        SetNValue(txtD1ShihonWarigaku, dt1Row.ND1ShihonWarigaku)
                    Case txtD3ShotokuWarigaku.Name
                        SetNValue(txtD3ShotokuWarigaku, dt1Row.ND3ShotokuWarigaku)
                    Case txtD3FukakachiWarigaku.Name
                        SetNValue(txtD3FukakachiWarigaku, dt1Row.ND3FukakachiWarigaku)
                    Case txtD3ShihonWarigaku.Name
                        SetNValue(txtD3ShihonWarigaku, dt1Row.ND3ShihonWarigaku)
                    Case txtD3ShunyuWarigaku.Name
                        SetNValue(txtD3ShunyuWarigaku, dt1Row.ND3ShunyuWarigaku)
                    Case txtTokubetsuzeigaku.Name
                        SetNValue(txtTokubetsuzeigaku, dt1Row.NTokubetsuzeigaku)
                    Case txtTominzeiYoteiShinkoku.Name
                        SetNValue(txtTominzeiYoteiShinkoku, dt1Row.NTominzeiYoteiShinkoku)
                    Case txtTominzeiKintowariCalc.Name
                        SetNValue(txtTominzeiKintowariCalc, dt1Row.NTominzeiKintowariCalc)
                    Case txtJimushoName.Name
                        ' The office and accountant names come from FwkKomonsakiUtil using the
                        ' current UserContext, not from the row.
                        SetNValue(txtJimushoName, FwkKomonsakiUtil.GetKomonsakiJimushoName(UserContext))
                    Case txtZeirishiName.Name
                        SetNValue(txtZeirishiName, FwkKomonsakiUtil.GetKomonsakiZeirishiName(UserContext))
                    Case txtKanyoZeirishiTel.Name
                        SetNValue(txtKanyoZeirishiTel, c.NKanyoZeirishiTel)

                End Select
            Else
                ' Overwrite mode reads every field from dt1Row, including the staff names, so no
                ' empty-table check is made here.
                Select Case resultControl.Name
                    Case txtHeadAddress1.Name
                        SetNValue(txtHeadAddress1, dt1Row.NSheitenAddress)
                    Case txtHeadAddress2.Name
                        SetNValue(txtHeadAddress2, dt1Row.NHontenAddress)
                    Case txtHeadTel.Name
                        ' The parts are joined the same way as above, but from the stored phone
                        ' parts instead of the linked ones.
                        Dim tel As String = NStr(dt1Row.NNozeichiTelShigai) + "-" + NStr(dt1Row.NNozeichiTelShinai) + "-" + NStr(dt1Row.NNozeichiTelBango)
                        SetNValue(txtHeadTel, FormatTel(tel))
                    Case txtHeadHojinFuri.Name
                        SetNValue(txtHeadHojinFuri, dt1Row.NHojinFurigana)
                    Case txtHeadHojin.Name
                        SetNValue(txtHeadHojin, dt1Row.NHojinName)
                    Case txtHeadDaiFuri.Name
                        SetNValue(txtHeadDaiFuri, dt1Row.NDaihyoshaFurigana)
                    Case txtHeadDaiName.Name
                        SetNValue(txtHeadDaiName, dt1Row.NDaihyoshaName)
                    Case txtKeiriSekininshaFurigana.Name
                        SetNValue(txtKeiriSekininshaFurigana, dt1Row.NKeiriSekininshaFurigana)
                    Case txtHeadKeiriName.Name
                        SetNValue(txtHeadKeiriName, dt1Row.NKeiriSekininshaName)
                    Case txtHeadShumoku.Name
                        SetNValue(txtHeadShumoku, dt1Row.NJigyoShumoku)
                    Case txtD1ShotokuWarigaku.Name
                        SetNValue(txtD1ShotokuWarigaku, dt1Row.ND1ShotokuWarigaku)
                    Case txtD1FukakachiWarigaku.Name
                        SetNValue(txtD1FukakachiWarigaku, dt1Row.ND1FukakachiWarigaku)
                    Case txtD1ShihonWarigaku.Name
                        SetNValue(txtD1ShihonWarigaku, dt1Row.ND1ShihonWarigaku)
                    Case txtD3ShotokuWarigaku.Name
                        SetNValue(txtD3ShotokuWarigaku, dt1Row.ND3ShotokuWarigaku)
                    Case txtD3FukakachiWarigaku.Name
                        SetNValue(txtD3FukakachiWarigaku, dt1Row.ND3FukakachiWarigaku)
                    Case txtD3ShihonWarigaku.Name
                        SetNValue(txtD3ShihonWarigaku, dt1Row.ND3ShihonWarigaku)
                    Case txtD3ShunyuWarigaku.Name
                        SetNValue(txtD3ShunyuWarigaku, dt1Row.ND3ShunyuWarigaku)
                    Case txtTokubetsuzeigaku.Name
                        SetNValue(txtTokubetsuzeigaku, dt1Row.NTokubetsuzeigaku)
                    Case txtTominzeiYoteiShinkoku.Name
                        SetNValue(txtTominzeiYoteiShinkoku, dt1Row.NTominzeiYoteiShinkoku)
                    Case txtTominzeiKintowariCalc.Name
                        SetNValue(txtTominzeiKintowariCalc, dt1Row.NTominzeiKintowariCalc)
                    Case txtJimushoName.Name
                        SetNValue(txtJimushoName, dt1Row.NHtsJimushoName)
                    Case txtZeirishiName.Name
                        SetNValue(txtZeirishiName, dt1Row.NKanyoZeirishiName)
                    Case txtKanyoZeirishiTel.Name
                        SetNValue(txtKanyoZeirishiTel, dt1Row.NKanyoZeirishiTel)
                End Select
            End If
            ' The mode is pushed onto the control only while IsSettingData is True; other calls
            ' change only the displayed value.
            If Me.IsSettingData = True Then
                ' Only these three editor types receive IsOverWrite; any other control gets its
                ' value but no flag.
                If TypeOf (resultControl) Is Framework.UI.JalnorexResultTextEditor Then
                    TryCast(resultControl, Framework.UI.JalnorexResultTextEditor).IsOverWrite = isOverWrite
                ElseIf TypeOf (resultControl) Is Framework.UI.JalnorexResultNumericEditor Then
                    TryCast(resultControl, Framework.UI.JalnorexResultNumericEditor).IsOverWrite = isOverWrite
                ElseIf TypeOf (resultControl) Is JalnorexTelEditor Then
                    TryCast(resultControl, Framework.UI.JalnorexTelEditor).IsOverWrite = isOverWrite
                End If
            End If
        End With

    End Sub

    ''' <summary>
    ''' Pads each dash-separated part with trailing spaces to a fixed width: 5 for the first part
    ''' and 4 for the second and third, keeping the dashes. For example, 03-1234-5678 becomes "03
    ''' -1234-5678", with three spaces after 03.
    ''' </summary>
    Public Function FormatTel(ByVal tel As String) As String
        ' ret starts as Nothing; VB string concatenation treats Nothing as empty, so the first +=
        ' still yields plain text.
        Dim ret As String
        Dim separator As String = "-"
        Dim sep As Char() = separator.ToCharArray()

        ' Only parts(0) to parts(2) are read, so tel needs at least two dashes; SetResultTextData
        ' always supplies two, and any further parts are ignored.
        Dim parts As String() = tel.Split(sep)

        ' A part longer than its slot matches none of these checks and adds nothing, so only the
        ' dash remains for that slot; a six-character first part gives a result that starts with
        ' "-".
        If parts(0).Length = 5 Then ret += parts(0)
        If parts(0).Length = 4 Then
            ret += parts(0)
            ret += " "
        End If
        If parts(0).Length = 3 Then
            ret += parts(0)
            ret += "  "
        End If
        If parts(0).Length = 2 Then
            ret += parts(0)
            ret += "   "
        End If
        If parts(0).Length = 1 Then
            ret += parts(0)
            ret += "    "
        End If
        ' An empty first part becomes five spaces, which keeps the dashes in the same columns when
        ' a part is blank.
        If parts(0).Length = 0 Then ret += "     "
        ret += "-"

        ' The second slot is four wide, so a 2-character part gets two trailing spaces, for
        ' example "12  ".
        If parts(1).Length = 4 Then ret += parts(1)
        If parts(1).Length = 3 Then
            ret += parts(1)
            ret += " "
        End If
        If parts(1).Length = 2 Then
            ret += parts(1)
            ret += "  "
        End If
        If parts(1).Length = 1 Then
            ret += parts(1)
            ret += "   "
        End If
        If parts(1).Length = 0 Then ret += "    "
        ret += "-"

        ' The third slot uses the same widths as the second and is not followed by a dash, so a
        ' result with every part in range is 15 characters long.
        If parts(2).Length = 4 Then ret += parts(2)
        If parts(2).Length = 3 Then
            ret += parts(2)
            ret += " "
        End If
        If parts(2).Length = 2 Then
            ret += parts(2)
            ret += "  "
        End If
        If parts(2).Length = 1 Then
            ret += parts(2)
            ret += "   "
        End If
        If parts(2).Length = 0 Then ret += "    "

        ' If every part is too long for its slot, the result is just "--".
        Return ret
    End Function

End Class
