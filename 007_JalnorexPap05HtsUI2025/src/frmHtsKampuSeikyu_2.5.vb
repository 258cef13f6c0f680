' Fills page 2 of the over-/mis-payment refund request form from three data sources, always
' reading row 0 of each: the client row in KomonsakiInfoData, the shared HTS row in
' B010CommonData, and the refund record in KampuSeikyushoData. Header fields (names, addresses,
' zip codes, phone, office and accountant) go through SetResultTextData, and the field's Kbn flag
' from the shared row decides whether client data or the shared row's own stored value is shown.
' For the whole load SetData raises IsSettingData and lowers overWriteCheckedChangedFlag, so
' SetResultTextData also tags each control's display state; both flags are restored at the end.
' isOverWriteFirstSet becomes True once the first load finishes, and after that a later load no
' longer refills overwrite-flagged fields from the shared row.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGatewayBase
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway.PrevSeikyu
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI2025.Base

''' <summary>
''' 過誤納還付請求書画面(Page2)
''' </summary>
Partial Public Class frmHtsKampuSeikyu_2
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' データ設定処理
    ''' </summary>
    Private Sub SetData()

        ' データ設定処理の開始
        IsSettingData = True

        ' 上書き通知チェックをつける動作はOFF
        overWriteCheckedChangedFlag = False

        '税理士整理番号
        HtsCommon.SetNValue(Me.txtSeiriNumber, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NSeiriCode)

        '税務署名
        SetResultTextData(txtZeimushoName, B010CommonData.M_HtsB010Common(0).ZeimushoNameKbn)

        '法人名_フリガナ
        SetResultTextData(txtHojinFurigana, B010CommonData.M_HtsB010Common(0).HojinFuriganaKbn)

        '法人名
        SetResultTextData(txtHojinName, B010CommonData.M_HtsB010Common(0).HojinNameKbn)

        '納税地_郵便番号
        SetResultTextData(txtNozeichiZip, B010CommonData.M_HtsB010Common(0).NozeichiZipCodeKbn)

        '納税地_住所1
        SetResultTextData(txtNozeichiAddress1, B010CommonData.M_HtsB010Common(0).NozeichiAddressKbn)

        '納税地_住所2
        SetResultTextData(txtNozeichiAddress2, B010CommonData.M_HtsB010Common(0).NozeichiAddressKbn)

        'TEL
        SetResultTextData(txtTel, B010CommonData.M_HtsB010Common(0).TelKbn)

        '法人番号
        HtsCommon.SetNValue(Me.txtHojinNumber, KomonsakiInfoData.M_CmmKomonsakiInfo(0).HojinNumber)

        '代表者_フリガナ
        SetResultTextData(Me.txtDaihyoshaFurigana, B010CommonData.M_HtsB010Common(0).DaihyoshaFuriganaKbn)

        '代表者_代表者
        SetResultTextData(Me.txtDaihyoshaName, B010CommonData.M_HtsB010Common(0).DaihyoshaKbn)

        '代表者_郵便番号
        SetResultTextData(Me.txtDaihyoshaZip, B010CommonData.M_HtsB010Common(0).DaihyoshaZipCodeKbn)

        '代表者_住所1
        SetResultTextData(Me.txtDaihyoshaAddress1, B010CommonData.M_HtsB010Common(0).DaihyoshaAddress1Kbn)

        '代表者_住所2
        SetResultTextData(Me.txtDaihyoshaAddress2, B010CommonData.M_HtsB010Common(0).DaihyoshaAddress2Kbn)

        '事業種目
        SetResultTextData(Me.txtJigyoShumokuName, B010CommonData.M_HtsB010Common(0).JigyoShumokuNameKbn)

        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' 以下の項目についてはD977で作成した過誤納前提ではないデータが存在するので、
        ' Nullの時は空にする
        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        '請求対象欠損金額事業年度　開始
        HtsCommon.SetNValue(Me.txtKessonJigyoNendoFrom, UserContext.Komonsaki.FromJigyoNendo)

        '請求対象欠損金額事業年度　終了
        HtsCommon.SetNValue(Me.txtKessonJigyoNendoTo, UserContext.Komonsaki.ToJigyoNendo)

        '還付対象事業年度　開始
        HtsCommon.SetNValue(Me.txtKampuJigyoNendoFrom, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuJigyoNendoFrom)

        '還付対象事業年度　終了
        HtsCommon.SetNValue(Me.txtKampuJigyoNendoTo, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuJigyoNendoTo)

        '欠損金額
        HtsCommon.SetNValue(Me.txtKessonKingaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKessonKingaku)

        '繰戻す欠損金額
        HtsCommon.SetNValue(Me.txtKurimodoshiKessonKingaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKurimodoshiKessonKingaku)

        '所得金額
        HtsCommon.SetNValue(Me.txtShotokuKingaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NShotokuKingaku)

        '既に繰戻し額としてされた金額
        HtsCommon.SetNValue(Me.txtKiKurimodoshiKingaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKiKurimodoshiKingaku)


        '差引所得金額
        HtsCommon.SetNValue(Me.txtSashihikiShotokuKingaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NSashihikiShotokuKingaku)

        '確定申告税額
        HtsCommon.SetNValue(Me.txtKakuteiHojinZeigaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKakuteiHojinZeigaku)

        '仮装経理控除税額
        HtsCommon.SetNValue(Me.txtKasoKeiriKojoZeigaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKasoKeiriKojoZeigaku)

        '控除所得税額
        HtsCommon.SetNValue(Me.txtKojoZeigaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKojoZeigaku)

        '差引所得税額
        HtsCommon.SetNValue(Me.txtShitoHitokuZeigaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NShitoHitokuZeigaku)

        '土地譲渡益重課法人税額
        HtsCommon.SetNValue(Me.txtTochiJotoZeigaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NTochiJotoZeigaku)

        'リース譲渡益重課戻し税額 
        HtsCommon.SetNValue(Me.txtLeaseTorimodoshiZeigaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NLeaseTorimodoshiZeigaku)

        '法人税額
        HtsCommon.SetNValue(Me.txtHojinZeigaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NHojinZeigaku)

        '既に還付請求した法人税額
        HtsCommon.SetNValue(Me.txtKiKampuZeigaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKiKampuZeigaku)

        '差引法人税額
        HtsCommon.SetNValue(Me.txtSashihikiHojinZeigaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NSashihikiHojinZeigaku)

        '還付金額
        HtsCommon.SetNValue(Me.txtKampuKingaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKingaku)

        '申告期限日
        HtsCommon.SetNValue(Me.txtLimitDate, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NLimitDate)

        '確定申告書提出日
        HtsCommon.SetNValue(Me.txtShinkokushoDate, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NShinkokushoDate)

        '還付金振込先　銀行名
        HtsCommon.SetNValue(Me.txtKampuKinyuBankName, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuBankName)
        '還付金振込先　金融機関区分
        Me.cboKampuKinyuBankKbn.SelectedIndex = Me.cboKampuKinyuBankKbn.FindObject(KampuSeikyushoData. _
                M_HtsKampuSeikyusho(0).NKampuKinyuBankKbn, -1, _
                CType(GrapeCity.Win.Input.TargetMember.Value, GrapeCity.Win.Input.TargetMember))


        '還付金振込先　支店名
        HtsCommon.SetNValue(Me.txtKampuKinyuShitenName, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuShitenName)

        '還付金振込先　支店区分
        Me.cboKampuKinyuShitenKbn.SelectedIndex = Me.cboKampuKinyuShitenKbn.FindObject(KampuSeikyushoData. _
                M_HtsKampuSeikyusho(0).NKampuKinyuShitenKbn, -1, _
                CType(GrapeCity.Win.Input.TargetMember.Value, GrapeCity.Win.Input.TargetMember))

        '還付金振込先　預金の種類
        Me.cboKampuKinyuYokinName.Text = KampuSeikyushoData.M_HtsKampuSeikyusho(0).KampuKinyuYokinShurui

        '還付金振込先　口座番号
        HtsCommon.SetNValue(Me.txtKampuKinyuKozaNumber, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuKozaNumber)

        '還付金振込先 振替貯金番号 記号
        HtsCommon.SetNValue(Me.txtKampuKinyuYuchoSign, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuYuchoSign)

        '還付金振込先 振替貯金番号 
        HtsCommon.SetNValue(Me.txtKampuKinyuYuchoNumber, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuYuchoNumber)

        '還付金振込先　郵便局(貯金事務所)の名称
        HtsCommon.SetNValue(Me.txtKampuKinyuYubinName, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuYubinName)

        '事務所名
        SetResultTextData(Me.txtJimushoName, B010CommonData.M_HtsB010Common(0).HtsJimushoNameKbn)

        '税理士_名
        SetResultTextData(Me.txtZeirishiName, B010CommonData.M_HtsB010Common(0).ZeirishiNameKbn)

        'e-Tax還付金通知有りフラグ
        Me.chkEtaxKampukinTuchiKbn.Checked = KampuSeikyushoData.M_HtsKampuSeikyusho(0).EtaxKampukinTuchiKbn

        '上書きチェックボックス初回操作のチェックを実施
        If (Not isOverWriteFirstSet) Then
            ' The flag is set only after every header field has passed through SetResultTextData,
            ' so the first load still pulls overwrite-flagged fields from the shared row. On any
            ' later SetData call those fields keep whatever text the controls already hold.
            isOverWriteFirstSet = True
        End If

        ' データ設定処理の終了
        IsSettingData = False

        ' 上書き通知チェックをつける動作はON
        overWriteCheckedChangedFlag = True

    End Sub


    ''' <summary>
    ''' 取込データと入力元データの表示処理
    ''' </summary>
    ''' <param name="resultControl">取込データ入力先コントロール</param>
    ''' <param name="isOverWrite"> 上書きチェックボックスの設定状況</param>
    Private Sub SetResultTextData(ByVal resultControl As Control, ByVal isOverWrite As Boolean)

        ' isOverWrite is the field's Kbn value from the shared HTS row. False means the value is
        ' taken from client information. True means the shared row holds the field's own saved
        ' value, which is loaded only before the first load completes.
        If Not isOverWrite Then
            ' Matching is by control Name, so resultControl must be one of this form's own
            ' controls. A control not listed here changes no value but is still tagged at the end
            ' while data is being set.
            Select Case resultControl.Name
                ' The tax office name is the submission-destination office recorded on the client
                ' row.
                Case Me.txtZeimushoName.Name
                    ''提出先情報から設定
                    '税務署名
                    HtsCommon.SetNValue(Me.txtZeimushoName, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NTeishutsusakiZeimushoName)
                Case Me.txtHojinFurigana.Name
                    ''提出先情報から設定
                    '法人名_フリガナ
                    HtsCommon.SetNValue(Me.txtHojinFurigana, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NKomonsakiNameFurigana)
                Case Me.txtHojinName.Name
                    ''提出先情報から設定
                    '法人名
                    HtsCommon.SetNValue(Me.txtHojinName, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NKomonsakiName)
                ' The client's tax-site zip is shown only when it is present and contains a
                ' hyphen.
                Case Me.txtNozeichiZip.Name
                    ''提出先情報から設定
                    '納税地_郵便番号
                    If KomonsakiInfoData.M_CmmKomonsakiInfo(0).IsZipCodeNull OrElse KomonsakiInfoData.M_CmmKomonsakiInfo(0).ZipCode.IndexOf("-"c) = -1 Then
                        ' Clearing, rather than skipping, means a reload over an already filled
                        ' form does not keep an earlier zip.
                        Me.txtNozeichiZip.Clear()
                    Else
                        HtsCommon.SetNValue(Me.txtNozeichiZip, KomonsakiInfoData.M_CmmKomonsakiInfo(0).ZipCode)
                    End If
                ' Either address box selects this case, and both boxes are filled together from
                ' the client row. SetData passes both boxes with the same NozeichiAddressKbn flag,
                ' so in this branch the pair is written twice with identical values.
                Case Me.txtNozeichiAddress1.Name, Me.txtNozeichiAddress2.Name
                    ''提出先情報から設定
                    '納税地_住所1
                    '納税地_住所2
                    HtsCommon.SetNValue(Me.txtNozeichiAddress1, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NAddress1)
                    ' The second address is written even when only the first box was passed in,
                    ' keeping the two lines from the same client row together.
                    HtsCommon.SetNValue(Me.txtNozeichiAddress2, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NAddress2)
                ' Only the client's first telephone number is used.
                Case Me.txtTel.Name
                    ''提出先情報から設定
                    'TEL
                    HtsCommon.SetNValue(Me.txtTel, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NTel1)
                ' The representative's reading, name, zip and addresses all come from the client
                ' row's representative columns.
                Case Me.txtDaihyoshaFurigana.Name
                    ''提出先情報から設定
                    '代表者_フリガナ
                    HtsCommon.SetNValue(Me.txtDaihyoshaFurigana, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NDaihyoshaNameFurigana)
                Case Me.txtDaihyoshaName.Name
                    ''提出先情報から設定
                    '代表者_代表者
                    HtsCommon.SetNValue(Me.txtDaihyoshaName, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NDaihyoshaName)
                Case Me.txtDaihyoshaZip.Name
                    ''提出先情報から設定
                    '代表者_郵便番号
                    If KomonsakiInfoData.M_CmmKomonsakiInfo(0).IsDaihyoshaZipCodeNull OrElse KomonsakiInfoData.M_CmmKomonsakiInfo(0).DaihyoshaZipCode.IndexOf("-"c) = -1 Then
                        Me.txtDaihyoshaZip.Clear()
                    Else
                        HtsCommon.SetNValue(Me.txtDaihyoshaZip, KomonsakiInfoData.M_CmmKomonsakiInfo(0).DaihyoshaZipCode)
                    End If
                ' In this branch each representative address line has its own case, so only the
                ' passed box changes.
                Case Me.txtDaihyoshaAddress1.Name
                    ''提出先情報から設定 
                    '代表者_住所1
                    HtsCommon.SetNValue(Me.txtDaihyoshaAddress1, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NDaihyoshaAddress1)
                Case Me.txtDaihyoshaAddress2.Name
                    ''提出先情報から設定 
                    '代表者_住所2
                    HtsCommon.SetNValue(Me.txtDaihyoshaAddress2, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NDaihyoshaAddress2)
                ' The business type comes from the client row's business-type column.
                Case Me.txtJigyoShumokuName.Name
                    ''提出先情報から設定  
                    '事業種目
                    HtsCommon.SetNValue(Me.txtJigyoShumokuName, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NJigyoShumoku)
                ' The office name is not read from the client row. FwkKomonsakiUtil derives it
                ' from the current UserContext.
                Case Me.txtJimushoName.Name
                    '事務所名は提出先情報から拾ってくる
                    HtsCommon.SetNValue(Me.txtJimushoName, FwkKomonsakiUtil.GetKomonsakiJimushoName(UserContext))
                ' The accountant name is also derived from UserContext through FwkKomonsakiUtil,
                ' not read from the client row.
                Case Me.txtZeirishiName.Name
                    '税理士名も提出先情報から拾ってくる
                    HtsCommon.SetNValue(Me.txtZeirishiName, FwkKomonsakiUtil.GetKomonsakiZeirishiName(UserContext))
            End Select
        Else
            ' Overwrite fields are loaded from the shared row only until the first full SetData
            ' has finished. After that this branch writes nothing, so the control's current text
            ' stays.
            If Not isOverWriteFirstSet Then
                Select Case resultControl.Name
                    ' Every case below reads the field's own stored value from B010CommonData, the
                    ' same row whose Kbn flag chose this branch.
                    Case Me.txtZeimushoName.Name
                        '税務署名
                        HtsCommon.SetNValue(Me.txtZeimushoName, B010CommonData.M_HtsB010Common(0).NZeimushoName)
                    ' The reading and the corporate name are taken from the shared HTS row's
                    ' stored columns instead of the client row.
                    Case Me.txtHojinFurigana.Name
                        ''法人基本設定情報から設定
                        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                        ' 過誤納還付請求書作成の場合
                        ' HTS共通テーブルの情報を使用します
                        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

                        '法人名_フリガナ
                        HtsCommon.SetNValue(Me.txtHojinFurigana, B010CommonData.M_HtsB010Common(0).NHojinFurigana)

                    Case Me.txtHojinName.Name
                        ''法人基本設定情報から設定
                        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                        ' 過誤納還付請求書作成の場合
                        ' HTS共通テーブルの情報を使用します
                        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

                        '法人名
                        HtsCommon.SetNValue(Me.txtHojinName, B010CommonData.M_HtsB010Common(0).NHojinName)

                    ' Unlike the client-data branch, the stored zip is written straight to Text
                    ' with no null or hyphen check.
                    Case Me.txtNozeichiZip.Name
                        '納税地_郵便番号
                        Me.txtNozeichiZip.Text = B010CommonData.M_HtsB010Common(0).NozeichiZipCode

                    ' Here the two tax-site address boxes are separate cases, so each call fills
                    ' only the box it was given, unlike the combined case in the client-data
                    ' branch.
                    Case Me.txtNozeichiAddress1.Name
                        ''法人基本設定情報から設定
                        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                        ' 過誤納還付請求書作成の場合
                        ' HTS共通テーブルの情報を使用します
                        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

                        '納税地_住所1
                        HtsCommon.SetNValue(Me.txtNozeichiAddress1, B010CommonData.M_HtsB010Common(0).NNozeichiAddress1)

                    ' The second address line is filled only when its own box is passed, which
                    ' SetData does as a separate call.
                    Case Me.txtNozeichiAddress2.Name

                        ''法人基本設定情報から設定
                        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                        ' 過誤納還付請求書作成の場合
                        ' HTS共通テーブルの情報を使用します
                        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

                        ' 納税地_住所2
                        HtsCommon.SetNValue(Me.txtNozeichiAddress2, B010CommonData.M_HtsB010Common(0).NNozeichiAddress2)

                    ' The phone number is assigned through DBValue rather than SetNValue.
                    Case Me.txtTel.Name
                        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                        ' 過誤納還付請求書作成の場合
                        ' HTS共通テーブルの情報を使用します
                        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

                        'TEL
                        Me.txtTel.DBValue = B010CommonData.M_HtsB010Common(0).Tel

                    Case Me.txtDaihyoshaFurigana.Name

                        ''法人基本設定情報から設定
                        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                        ' 過誤納還付請求書作成の場合
                        ' HTS共通テーブルの情報を使用します
                        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

                        '代表者_フリガナ
                        HtsCommon.SetNValue(Me.txtDaihyoshaFurigana, B010CommonData.M_HtsB010Common(0).NDaihyoshaFurigana)

                    Case Me.txtDaihyoshaName.Name

                        ''法人基本設定情報から設定
                        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                        ' 過誤納還付請求書作成の場合
                        ' HTS共通テーブルの情報を使用します
                        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

                        '代表者_代表者
                        HtsCommon.SetNValue(Me.txtDaihyoshaName, B010CommonData.M_HtsB010Common(0).NDaihyosha)

                    ' The representative zip is also written directly to Text, with no hyphen
                    ' check.
                    Case Me.txtDaihyoshaZip.Name

                        '代表者_郵便番号
                        Me.txtDaihyoshaZip.Text = B010CommonData.M_HtsB010Common(0).DaihyoshaZipCode

                    Case Me.txtDaihyoshaAddress1.Name

                        ''法人基本設定情報から設定
                        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                        ' 過誤納還付請求書作成の場合
                        ' HTS共通テーブルの情報を使用します
                        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

                        '代表者_住所1
                        HtsCommon.SetNValue(Me.txtDaihyoshaAddress1, B010CommonData.M_HtsB010Common(0).NDaihyoshaAddress1)

                    Case Me.txtDaihyoshaAddress2.Name

                        ''法人基本設定情報から設定
                        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                        ' 過誤納還付請求書作成の場合
                        ' HTS共通テーブルの情報を使用します
                        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

                        '代表者_住所2
                        HtsCommon.SetNValue(Me.txtDaihyoshaAddress2, B010CommonData.M_HtsB010Common(0).NDaihyoshaAddress2)

                    Case Me.txtJigyoShumokuName.Name

                        ''法人基本設定情報から設定  
                        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                        ' 過誤納還付請求書作成の場合
                        ' HTS共通テーブルの情報を使用します
                        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

                        '事業種目
                        HtsCommon.SetNValue(Me.txtJigyoShumokuName, B010CommonData.M_HtsB010Common(0).NJigyoShumokuName)

                    ' In this branch the office name comes from the shared row instead of being
                    ' derived through FwkKomonsakiUtil.
                    Case Me.txtJimushoName.Name

                        HtsCommon.SetNValue(Me.txtJimushoName, B010CommonData.M_HtsB010Common(0).HtsJimushoName)

                    ' The accountant name is likewise read from the shared row here rather than
                    ' from UserContext.
                    Case Me.txtZeirishiName.Name

                        HtsCommon.SetNValue(Me.txtZeirishiName, B010CommonData.M_HtsB010Common(0).NZeirishiName)

                End Select
            End If
        End If

        ''データ設定中の場合
        If Me.IsSettingData Then
            ' Tagging happens only while SetData is running, with IsSettingData True. A call at
            ' any other time may change a value without changing the control's display state. A
            ' field governed by client data is tagged OverWrite, and one governed by the shared
            ' row's own value is tagged ResultData. The tag follows isOverWrite even when the
            ' first-set guard skipped loading a value.
            If Not isOverWrite Then
                '上書きしないで入力された場合
                Call UIUtil.SetResultTextState(resultControl, UIUtil.TextState.OverWrite)
            Else
                '取込データを設定した場合
                Call UIUtil.SetResultTextState(resultControl, UIUtil.TextState.ResultData)
            End If
        End If

    End Sub

End Class
