Partial Class frmHtsYoteiDofukenSono2
    Inherits Hts.UI2025.frmHtsShinkokushoYoteiInputTreePageBase
    '''<summary>
    ''' このメソッドはデザイナーがサポートするため、他のデザイナーを使って編集をしないで、
    ''' このメソッドの内容をコード エディターで修正してください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance274 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance441 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance420 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.JalnorexLine69 = New Framework.UI.JalnorexLine()
        Me.txtHeadZenKimatsuShihonGassan = New Framework.UI.JalnorexNumericEditor()
        Me.txtHeadZenKimatsuShihonKingaku1 = New Framework.UI.JalnorexNumericEditor()
        Me.lblHeadZenKimatsuShihonGassan2 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine53 = New Framework.UI.JalnorexLine()
        Me.lblHeadZenKimatsuShihonKingaku2 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine68 = New Framework.UI.JalnorexLine()
        Me.txtHeadZenKimatsuShihonKingaku2 = New Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine52 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Framework.UI.JalnorexLine()
        Me.lblBikou = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine67 = New Framework.UI.JalnorexLine()
        Me.lblHeadZenKimatsuShihonGassan1 = New Framework.UI.JalnorexLabel()
        Me.lblHeadZenKimatsuShihonKingaku1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine64 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine60 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine59 = New Framework.UI.JalnorexLine()
        Me.txtChoshuYuyoZeiGaku = New Framework.UI.JalnorexNumericEditor()
        Me.lblChoshuYuyoZeiGakuNo = New Framework.UI.JalnorexTransparentLabel()
        Me.lblChoshuYuyoZeiGaku = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine98 = New Framework.UI.JalnorexLine()
        Me.lblYoteiShinkokuZeigaku18 = New Framework.UI.JalnorexLabel()
        Me.lblYoteiShinkokuZeigaku16 = New Framework.UI.JalnorexLabel()
        Me.lblYoteiShinkokuZeigaku14 = New Framework.UI.JalnorexLabel()
        Me.lblYoteiShinkokuZeigaku12 = New Framework.UI.JalnorexLabel()
        Me.lblYoteiShinkokuZeigaku19 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblYoteiShinkokuZeigaku17 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblYoteiShinkokuZeigaku15 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblYoteiShinkokuZeigaku13 = New Framework.UI.JalnorexTransparentLabel()
        Me.txtD1ShotokuWarigaku = New Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine97 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine99 = New Framework.UI.JalnorexLine()
        Me.txtD3ShunyuWarigaku = New Framework.UI.JalnorexResultNumericEditor()
        Me.lblD3ShunyuWarigaku1 = New Framework.UI.JalnorexLabel()
        Me.txtD3ShunyuWarigakuZenTsukisu = New Framework.UI.JalnorexNumericEditor()
        Me.lblD3ShunyuWarigaku3 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblD3ShunyuWarigaku2 = New Framework.UI.JalnorexLabel()
        Me.lblD3ShunyuWarigakuNo = New Framework.UI.JalnorexTransparentLabel()
        Me.lblD3ShihonWarigaku1 = New Framework.UI.JalnorexLabel()
        Me.lblD3ShihonWarigaku3 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblD3ShihonWarigaku2 = New Framework.UI.JalnorexLabel()
        Me.lblD3ShihonWarigakuNo = New Framework.UI.JalnorexTransparentLabel()
        Me.lblD3FukakachiWrigaku1 = New Framework.UI.JalnorexLabel()
        Me.lblD3FukakachiWrigaku3 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblD3FukakachiWrigaku2 = New Framework.UI.JalnorexLabel()
        Me.lblD3FukakachiWrigakuNo = New Framework.UI.JalnorexTransparentLabel()
        Me.txtD3ShotokuWarigakuZenTsukisu = New Framework.UI.JalnorexNumericEditor()
        Me.lblD3ShotokuWarigaku1 = New Framework.UI.JalnorexLabel()
        Me.lblD3ShotokuWarigaku3 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblD3ShotokuWarigakuNo = New Framework.UI.JalnorexTransparentLabel()
        Me.lblD3ShotokuWarigaku2 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine61 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine58 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine57 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine56 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine55 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine54 = New Framework.UI.JalnorexLine()
        Me.lblTitleD3 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine47 = New Framework.UI.JalnorexLine()
        Me.lblTitleD2 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine46 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine45 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine44 = New Framework.UI.JalnorexLine()
        Me.lblTitleD1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine43 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine92 = New Framework.UI.JalnorexLine()
        Me.lblNoufuJigyozeigaku2 = New Framework.UI.JalnorexLabel()
        Me.lblShuseiJigyozeigaku2 = New Framework.UI.JalnorexLabel()
        Me.lblChihohouzinTokubetsuzeiTitle = New Framework.UI.JalnorexTransparentLabel()
        Me.lblNoufuJigyozeigaku1 = New Framework.UI.JalnorexLabel()
        Me.lblTokubetsuzeigaku1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine38 = New Framework.UI.JalnorexLine()
        Me.txtJimushoName = New Framework.UI.JalnorexResultTextEditor()
        Me.lblHojinNumber = New Framework.UI.JalnorexLabel()
        Me.txtHojinNumber = New Framework.UI.JalnorexTextEditor()
        Me.lblKeiriSekininshaFurigana = New Framework.UI.JalnorexLabel()
        Me.txtKeiriSekininshaFurigana = New Framework.UI.JalnorexResultTextEditor()
        Me.JalnorexLine132 = New Framework.UI.JalnorexLine()
        Me.lblHeadZenkiShisanTotal2 = New Framework.UI.JalnorexLabel()
        Me.lblHeadZenkiShisanTotal1 = New Framework.UI.JalnorexLabel()
        Me.txtHeadZenkiShisanTotal = New Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine95 = New Framework.UI.JalnorexLine()
        Me.txtKanyoZeirishiTel = New Framework.UI.JalnorexTelEditor()
        Me.txtHeadTel = New Framework.UI.JalnorexTelEditor()
        Me.txtTominzeiYoteiShinkoku = New Framework.UI.JalnorexResultNumericEditor()
        Me.txtEltaxTeishutsusakiGuide = New Framework.UI.JalnorexTextEditor()
        Me.picEtaxMark = New Framework.UI.JalnorexPictureBox()
        Me.txtTokubetsuzeigaku = New Framework.UI.JalnorexResultNumericEditor()
        Me.txtD3ShotokuWarigaku = New Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine86 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine131 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine51 = New Framework.UI.JalnorexLine()
        Me.lblYoteiShinkokuZeigaku11 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblYoteiShinkokuZeigaku10 = New Framework.UI.JalnorexLabel()
        Me.lblTokubetsuzeigakuNo = New Framework.UI.JalnorexTransparentLabel()
        Me.txtZenJigyonendoChihozeiTokubetsu = New Framework.UI.JalnorexNumericEditor()
        Me.lblZenJigyonendoChihozeiTokubetsuNo = New Framework.UI.JalnorexTransparentLabel()
        Me.lblTokubetsuzeigaku3 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblZenJigyonendoChihozeiTokubetsu3 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblZenJigyonendoChihozeiTokubetsu2 = New Framework.UI.JalnorexLabel()
        Me.txtTokubetsuzeigakuZenTsukisu = New Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine120 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine187 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine119 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine113 = New Framework.UI.JalnorexLine()
        Me.lblTokubetsuzeigaku2 = New Framework.UI.JalnorexLabel()
        Me.lblZenJigyonendoChihozeiTokubetsu1 = New Framework.UI.JalnorexLabel()
        Me.txtHeadZeiJimusho = New Framework.UI.JalnorexTextEditor()
        Me.lblD1ShunyuWarigaku1 = New Framework.UI.JalnorexLabel()
        Me.lblD1ShihonWarigaku1 = New Framework.UI.JalnorexLabel()
        Me.lblD1FukakachiWarigaku1 = New Framework.UI.JalnorexLabel()
        Me.lblD1ShotokuWarigaku1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Framework.UI.JalnorexLine()
        Me.lblHeadJimusho = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine8 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Framework.UI.JalnorexLine()
        Me.txtShinkokuToDate = New Framework.UI.JalnorexDateTimeEditor()
        Me.txtShinkokuFromDate = New Framework.UI.JalnorexDateTimeEditor()
        Me.txtTominzeiKintowariCalc = New Framework.UI.JalnorexResultNumericEditor()
        Me.txtZenTsukisu = New Framework.UI.JalnorexNumericEditor()
        Me.txtD1ShotokuWarigakuZenTsukisu = New Framework.UI.JalnorexNumericEditor()
        Me.txtTominzeiYoteiShinkokuBunbo = New Framework.UI.JalnorexNumericEditor()
        Me.txtTominzeiKintowariTsukisu = New Framework.UI.JalnorexNumericEditor()
        Me.txtToDate = New Framework.UI.JalnorexDateTimeEditor()
        Me.txtFromDate = New Framework.UI.JalnorexDateTimeEditor()
        Me.txtHeadHojin = New Framework.UI.JalnorexResultTextEditor()
        Me.txtHeadAddress2 = New Framework.UI.JalnorexResultTextEditor()
        Me.txtHeadAddress1 = New Framework.UI.JalnorexResultTextEditor()
        Me.lblTo = New Framework.UI.JalnorexLabel()
        Me.txtTominzeiNoufuGaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtTominzeiKintowariKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtNoufuJigyozeigaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtTominzeiNoufuHojinzei = New Framework.UI.JalnorexNumericEditor()
        Me.txtYoteiShinkokuZeigaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtJigyoZeigaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtTominzeiShuseiToukiHojinzei = New Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine96 = New Framework.UI.JalnorexLine()
        Me.txtZeirishiName = New Framework.UI.JalnorexResultTextEditor()
        Me.lblZeirishiName = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine90 = New Framework.UI.JalnorexLine()
        Me.lblJigyoNendo1 = New Framework.UI.JalnorexLabel()
        Me.lblTominzeiNoufuGaku3 = New Framework.UI.JalnorexLabel()
        Me.lblTominzeiNoufuGaku4 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblTominzeiNoufuGaku2 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblTominzeiNoufuGaku1 = New Framework.UI.JalnorexLabel()
        Me.guiEltaxTeishutsusaki = New Framework.UI.JalnorexGuide(Me.components)
        Me.JalnorexLine202 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine201 = New Framework.UI.JalnorexLine()
        Me.lblTominzeiNoufuHojinzei3 = New Framework.UI.JalnorexLabel()
        Me.lblTominzeiNoufuHojinzei4 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblTominzeiNoufuHojinzei2 = New Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine41 = New Framework.UI.JalnorexLine()
        Me.lblTominzeiYoteiShinkoku2 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblTominzeiYoteiShinkoku5 = New Framework.UI.JalnorexLabel()
        Me.lblTominzeiYoteiShinkoku4 = New Framework.UI.JalnorexLabel()
        Me.lblTominzeiYoteiShinkoku3 = New Framework.UI.JalnorexLabel()
        Me.lblTominzeiYoteiShinkoku1 = New Framework.UI.JalnorexLabel()
        Me.lblTominzeiZennenHojinwari3 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblTominzeiZennenHojinwari2 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine196 = New Framework.UI.JalnorexLine()
        Me.lblYoteiShinkokuZeigaku4 = New Framework.UI.JalnorexLabel()
        Me.lblYoteiShinkokuZeigaku6 = New Framework.UI.JalnorexLabel()
        Me.lblYoteiShinkokuZeigaku8 = New Framework.UI.JalnorexLabel()
        Me.lblNoufuJigyozeigaku4 = New Framework.UI.JalnorexLabel()
        Me.lblNoufuJigyozeigaku5 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblNoufuJigyozeigaku3 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblYoteiShinkokuZeigaku9 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblYoteiShinkokuZeigaku7 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblYoteiShinkokuZeigaku5 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblYoteiShinkokuZeigaku3 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblD1ShunyuWarigaku3 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblD1ShihonWarigaku3 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblD1FukakachiWarigaku3 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblD1ShotokuWarigaku3 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblD1ShunyuWarigaku2 = New Framework.UI.JalnorexLabel()
        Me.lblD1ShihonWarigaku2 = New Framework.UI.JalnorexLabel()
        Me.lblD1FukakachiWarigaku2 = New Framework.UI.JalnorexLabel()
        Me.lblShuseiJigyozeigaku1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine193 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine192 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine191 = New Framework.UI.JalnorexLine()
        Me.lblYoteiShinkokuZeigaku1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine190 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine189 = New Framework.UI.JalnorexLine()
        Me.lblNoufuJigyozeigakuNo = New Framework.UI.JalnorexTransparentLabel()
        Me.lblShuseiJigyozeigakuNo = New Framework.UI.JalnorexTransparentLabel()
        Me.lblYoteiShinkokuZeigakuNo = New Framework.UI.JalnorexTransparentLabel()
        Me.lblD1ShunyuWarigakuNo = New Framework.UI.JalnorexTransparentLabel()
        Me.lblD1ShihonWarigakuNo = New Framework.UI.JalnorexTransparentLabel()
        Me.lblD1FukakachiWarigakuNo = New Framework.UI.JalnorexTransparentLabel()
        Me.lblD1ShotokuWarigakuNo = New Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine188 = New Framework.UI.JalnorexLine()
        Me.lblD1ShotokuWarigaku2 = New Framework.UI.JalnorexLabel()
        Me.lblJigyoZeigaku3 = New Framework.UI.JalnorexTransparentLabel()
        Me.lblJigyoZeigaku2 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine186 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine185 = New Framework.UI.JalnorexLine()
        Me.lblTitleDofukenminZei = New Framework.UI.JalnorexLabel()
        Me.lblTitleJigyoZei = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine184 = New Framework.UI.JalnorexLine()
        Me.lblPlate1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine110 = New Framework.UI.JalnorexLine()
        Me.lblTsuki = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine109 = New Framework.UI.JalnorexLine()
        Me.lblJigyoZeigakuNo = New Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine107 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine106 = New Framework.UI.JalnorexLine()
        Me.txtShuseiJigyozeigaku = New Framework.UI.JalnorexNumericEditor()
        Me.lblTominzeiKintowariCalc = New Framework.UI.JalnorexLabel()
        Me.lblTominzeiKintowariTsukisu = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine104 = New Framework.UI.JalnorexLine()
        Me.lblKintoWari = New Framework.UI.JalnorexLabel()
        Me.lblTominzeiNoufuGakuNo = New Framework.UI.JalnorexTransparentLabel()
        Me.lblTominzeiKintowariKingakuNo = New Framework.UI.JalnorexTransparentLabel()
        Me.lblTominzeiKintowariTsukisuNo = New Framework.UI.JalnorexTransparentLabel()
        Me.lblTominzeiNoufuHojinzeiNo = New Framework.UI.JalnorexTransparentLabel()
        Me.lblTominzeiYoteiShinkokuNo = New Framework.UI.JalnorexTransparentLabel()
        Me.lblTominzeiNoufuHojinzei1 = New Framework.UI.JalnorexLabel()
        Me.lblTominzeiShuseiToukiHojinzei = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine72 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine63 = New Framework.UI.JalnorexLine()
        Me.pnlHtsYoteiDofukenSono2 = New Framework.UI.JalnorexPanel()
        Me.txtHojinNozeichiAddress2 = New Framework.UI.JalnorexMultiLineTextBox()
        Me.txtD3ShihonWarigaku = New Framework.UI.JalnorexResultNumericEditor()
        Me.txtD3FukakachiWarigaku = New Framework.UI.JalnorexResultNumericEditor()
        Me.txtD3ShihonWarigakuZenTsukisu = New Framework.UI.JalnorexNumericEditor()
        Me.txtD3FukakachiWarigakuZenTsukisu = New Framework.UI.JalnorexNumericEditor()
        Me.txtD1ShihonWarigakuZenTsukisu = New Framework.UI.JalnorexNumericEditor()
        Me.txtD1FukakachiWarigakuZenTsukisu = New Framework.UI.JalnorexNumericEditor()
        Me.txtD1ShihonWarigaku = New Framework.UI.JalnorexResultNumericEditor()
        Me.txtD1FukakachiWarigaku = New Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine70 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine71 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine66 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine75 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine73 = New Framework.UI.JalnorexLine()
        Me.lblTsusanOyaHoujinJigyoNendo2 = New Framework.UI.JalnorexLabel()
        Me.lblTsusanOyaHoujinJigyoNendo1 = New Framework.UI.JalnorexLabel()
        Me.lblTominzeiShuseiToukiHojinzeiNo = New Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine62 = New Framework.UI.JalnorexLine()
        Me.lblTominzeiZennenHojinwariNo = New Framework.UI.JalnorexTransparentLabel()
        Me.txtTominzeiZennenHojinwari = New Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine50 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine49 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine48 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine42 = New Framework.UI.JalnorexLine()
        Me.lblTominzeiZennenHojinwari1 = New Framework.UI.JalnorexLabel()
        Me.lblJigyoZeigaku1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine40 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine39 = New Framework.UI.JalnorexLine()
        Me.lblFrom = New Framework.UI.JalnorexLabel()
        Me.lblConj1 = New Framework.UI.JalnorexLabel()
        Me.lblConj2 = New Framework.UI.JalnorexLabel()
        Me.lblJigyoNendo = New Framework.UI.JalnorexLabel()
        Me.lblJigyoZei = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine20 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Framework.UI.JalnorexLine()
        Me.txtHeadKeiriName = New Framework.UI.JalnorexResultTextEditor()
        Me.JalnorexLine6 = New Framework.UI.JalnorexLine()
        Me.lblHeadKeiriName = New Framework.UI.JalnorexLabel()
        Me.txtHeadDaiName = New Framework.UI.JalnorexResultTextEditor()
        Me.lblHeadDaiName = New Framework.UI.JalnorexLabel()
        Me.txtHeadDaiFuri = New Framework.UI.JalnorexResultTextEditor()
        Me.lblHeadDaiFuri = New Framework.UI.JalnorexLabel()
        Me.lblHeadHojinFuri = New Framework.UI.JalnorexLabel()
        Me.lblHeadHonjiName = New Framework.UI.JalnorexLabel()
        Me.txtHeadHojinFuri = New Framework.UI.JalnorexResultTextEditor()
        Me.JalnorexLine37 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine35 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Framework.UI.JalnorexLine()
        Me.txtHeadShumoku = New Framework.UI.JalnorexResultTextEditor()
        Me.lblHeadShumoku = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine30 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Framework.UI.JalnorexLine()
        Me.lblHeadYMD2 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine4 = New Framework.UI.JalnorexLine()
        Me.lblHeadShinkokuYMD = New Framework.UI.JalnorexLabel()
        Me.lblHeadTono = New Framework.UI.JalnorexLabel()
        Me.lblHeadShori2 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine12 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Framework.UI.JalnorexLine()
        Me.lblHeadShinkokuKbn = New Framework.UI.JalnorexLabel()
        Me.lblHeadHojinNumber = New Framework.UI.JalnorexLabel()
        Me.lblHeadKbn = New Framework.UI.JalnorexLabel()
        Me.lblHeadSeiri = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine3 = New Framework.UI.JalnorexLine()
        Me.txtHeadSeiri = New Framework.UI.JalnorexTextEditor()
        Me.txtHeadJimusho = New Framework.UI.JalnorexTextEditor()
        Me.txtHeadHojinNumber = New Framework.UI.JalnorexTextEditor()
        Me.JalnorexLine2 = New Framework.UI.JalnorexLine()
        Me.txtHeadShinkokuKbn = New Framework.UI.JalnorexTextEditor()
        Me.lblHeadAddress = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine17 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Framework.UI.JalnorexLine()
        Me.lblHeadTel = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine14 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Framework.UI.JalnorexLine()
        Me.lblShinkoku = New Framework.UI.JalnorexLabel()
        Me.txtBikou = New Framework.UI.JalnorexMultiLineTextBox()
        Me.lblZenTsukisu = New Framework.UI.JalnorexLabel()
        Me.lblKanyozeirishiTel = New Framework.UI.JalnorexLabel()
        Me.lblHeadHasshinYMD = New Framework.UI.JalnorexLabel()
        Me.lblHeadTsushinHidukeIn = New Framework.UI.JalnorexLabel()
        Me.lblHeadKakuninIn = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine173 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine183 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Framework.UI.JalnorexLine()
        Me.lblPlate2 = New Framework.UI.JalnorexLabel()
        Me.txtZennendoFrom = New Framework.UI.JalnorexDateTimeEditor3()
        Me.txtZennendoTo = New Framework.UI.JalnorexDateTimeEditor3()
        Me.txtEltaxTeishutsusaki = New Framework.UI.JalnorexTextEditor()
        Me.lblEltaxTeishutsusaki = New Framework.UI.JalnorexLabel()
        Me.lblYoteiShinkokuZeigaku2 = New Framework.UI.JalnorexLabel()
        Me.JalnorexLine31 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Framework.UI.JalnorexLine()
        Me.JalnorexLine74 = New Framework.UI.JalnorexLine()
        Me.btnShozichiTeisei = New Framework.UI.JalnorexButton()
        Me.lblHeadAddress2 = New Framework.UI.JalnorexLabel()
        Me.grpKoteiGuide = New Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Framework.UI.JalnorexTransparentLabel()
        Me.pnlScroll = New Framework.UI.JalnorexPanel()
        Me.ZeimuJimushoGuide = New Framework.UI.JalnorexGuide(Me.components)
        Me.lblFormTitle = New Framework.UI.JalnorexLabel()
        Me.cboToDoFuKen = New Framework.UI.JalnorexComboEditor()
        Me.ldlToDoFuKenSerect = New Framework.UI.JalnorexLabel()
        CType(Me.txtHeadZenKimatsuShihonGassan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadZenKimatsuShihonKingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadZenKimatsuShihonKingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChoshuYuyoZeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1ShotokuWarigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3ShunyuWarigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3ShunyuWarigakuZenTsukisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3ShotokuWarigakuZenTsukisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJimushoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeiriSekininshaFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadZenkiShisanTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTominzeiYoteiShinkoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEltaxTeishutsusakiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokubetsuzeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3ShotokuWarigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenJigyonendoChihozeiTokubetsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokubetsuzeigakuZenTsukisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadZeiJimusho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShinkokuToDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShinkokuFromDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTominzeiKintowariCalc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenTsukisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1ShotokuWarigakuZenTsukisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTominzeiYoteiShinkokuBunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTominzeiKintowariTsukisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadHojin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTominzeiNoufuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTominzeiKintowariKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoufuJigyozeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTominzeiNoufuHojinzei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYoteiShinkokuZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTominzeiShuseiToukiHojinzei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeirishiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShuseiJigyozeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHtsYoteiDofukenSono2.SuspendLayout()
        CType(Me.txtD3ShihonWarigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3FukakachiWarigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3ShihonWarigakuZenTsukisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3FukakachiWarigakuZenTsukisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1ShihonWarigakuZenTsukisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1FukakachiWarigakuZenTsukisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1ShihonWarigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1FukakachiWarigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTominzeiZennenHojinwari, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadKeiriName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadDaiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadDaiFuri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadHojinFuri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadShumoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadSeiri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadJimusho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadHojinNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadShinkokuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEltaxTeishutsusaki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.pnlScroll.SuspendLayout()
        CType(Me.cboToDoFuKen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 40
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.LineType = Framework.UI.JalnorexLine.LineTypes.THIN_BROKEN_LINE
        Me.JalnorexLine69.LineWidth = 2
        Me.JalnorexLine69.Location = New System.Drawing.Point(0, 1003)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine69.TabIndex = 0
        Me.JalnorexLine69.TabStop = False
        '
        'txtHeadZenKimatsuShihonGassan
        '
        Me.txtHeadZenKimatsuShihonGassan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadZenKimatsuShihonGassan.ClearAction = GrapeCity.Win.Input.ClearAction.DataValueToNull
        Me.txtHeadZenKimatsuShihonGassan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeadZenKimatsuShihonGassan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadZenKimatsuShihonGassan.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHeadZenKimatsuShihonGassan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadZenKimatsuShihonGassan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZenKimatsuShihonGassan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadZenKimatsuShihonGassan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadZenKimatsuShihonGassan.Location = New System.Drawing.Point(684, 201)
        Me.txtHeadZenKimatsuShihonGassan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadZenKimatsuShihonGassan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadZenKimatsuShihonGassan.Name = "txtHeadZenKimatsuShihonGassan"
        Me.txtHeadZenKimatsuShihonGassan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadZenKimatsuShihonGassan.Size = New System.Drawing.Size(132, 20)
        Me.txtHeadZenKimatsuShihonGassan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZenKimatsuShihonGassan.TabIndex = 18
        Me.txtHeadZenKimatsuShihonGassan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHeadZenKimatsuShihonGassan.Value = Nothing
        '
        'txtHeadZenKimatsuShihonKingaku1
        '
        Me.txtHeadZenKimatsuShihonKingaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadZenKimatsuShihonKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadZenKimatsuShihonKingaku1.ClearAction = GrapeCity.Win.Input.ClearAction.DataValueToNull
        Me.txtHeadZenKimatsuShihonKingaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeadZenKimatsuShihonKingaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadZenKimatsuShihonKingaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHeadZenKimatsuShihonKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHeadZenKimatsuShihonKingaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZenKimatsuShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadZenKimatsuShihonKingaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHeadZenKimatsuShihonKingaku1.Location = New System.Drawing.Point(684, 131)
        Me.txtHeadZenKimatsuShihonKingaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadZenKimatsuShihonKingaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadZenKimatsuShihonKingaku1.Name = "txtHeadZenKimatsuShihonKingaku1"
        Me.txtHeadZenKimatsuShihonKingaku1.ReadOnly = True
        Me.txtHeadZenKimatsuShihonKingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadZenKimatsuShihonKingaku1.Size = New System.Drawing.Size(132, 20)
        Me.txtHeadZenKimatsuShihonKingaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZenKimatsuShihonKingaku1.TabIndex = 0
        Me.txtHeadZenKimatsuShihonKingaku1.TabStop = False
        Me.txtHeadZenKimatsuShihonKingaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHeadZenKimatsuShihonKingaku1.Value = Nothing
        '
        'lblHeadZenKimatsuShihonGassan2
        '
        appearance111.TextVAlignAsString = "Middle"
        Me.lblHeadZenKimatsuShihonGassan2.Appearance = appearance111
        Me.lblHeadZenKimatsuShihonGassan2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadZenKimatsuShihonGassan2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadZenKimatsuShihonGassan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadZenKimatsuShihonGassan2.JustifyFull = True
        Me.lblHeadZenKimatsuShihonGassan2.Location = New System.Drawing.Point(516, 212)
        Me.lblHeadZenKimatsuShihonGassan2.Name = "lblHeadZenKimatsuShihonGassan2"
        Me.lblHeadZenKimatsuShihonGassan2.Size = New System.Drawing.Size(152, 16)
        Me.lblHeadZenKimatsuShihonGassan2.TabIndex = 0
        Me.lblHeadZenKimatsuShihonGassan2.Text = "資本準備金の額の合算額"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Framework.UI.JalnorexLine.LineTypes.THIN_BROKEN_LINE
        Me.JalnorexLine53.Location = New System.Drawing.Point(0, 846)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(505, 1)
        Me.JalnorexLine53.TabIndex = 0
        Me.JalnorexLine53.TabStop = False
        '
        'lblHeadZenKimatsuShihonKingaku2
        '
        appearance274.TextVAlignAsString = "Middle"
        Me.lblHeadZenKimatsuShihonKingaku2.Appearance = appearance274
        Me.lblHeadZenKimatsuShihonKingaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadZenKimatsuShihonKingaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadZenKimatsuShihonKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadZenKimatsuShihonKingaku2.JustifyFull = True
        Me.lblHeadZenKimatsuShihonKingaku2.Location = New System.Drawing.Point(516, 155)
        Me.lblHeadZenKimatsuShihonKingaku2.Name = "lblHeadZenKimatsuShihonKingaku2"
        Me.lblHeadZenKimatsuShihonKingaku2.Size = New System.Drawing.Size(152, 16)
        Me.lblHeadZenKimatsuShihonKingaku2.TabIndex = 0
        Me.lblHeadZenKimatsuShihonKingaku2.Text = "又は出資金の額"
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.LineType = Framework.UI.JalnorexLine.LineTypes.THIN_BROKEN_LINE
        Me.JalnorexLine68.Location = New System.Drawing.Point(0, 945)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine68.TabIndex = 0
        Me.JalnorexLine68.TabStop = False
        '
        'txtHeadZenKimatsuShihonKingaku2
        '
        Me.txtHeadZenKimatsuShihonKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadZenKimatsuShihonKingaku2.ClearAction = GrapeCity.Win.Input.ClearAction.DataValueToNull
        Me.txtHeadZenKimatsuShihonKingaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeadZenKimatsuShihonKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadZenKimatsuShihonKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZenKimatsuShihonKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadZenKimatsuShihonKingaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadZenKimatsuShihonKingaku2.Location = New System.Drawing.Point(684, 159)
        Me.txtHeadZenKimatsuShihonKingaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadZenKimatsuShihonKingaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadZenKimatsuShihonKingaku2.Name = "txtHeadZenKimatsuShihonKingaku2"
        Me.txtHeadZenKimatsuShihonKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadZenKimatsuShihonKingaku2.Size = New System.Drawing.Size(132, 20)
        Me.txtHeadZenKimatsuShihonKingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZenKimatsuShihonKingaku2.TabIndex = 17
        Me.txtHeadZenKimatsuShihonKingaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHeadZenKimatsuShihonKingaku2.Value = Nothing
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Framework.UI.JalnorexLine.LineTypes.THIN_DOTTED_LINE
        Me.JalnorexLine52.Location = New System.Drawing.Point(680, 749)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(1, 44)
        Me.JalnorexLine52.TabIndex = 0
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.THIN_BROKEN_LINE
        Me.JalnorexLine28.Location = New System.Drawing.Point(0, 902)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine28.TabIndex = 0
        Me.JalnorexLine28.TabStop = False
        '
        'lblBikou
        '
        appearance61.TextHAlignAsString = "Center"
        appearance61.TextVAlignAsString = "Middle"
        Me.lblBikou.Appearance = appearance61
        Me.lblBikou.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblBikou.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBikou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBikou.JustifyFull = True
        Me.lblBikou.Location = New System.Drawing.Point(8, 912)
        Me.lblBikou.Name = "lblBikou"
        Me.lblBikou.Size = New System.Drawing.Size(43, 22)
        Me.lblBikou.TabIndex = 0
        Me.lblBikou.Text = "備考"
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.LineType = Framework.UI.JalnorexLine.LineTypes.THIN_DOTTED_LINE
        Me.JalnorexLine67.Location = New System.Drawing.Point(680, 848)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(1, 52)
        Me.JalnorexLine67.TabIndex = 0
        Me.JalnorexLine67.TabStop = False
        '
        'lblHeadZenKimatsuShihonGassan1
        '
        appearance441.TextVAlignAsString = "Middle"
        Me.lblHeadZenKimatsuShihonGassan1.Appearance = appearance441
        Me.lblHeadZenKimatsuShihonGassan1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadZenKimatsuShihonGassan1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadZenKimatsuShihonGassan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadZenKimatsuShihonGassan1.JustifyFull = True
        Me.lblHeadZenKimatsuShihonGassan1.Location = New System.Drawing.Point(516, 194)
        Me.lblHeadZenKimatsuShihonGassan1.Name = "lblHeadZenKimatsuShihonGassan1"
        Me.lblHeadZenKimatsuShihonGassan1.Size = New System.Drawing.Size(152, 16)
        Me.lblHeadZenKimatsuShihonGassan1.TabIndex = 0
        Me.lblHeadZenKimatsuShihonGassan1.Text = "前期末現在の資本金の額及び"
        '
        'lblHeadZenKimatsuShihonKingaku1
        '
        appearance420.TextVAlignAsString = "Middle"
        Me.lblHeadZenKimatsuShihonKingaku1.Appearance = appearance420
        Me.lblHeadZenKimatsuShihonKingaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadZenKimatsuShihonKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadZenKimatsuShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()

    End Sub


End Class
