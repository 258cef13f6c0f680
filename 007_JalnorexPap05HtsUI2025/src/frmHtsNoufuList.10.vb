' Copies the values on the payment-list screen into the form's two data sets: one header row in
' NoufuListData.M_HtsNoufuList and several detail rows in
' NoufuListMeisaiData.M_HtsNoufuListMeisai. GetData is the entry point: it fills the header first,
' then the detail rows. Each detail row is found by JimushoID, NaibuID and a fixed MeisaiID code,
' and is created with that key if it is missing. Every value is read through HtsCommon.GetNValue.
' Where a control reports IsOverWrite, that flag is stored in a matching Kbn column.
' InitFunctionButton separately sets the labels and enabled states of the function-key bar.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Partial Public Class frmHtsNoufuList
    Inherits frmHtsNoufuListTreePageBase

#Region "画面項目のデータ化"


    ''' <summary>
    ''' Only fills in-memory rows; nothing here saves them. Both helpers read UserContext for the
    ''' key values, so UserContext.Komonsaki must be set before this runs.
    ''' </summary>
    Private Sub GetData()
        ' Header and detail rows do not depend on each other in this code, so this order has no
        ' data effect.
        GetHtsNoufuList()

        GetHtsNoufuListMeisai()

    End Sub

    ''' <summary>
    ''' Keeps exactly one header row to write to. It is reused across calls, so calling this
    ''' repeatedly overwrites that row instead of adding more.
    ''' </summary>
    Private Sub GetHtsNoufuList()
        Dim mHtsNoufuList As HtsNoufuListData.M_HtsNoufuListRow

        ' With an empty table a row is created and keyed from UserContext. Otherwise row 0 is
        ' taken as-is, and its NJimushoID and NNaibuID are not refreshed.
        If NoufuListData.M_HtsNoufuList.Count = 0 Then
            mHtsNoufuList = NoufuListData.M_HtsNoufuList.NewM_HtsNoufuListRow()
            ' The row is added to the table before its ID columns are set, so those assignments
            ' land on a row that is already attached.
            NoufuListData.M_HtsNoufuList.AddM_HtsNoufuListRow(mHtsNoufuList)
            '中間業務関連項目設定
            mHtsNoufuList.NJimushoID = UserContext.JimushoID
            mHtsNoufuList.NNaibuID = UserContext.Komonsaki.NaibuID
        Else
            mHtsNoufuList = NoufuListData.M_HtsNoufuList(0)
        End If

        '用途区分（申告納付）タブ
        mHtsNoufuList.NRangaiNofu = HtsCommon.GetNValue(txtRangai)
        ' The deadline and payment-count fields all go through GetNValue, so blank or null
        ' handling is whatever that helper applies, uniformly across the tab.
        mHtsNoufuList.NKakuteishinkokuNofukigen = HtsCommon.GetNValue(txtKakuteiShinkokuNofuKigen)
        mHtsNoufuList.NRaikiYoteishinkokuNofukigen = HtsCommon.GetNValue(txtRaikiYoteiShinkokuNofuKigen)
        mHtsNoufuList.NRaikiYoteishinkokuNofukigenShohizei = HtsCommon.GetNValue(txtShohizeiKigen)
        mHtsNoufuList.NShohizeiNofu12 = HtsCommon.GetNValue(txtNofuKaisu12)
        mHtsNoufuList.NShohizeiNofu4 = HtsCommon.GetNValue(txtNofuKaisu4)
        mHtsNoufuList.NShohizeiNofu2 = HtsCommon.GetNValue(txtNofuKaisu2)
        '用途区分（申告納付タブ）中間申告消費税納付回数任意申告区分
        mHtsNoufuList.ShohizeiNofu2OptionalKbn = chkNofuKaisu2OptionalKbn.Checked
        mHtsNoufuList.NShohizeiNofu2Optional = HtsCommon.GetNValue(txtNofuKaisu2Optional)

        ' txtSpace feeds NMeisaiZeimoku on the header row, not a detail row.
        mHtsNoufuList.NMeisaiZeimoku = HtsCommon.GetNValue(txtSpace)

    End Sub

    ''' <summary>
    ''' Handles the detail rows with MeisaiID "01", "12", "13", "15", "19" and "20". Each block
    ''' repeats the same find-or-create pattern and then copies that row's columns. The variable
    ''' suffixes (13, 14, 16) differ from the keys they fetch, so go by the key string when tracing
    ''' a row.
    ''' </summary>
    Private Sub GetHtsNoufuListMeisai()
        Dim MHtsNoufuListMeisai As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow = _
                Me.NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID _
                (Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, "01")
        ' FindByJimushoIDNaibuIDMeisaiID returns Nothing when no row has this key. All three key
        ' columns are filled before AddM_HtsNoufuListMeisaiRow, so the added row carries its full
        ' key and a later lookup with the same key finds it.
        If MHtsNoufuListMeisai Is Nothing Then
            MHtsNoufuListMeisai = NoufuListMeisaiData.M_HtsNoufuListMeisai.NewM_HtsNoufuListMeisaiRow()
            MHtsNoufuListMeisai.NJimushoID = UserContext.JimushoID
            MHtsNoufuListMeisai.NNaibuID = UserContext.Komonsaki.NaibuID
            MHtsNoufuListMeisai.MeisaiID = "01"
            NoufuListMeisaiData.M_HtsNoufuListMeisai.AddM_HtsNoufuListMeisaiRow(MHtsNoufuListMeisai)
        End If

        '確定申告額_見込納付額
        MHtsNoufuListMeisai.NMikomiNofu = HtsCommon.GetNValue(txtHojinzei4)
        '確定申告額_来期予定納付額
        MHtsNoufuListMeisai.NRaikiyoteiNofu = HtsCommon.GetNValue(txtHojinzei6)

        ' Fetches the row keyed "12" and fills it from the txtShohizei controls.
        Dim MHtsNoufuListMeisai13 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow = _
                Me.NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID _
                (Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, "12")
        If MHtsNoufuListMeisai13 Is Nothing Then
            MHtsNoufuListMeisai13 = NoufuListMeisaiData.M_HtsNoufuListMeisai.NewM_HtsNoufuListMeisaiRow()
            MHtsNoufuListMeisai13.NJimushoID = UserContext.JimushoID
            MHtsNoufuListMeisai13.NNaibuID = UserContext.Komonsaki.NaibuID
            MHtsNoufuListMeisai13.MeisaiID = "12"
            NoufuListMeisaiData.M_HtsNoufuListMeisai.AddM_HtsNoufuListMeisaiRow(MHtsNoufuListMeisai13)
        End If

        '予定申告納付額_納付（中間）
        MHtsNoufuListMeisai13.NYoteichukanNofu = HtsCommon.GetNValue(txtShohizei2)
        '額_申告納付額_納付額（申告）
        MHtsNoufuListMeisai13.NShinkokuNofuDown = HtsCommon.GetNValue(txtShohizei3)
        '確定申告額_見込納付額
        MHtsNoufuListMeisai13.NMikomiNofu = HtsCommon.GetNValue(txtShohizei4)
        '確定申告額_来期予定納付額
        MHtsNoufuListMeisai13.NRaikiyoteiNofu = HtsCommon.GetNValue(Me.txtShohizei6)
        '金額_確定申告額_来期予定納付額
        MHtsNoufuListMeisai13.RaikiyoteiNofuKbn = Me.txtShohizei6.IsOverWrite

        ' Fetches the row keyed "13" and fills it from the txtTihoShohizei controls, using the
        ' same columns as the "12" row.
        Dim MHtsNoufuListMeisai14 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow = _
                Me.NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID _
                (Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, "13")
        If MHtsNoufuListMeisai14 Is Nothing Then
            MHtsNoufuListMeisai14 = NoufuListMeisaiData.M_HtsNoufuListMeisai.NewM_HtsNoufuListMeisaiRow()
            MHtsNoufuListMeisai14.NJimushoID = UserContext.JimushoID
            MHtsNoufuListMeisai14.NNaibuID = UserContext.Komonsaki.NaibuID
            MHtsNoufuListMeisai14.MeisaiID = "13"
            NoufuListMeisaiData.M_HtsNoufuListMeisai.AddM_HtsNoufuListMeisaiRow(MHtsNoufuListMeisai14)
        End If


        '予定申告納付額_納付（中間）
        MHtsNoufuListMeisai14.NYoteichukanNofu = HtsCommon.GetNValue(txtTihoShohizei2)
        '額_申告納付額_納付額（申告）
        MHtsNoufuListMeisai14.NShinkokuNofuDown = HtsCommon.GetNValue(txtTihoShohizei3)
        '確定申告額_見込納付額
        MHtsNoufuListMeisai14.NMikomiNofu = HtsCommon.GetNValue(txtTihoShohizei4)
        '確定申告額_来期予定納付額
        MHtsNoufuListMeisai14.NRaikiyoteiNofu = HtsCommon.GetNValue(Me.txtTihoShohizei6)
        '金額_確定申告額_来期予定納付額
        MHtsNoufuListMeisai14.RaikiyoteiNofuKbn = Me.txtTihoShohizei6.IsOverWrite


        ' Fetches the row keyed "15". Unlike the "12" and "13" rows, no IsOverWrite flags are
        ' stored for it.
        Dim MHtsNoufuListMeisai16 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow = _
                Me.NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID _
                (Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, "15")
        If MHtsNoufuListMeisai16 Is Nothing Then
            MHtsNoufuListMeisai16 = NoufuListMeisaiData.M_HtsNoufuListMeisai.NewM_HtsNoufuListMeisaiRow()
            MHtsNoufuListMeisai16.NJimushoID = UserContext.JimushoID
            MHtsNoufuListMeisai16.NNaibuID = UserContext.Komonsaki.NaibuID
            MHtsNoufuListMeisai16.MeisaiID = "15"
            NoufuListMeisaiData.M_HtsNoufuListMeisai.AddM_HtsNoufuListMeisaiRow(MHtsNoufuListMeisai16)
        End If

        '消費譲渡額（中間）
        MHtsNoufuListMeisai16.NYoteichukanNofu = HtsCommon.GetNValue(txtSpaceKingaku2)
        '納付譲渡額（申告）
        MHtsNoufuListMeisai16.NShinkokuNofuDown = HtsCommon.GetNValue(txtSpaceKingaku3)
        '確定申告額_見込納付額
        MHtsNoufuListMeisai16.NMikomiNofu = HtsCommon.GetNValue(txtSpaceKingaku4)
        '確定申告額_来期予定納付額
        MHtsNoufuListMeisai16.NRaikiyoteiNofu = HtsCommon.GetNValue(txtSpaceKingaku6)

        ' The "19" row stores an override flag for every field that has one.
        Dim MHtsNoufuListMeisai19 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow = _
                Me.NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID _
                (Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, "19")
        If MHtsNoufuListMeisai19 Is Nothing Then
            MHtsNoufuListMeisai19 = NoufuListMeisaiData.M_HtsNoufuListMeisai.NewM_HtsNoufuListMeisaiRow()
            MHtsNoufuListMeisai19.NJimushoID = UserContext.JimushoID
            MHtsNoufuListMeisai19.NNaibuID = UserContext.Komonsaki.NaibuID
            MHtsNoufuListMeisai19.MeisaiID = "19"
            NoufuListMeisaiData.M_HtsNoufuListMeisai.AddM_HtsNoufuListMeisaiRow(MHtsNoufuListMeisai19)
        End If

        '予定申告納付額_納付（中間）
        MHtsNoufuListMeisai19.NYoteichukanNofu = HtsCommon.GetNValue(txtChihoHojinZei2)
        '金額_予定申告納付額_納付（中間）
        MHtsNoufuListMeisai19.YoteichukanNofuKbn = Me.txtChihoHojinZei2.IsOverWrite

        '額_申告納付額_納付額（申告）
        If Me.txtChihoHojinZei3.IsOverWrite = True Then
            ' When the field is overwritten, the sign picks the column. Say DBValue gives -500:
            ' then NShinkokuNofuUp takes the field value and ShinkokuNofuDown is set to 0. A value
            ' of 0 or more goes to NShinkokuNofuDown, and ShinkokuNofuUp is set to 0.
            If NullReplace.NDec(Me.txtChihoHojinZei3.DBValue) >= 0 Then
                MHtsNoufuListMeisai19.NShinkokuNofuDown = HtsCommon.GetNValue(txtChihoHojinZei3)
                MHtsNoufuListMeisai19.ShinkokuNofuUp = 0
            Else
                MHtsNoufuListMeisai19.NShinkokuNofuUp = HtsCommon.GetNValue(txtChihoHojinZei3)
                MHtsNoufuListMeisai19.ShinkokuNofuDown = 0
            End If
        Else
            ' When not overwritten, only the Down column is written and the Up column keeps its
            ' previous value, whatever the sign.
            MHtsNoufuListMeisai19.NShinkokuNofuDown = HtsCommon.GetNValue(txtChihoHojinZei3)
        End If
        '金額_申告納付額_納付額（申告）
        MHtsNoufuListMeisai19.ShinkokuNofuDownKbn = Me.txtChihoHojinZei3.IsOverWrite
        '確定申告額_見込納付額
        MHtsNoufuListMeisai19.NMikomiNofu = HtsCommon.GetNValue(txtChihoHojinZei4)

        '額_申告納付額_差引納付額（申告）
        If Me.txtChihoHojinZei5.IsOverWrite = True Then
            ' Same sign split as the declared amount above, applied to the net-payment pair
            ' SashihikiNofuDown and SashihikiNofuUp.
            If NullReplace.NDec(Me.txtChihoHojinZei5.DBValue) >= 0 Then
                MHtsNoufuListMeisai19.NSashihikiNofuDown = HtsCommon.GetNValue(txtChihoHojinZei5)
                MHtsNoufuListMeisai19.SashihikiNofuUp = 0
            Else
                MHtsNoufuListMeisai19.NSashihikiNofuUp = HtsCommon.GetNValue(txtChihoHojinZei5)
                MHtsNoufuListMeisai19.SashihikiNofuDown = 0
            End If
        Else
            MHtsNoufuListMeisai19.NSashihikiNofuDown = HtsCommon.GetNValue(txtChihoHojinZei5)

        End If
        '金額_申告納付額_差引納付額（申告）
        MHtsNoufuListMeisai19.SashihikiNofuDownKbn = Me.txtChihoHojinZei5.IsOverWrite
        '確定申告額_来期予定納付額
        MHtsNoufuListMeisai19.NRaikiyoteiNofu = HtsCommon.GetNValue(Me.txtChihoHojinZei6)
        '金額_確定申告額_来期予定納付額
        MHtsNoufuListMeisai19.RaikiyoteiNofuKbn = Me.txtChihoHojinZei6.IsOverWrite

        ' Fetches the row keyed "20". Its declared-payment field uses the sign split under a wider
        ' condition than the "19" row.
        Dim MHtsNoufuListMeisai20 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow = _
                Me.NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID _
                (Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, "20")
        If MHtsNoufuListMeisai20 Is Nothing Then
            MHtsNoufuListMeisai20 = NoufuListMeisaiData.M_HtsNoufuListMeisai.NewM_HtsNoufuListMeisaiRow()
            MHtsNoufuListMeisai20.NJimushoID = UserContext.JimushoID
            MHtsNoufuListMeisai20.NNaibuID = UserContext.Komonsaki.NaibuID
            MHtsNoufuListMeisai20.MeisaiID = "20"
            NoufuListMeisaiData.M_HtsNoufuListMeisai.AddM_HtsNoufuListMeisaiRow(MHtsNoufuListMeisai20)
        End If

        '予定申告納付額_納付（中間）
        MHtsNoufuListMeisai20.NYoteichukanNofu = HtsCommon.GetNValue(txtChihoHojinZeiKojo2)
        '金額_予定申告納付額_納付（中間）
        MHtsNoufuListMeisai20.YoteichukanNofuKbn = Me.txtChihoHojinZeiKojo2.IsOverWrite

        '額_申告納付額_納付額（申告）
        If HtsNoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn <> "1" OrElse Me.txtChihoHojinZeiKojo3.IsOverWrite = True Then
            If NullReplace.NDec(Me.txtChihoHojinZeiKojo3.DBValue) >= 0 Then
                MHtsNoufuListMeisai20.NShinkokuNofuDown = HtsCommon.GetNValue(txtChihoHojinZeiKojo3)
                MHtsNoufuListMeisai20.ShinkokuNofuUp = 0
            Else
                MHtsNoufuListMeisai20.NShinkokuNofuUp = HtsCommon.GetNValue(txtChihoHojinZeiKojo3)
                MHtsNoufuListMeisai20.ShinkokuNofuDown = 0
            End If
        Else
            MHtsNoufuListMeisai20.NShinkokuNofuDown = HtsCommon.GetNValue(txtChihoHojinZeiKojo3)
        End If

        '金額_申告納付額_納付額（申告）
        MHtsNoufuListMeisai20.ShinkokuNofuDownKbn = Me.txtChihoHojinZeiKojo3.IsOverWrite
        '額_申告納付額_差引納付額（申告）
        MHtsNoufuListMeisai20.NSashihikiNofuUp = HtsCommon.GetNValue(txtChihoHojinZeiKojo5_1)
        '金額_申告納付額_差引納付額（申告）
        MHtsNoufuListMeisai20.SashihikiNofuUpKbn = Me.txtChihoHojinZeiKojo5_1.IsOverWrite

        MHtsNoufuListMeisai20.NSashihikiNofuDown = HtsCommon.GetNValue(txtChihoHojinZeiKojo5_2)

        ' Each of the two net-payment columns keeps its own override flag, taken from the control
        ' that filled it.
        MHtsNoufuListMeisai20.SashihikiNofuDownKbn = Me.txtChihoHojinZeiKojo5_2.IsOverWrite


    End Sub

    ''' <summary>
    ''' Sets the text and enabled state of every F and Shift+F key the bar exposes here, except F11,
    ''' which this method does not touch. Disabled keys get an empty label.
    ''' </summary>
    Private Sub InitFunctionButton()

        ' F1–F3 plus F9, F10 and F12 stay enabled for help, previous/next page, preview, go to
        ' confirmation and close.
        UclBaseFunction.F1Enabled = True
        UclBaseFunction.F1KeyText = "ヘルプ"
        UclBaseFunction.F2Enabled = True
        UclBaseFunction.F2KeyText = "前へ"
        UclBaseFunction.F3Enabled = True
        UclBaseFunction.F3KeyText = "次へ"
        UclBaseFunction.F4Enabled = False
        UclBaseFunction.F4KeyText = ""
        UclBaseFunction.F5Enabled = False
        UclBaseFunction.F5KeyText = ""
        UclBaseFunction.F6Enabled = False
        UclBaseFunction.F6KeyText = ""
        UclBaseFunction.F7Enabled = False
        UclBaseFunction.F7KeyText = ""
        UclBaseFunction.F8Enabled = False
        UclBaseFunction.F8KeyText = ""
        UclBaseFunction.F9Enabled = True
        UclBaseFunction.F9KeyText = "ﾌﾟﾚﾋﾞｭｰ"
        UclBaseFunction.F10Enabled = True
        UclBaseFunction.F10KeyText = "確認へ"
        UclBaseFunction.F12Enabled = True
        UclBaseFunction.F12KeyText = "終了"

        ' In the shifted row only SF1 (item help) and SF12 (close all) are enabled.
        UclBaseFunction.SF1Enabled = True
        UclBaseFunction.SF1KeyText = "項目ﾍﾙﾌﾟ"
        UclBaseFunction.SF2Enabled = False
        UclBaseFunction.SF2KeyText = ""
        UclBaseFunction.SF3Enabled = False
        UclBaseFunction.SF3KeyText = ""
        UclBaseFunction.SF4Enabled = False
        UclBaseFunction.SF4KeyText = ""
        UclBaseFunction.SF5Enabled = False
        UclBaseFunction.SF5KeyText = ""
        UclBaseFunction.SF6Enabled = False
        UclBaseFunction.SF6KeyText = ""
        UclBaseFunction.SF7Enabled = False
        UclBaseFunction.SF7KeyText = ""
        UclBaseFunction.SF8Enabled = False
        UclBaseFunction.SF8KeyText = ""
        UclBaseFunction.SF9Enabled = False
        UclBaseFunction.SF9KeyText = ""
        UclBaseFunction.SF10Enabled = False
        UclBaseFunction.SF10KeyText = ""
        UclBaseFunction.SF11Enabled = False
        UclBaseFunction.SF11KeyText = ""
        UclBaseFunction.SF12Enabled = True
        UclBaseFunction.SF12KeyText = "全終了"


    End Sub

#End Region

End Class
