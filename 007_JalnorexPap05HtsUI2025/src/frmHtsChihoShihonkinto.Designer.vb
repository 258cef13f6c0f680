Partial Class frmHtsChihoShihonkinto
    Inherits Jalnorex.Pap05.Framework.UI.FormBase

    'Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4740 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4741 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance1258 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance1259 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance1260 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlShihonTsumitateKeisanMeisaisho = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.txtShihonShusshiSashihikiTsumitate = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtKimatsuShihonTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtRuisekiMushoGenshiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtRuisekiMushoZoshiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblShihon4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShihon3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShihon2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShihon1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtShihonShusshiKichuZoka = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShihonShusshiKichuGensho = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShihonShusshiKishuTsumitate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine44 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine37 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblShihonShusshikin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine48 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtShihonKishuTsumitateTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblShihonSashihikiGokei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine45 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblShihonJyunbikin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSassihikiKishuShihonTsumitate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSassihikiKishuShihonTsumitate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKishuShihonTsumitate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKishuShihonTsumitate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblYen1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblYen2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiZogen = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGen = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblYen3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZou = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblYen4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSubTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine36 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine38 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine39 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine40 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine41 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine42 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtShihonReserveKishuTsumitate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShihonReserveKichuGensho = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShihonReserveKichuZoka = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShihonReserveSashihikiTsumitate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShihonKbnName1 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtShihonKishuTsumitate1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShihonKichuGensho1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShihonKichuZoka1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShihonSashihikiTsumitate1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShihonKbnName2 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtShihonKishuTsumitate2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShihonKichuGensho2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShihonKichuZoka2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShihonSashihikiTsumitate2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShihonKichuGenshoTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShihonKichuZokaTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShihonSashihikiTsumitate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblRuisekiMushoZoshiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblRuisekiMushoGenshiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKimatsuShihonTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblFrmTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.btnCancel = New Jalnorex.Pap05.Framework.UI.JalnorexButton
        Me.btnOk = New Jalnorex.Pap05.Framework.UI.JalnorexButton
        Me.pnlShihonTsumitateKeisanMeisaisho.SuspendLayout()
        CType(Me.txtShihonShusshiSashihikiTsumitate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKimatsuShihonTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRuisekiMushoGenshiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRuisekiMushoZoshiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonShusshiKichuZoka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonShusshiKichuGensho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonShusshiKishuTsumitate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonKishuTsumitateTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonReserveKishuTsumitate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonReserveKichuGensho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonReserveKichuZoka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonReserveSashihikiTsumitate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonKbnName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonKishuTsumitate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonKichuGensho1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonKichuZoka1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonSashihikiTsumitate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonKbnName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonKishuTsumitate2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonKichuGensho2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonKichuZoka2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonSashihikiTsumitate2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonKichuGenshoTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonKichuZokaTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonSashihikiTsumitate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlShihonTsumitateKeisanMeisaisho
        '
        Me.pnlShihonTsumitateKeisanMeisaisho.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonShusshiSashihikiTsumitate)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtKimatsuShihonTotal)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtRuisekiMushoGenshiGaku)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtRuisekiMushoZoshiGaku)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine5)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine4)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine3)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine2)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine1)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine35)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblShihon4)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblShihon3)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblShihon2)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblShihon1)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonShusshiKichuZoka)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonShusshiKichuGensho)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonShusshiKishuTsumitate)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine33)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine44)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine37)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblShihonShusshikin)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine48)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonKishuTsumitateTotal)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblShihonSashihikiGokei)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine45)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblShihonJyunbikin)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblSassihikiKishuShihonTsumitate2)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblSassihikiKishuShihonTsumitate1)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblKbn)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblKishuShihonTsumitate2)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblKishuShihonTsumitate1)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblYen1)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblYen2)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblTokiZogen)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblGen)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblYen3)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblZou)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblYen4)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblSubTitle)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine31)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine34)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine36)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine38)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine39)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine40)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine41)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine42)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonReserveKishuTsumitate)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonReserveKichuGensho)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonReserveKichuZoka)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonReserveSashihikiTsumitate)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonKbnName1)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonKishuTsumitate1)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonKichuGensho1)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonKichuZoka1)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonSashihikiTsumitate1)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonKbnName2)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonKishuTsumitate2)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonKichuGensho2)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonKichuZoka2)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonSashihikiTsumitate2)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonKichuGenshoTotal)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonKichuZokaTotal)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonSashihikiTsumitate)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblRuisekiMushoZoshiGaku)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblRuisekiMushoGenshiGaku)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblKimatsuShihonTotal)
        Me.pnlShihonTsumitateKeisanMeisaisho.Location = New System.Drawing.Point(20, 35)
        Me.pnlShihonTsumitateKeisanMeisaisho.Name = "pnlShihonTsumitateKeisanMeisaisho"
        Me.pnlShihonTsumitateKeisanMeisaisho.Size = New System.Drawing.Size(744, 405)
        Me.pnlShihonTsumitateKeisanMeisaisho.TabIndex = 4
        '
        'txtShihonShusshiSashihikiTsumitate
        '
        Me.txtShihonShusshiSashihikiTsumitate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShihonShusshiSashihikiTsumitate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonShusshiSashihikiTsumitate.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShihonShusshiSashihikiTsumitate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonShusshiSashihikiTsumitate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShihonShusshiSashihikiTsumitate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonShusshiSashihikiTsumitate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonShusshiSashihikiTsumitate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtShihonShusshiSashihikiTsumitate.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonShusshiSashihikiTsumitate.Location = New System.Drawing.Point(573, 115)
        Me.txtShihonShusshiSashihikiTsumitate.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonShusshiSashihikiTsumitate.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonShusshiSashihikiTsumitate.Name = "txtShihonShusshiSashihikiTsumitate"
        Me.txtShihonShusshiSashihikiTsumitate.ReadOnly = True
        Me.txtShihonShusshiSashihikiTsumitate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonShusshiSashihikiTsumitate.Size = New System.Drawing.Size(145, 21)
        Me.txtShihonShusshiSashihikiTsumitate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonShusshiSashihikiTsumitate.TabIndex = 3
        Me.txtShihonShusshiSashihikiTsumitate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonShusshiSashihikiTsumitate.Value = Nothing
        '
        'txtKimatsuShihonTotal
        '
        Me.txtKimatsuShihonTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuShihonTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuShihonTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKimatsuShihonTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKimatsuShihonTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuShihonTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKimatsuShihonTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuShihonTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuShihonTotal.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuShihonTotal.Location = New System.Drawing.Point(573, 374)
        Me.txtKimatsuShihonTotal.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtKimatsuShihonTotal.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtKimatsuShihonTotal.Name = "txtKimatsuShihonTotal"
        Me.txtKimatsuShihonTotal.ReadOnly = True
        Me.txtKimatsuShihonTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKimatsuShihonTotal.Size = New System.Drawing.Size(145, 21)
        Me.txtKimatsuShihonTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonTotal.TabIndex = 24
        Me.txtKimatsuShihonTotal.TabStop = False
        Me.txtKimatsuShihonTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKimatsuShihonTotal.Value = Nothing
        '
        'txtRuisekiMushoGenshiGaku
        '
        Me.txtRuisekiMushoGenshiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRuisekiMushoGenshiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtRuisekiMushoGenshiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRuisekiMushoGenshiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtRuisekiMushoGenshiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtRuisekiMushoGenshiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRuisekiMushoGenshiGaku.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtRuisekiMushoGenshiGaku.Location = New System.Drawing.Point(573, 337)
        Me.txtRuisekiMushoGenshiGaku.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtRuisekiMushoGenshiGaku.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtRuisekiMushoGenshiGaku.Name = "txtRuisekiMushoGenshiGaku"
        Me.txtRuisekiMushoGenshiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRuisekiMushoGenshiGaku.Size = New System.Drawing.Size(145, 21)
        Me.txtRuisekiMushoGenshiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtRuisekiMushoGenshiGaku.TabIndex = 23
        Me.txtRuisekiMushoGenshiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRuisekiMushoGenshiGaku.Value = Nothing
        '
        'txtRuisekiMushoZoshiGaku
        '
        Me.txtRuisekiMushoZoshiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRuisekiMushoZoshiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtRuisekiMushoZoshiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRuisekiMushoZoshiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtRuisekiMushoZoshiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtRuisekiMushoZoshiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRuisekiMushoZoshiGaku.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtRuisekiMushoZoshiGaku.Location = New System.Drawing.Point(573, 300)
        Me.txtRuisekiMushoZoshiGaku.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtRuisekiMushoZoshiGaku.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtRuisekiMushoZoshiGaku.Name = "txtRuisekiMushoZoshiGaku"
        Me.txtRuisekiMushoZoshiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRuisekiMushoZoshiGaku.Size = New System.Drawing.Size(145, 21)
        Me.txtRuisekiMushoZoshiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtRuisekiMushoZoshiGaku.TabIndex = 22
        Me.txtRuisekiMushoZoshiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRuisekiMushoZoshiGaku.Value = Nothing
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine5.Location = New System.Drawing.Point(2, 366)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(740, 1)
        Me.JalnorexLine5.TabIndex = 633
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine4.Location = New System.Drawing.Point(2, 329)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(740, 1)
        Me.JalnorexLine4.TabIndex = 632
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine3.Location = New System.Drawing.Point(2, 292)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(740, 1)
        Me.JalnorexLine3.TabIndex = 631
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.Vartical
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(742, 2)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(2, 403)
        Me.JalnorexLine2.TabIndex = 630
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(762, 2)
        Me.JalnorexLine1.TabIndex = 629
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine35.Location = New System.Drawing.Point(2, 99)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(740, 1)
        Me.JalnorexLine35.TabIndex = 617
        Me.JalnorexLine35.TabStop = False
        '
        'lblShihon4
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblShihon4.Appearance = Appearance2
        Me.lblShihon4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihon4.Location = New System.Drawing.Point(549, 83)
        Me.lblShihon4.Name = "lblShihon4"
        Me.lblShihon4.Size = New System.Drawing.Size(192, 16)
        Me.lblShihon4.TabIndex = 127
        Me.lblShihon4.Text = "④"
        '
        'lblShihon3
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblShihon3.Appearance = Appearance11
        Me.lblShihon3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihon3.Location = New System.Drawing.Point(429, 83)
        Me.lblShihon3.Name = "lblShihon3"
        Me.lblShihon3.Size = New System.Drawing.Size(118, 16)
        Me.lblShihon3.TabIndex = 125
        Me.lblShihon3.Text = "③"
        '
        'lblShihon2
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblShihon2.Appearance = Appearance12
        Me.lblShihon2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihon2.Location = New System.Drawing.Point(309, 83)
        Me.lblShihon2.Name = "lblShihon2"
        Me.lblShihon2.Size = New System.Drawing.Size(118, 16)
        Me.lblShihon2.TabIndex = 123
        Me.lblShihon2.Text = "②"
        '
        'lblShihon1
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblShihon1.Appearance = Appearance13
        Me.lblShihon1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihon1.Location = New System.Drawing.Point(189, 83)
        Me.lblShihon1.Name = "lblShihon1"
        Me.lblShihon1.Size = New System.Drawing.Size(118, 16)
        Me.lblShihon1.TabIndex = 121
        Me.lblShihon1.Text = "①"
        '
        'txtShihonShusshiKichuZoka
        '
        Me.txtShihonShusshiKichuZoka.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonShusshiKichuZoka.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShihonShusshiKichuZoka.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonShusshiKichuZoka.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonShusshiKichuZoka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonShusshiKichuZoka.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonShusshiKichuZoka.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonShusshiKichuZoka.Location = New System.Drawing.Point(431, 115)
        Me.txtShihonShusshiKichuZoka.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonShusshiKichuZoka.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonShusshiKichuZoka.Name = "txtShihonShusshiKichuZoka"
        Me.txtShihonShusshiKichuZoka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonShusshiKichuZoka.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonShusshiKichuZoka.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonShusshiKichuZoka.TabIndex = 2
        Me.txtShihonShusshiKichuZoka.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShihonShusshiKichuZoka.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonShusshiKichuZoka.Value = Nothing
        '
        'txtShihonShusshiKichuGensho
        '
        Me.txtShihonShusshiKichuGensho.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonShusshiKichuGensho.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShihonShusshiKichuGensho.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonShusshiKichuGensho.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonShusshiKichuGensho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonShusshiKichuGensho.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonShusshiKichuGensho.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonShusshiKichuGensho.Location = New System.Drawing.Point(311, 115)
        Me.txtShihonShusshiKichuGensho.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonShusshiKichuGensho.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonShusshiKichuGensho.Name = "txtShihonShusshiKichuGensho"
        Me.txtShihonShusshiKichuGensho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonShusshiKichuGensho.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonShusshiKichuGensho.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonShusshiKichuGensho.TabIndex = 1
        Me.txtShihonShusshiKichuGensho.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShihonShusshiKichuGensho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonShusshiKichuGensho.Value = Nothing
        '
        'txtShihonShusshiKishuTsumitate
        '
        Me.txtShihonShusshiKishuTsumitate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonShusshiKishuTsumitate.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShihonShusshiKishuTsumitate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonShusshiKishuTsumitate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonShusshiKishuTsumitate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonShusshiKishuTsumitate.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonShusshiKishuTsumitate.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonShusshiKishuTsumitate.Location = New System.Drawing.Point(191, 115)
        Me.txtShihonShusshiKishuTsumitate.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonShusshiKishuTsumitate.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonShusshiKishuTsumitate.Name = "txtShihonShusshiKishuTsumitate"
        Me.txtShihonShusshiKishuTsumitate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonShusshiKishuTsumitate.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonShusshiKishuTsumitate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonShusshiKishuTsumitate.TabIndex = 0
        Me.txtShihonShusshiKishuTsumitate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShihonShusshiKishuTsumitate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonShusshiKishuTsumitate.Value = Nothing
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine33.Location = New System.Drawing.Point(2, 255)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(740, 1)
        Me.JalnorexLine33.TabIndex = 623
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine44.Location = New System.Drawing.Point(2, 218)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(740, 1)
        Me.JalnorexLine44.TabIndex = 625
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine37.Location = New System.Drawing.Point(2, 181)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(740, 1)
        Me.JalnorexLine37.TabIndex = 624
        Me.JalnorexLine37.TabStop = False
        '
        'lblShihonShusshikin
        '
        Appearance84.TextHAlignAsString = "Center"
        Appearance84.TextVAlignAsString = "Middle"
        Me.lblShihonShusshikin.Appearance = Appearance84
        Me.lblShihonShusshikin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonShusshikin.JustifyFull = True
        Me.lblShihonShusshikin.JustifyPaddingLeft = 5
        Me.lblShihonShusshikin.JustifyPaddingRight = 5
        Me.lblShihonShusshikin.Location = New System.Drawing.Point(3, 103)
        Me.lblShihonShusshikin.Name = "lblShihonShusshikin"
        Me.lblShihonShusshikin.Size = New System.Drawing.Size(182, 37)
        Me.lblShihonShusshikin.TabIndex = 628
        Me.lblShihonShusshikin.Text = "資本金又は出資金"
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine48.Location = New System.Drawing.Point(2, 144)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(740, 1)
        Me.JalnorexLine48.TabIndex = 627
        Me.JalnorexLine48.TabStop = False
        '
        'txtShihonKishuTsumitateTotal
        '
        Me.txtShihonKishuTsumitateTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonKishuTsumitateTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonKishuTsumitateTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShihonKishuTsumitateTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonKishuTsumitateTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonKishuTsumitateTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShihonKishuTsumitateTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonKishuTsumitateTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKishuTsumitateTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonKishuTsumitateTotal.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonKishuTsumitateTotal.Location = New System.Drawing.Point(191, 263)
        Me.txtShihonKishuTsumitateTotal.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonKishuTsumitateTotal.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonKishuTsumitateTotal.Name = "txtShihonKishuTsumitateTotal"
        Me.txtShihonKishuTsumitateTotal.ReadOnly = True
        Me.txtShihonKishuTsumitateTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonKishuTsumitateTotal.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonKishuTsumitateTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKishuTsumitateTotal.TabIndex = 18
        Me.txtShihonKishuTsumitateTotal.TabStop = False
        Me.txtShihonKishuTsumitateTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonKishuTsumitateTotal.Value = Nothing
        '
        'lblShihonSashihikiGokei
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblShihonSashihikiGokei.Appearance = Appearance4
        Me.lblShihonSashihikiGokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonSashihikiGokei.JustifyFull = True
        Me.lblShihonSashihikiGokei.JustifyPaddingLeft = 5
        Me.lblShihonSashihikiGokei.JustifyPaddingRight = 5
        Me.lblShihonSashihikiGokei.Location = New System.Drawing.Point(3, 255)
        Me.lblShihonSashihikiGokei.Name = "lblShihonSashihikiGokei"
        Me.lblShihonSashihikiGokei.Size = New System.Drawing.Size(182, 37)
        Me.lblShihonSashihikiGokei.TabIndex = 546
        Me.lblShihonSashihikiGokei.Text = "差引合計額"
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine45.LineWidth = 2
        Me.JalnorexLine45.Location = New System.Drawing.Point(1, 403)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(742, 2)
        Me.JalnorexLine45.TabIndex = 626
        Me.JalnorexLine45.TabStop = False
        '
        'lblShihonJyunbikin
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblShihonJyunbikin.Appearance = Appearance5
        Me.lblShihonJyunbikin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonJyunbikin.JustifyFull = True
        Me.lblShihonJyunbikin.JustifyPaddingLeft = 5
        Me.lblShihonJyunbikin.JustifyPaddingRight = 5
        Me.lblShihonJyunbikin.Location = New System.Drawing.Point(3, 145)
        Me.lblShihonJyunbikin.Name = "lblShihonJyunbikin"
        Me.lblShihonJyunbikin.Size = New System.Drawing.Size(182, 37)
        Me.lblShihonJyunbikin.TabIndex = 508
        Me.lblShihonJyunbikin.Text = "資本準備金"
        '
        'lblSassihikiKishuShihonTsumitate2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Top"
        Me.lblSassihikiKishuShihonTsumitate2.Appearance = Appearance1
        Me.lblSassihikiKishuShihonTsumitate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSassihikiKishuShihonTsumitate2.JustifyFull = True
        Me.lblSassihikiKishuShihonTsumitate2.JustifyPaddingLeft = 65
        Me.lblSassihikiKishuShihonTsumitate2.JustifyPaddingRight = 65
        Me.lblSassihikiKishuShihonTsumitate2.Location = New System.Drawing.Point(549, 59)
        Me.lblSassihikiKishuShihonTsumitate2.Name = "lblSassihikiKishuShihonTsumitate2"
        Me.lblSassihikiKishuShihonTsumitate2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSassihikiKishuShihonTsumitate2.Size = New System.Drawing.Size(192, 22)
        Me.lblSassihikiKishuShihonTsumitate2.TabIndex = 156
        Me.lblSassihikiKishuShihonTsumitate2.Text = "①-②+③"
        '
        'lblSassihikiKishuShihonTsumitate1
        '
        Appearance4740.TextHAlignAsString = "Center"
        Appearance4740.TextVAlignAsString = "Middle"
        Me.lblSassihikiKishuShihonTsumitate1.Appearance = Appearance4740
        Me.lblSassihikiKishuShihonTsumitate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSassihikiKishuShihonTsumitate1.JustifyFull = True
        Me.lblSassihikiKishuShihonTsumitate1.Location = New System.Drawing.Point(549, 34)
        Me.lblSassihikiKishuShihonTsumitate1.Name = "lblSassihikiKishuShihonTsumitate1"
        Me.lblSassihikiKishuShihonTsumitate1.Size = New System.Drawing.Size(192, 25)
        Me.lblSassihikiKishuShihonTsumitate1.TabIndex = 155
        Me.lblSassihikiKishuShihonTsumitate1.Text = "差引翌期首現在資本金等の額"
        '
        'lblKbn
        '
        Appearance4741.TextHAlignAsString = "Center"
        Appearance4741.TextVAlignAsString = "Middle"
        Me.lblKbn.Appearance = Appearance4741
        Me.lblKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn.Location = New System.Drawing.Point(3, 35)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.Size = New System.Drawing.Size(185, 63)
        Me.lblKbn.TabIndex = 86
        Me.lblKbn.Text = "区　　　分"
        '
        'lblKishuShihonTsumitate2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Top"
        Me.lblKishuShihonTsumitate2.Appearance = Appearance3
        Me.lblKishuShihonTsumitate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKishuShihonTsumitate2.JustifyFull = True
        Me.lblKishuShihonTsumitate2.Location = New System.Drawing.Point(189, 59)
        Me.lblKishuShihonTsumitate2.Name = "lblKishuShihonTsumitate2"
        Me.lblKishuShihonTsumitate2.Size = New System.Drawing.Size(118, 22)
        Me.lblKishuShihonTsumitate2.TabIndex = 110
        Me.lblKishuShihonTsumitate2.Text = "資本金等の額"
        '
        'lblKishuShihonTsumitate1
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Bottom"
        Me.lblKishuShihonTsumitate1.Appearance = Appearance10
        Me.lblKishuShihonTsumitate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKishuShihonTsumitate1.JustifyFull = True
        Me.lblKishuShihonTsumitate1.Location = New System.Drawing.Point(189, 34)
        Me.lblKishuShihonTsumitate1.Name = "lblKishuShihonTsumitate1"
        Me.lblKishuShihonTsumitate1.Size = New System.Drawing.Size(118, 22)
        Me.lblKishuShihonTsumitate1.TabIndex = 109
        Me.lblKishuShihonTsumitate1.Text = "期首現在"
        '
        'lblYen1
        '
        Appearance1258.TextHAlignAsString = "Center"
        Appearance1258.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = Appearance1258
        Me.lblYen1.AutoSize = True
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(290, 101)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(17, 14)
        Me.lblYen1.TabIndex = 144
        Me.lblYen1.Text = "円"
        '
        'lblYen2
        '
        Appearance1259.TextHAlignAsString = "Center"
        Appearance1259.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = Appearance1259
        Me.lblYen2.AutoSize = True
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(410, 101)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(17, 14)
        Me.lblYen2.TabIndex = 147
        Me.lblYen2.Text = "円"
        '
        'lblTokiZogen
        '
        Appearance1260.TextHAlignAsString = "Center"
        Appearance1260.TextVAlignAsString = "Middle"
        Me.lblTokiZogen.Appearance = Appearance1260
        Me.lblTokiZogen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiZogen.JustifyFull = True
        Me.lblTokiZogen.JustifyPaddingLeft = 50
        Me.lblTokiZogen.JustifyPaddingRight = 50
        Me.lblTokiZogen.Location = New System.Drawing.Point(309, 34)
        Me.lblTokiZogen.Name = "lblTokiZogen"
        Me.lblTokiZogen.Size = New System.Drawing.Size(239, 25)
        Me.lblTokiZogen.TabIndex = 113
        Me.lblTokiZogen.Text = "当期の増減"
        '
        'lblGen
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblGen.Appearance = Appearance15
        Me.lblGen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGen.Location = New System.Drawing.Point(309, 60)
        Me.lblGen.Name = "lblGen"
        Me.lblGen.Size = New System.Drawing.Size(119, 21)
        Me.lblGen.TabIndex = 119
        Me.lblGen.Text = "減"
        '
        'lblYen3
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblYen3.Appearance = Appearance16
        Me.lblYen3.AutoSize = True
        Me.lblYen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.Location = New System.Drawing.Point(530, 101)
        Me.lblYen3.Name = "lblYen3"
        Me.lblYen3.Size = New System.Drawing.Size(17, 14)
        Me.lblYen3.TabIndex = 150
        Me.lblYen3.Text = "円"
        '
        'lblZou
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblZou.Appearance = Appearance6
        Me.lblZou.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZou.Location = New System.Drawing.Point(429, 60)
        Me.lblZou.Name = "lblZou"
        Me.lblZou.Size = New System.Drawing.Size(119, 21)
        Me.lblZou.TabIndex = 120
        Me.lblZou.Text = "増"
        '
        'lblYen4
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblYen4.Appearance = Appearance7
        Me.lblYen4.AutoSize = True
        Me.lblYen4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen4.Location = New System.Drawing.Point(701, 101)
        Me.lblYen4.Name = "lblYen4"
        Me.lblYen4.Size = New System.Drawing.Size(17, 14)
        Me.lblYen4.TabIndex = 156
        Me.lblYen4.Text = "円"
        '
        'lblSubTitle
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblSubTitle.Appearance = Appearance8
        Me.lblSubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubTitle.JustifyFull = True
        Me.lblSubTitle.JustifyPaddingLeft = 220
        Me.lblSubTitle.JustifyPaddingRight = 220
        Me.lblSubTitle.Location = New System.Drawing.Point(7, 3)
        Me.lblSubTitle.Name = "lblSubTitle"
        Me.lblSubTitle.Size = New System.Drawing.Size(730, 30)
        Me.lblSubTitle.TabIndex = 65
        Me.lblSubTitle.Text = "資本金等の額の計算に関する明細"
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.Vartical
        Me.JalnorexLine31.LineWidth = 2
        Me.JalnorexLine31.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(2, 403)
        Me.JalnorexLine31.TabIndex = 621
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine34.Location = New System.Drawing.Point(2, 33)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(740, 1)
        Me.JalnorexLine34.TabIndex = 609
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine36.Location = New System.Drawing.Point(3, 81)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(740, 1)
        Me.JalnorexLine36.TabIndex = 622
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Vartical
        Me.JalnorexLine38.Location = New System.Drawing.Point(548, 33)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(1, 373)
        Me.JalnorexLine38.TabIndex = 613
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine39.Location = New System.Drawing.Point(308, 59)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(241, 1)
        Me.JalnorexLine39.TabIndex = 612
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.Vartical
        Me.JalnorexLine40.Location = New System.Drawing.Point(428, 59)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 234)
        Me.JalnorexLine40.TabIndex = 615
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.Vartical
        Me.JalnorexLine41.Location = New System.Drawing.Point(308, 33)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 260)
        Me.JalnorexLine41.TabIndex = 611
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.Vartical
        Me.JalnorexLine42.Location = New System.Drawing.Point(188, 33)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1, 260)
        Me.JalnorexLine42.TabIndex = 610
        Me.JalnorexLine42.TabStop = False
        '
        'txtShihonReserveKishuTsumitate
        '
        Me.txtShihonReserveKishuTsumitate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonReserveKishuTsumitate.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShihonReserveKishuTsumitate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonReserveKishuTsumitate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonReserveKishuTsumitate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonReserveKishuTsumitate.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonReserveKishuTsumitate.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonReserveKishuTsumitate.Location = New System.Drawing.Point(191, 153)
        Me.txtShihonReserveKishuTsumitate.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonReserveKishuTsumitate.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonReserveKishuTsumitate.Name = "txtShihonReserveKishuTsumitate"
        Me.txtShihonReserveKishuTsumitate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonReserveKishuTsumitate.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonReserveKishuTsumitate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonReserveKishuTsumitate.TabIndex = 4
        Me.txtShihonReserveKishuTsumitate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShihonReserveKishuTsumitate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonReserveKishuTsumitate.Value = Nothing
        '
        'txtShihonReserveKichuGensho
        '
        Me.txtShihonReserveKichuGensho.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonReserveKichuGensho.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShihonReserveKichuGensho.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonReserveKichuGensho.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonReserveKichuGensho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonReserveKichuGensho.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonReserveKichuGensho.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonReserveKichuGensho.Location = New System.Drawing.Point(311, 153)
        Me.txtShihonReserveKichuGensho.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonReserveKichuGensho.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonReserveKichuGensho.Name = "txtShihonReserveKichuGensho"
        Me.txtShihonReserveKichuGensho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonReserveKichuGensho.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonReserveKichuGensho.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonReserveKichuGensho.TabIndex = 5
        Me.txtShihonReserveKichuGensho.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShihonReserveKichuGensho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonReserveKichuGensho.Value = Nothing
        '
        'txtShihonReserveKichuZoka
        '
        Me.txtShihonReserveKichuZoka.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonReserveKichuZoka.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShihonReserveKichuZoka.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonReserveKichuZoka.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonReserveKichuZoka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonReserveKichuZoka.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonReserveKichuZoka.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonReserveKichuZoka.Location = New System.Drawing.Point(431, 153)
        Me.txtShihonReserveKichuZoka.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonReserveKichuZoka.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonReserveKichuZoka.Name = "txtShihonReserveKichuZoka"
        Me.txtShihonReserveKichuZoka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonReserveKichuZoka.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonReserveKichuZoka.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonReserveKichuZoka.TabIndex = 6
        Me.txtShihonReserveKichuZoka.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShihonReserveKichuZoka.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonReserveKichuZoka.Value = Nothing
        '
        'txtShihonReserveSashihikiTsumitate
        '
        Me.txtShihonReserveSashihikiTsumitate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonReserveSashihikiTsumitate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonReserveSashihikiTsumitate.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShihonReserveSashihikiTsumitate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonReserveSashihikiTsumitate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonReserveSashihikiTsumitate.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShihonReserveSashihikiTsumitate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonReserveSashihikiTsumitate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonReserveSashihikiTsumitate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihonReserveSashihikiTsumitate.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonReserveSashihikiTsumitate.Location = New System.Drawing.Point(573, 153)
        Me.txtShihonReserveSashihikiTsumitate.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonReserveSashihikiTsumitate.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonReserveSashihikiTsumitate.Name = "txtShihonReserveSashihikiTsumitate"
        Me.txtShihonReserveSashihikiTsumitate.ReadOnly = True
        Me.txtShihonReserveSashihikiTsumitate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonReserveSashihikiTsumitate.Size = New System.Drawing.Size(145, 21)
        Me.txtShihonReserveSashihikiTsumitate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonReserveSashihikiTsumitate.TabIndex = 7
        Me.txtShihonReserveSashihikiTsumitate.TabStop = False
        Me.txtShihonReserveSashihikiTsumitate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonReserveSashihikiTsumitate.Value = Nothing
        '
        'txtShihonKbnName1
        '
        Me.txtShihonKbnName1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonKbnName1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShihonKbnName1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKbnName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihonKbnName1.HighlightText = True
        Me.txtShihonKbnName1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShihonKbnName1.Location = New System.Drawing.Point(8, 189)
        Me.txtShihonKbnName1.MaxHistoryCount = 20
        Me.txtShihonKbnName1.MaxLength = 20
        Me.txtShihonKbnName1.Name = "txtShihonKbnName1"
        Me.txtShihonKbnName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonKbnName1.Size = New System.Drawing.Size(168, 21)
        Me.txtShihonKbnName1.TabIndex = 8
        Me.txtShihonKbnName1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtShihonKishuTsumitate1
        '
        Me.txtShihonKishuTsumitate1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonKishuTsumitate1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShihonKishuTsumitate1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonKishuTsumitate1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonKishuTsumitate1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKishuTsumitate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonKishuTsumitate1.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonKishuTsumitate1.Location = New System.Drawing.Point(191, 189)
        Me.txtShihonKishuTsumitate1.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonKishuTsumitate1.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonKishuTsumitate1.Name = "txtShihonKishuTsumitate1"
        Me.txtShihonKishuTsumitate1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonKishuTsumitate1.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonKishuTsumitate1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKishuTsumitate1.TabIndex = 9
        Me.txtShihonKishuTsumitate1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShihonKishuTsumitate1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonKishuTsumitate1.Value = Nothing
        '
        'txtShihonKichuGensho1
        '
        Me.txtShihonKichuGensho1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonKichuGensho1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShihonKichuGensho1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonKichuGensho1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonKichuGensho1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKichuGensho1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonKichuGensho1.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonKichuGensho1.Location = New System.Drawing.Point(311, 189)
        Me.txtShihonKichuGensho1.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonKichuGensho1.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonKichuGensho1.Name = "txtShihonKichuGensho1"
        Me.txtShihonKichuGensho1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonKichuGensho1.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonKichuGensho1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKichuGensho1.TabIndex = 10
        Me.txtShihonKichuGensho1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShihonKichuGensho1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonKichuGensho1.Value = Nothing
        '
        'txtShihonKichuZoka1
        '
        Me.txtShihonKichuZoka1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonKichuZoka1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShihonKichuZoka1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonKichuZoka1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonKichuZoka1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKichuZoka1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonKichuZoka1.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonKichuZoka1.Location = New System.Drawing.Point(431, 189)
        Me.txtShihonKichuZoka1.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonKichuZoka1.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonKichuZoka1.Name = "txtShihonKichuZoka1"
        Me.txtShihonKichuZoka1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonKichuZoka1.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonKichuZoka1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKichuZoka1.TabIndex = 11
        Me.txtShihonKichuZoka1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShihonKichuZoka1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonKichuZoka1.Value = Nothing
        '
        'txtShihonSashihikiTsumitate1
        '
        Me.txtShihonSashihikiTsumitate1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonSashihikiTsumitate1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonSashihikiTsumitate1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShihonSashihikiTsumitate1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonSashihikiTsumitate1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonSashihikiTsumitate1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShihonSashihikiTsumitate1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonSashihikiTsumitate1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonSashihikiTsumitate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihonSashihikiTsumitate1.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonSashihikiTsumitate1.Location = New System.Drawing.Point(573, 189)
        Me.txtShihonSashihikiTsumitate1.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonSashihikiTsumitate1.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonSashihikiTsumitate1.Name = "txtShihonSashihikiTsumitate1"
        Me.txtShihonSashihikiTsumitate1.ReadOnly = True
        Me.txtShihonSashihikiTsumitate1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonSashihikiTsumitate1.Size = New System.Drawing.Size(145, 21)
        Me.txtShihonSashihikiTsumitate1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonSashihikiTsumitate1.TabIndex = 12
        Me.txtShihonSashihikiTsumitate1.TabStop = False
        Me.txtShihonSashihikiTsumitate1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonSashihikiTsumitate1.Value = Nothing
        '
        'txtShihonKbnName2
        '
        Me.txtShihonKbnName2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonKbnName2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShihonKbnName2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKbnName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihonKbnName2.HighlightText = True
        Me.txtShihonKbnName2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShihonKbnName2.Location = New System.Drawing.Point(8, 226)
        Me.txtShihonKbnName2.MaxHistoryCount = 20
        Me.txtShihonKbnName2.MaxLength = 20
        Me.txtShihonKbnName2.Name = "txtShihonKbnName2"
        Me.txtShihonKbnName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonKbnName2.Size = New System.Drawing.Size(168, 21)
        Me.txtShihonKbnName2.TabIndex = 13
        Me.txtShihonKbnName2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtShihonKishuTsumitate2
        '
        Me.txtShihonKishuTsumitate2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonKishuTsumitate2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShihonKishuTsumitate2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonKishuTsumitate2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonKishuTsumitate2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKishuTsumitate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonKishuTsumitate2.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonKishuTsumitate2.Location = New System.Drawing.Point(191, 226)
        Me.txtShihonKishuTsumitate2.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonKishuTsumitate2.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonKishuTsumitate2.Name = "txtShihonKishuTsumitate2"
        Me.txtShihonKishuTsumitate2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonKishuTsumitate2.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonKishuTsumitate2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKishuTsumitate2.TabIndex = 14
        Me.txtShihonKishuTsumitate2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShihonKishuTsumitate2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonKishuTsumitate2.Value = Nothing
        '
        'txtShihonKichuGensho2
        '
        Me.txtShihonKichuGensho2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonKichuGensho2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShihonKichuGensho2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonKichuGensho2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonKichuGensho2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKichuGensho2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonKichuGensho2.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonKichuGensho2.Location = New System.Drawing.Point(311, 226)
        Me.txtShihonKichuGensho2.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonKichuGensho2.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonKichuGensho2.Name = "txtShihonKichuGensho2"
        Me.txtShihonKichuGensho2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonKichuGensho2.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonKichuGensho2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKichuGensho2.TabIndex = 15
        Me.txtShihonKichuGensho2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShihonKichuGensho2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonKichuGensho2.Value = Nothing
        '
        'txtShihonKichuZoka2
        '
        Me.txtShihonKichuZoka2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonKichuZoka2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShihonKichuZoka2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonKichuZoka2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonKichuZoka2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKichuZoka2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonKichuZoka2.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonKichuZoka2.Location = New System.Drawing.Point(431, 226)
        Me.txtShihonKichuZoka2.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonKichuZoka2.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonKichuZoka2.Name = "txtShihonKichuZoka2"
        Me.txtShihonKichuZoka2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonKichuZoka2.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonKichuZoka2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKichuZoka2.TabIndex = 16
        Me.txtShihonKichuZoka2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShihonKichuZoka2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonKichuZoka2.Value = Nothing
        '
        'txtShihonSashihikiTsumitate2
        '
        Me.txtShihonSashihikiTsumitate2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonSashihikiTsumitate2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonSashihikiTsumitate2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShihonSashihikiTsumitate2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonSashihikiTsumitate2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonSashihikiTsumitate2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShihonSashihikiTsumitate2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonSashihikiTsumitate2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonSashihikiTsumitate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihonSashihikiTsumitate2.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonSashihikiTsumitate2.Location = New System.Drawing.Point(573, 226)
        Me.txtShihonSashihikiTsumitate2.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonSashihikiTsumitate2.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonSashihikiTsumitate2.Name = "txtShihonSashihikiTsumitate2"
        Me.txtShihonSashihikiTsumitate2.ReadOnly = True
        Me.txtShihonSashihikiTsumitate2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonSashihikiTsumitate2.Size = New System.Drawing.Size(145, 21)
        Me.txtShihonSashihikiTsumitate2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonSashihikiTsumitate2.TabIndex = 17
        Me.txtShihonSashihikiTsumitate2.TabStop = False
        Me.txtShihonSashihikiTsumitate2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonSashihikiTsumitate2.Value = Nothing
        '
        'txtShihonKichuGenshoTotal
        '
        Me.txtShihonKichuGenshoTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonKichuGenshoTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonKichuGenshoTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShihonKichuGenshoTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonKichuGenshoTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonKichuGenshoTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShihonKichuGenshoTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonKichuGenshoTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKichuGenshoTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonKichuGenshoTotal.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonKichuGenshoTotal.Location = New System.Drawing.Point(311, 263)
        Me.txtShihonKichuGenshoTotal.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonKichuGenshoTotal.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonKichuGenshoTotal.Name = "txtShihonKichuGenshoTotal"
        Me.txtShihonKichuGenshoTotal.ReadOnly = True
        Me.txtShihonKichuGenshoTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonKichuGenshoTotal.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonKichuGenshoTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKichuGenshoTotal.TabIndex = 19
        Me.txtShihonKichuGenshoTotal.TabStop = False
        Me.txtShihonKichuGenshoTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonKichuGenshoTotal.Value = Nothing
        '
        'txtShihonKichuZokaTotal
        '
        Me.txtShihonKichuZokaTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonKichuZokaTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonKichuZokaTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShihonKichuZokaTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonKichuZokaTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonKichuZokaTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShihonKichuZokaTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonKichuZokaTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKichuZokaTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonKichuZokaTotal.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonKichuZokaTotal.Location = New System.Drawing.Point(431, 263)
        Me.txtShihonKichuZokaTotal.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonKichuZokaTotal.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonKichuZokaTotal.Name = "txtShihonKichuZokaTotal"
        Me.txtShihonKichuZokaTotal.ReadOnly = True
        Me.txtShihonKichuZokaTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonKichuZokaTotal.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonKichuZokaTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonKichuZokaTotal.TabIndex = 20
        Me.txtShihonKichuZokaTotal.TabStop = False
        Me.txtShihonKichuZokaTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonKichuZokaTotal.Value = Nothing
        '
        'txtShihonSashihikiTsumitate
        '
        Me.txtShihonSashihikiTsumitate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonSashihikiTsumitate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonSashihikiTsumitate.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShihonSashihikiTsumitate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonSashihikiTsumitate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonSashihikiTsumitate.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShihonSashihikiTsumitate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonSashihikiTsumitate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonSashihikiTsumitate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihonSashihikiTsumitate.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonSashihikiTsumitate.Location = New System.Drawing.Point(573, 263)
        Me.txtShihonSashihikiTsumitate.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonSashihikiTsumitate.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonSashihikiTsumitate.Name = "txtShihonSashihikiTsumitate"
        Me.txtShihonSashihikiTsumitate.ReadOnly = True
        Me.txtShihonSashihikiTsumitate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonSashihikiTsumitate.Size = New System.Drawing.Size(145, 21)
        Me.txtShihonSashihikiTsumitate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonSashihikiTsumitate.TabIndex = 21
        Me.txtShihonSashihikiTsumitate.TabStop = False
        Me.txtShihonSashihikiTsumitate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonSashihikiTsumitate.Value = Nothing
        '
        'lblRuisekiMushoZoshiGaku
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblRuisekiMushoZoshiGaku.Appearance = Appearance9
        Me.lblRuisekiMushoZoshiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRuisekiMushoZoshiGaku.JustifyFull = True
        Me.lblRuisekiMushoZoshiGaku.JustifyPaddingLeft = 5
        Me.lblRuisekiMushoZoshiGaku.JustifyPaddingRight = 5
        Me.lblRuisekiMushoZoshiGaku.Location = New System.Drawing.Point(3, 294)
        Me.lblRuisekiMushoZoshiGaku.Name = "lblRuisekiMushoZoshiGaku"
        Me.lblRuisekiMushoZoshiGaku.Size = New System.Drawing.Size(250, 37)
        Me.lblRuisekiMushoZoshiGaku.TabIndex = 634
        Me.lblRuisekiMushoZoshiGaku.Text = "累積無償増資額"
        '
        'lblRuisekiMushoGenshiGaku
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblRuisekiMushoGenshiGaku.Appearance = Appearance17
        Me.lblRuisekiMushoGenshiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRuisekiMushoGenshiGaku.JustifyFull = True
        Me.lblRuisekiMushoGenshiGaku.JustifyPaddingLeft = 5
        Me.lblRuisekiMushoGenshiGaku.JustifyPaddingRight = 5
        Me.lblRuisekiMushoGenshiGaku.Location = New System.Drawing.Point(3, 331)
        Me.lblRuisekiMushoGenshiGaku.Name = "lblRuisekiMushoGenshiGaku"
        Me.lblRuisekiMushoGenshiGaku.Size = New System.Drawing.Size(250, 37)
        Me.lblRuisekiMushoGenshiGaku.TabIndex = 635
        Me.lblRuisekiMushoGenshiGaku.Text = "累積無償減資額"
        '
        'lblKimatsuShihonTotal
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonTotal.Appearance = Appearance14
        Me.lblKimatsuShihonTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonTotal.JustifyFull = True
        Me.lblKimatsuShihonTotal.JustifyPaddingLeft = 5
        Me.lblKimatsuShihonTotal.JustifyPaddingRight = 5
        Me.lblKimatsuShihonTotal.Location = New System.Drawing.Point(3, 368)
        Me.lblKimatsuShihonTotal.Name = "lblKimatsuShihonTotal"
        Me.lblKimatsuShihonTotal.Size = New System.Drawing.Size(400, 36)
        Me.lblKimatsuShihonTotal.TabIndex = 636
        Me.lblKimatsuShihonTotal.Text = "第六号様式、第二十号様式の「期末現在の資本金等の額」"
        '
        'lblFrmTitle
        '
        Me.lblFrmTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFrmTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFrmTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFrmTitle.Name = "lblFrmTitle"
        Me.lblFrmTitle.Size = New System.Drawing.Size(164, 16)
        Me.lblFrmTitle.TabIndex = 976
        Me.lblFrmTitle.Text = "資本金等の額の計算"
        '
        'btnCancel
        '
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.btnCancel.Location = New System.Drawing.Point(676, 456)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 26
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnOk
        '
        Me.btnOk.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOk.ExecuteEnterClick = False
        Me.btnOk.Location = New System.Drawing.Point(564, 456)
        Me.btnOk.MoveShiftEnter = True
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(88, 32)
        Me.btnOk.TabIndex = 25
        Me.btnOk.Text = "ＯＫ"
        Me.btnOk.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'frmHtsChihoShihonkinto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 507)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Controls.Add(Me.pnlShihonTsumitateKeisanMeisaisho)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHtsChihoShihonkinto"
        Me.Text = "資本金等の額の計算"
        Me.pnlShihonTsumitateKeisanMeisaisho.ResumeLayout(False)
        Me.pnlShihonTsumitateKeisanMeisaisho.PerformLayout()
        CType(Me.txtShihonShusshiSashihikiTsumitate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuShihonTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRuisekiMushoGenshiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRuisekiMushoZoshiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonShusshiKichuZoka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonShusshiKichuGensho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonShusshiKishuTsumitate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonKishuTsumitateTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonReserveKishuTsumitate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonReserveKichuGensho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonReserveKichuZoka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonReserveSashihikiTsumitate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonKbnName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonKishuTsumitate1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonKichuGensho1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonKichuZoka1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonSashihikiTsumitate1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonKbnName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonKishuTsumitate2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonKichuGensho2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonKichuZoka2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonSashihikiTsumitate2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonKichuGenshoTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonKichuZokaTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonSashihikiTsumitate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
