Partial Class frmHtsY20x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region "Designerで管理するコントロール"
    ''' <summary>
    ''' 指定月数5
    ''' </summary>
    Friend WithEvents txtShiteiTsukisu5 As Framework.UI.JalnorexNumericEditor

    ''' <summary>
    ''' 指定月数4
    ''' </summary>
    Friend WithEvents txtShiteiTsukisu4 As Framework.UI.JalnorexNumericEditor

    ''' <summary>
    ''' 指定月数3
    ''' </summary>
    Friend WithEvents txtShiteiTsukisu3 As Framework.UI.JalnorexNumericEditor

    ''' <summary>
    ''' 指定月数2
    ''' </summary>
    Friend WithEvents txtShiteiTsukisu2 As Framework.UI.JalnorexNumericEditor

    ''' <summary>
    ''' 指定均等割額1
    ''' </summary>
    Friend WithEvents txtShiteiKintoWarigaku1 As Framework.UI.JalnorexResultNumericEditor

    ''' <summary>
    ''' 指定均等割額ラベル
    ''' </summary>
    Friend WithEvents lblShiteiKintoWarigaku As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 指定従業者数1
    ''' </summary>
    Friend WithEvents txtShiteiJugyoshaSu1 As Framework.UI.JalnorexNumericEditor

    ''' <summary>
    ''' 指定従業者数ラベル
    ''' </summary>
    Friend WithEvents lblShiteiJugyoshaSu As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 指定月数1
    ''' </summary>
    Friend WithEvents txtShiteiTsukisu1 As Framework.UI.JalnorexNumericEditor

    ''' <summary>
    ''' 指定月数ラベル
    ''' </summary>
    Friend WithEvents lblShiteiTsukisu As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 指定区コードラベル
    ''' </summary>
    Friend WithEvents lblShiteiKuCode As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 指定区名ラベル
    ''' </summary>
    Friend WithEvents lblShiteiKumei As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 均等割額ラベル
    ''' </summary>
    Friend WithEvents lblKintoWarigaku As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 処理事項1ラベル
    ''' </summary>
    Friend WithEvents lblShoriJiko1 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 申告書年ラベル
    ''' </summary>
    Friend WithEvents lblShinkokuYear As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 申告書月ラベル
    ''' </summary>
    Friend WithEvents lblShinkokuMonth As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 申告書日ラベル
    ''' </summary>
    Friend WithEvents lblShinkokuDay As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 申告書年月日ラベル
    ''' </summary>
    Friend WithEvents lblShinkokuYMD As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 確認印ラベル
    ''' </summary>
    Friend WithEvents lblKakuninin As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 郵便消印ラベル
    ''' </summary>
    Friend WithEvents lblYubinKeshiin As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 発信年月日ラベル
    ''' </summary>
    Friend WithEvents lblHasshinYMD As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 経理責任者名2ラベル
    ''' </summary>
    Friend WithEvents lblKeiriSekininshaName2 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 経理責任者名1ラベル
    ''' </summary>
    Friend WithEvents lblKeiriSekininshaName1 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 差引_法人税ラベル
    ''' </summary>
    Friend WithEvents lblSashihikiHojinzei As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 使途秘匿金割額2ラベル
    ''' </summary>
    Friend WithEvents lblShitoHitokuKinWarigaku2 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 使途秘匿金割額1ラベル
    ''' </summary>
    Friend WithEvents lblShitoHitokuKinWarigaku1 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 納付法人税割額14ラベル
    ''' </summary>
    Friend WithEvents lblNofuHojinzeiWarigaku14 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 租税条約控除2ラベル
    ''' </summary>
    Friend WithEvents lblSozeiJoyakuKojo2 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 租税条約控除1ラベル
    ''' </summary>
    Friend WithEvents lblSozeiJoyakuKojo1 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 仮装経理控除ラベル
    ''' </summary>
    Friend WithEvents lblKasoKeiriKojo As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 外国法人税額控除ラベル
    ''' </summary>
    Friend WithEvents lblGaikokuHojinKojo As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 法人税割額ラベル
    ''' </summary>
    Friend WithEvents lblHojinzeiWarigaku As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 使途秘匿金ラベル
    ''' </summary>
    Friend WithEvents lblShitoHitokuKin As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 差引_法人税額
    ''' </summary>
    Friend WithEvents txtSashihikiHojinzei As Framework.UI.JalnorexNumericEditor

    ''' <summary>
    ''' 使途秘匿金割額
    ''' </summary>
    Friend WithEvents txtShitoHitokuKinWarigaku As Framework.UI.JalnorexNumericEditor

    ''' <summary>
    ''' 租税条約控除
    ''' </summary>
    Friend WithEvents txtSozeiJoyakuKojo As Framework.UI.JalnorexNumericEditor

    ''' <summary>
    ''' 仮装経理控除
    ''' </summary>
    Friend WithEvents txtKasoKeiriKojo As Framework.UI.JalnorexNumericEditor

    ''' <summary>
    ''' 外国法人税額控除
    ''' </summary>
    Friend WithEvents txtGaikokuHojinKojo As Framework.UI.JalnorexNumericEditor

    ''' <summary>
    ''' 法人税割額
    ''' </summary>
    Friend WithEvents txtHojinzeiWarigaku As Framework.UI.JalnorexNumericEditor

    ''' <summary>
    ''' 法人税額計算
    ''' </summary>
    Friend WithEvents txtCalcHojinzei As Framework.UI.JalnorexNumericEditor

    ''' <summary>
    ''' 使途秘匿金
    ''' </summary>
    Friend WithEvents txtShitoHitokuKin As Framework.UI.JalnorexNumericEditor

    ''' <summary>
    ''' No8ラベル
    ''' </summary>
    Friend WithEvents lblNo8 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 人1ラベル
    ''' </summary>
    Friend WithEvents lblNin1 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 納付市町村民税額
    ''' </summary>
    Friend WithEvents txtNofuShichosonZei As Framework.UI.JalnorexNumericEditor

    ''' <summary>
    ''' 税額ラベル
    ''' </summary>
    Friend WithEvents lblZeigaku As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 納付法人税割額
    ''' </summary>
    Friend WithEvents txtNofuHojinZeiWarigaku As Framework.UI.JalnorexNumericEditor

    ''' <summary>
    ''' 法人税割額1
    ''' </summary>
    Friend WithEvents txtHojinzeiWarigaku1 As Framework.UI.JalnorexNumericEditor

    Friend WithEvents txtTokiHojinZeiWarigaku As Framework.UI.JalnorexNumericEditor

    ''' <summary>
    ''' 関与税理士TELラベル
    ''' </summary>
    Friend WithEvents lblKanyoZeirishiTel As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 関与税理士1ラベル
    ''' </summary>
    Friend WithEvents lblKanyoZeirishi1 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 関与税理士2ラベル
    ''' </summary>
    Friend WithEvents lblKanyoZeirishi2 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' No9ラベル
    ''' </summary>
    Friend WithEvents lblNo9 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' No10ラベル
    ''' </summary>
    Friend WithEvents lblNo10 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' No11ラベル
    ''' </summary>
    Friend WithEvents lblNo11 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' No12ラベル
    ''' </summary>
    Friend WithEvents lblNo12 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' No13ラベル
    ''' </summary>
    Friend WithEvents lblNo13 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' No14ラベル
    ''' </summary>
    Friend WithEvents lblNo14 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' No15ラベル
    ''' </summary>
    Friend WithEvents lblNo15 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' No16ラベル
    ''' </summary>
    Friend WithEvents lblNo16 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 人2ラベル
    ''' </summary>
    Friend WithEvents lblNin2 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' 関与税理士
    ''' </summary>
    Friend WithEvents txtKanyoZeirishi As Framework.UI.JalnorexResultTextEditor

    ''' <summary>
    ''' ￥5ラベル
    ''' </summary>
    Friend WithEvents lblYen5 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' ￥3ラベル
    ''' </summary>
    Friend WithEvents lblYen3 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' ￥4ラベル
    ''' </summary>
    Friend WithEvents lblYen4 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' ￥2ラベル
    ''' </summary>
    Friend WithEvents lblYen2 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' ￥1ラベル
    ''' </summary>
    Friend WithEvents lblYen1 As Framework.UI.JalnorexLabel

#End Region

End Class
