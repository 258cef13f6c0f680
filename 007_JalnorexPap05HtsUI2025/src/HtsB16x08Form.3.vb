' Part of frmHtsB16x08 that moves data between the M_HtsB16x08 rows of
' ShinkokushoInputData.HtsB16x08Data and the form's controls. SetDataB16x08x walks the rows in
' collection order and takes the rounding code from the first row only. It routes each row by its
' MeisaiID to one of six numbered sets of text boxes: ID 0 fills the controls ending in 6, and ID
' 5 fills those ending in 1. Amounts are written through SetNValue, and several controls also get
' their IsOverWrite flag from the row's matching Kbn column. GetData does nothing while
' IsSettingData is True and otherwise calls GetDataB16x08x.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Gsk.Data

Partial Public Class frmHtsB16x08
    Inherits frmHtsTreePageBase

    ''' <summary>データセット⇒画面の編集</summary>
    Private Sub SetDataB16x08x()
        ' rwC is the position in the row collection, not the MeisaiID, and the code tests the two
        ' separately.
        Dim rwC As Integer = 0
        ' Every value below is read through this With block, so the controls are filled only from
        ' ShinkokushoInputData.HtsB16x08Data. If M_HtsB16x08 has no rows the loop body never runs,
        ' and every control, cboHasu included, keeps whatever it showed before.
        With ShinkokushoInputData.HtsB16x08Data
            ' The loop runs from 0 to Count - 1 in collection order, so the rounding code comes
            ' from the first stored row even when that row's MeisaiID is not 0.
            For rwC = 0 To .M_HtsB16x08.Count - 1
                With .M_HtsB16x08(rwC)
                    ' MeisaiID picks the column of controls a row fills. An ID outside 0 to 5
                    ' matches no Case and the row's values are not shown. If two rows share an ID,
                    ' the later row overwrites the controls the earlier one filled.
                    Dim meiID As Integer = .MeisaiID
                    ' 先頭行のみ
                    If rwC = 0 Then

                        ' 端数処理区分
                        If .IsRoundKbnNull() Then
                            ' A null RoundKbn sets the combo text to empty instead of choosing an
                            ' item. The RoundKbn of later rows is never looked at.
                            cboHasu.Text = ""
                        Else
                            ' Each code string selects the combo item at the same position, so "2"
                            ' selects index 2. A code other than "0", "1" or "2" matches no Case
                            ' and leaves the current selection as it was.
                            Select Case .RoundKbn
                                Case "0"
                                    cboHasu.SelectedIndex = 0
                                Case "1"
                                    cboHasu.SelectedIndex = 1
                                Case "2"
                                    cboHasu.SelectedIndex = 2
                            End Select
                        End If

                    End If
                    ''''''''''''''''''''''''''''''''''''''''''''''''''
                    '' 1〜6年前
                    ''''''''''''''''''''''''''''''''''''''''''''''''''
                    Select Case meiID
                        ' MeisaiID 0 is the year just before and fills the controls with suffix 6.
                        ' Unlike IDs 1 to 5, it sets no JigyoNendo or RenketsuJigyoNendo box, so
                        ' any year values in this row are not shown.
                        Case 0
                            '1年前
                            '取得価額の額の計
                            SetNValue(txtShutokuKagakuGokei6, .NShutokuKingakuTotal)
                            '左記の額を５２によって除して得た額に償却をした月数
                            SetNValue(txtTogetsuTukisu6, .NTokiTsuki)
                            ' IsOverWrite is copied straight from the Kbn column beside each
                            ' overridable amount. Fields with no Kbn column, such as the
                            ' acquisition total, the amount booked this period, the carried-in
                            ' shortfall and the two ZenkiShokyaku values, get no flag set here.
                            txtTogetsuTukisu6.IsOverWrite = .TokiTsukiKbn
                            '５４に掲げる金額の５６に掲げる金額を控除した額
                            SetNValue(txtTokibunSonkinSannyuGendo6, .NSonkinSannyuLimit)
                            txtTokibunSonkinSannyuGendo6.IsOverWrite = .SonkinSannyuLimitKbn
                            '当期分の損金経理をした普通償却額又は特別償却額
                            SetNValue(txtTokibunSonkinKeiriGaku6, .NSonkinKeiriGaku)
                            '５５に掲げる金額の不足額
                            SetNValue(txtSonkinSannyuFusokuGaku6, .NSonkinSannyuFusokuGaku)
                            txtSonkinSannyuFusokuGaku6.IsOverWrite = .SonkinSannyuFusokuGakuKbn
                            '５５に掲げる金額からその年に繰入れをした特別償却準備金の金額を減算し
                            '　その額がある場合におけるその超える額
                            SetNValue(txtSonkinSannyuGendoChokaGaku6, .NSonkinSannyuChokaGaku)
                            txtSonkinSannyuGendoChokaGaku6.IsOverWrite = .SonkinSannyuChokaGakuKbn
                            '前期から繰り越された償却不足額
                            SetNValue(txtZenkiKurikoshi6, .NZenkiKurikoshiGaku)
                            '当期の償却限度額
                            SetNValue(txtTokiSonkinNinyoGaku6, .NTokiSonkinNinyoGaku)
                            txtTokiSonkinNinyoGaku6.IsOverWrite = .TokiSonkinNinyoGakuKbn
                            '翌期に繰り越す償却不足額
                            SetNValue(txtYokuKiKurikoshiGaku6, .NYokukiKurikoshiGaku)
                            txtYokuKiKurikoshiGaku6.IsOverWrite = .YokukiKurikoshiGakuKbn
                            ' 控除不足額の繰入れの計算で使う額
                            SetNValue(txtZenkiShokyakuGaku6, .NZenkiShokyakuGaku)
                            ' 控除不足額の繰入れの計算で使う月数
                            SetNValue(txtZenkiShokyakuTuki6, .NZenkiShokyakuTsuki)
                        ' Every ID other than 0 goes through this nested Select. IDs 1 to 5 map in
                        ' reverse to suffixes 5 down to 1, so the suffix is 6 minus MeisaiID; for
                        ' example ID 3, four years before, fills the controls ending in 3.
                        Case Else
                            Select Case meiID
                                Case 1
                                    '2年前
                                    SetNValue(txtJigyoNendo5, .NJigyoNendoFrom)
                                    ' The row's JigyoNendoFrom went to the JigyoNendo box just
                                    ' above, and JigyoNendoTo goes to the RenketsuJigyoNendo box
                                    ' of the same column.
                                    SetNValue(txtRenketsuJigyoNendo5, .NJigyoNendoTo)
                                    ' From here the block repeats the ID 0 block field for field,
                                    ' with the same amounts given IsOverWrite flags. All six
                                    ' columns are filled in one matching order and differ only in
                                    ' the control suffix.
                                    SetNValue(txtShutokuKagakuGokei5, .NShutokuKingakuTotal)
                                    SetNValue(txtTogetsuTukisu5, .NTokiTsuki)
                                    txtTogetsuTukisu5.IsOverWrite = .TokiTsukiKbn
                                    SetNValue(txtTokibunSonkinSannyuGendo5, .NSonkinSannyuLimit)
                                    txtTokibunSonkinSannyuGendo5.IsOverWrite = .SonkinSannyuLimitKbn
                                    SetNValue(txtTokibunSonkinKeiriGaku5, .NSonkinKeiriGaku)
                                    SetNValue(txtSonkinSannyuFusokuGaku5, .NSonkinSannyuFusokuGaku)
                                    txtSonkinSannyuFusokuGaku5.IsOverWrite = .SonkinSannyuFusokuGakuKbn
                                    SetNValue(txtSonkinSannyuGendoChokaGaku5, .NSonkinSannyuChokaGaku)
                                    txtSonkinSannyuGendoChokaGaku5.IsOverWrite = .SonkinSannyuChokaGakuKbn
                                    SetNValue(txtZenkiKurikoshi5, .NZenkiKurikoshiGaku)
                                    SetNValue(txtTokiSonkinNinyoGaku5, .NTokiSonkinNinyoGaku)
                                    txtTokiSonkinNinyoGaku5.IsOverWrite = .TokiSonkinNinyoGakuKbn
                                    SetNValue(txtYokuKiKurikoshiGaku5, .NYokukiKurikoshiGaku)
                                    txtYokuKiKurikoshiGaku5.IsOverWrite = .YokukiKurikoshiGakuKbn
                                    SetNValue(txtZenkiShokyakuGaku5, .NZenkiShokyakuGaku)
                                    SetNValue(txtZenkiShokyakuTuki5, .NZenkiShokyakuTsuki)

                                ' Three years before, filling suffix 4 with the same fields and
                                ' flags as the block above.
                                Case 2
                                    '3年前
                                    SetNValue(txtJigyoNendo4, .NJigyoNendoFrom)
                                    SetNValue(txtRenketsuJigyoNendo4, .NJigyoNendoTo)
                                    SetNValue(txtShutokuKagakuGokei4, .NShutokuKingakuTotal)
                                    SetNValue(txtTogetsuTukisu4, .NTokiTsuki)
                                    txtTogetsuTukisu4.IsOverWrite = .TokiTsukiKbn
                                    SetNValue(txtTokibunSonkinSannyuGendo4, .NSonkinSannyuLimit)
                                    txtTokibunSonkinSannyuGendo4.IsOverWrite = .SonkinSannyuLimitKbn
                                    SetNValue(txtTokibunSonkinKeiriGaku4, .NSonkinKeiriGaku)
                                    SetNValue(txtSonkinSannyuFusokuGaku4, .NSonkinSannyuFusokuGaku)
                                    txtSonkinSannyuFusokuGaku4.IsOverWrite = .SonkinSannyuFusokuGakuKbn
                                    SetNValue(txtSonkinSannyuGendoChokaGaku4, .NSonkinSannyuChokaGaku)
                                    txtSonkinSannyuGendoChokaGaku4.IsOverWrite = .SonkinSannyuChokaGakuKbn
                                    SetNValue(txtZenkiKurikoshi4, .NZenkiKurikoshiGaku)
                                    SetNValue(txtTokiSonkinNinyoGaku4, .NTokiSonkinNinyoGaku)
                                    txtTokiSonkinNinyoGaku4.IsOverWrite = .TokiSonkinNinyoGakuKbn
                                    SetNValue(txtYokuKiKurikoshiGaku4, .NYokukiKurikoshiGaku)
                                    txtYokuKiKurikoshiGaku4.IsOverWrite = .YokukiKurikoshiGakuKbn
                                    SetNValue(txtZenkiShokyakuGaku4, .NZenkiShokyakuGaku)
                                    SetNValue(txtZenkiShokyakuTuki4, .NZenkiShokyakuTsuki)

                                ' Four years before, filling suffix 3.
                                Case 3
                                    '4年前
                                    SetNValue(txtJigyoNendo3, .NJigyoNendoFrom)
                                    SetNValue(txtRenketsuJigyoNendo3, .NJigyoNendoTo)
                                    SetNValue(txtShutokuKagakuGokei3, .NShutokuKingakuTotal)
                                    SetNValue(txtTogetsuTukisu3, .NTokiTsuki)
                                    txtTogetsuTukisu3.IsOverWrite = .TokiTsukiKbn
                                    SetNValue(txtTokibunSonkinSannyuGendo3, .NSonkinSannyuLimit)
                                    txtTokibunSonkinSannyuGendo3.IsOverWrite = .SonkinSannyuLimitKbn
                                    SetNValue(txtTokibunSonkinKeiriGaku3, .NSonkinKeiriGaku)
                                    SetNValue(txtSonkinSannyuFusokuGaku3, .NSonkinSannyuFusokuGaku)
                                    txtSonkinSannyuFusokuGaku3.IsOverWrite = .SonkinSannyuFusokuGakuKbn
                                    SetNValue(txtSonkinSannyuGendoChokaGaku3, .NSonkinSannyuChokaGaku)
                                    txtSonkinSannyuGendoChokaGaku3.IsOverWrite = .SonkinSannyuChokaGakuKbn
                                    SetNValue(txtZenkiKurikoshi3, .NZenkiKurikoshiGaku)
                                    SetNValue(txtTokiSonkinNinyoGaku3, .NTokiSonkinNinyoGaku)
                                    txtTokiSonkinNinyoGaku3.IsOverWrite = .TokiSonkinNinyoGakuKbn
                                    SetNValue(txtYokuKiKurikoshiGaku3, .NYokukiKurikoshiGaku)
                                    txtYokuKiKurikoshiGaku3.IsOverWrite = .YokukiKurikoshiGakuKbn
                                    SetNValue(txtZenkiShokyakuGaku3, .NZenkiShokyakuGaku)
                                    SetNValue(txtZenkiShokyakuTuki3, .NZenkiShokyakuTsuki)

                                ' Five years before, filling suffix 2.
                                Case 4
                                    '5年前
                                    SetNValue(txtJigyoNendo2, .NJigyoNendoFrom)
                                    SetNValue(txtRenketsuJigyoNendo2, .NJigyoNendoTo)
                                    SetNValue(txtShutokuKagakuGokei2, .NShutokuKingakuTotal)
                                    SetNValue(txtTogetsuTukisu2, .NTokiTsuki)
                                    txtTogetsuTukisu2.IsOverWrite = .TokiTsukiKbn
                                    SetNValue(txtTokibunSonkinSannyuGendo2, .NSonkinSannyuLimit)
                                    txtTokibunSonkinSannyuGendo2.IsOverWrite = .SonkinSannyuLimitKbn
                                    SetNValue(txtTokibunSonkinKeiriGaku2, .NSonkinKeiriGaku)
                                    SetNValue(txtSonkinSannyuFusokuGaku2, .NSonkinSannyuFusokuGaku)
                                    txtSonkinSannyuFusokuGaku2.IsOverWrite = .SonkinSannyuFusokuGakuKbn
                                    SetNValue(txtSonkinSannyuGendoChokaGaku2, .NSonkinSannyuChokaGaku)
                                    txtSonkinSannyuGendoChokaGaku2.IsOverWrite = .SonkinSannyuChokaGakuKbn
                                    SetNValue(txtZenkiKurikoshi2, .NZenkiKurikoshiGaku)
                                    SetNValue(txtTokiSonkinNinyoGaku2, .NTokiSonkinNinyoGaku)
                                    txtTokiSonkinNinyoGaku2.IsOverWrite = .TokiSonkinNinyoGakuKbn
                                    SetNValue(txtYokuKiKurikoshiGaku2, .NYokukiKurikoshiGaku)
                                    txtYokuKiKurikoshiGaku2.IsOverWrite = .YokukiKurikoshiGakuKbn
                                    SetNValue(txtZenkiShokyakuGaku2, .NZenkiShokyakuGaku)
                                    SetNValue(txtZenkiShokyakuTuki2, .NZenkiShokyakuTsuki)

                                ' ID 5 is the oldest year shown and fills the controls with suffix
                                ' 1. No Case exists above 5, so later years never reach the
                                ' screen.
                                Case 5
                                    '6年前
                                    SetNValue(txtJigyoNendo1, .NJigyoNendoFrom)
                                    SetNValue(txtRenketsuJigyoNendo1, .NJigyoNendoTo)
                                    SetNValue(txtShutokuKagakuGokei1, .NShutokuKingakuTotal)
                                    SetNValue(txtTogetsuTukisu1, .NTokiTsuki)
                                    txtTogetsuTukisu1.IsOverWrite = .TokiTsukiKbn
                                    SetNValue(txtTokibunSonkinSannyuGendo1, .NSonkinSannyuLimit)
                                    txtTokibunSonkinSannyuGendo1.IsOverWrite = .SonkinSannyuLimitKbn
                                    SetNValue(txtTokibunSonkinKeiriGaku1, .NSonkinKeiriGaku)
                                    SetNValue(txtSonkinSannyuFusokuGaku1, .NSonkinSannyuFusokuGaku)
                                    txtSonkinSannyuFusokuGaku1.IsOverWrite = .SonkinSannyuFusokuGakuKbn
                                    SetNValue(txtSonkinSannyuGendoChokaGaku1, .NSonkinSannyuChokaGaku)
                                    txtSonkinSannyuGendoChokaGaku1.IsOverWrite = .SonkinSannyuChokaGakuKbn
                                    SetNValue(txtZenkiKurikoshi1, .NZenkiKurikoshiGaku)
                                    SetNValue(txtTokiSonkinNinyoGaku1, .NTokiSonkinNinyoGaku)
                                    txtTokiSonkinNinyoGaku1.IsOverWrite = .TokiSonkinNinyoGakuKbn
                                    SetNValue(txtYokuKiKurikoshiGaku1, .NYokukiKurikoshiGaku)
                                    txtYokuKiKurikoshiGaku1.IsOverWrite = .YokukiKurikoshiGakuKbn
                                    SetNValue(txtZenkiShokyakuGaku1, .NZenkiShokyakuGaku)
                                    SetNValue(txtZenkiShokyakuTuki1, .NZenkiShokyakuTsuki)

                            End Select
                    End Select

                End With
            Next
        End With
    End Sub
    ''' <summary>データ取得の編集</summary>
    Private Sub GetData()
        ' While IsSettingData is True nothing is read back from the controls, so a call made in
        ' that state leaves the data untouched.
        If IsSettingData Then
            Exit Sub
        End If
        ' 8の2面 (償却不足額の損金算入に関する明細書)
        GetDataB16x08x()

    End Sub

End Class
