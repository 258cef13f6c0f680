' Shows one detail row of tax payment amounts in the form's detail area, sends edited values back
' to that row, and sets up the function-key footer. SetHtsJigyoListMeisai finds the row in
' JigyoListMeisaiData by the current UserContext office ID, client internal ID and a detail ID,
' and loads its amounts into the text boxes. It also puts that detail ID in txtMeisaiNo. GetData
' later reads txtMeisaiNo to find the same row again, so the row must be displayed before GetData
' runs. InitFunctionButton works on its own and fills only the footer.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.UI2025.HtsCommonvb2025
Imports Jalnorex.Pap05.Framework.UI
Partial Public Class frmHtsJigyoList
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsNoufuListTreePageBase

    '明細オーバーライト変更フラグ

#Region "明細エリア設定処理"

    ''' <summary>
    ''' 「明細情報」へ値をセットする
    ''' </summary>
    ''' <param name="meisaID">明細ID</param>
    ''' <remarks></remarks>
    Private Sub SetHtsJigyoListMeisai(ByVal meisaID As Integer)

        '明細情報がない場合は処理を行わない
        If JigyoListMeisaiData.M_HtsJigyoListMeisai.Count = 0 Then
            ' When the detail table has no rows, nothing on screen changes, and that includes
            ' txtMeisaiNo. The values from an earlier display stay, and so does an empty detail
            ' number, which GetHtsJigyoListMeisai checks for.
            Exit Sub
        End If

        '明細情報を取得
        Dim meisaiRow As HtsJigyoListMeisaiData.M_HtsJigyoListMeisaiRow

        ' The three-part key is office, client internal ID and detail ID, so the same detail ID
        ' under another client finds a different row. Each amount below goes through
        ' DecimalUtil.CutDecimal with the form's MaxValue and MinValue before it is set into its
        ' box.
        meisaiRow = JigyoListMeisaiData.M_HtsJigyoListMeisai.
                    FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, meisaID)

        '明細NO
        HtsCommon.SetNValue(txtMeisaiNo, meisaiRow.MeisaiID)

        '事業税納付額
        HtsCommon.SetNValue(txtJigyozei1, DecimalUtil.CutDecimal(meisaiRow.JigyoNofuGaku, MaxValue, MinValue))

        '事業税中間納付額
        HtsCommon.SetNValue(txtJigyozei2, DecimalUtil.CutDecimal(meisaiRow.JigyoChukanNofu, MaxValue, MinValue))

        '事業税確定申告納付額（＋）
        HtsCommon.SetNValue(txtJigyozei3, DecimalUtil.CutDecimal(meisaiRow.JigyoShinkokuNofuUp, MaxValue, MinValue))

        '事業税見込納付額
        HtsCommon.SetNValue(txtJigyozei4, DecimalUtil.CutDecimal(meisaiRow.JigyoMikomiNofu, MaxValue, MinValue))

        '事業税差引納付額（＋）
        HtsCommon.SetNValue(txtJigyozei5, DecimalUtil.CutDecimal(meisaiRow.JigyoSashihikiNofuUp, MaxValue, MinValue))

        '事業税来期予定納付額
        HtsCommon.SetNValue(txtJigyozei6, DecimalUtil.CutDecimal(meisaiRow.JigyoRaikiyoteiNofu, MaxValue, MinValue))

        '事業税来期予定納付額金額変更フラグ
        OverWriteCheckedChangedFlag = False
        ' OverWriteCheckedChangedFlag is False only while IsOverWrite is copied from the row, and
        ' it goes back to True straight after. Any code that checks this flag during that
        ' assignment sees False.
        txtJigyozei6.IsOverWrite = meisaiRow.JigyoRaikiyoteiNofuKbn
        ' This must go back to True; otherwise later overwrite changes made by the user would also
        ' see False.
        OverWriteCheckedChangedFlag = True

        '地方法人特別税納付額
        HtsCommon.SetNValue(txtChihohojintokubetsuzei1, DecimalUtil.CutDecimal(meisaiRow.ChihohojinNofuGaku, MaxValue, MinValue))

        '地方法人特別税中間納付額
        HtsCommon.SetNValue(txtChihohojintokubetsuzei2, DecimalUtil.CutDecimal(meisaiRow.ChihohojinChukanNofu, MaxValue, MinValue))

        '地方法人特別税確定申告納付額（＋）
        HtsCommon.SetNValue(txtChihohojintokubetsuzei3, DecimalUtil.CutDecimal(meisaiRow.ChihohojinShinkokuNofuUp, MaxValue, MinValue))

        '地方法人特別税見込納付額
        HtsCommon.SetNValue(txtChihohojintokubetsuzei4, DecimalUtil.CutDecimal(meisaiRow.ChihohojinMikomiNofu, MaxValue, MinValue))

        '地方法人特別税差引納付額（＋）
        HtsCommon.SetNValue(txtChihohojintokubetsuzei5, DecimalUtil.CutDecimal(meisaiRow.ChihohojinSashihikiNofuUp, MaxValue, MinValue))

        '地方法人特別税来期予定納付額
        HtsCommon.SetNValue(txtChihohojintokubetsuzei6, DecimalUtil.CutDecimal(meisaiRow.ChihohojinRaikiyoteiNofu, MaxValue, MinValue))

        '地方法人特別税来期予定納付額金額変更フラグ
        OverWriteCheckedChangedFlag = False
        ' The same guard as for the enterprise tax next-period field, this time for the local
        ' corporation special tax.
        txtChihohojintokubetsuzei6.IsOverWrite = meisaiRow.ChihohojinRaikiyoteiNofuKbn
        OverWriteCheckedChangedFlag = True

        '法人税納付額
        HtsCommon.SetNValue(txtHojinzeiWarigaku1, DecimalUtil.CutDecimal(meisaiRow.HojinNofuGaku, MaxValue, MinValue))

        '法人税中間納付額
        HtsCommon.SetNValue(txtHojinzeiWarigaku2, DecimalUtil.CutDecimal(meisaiRow.HojinChukanNofu, MaxValue, MinValue))

        '法人税確定申告納付額（＋）
        HtsCommon.SetNValue(txtHojinzeiWarigaku3, DecimalUtil.CutDecimal(meisaiRow.HojinShinkokuNofuUp, MaxValue, MinValue))

        '法人税来期予定納付額
        HtsCommon.SetNValue(txtHojinzeiWarigaku6, DecimalUtil.CutDecimal(meisaiRow.HojinRaikiyoteiNofu, MaxValue, MinValue))

        '法人税来期予定納付額金額変更フラグ
        OverWriteCheckedChangedFlag = False
        ' The same False-then-True guard, for the corporation-tax portion next-period field.
        txtHojinzeiWarigaku6.IsOverWrite = meisaiRow.HojinRaikiyoteiNofuKbn
        OverWriteCheckedChangedFlag = True

        '均等割納付額
        HtsCommon.SetNValue(txtKintoWarigaku1, DecimalUtil.CutDecimal(meisaiRow.KintoNofuGaku, MaxValue, MinValue))

        '均等割中間納付額
        HtsCommon.SetNValue(txtKintoWarigaku2, DecimalUtil.CutDecimal(meisaiRow.KintoChukanNofu, MaxValue, MinValue))

        '均等割確定申告納付額（＋）
        HtsCommon.SetNValue(txtKintoWarigaku3, DecimalUtil.CutDecimal(meisaiRow.KintoShinkokuNofuUp, MaxValue, MinValue))

        '均等割来期予定納付額
        HtsCommon.SetNValue(txtKintoWarigaku6, DecimalUtil.CutDecimal(meisaiRow.KintoRaikiyoteiNofu, MaxValue, MinValue))

        '均等割来期予定納付額金額変更フラグ
        OverWriteCheckedChangedFlag = False
        ' The same guard, for the per-capita portion next-period field. The prefectural resident
        ' tax next-period box below has no overwrite flag loaded.
        txtKintoWarigaku6.IsOverWrite = meisaiRow.KintoRaikiyoteiNofuKbn
        OverWriteCheckedChangedFlag = True

        '道府県民税納付額（法人税割）
        HtsCommon.SetNValue(txtTodofukenminzei1, DecimalUtil.CutDecimal(meisaiRow.DofuNofuGaku, MaxValue, MinValue))

        '道府県民税中間納付額（法人税割）
        HtsCommon.SetNValue(txtTodofukenminzei2, DecimalUtil.CutDecimal(meisaiRow.DofuChukanNofu, MaxValue, MinValue))

        '道府県民税確定申告納付額アップ（法人税割（＋））
        HtsCommon.SetNValue(txtTodofukenminzei3_1, DecimalUtil.CutDecimal(meisaiRow.DofuShinkokuNofuUp, MaxValue, MinValue))

        '道府県民税確定申告納付額ダウン（法人税割（－））
        HtsCommon.SetNValue(txtTodofukenminzei3_2, DecimalUtil.CutDecimal(meisaiRow.DofuShinkokuNofuDown, MaxValue, MinValue))

        '道府県民税見込納付額（法人税割）
        HtsCommon.SetNValue(txtTodofukenminzei4, DecimalUtil.CutDecimal(meisaiRow.DofuMikomiNofu, MaxValue, MinValue))

        '道府県民税差引納付額アップ（法人税割（＋））
        HtsCommon.SetNValue(txtTodofukenminzei5_1, DecimalUtil.CutDecimal(meisaiRow.DofuSashihikiNofuUp, MaxValue, MinValue))

        '道府県民税差引納付額ダウン（法人税割（－））
        HtsCommon.SetNValue(txtTodofukenminzei5_2, DecimalUtil.CutDecimal(meisaiRow.DofuSashihikiNofuDown, MaxValue, MinValue))

        '道府県民税来期予定納付額（法人税割）
        HtsCommon.SetNValue(txtTodofukenminzei6, DecimalUtil.CutDecimal(meisaiRow.DofuRaikiyoteiNofu, MaxValue, MinValue))

        '都道府県名
        HtsCommon.SetNValue(txtTodofukenMei, meisaiRow.TodofukenName)

        '事業税分道府県民税納付額計
        HtsCommon.SetNValue(txtKei1, DecimalUtil.CutDecimal(meisaiRow.JigyoDofuNofuGaku, MaxValue, MinValue))

        '事業税分道府県民税中間納付額計
        HtsCommon.SetNValue(txtKei2, DecimalUtil.CutDecimal(meisaiRow.JigyoDofuChukanNofu, MaxValue, MinValue))

        '事業税分道府県民税確定申告納付額アップ計
        HtsCommon.SetNValue(txtKei3_1, DecimalUtil.CutDecimal(meisaiRow.JigyoDofuShinkokuNofuUp, MaxValue, MinValue))

        '事業税分道府県民税確定申告納付額ダウン計
        HtsCommon.SetNValue(txtKei3_2, DecimalUtil.CutDecimal(meisaiRow.JigyoDofuShinkokuNofuDown, MaxValue, MinValue))

        '事業税分道府県民税見込納付額計
        HtsCommon.SetNValue(txtKei4, DecimalUtil.CutDecimal(meisaiRow.JigyoDofuMikomiNofu, MaxValue, MinValue))

        '事業税分道府県民税差引納付額アップ計
        HtsCommon.SetNValue(txtKei5_1, DecimalUtil.CutDecimal(meisaiRow.JigyoDofuSashihikiNofuUp, MaxValue, MinValue))

        '事業税分道府県民税差引納付額ダウン計
        HtsCommon.SetNValue(txtKei5_2, DecimalUtil.CutDecimal(meisaiRow.JigyoDofuSashihikiNofuDown, MaxValue, MinValue))

        '事業税分道府県民税来期予定納付額計
        HtsCommon.SetNValue(txtKei6, DecimalUtil.CutDecimal(meisaiRow.JigyoDofuRaikiyoteiNofu, MaxValue, MinValue))

    End Sub

#End Region

#Region "データ取得処理"

    ''' <summary>
    ''' データを取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()

        'HTS事業所用明細
        GetHtsJigyoListMeisai()

    End Sub

    ''' <summary>
    ''' 「HTS事業所用明細」各テーブルを取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetHtsJigyoListMeisai()

        ' An empty detail number means no row is on screen, for example after
        ' SetHtsJigyoListMeisai exited on an empty table, so nothing is written back. Only an
        ' exact empty string is matched here.
        If (txtMeisaiNo.Text.Equals(String.Empty)) Then
            ' Leaving here keeps the row untouched instead of converting empty text with CInt.
            Exit Sub
        End If

        ' Only four next-period amounts and their overwrite flags are written back. The other
        ' boxes are display-only from this method's point of view.
        Dim meisaiRow As HtsJigyoListMeisaiData.M_HtsJigyoListMeisaiRow
        ' CInt turns the shown detail number back into the key that SetHtsJigyoListMeisai took
        ' from MeisaiID, so this finds the row now on screen. The values go into the N-prefixed
        ' columns, while SetHtsJigyoListMeisai reads the columns without N. Showing the row again
        ' therefore shows the original amounts, not these edits.
        meisaiRow = JigyoListMeisaiData.M_HtsJigyoListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, CInt(txtMeisaiNo.Text))

        '事業税来期予定納付額
        meisaiRow.NJigyoRaikiyoteiNofu = HtsCommon.GetNValue(txtJigyozei6)

        '事業税来期予定納付額金額変更フラグ
        meisaiRow.NJigyoRaikiyoteiNofuKbn = txtJigyozei6.IsOverWrite

        '地方法人特別税来期予定納付額
        meisaiRow.NChihohojinRaikiyoteiNofu = HtsCommon.GetNValue(txtChihohojintokubetsuzei6)

        '地方法人特別税来期予定納付額金額変更フラグ
        meisaiRow.NChihohojinRaikiyoteiNofuKbn = txtChihohojintokubetsuzei6.IsOverWrite

        '法人税来期予定納付額
        meisaiRow.NHojinRaikiyoteiNofu = HtsCommon.GetNValue(txtHojinzeiWarigaku6)

        '法人税来期予定納付額金額変更フラグ
        meisaiRow.NHojinRaikiyoteiNofuKbn = txtHojinzeiWarigaku6.IsOverWrite

        '均等割来期予定納付額
        meisaiRow.NKintoRaikiyoteiNofu = HtsCommon.GetNValue(txtKintoWarigaku6)

        '均等割来期予定納付額金額変更フラグ
        meisaiRow.NKintoRaikiyoteiNofuKbn = txtKintoWarigaku6.IsOverWrite

    End Sub

#End Region

#Region " その他ロジック処理 "

    ''' <summary>
    ''' 初期表示時にフッタを設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitFunctionButton()

        ' F1 ヘルプ
        UclBaseFunction.F1Enabled = True
        ' Each key gets an Enabled value and a KeyText label. Enabled keys get a caption, and
        ' disabled keys get an empty label so the footer slot shows blank.
        UclBaseFunction.F1KeyText = "ヘルプ"

        ' F2
        UclBaseFunction.F2Enabled = True
        ' F2 and F3 are enabled as previous and next.
        UclBaseFunction.F2KeyText = "前へ"

        ' F3
        UclBaseFunction.F3Enabled = True
        UclBaseFunction.F3KeyText = "次へ"

        ' F4
        UclBaseFunction.F4Enabled = False
        ' F4 through F8 are all disabled with blank labels.
        UclBaseFunction.F4KeyText = ""

        ' F5
        UclBaseFunction.F5Enabled = False
        UclBaseFunction.F5KeyText = ""

        ' F6
        UclBaseFunction.F6Enabled = False
        UclBaseFunction.F6KeyText = ""

        ' F7
        UclBaseFunction.F7Enabled = False
        UclBaseFunction.F7KeyText = ""

        ' F8
        UclBaseFunction.F8Enabled = False
        UclBaseFunction.F8KeyText = ""

        ' F9
        UclBaseFunction.F9Enabled = True
        ' F9 is enabled as preview.
        UclBaseFunction.F9KeyText = "ﾌﾟﾚﾋﾞｭｰ"

        ' F10
        UclBaseFunction.F10Enabled = True
        ' F10 is enabled as the move to confirmation.
        UclBaseFunction.F10KeyText = "確認へ"

        ' F12
        UclBaseFunction.F12Enabled = True
        ' F12 is enabled as exit. F11 is not set anywhere in this method, so it keeps whatever
        ' state it already had.
        UclBaseFunction.F12KeyText = "終了"

        ' SF1 項目ﾍﾙﾌﾟ
        UclBaseFunction.SF1Enabled = True
        ' The shifted F1 key is enabled for item-level help, alongside plain F1 for general help.
        UclBaseFunction.SF1KeyText = "項目ﾍﾙﾌﾟ"

        ' SF2
        UclBaseFunction.SF2Enabled = False
        ' SF2 through SF5 are disabled with blank labels.
        UclBaseFunction.SF2KeyText = ""

        ' SF3
        UclBaseFunction.SF3Enabled = False
        UclBaseFunction.SF3KeyText = ""

        ' SF4
        UclBaseFunction.SF4Enabled = False
        UclBaseFunction.SF4KeyText = ""

        ' SF5
        UclBaseFunction.SF5Enabled = False
        UclBaseFunction.SF5KeyText = ""

        ' SF6
        UclBaseFunction.SF6Enabled = True
        ' SF6 and SF7 are enabled to move forward and backward through the detail rows. They are
        ' the only shifted keys for detail navigation.
        UclBaseFunction.SF6KeyText = "明細前進"

        ' SF7
        UclBaseFunction.SF7Enabled = True
        UclBaseFunction.SF7KeyText = "明細後退"

        ' SF8
        UclBaseFunction.SF8Enabled = False
        ' SF8 through SF11 are disabled with blank labels.
        UclBaseFunction.SF8KeyText = ""

        ' SF9
        UclBaseFunction.SF9Enabled = False
        UclBaseFunction.SF9KeyText = ""

        ' SF10
        UclBaseFunction.SF10Enabled = False
        UclBaseFunction.SF10KeyText = ""

        ' SF11
        UclBaseFunction.SF11Enabled = False
        UclBaseFunction.SF11KeyText = ""

        ' SF12 全終
        UclBaseFunction.SF12Enabled = True
        ' SF12 is enabled as exit-all, apart from F12's single exit.
        UclBaseFunction.SF12KeyText = "全終了"

    End Sub

#End Region

End Class
