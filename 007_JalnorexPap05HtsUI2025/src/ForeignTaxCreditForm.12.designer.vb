Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Infragistics.Win
Imports Infragistics.Win.Misc

Partial Public Class frmHtsC07x02
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtKojoTaishoGendoChokaForeignZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlSeireiShichosonTekiyoUmu = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.optSeireiShichosonTekiyoUmuNashi = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optSeireiShichosonTekiyoUmuAri = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.pnlSeireiDofukenTekiyoUmu = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.optSeireiDofukenTekiyoUmuNashi = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optSeireiDofukenTekiyoUmuAri = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.txtJigyoNendoTo3 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendoTo2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendoTo1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.JalnorexLine49 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine48 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblYen4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine46 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKojoTaishoGendoChokaForeignZei1x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKomoku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKojoTaishoKei1x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKomoku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiKokuzeiKojoGendogaku1x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKomoku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiDofukenKojoGendogaku1x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKomoku6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtDofukenKojoMisaiGaikokuzei4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShichosonKojoMisaiGaikokuzei3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtDofukenKojoMisaiGaikokuzei3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShichosonKojoMisaiGaikokuzei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtDofukenKojoMisaiGaikokuzei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShichosonKojoMisaiGaikokuzei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine40 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine39 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlSeireiShichosonTekiyoUmu.SuspendLayout()
        Me.pnlSeireiDofukenTekiyoUmu.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtKojoTaishoGendoChokaForeignZei
        '
        Me.txtKojoTaishoGendoChokaForeignZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoTaishoGendoChokaForeignZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoTaishoGendoChokaForeignZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", ",", ".", "-", "", ",", ".")
        Me.txtKojoTaishoGendoChokaForeignZei.Location = New System.Drawing.Point(313, 148)
        Me.txtKojoTaishoGendoChokaForeignZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoTaishoGendoChokaForeignZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoTaishoGendoChokaForeignZei.Name = "txtKojoTaishoGendoChokaForeignZei"
        Me.txtKojoTaishoGendoChokaForeignZei.ReadOnly = True
        Me.txtKojoTaishoGendoChokaForeignZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoTaishoGendoChokaForeignZei.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoTaishoGendoChokaForeignZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoGendoChokaForeignZei.TabIndex = 4
        Me.txtKojoTaishoGendoChokaForeignZei.TabStop = False
        Me.txtKojoTaishoGendoChokaForeignZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoTaishoGendoChokaForeignZei.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 31)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine6.TabIndex = 2367
        Me.JalnorexLine6.TabStop = False
        '
        'pnlSeireiShichosonTekiyoUmu
        '
        Me.pnlSeireiShichosonTekiyoUmu.Controls.Add(Me.optSeireiShichosonTekiyoUmuNashi)
        Me.pnlSeireiShichosonTekiyoUmu.Controls.Add(Me.optSeireiShichosonTekiyoUmuAri)
        Me.pnlSeireiShichosonTekiyoUmu.Location = New System.Drawing.Point(317, 31)
        Me.pnlSeireiShichosonTekiyoUmu.Name = "pnlSeireiShichosonTekiyoUmu"
        Me.pnlSeireiShichosonTekiyoUmu.Size = New System.Drawing.Size(92, 29)
        Me.pnlSeireiShichosonTekiyoUmu.TabIndex = 1
        Me.pnlSeireiShichosonTekiyoUmu.TabStop = True
        '
        'optSeireiShichosonTekiyoUmuNashi
        '
        Me.optSeireiShichosonTekiyoUmuNashi.Location = New System.Drawing.Point(51, 1)
        Me.optSeireiShichosonTekiyoUmuNashi.Name = "optSeireiShichosonTekiyoUmuNashi"
        Me.optSeireiShichosonTekiyoUmuNashi.Size = New System.Drawing.Size(37, 26)
        Me.optSeireiShichosonTekiyoUmuNashi.TabIndex = 1
        Me.optSeireiShichosonTekiyoUmuNashi.Text = "無"
        '
        'optSeireiShichosonTekiyoUmuAri
        '
        Me.optSeireiShichosonTekiyoUmuAri.Checked = True
        Me.optSeireiShichosonTekiyoUmuAri.Location = New System.Drawing.Point(9, 1)
        Me.optSeireiShichosonTekiyoUmuAri.Name = "optSeireiShichosonTekiyoUmuAri"
        Me.optSeireiShichosonTekiyoUmuAri.Size = New System.Drawing.Size(37, 26)
        Me.optSeireiShichosonTekiyoUmuAri.TabIndex = 0
        Me.optSeireiShichosonTekiyoUmuAri.TabStop = True
        Me.optSeireiShichosonTekiyoUmuAri.Text = "有"
        '
        'pnlSeireiDofukenTekiyoUmu
        '
        Me.pnlSeireiDofukenTekiyoUmu.Controls.Add(Me.optSeireiDofukenTekiyoUmuNashi)
        Me.pnlSeireiDofukenTekiyoUmu.Controls.Add(Me.optSeireiDofukenTekiyoUmuAri)
        Me.pnlSeireiDofukenTekiyoUmu.Location = New System.Drawing.Point(317, 2)
        Me.pnlSeireiDofukenTekiyoUmu.Name = "pnlSeireiDofukenTekiyoUmu"
        Me.pnlSeireiDofukenTekiyoUmu.Size = New System.Drawing.Size(92, 29)
        Me.pnlSeireiDofukenTekiyoUmu.TabIndex = 0
        Me.pnlSeireiDofukenTekiyoUmu.TabStop = True
        '
        'optSeireiDofukenTekiyoUmuNashi
        '
        Me.optSeireiDofukenTekiyoUmuNashi.Location = New System.Drawing.Point(51, 1)
        Me.optSeireiDofukenTekiyoUmuNashi.Name = "optSeireiDofukenTekiyoUmuNashi"
        Me.optSeireiDofukenTekiyoUmuNashi.Size = New System.Drawing.Size(37, 26)
        Me.optSeireiDofukenTekiyoUmuNashi.TabIndex = 1
        Me.optSeireiDofukenTekiyoUmuNashi.Text = "無"
        '
        'optSeireiDofukenTekiyoUmuAri
        '
        Me.optSeireiDofukenTekiyoUmuAri.Checked = True
        Me.optSeireiDofukenTekiyoUmuAri.Location = New System.Drawing.Point(9, 1)
        Me.optSeireiDofukenTekiyoUmuAri.Name = "optSeireiDofukenTekiyoUmuAri"
        Me.optSeireiDofukenTekiyoUmuAri.Size = New System.Drawing.Size(37, 26)
        Me.optSeireiDofukenTekiyoUmuAri.TabIndex = 0
        Me.optSeireiDofukenTekiyoUmuAri.TabStop = True
        Me.optSeireiDofukenTekiyoUmuAri.Text = "有"
        '
        'txtJigyoNendoTo3
        '
        Me.txtJigyoNendoTo3.ButtonWidth = 11
        Me.txtJigyoNendoTo3.CmbEraWidth = 22
        Me.txtJigyoNendoTo3.CmbNumWidth = 21
        Me.txtJigyoNendoTo3.Day = 0
        Me.txtJigyoNendoTo3.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoTo3.Era = "令和"
        Me.txtJigyoNendoTo3.EraNumber = 5
        Me.txtJigyoNendoTo3.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo3.EraSetting = True
        Me.txtJigyoNendoTo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo3.Location = New System.Drawing.Point(413, 290)
        Me.txtJigyoNendoTo3.Month = 0
        Me.txtJigyoNendoTo3.Name = "txtJigyoNendoTo3"
        Me.txtJigyoNendoTo3.Size = New System.Drawing.Size(114, 25)
        Me.txtJigyoNendoTo3.TabIndex = 38
        Me.txtJigyoNendoTo3.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo3.Year = 0
        '
        'txtJigyoNendoTo2
        '
        Me.txtJigyoNendoTo2.ButtonWidth = 11
        Me.txtJigyoNendoTo2.CmbEraWidth = 22
        Me.txtJigyoNendoTo2.CmbNumWidth = 21
        Me.txtJigyoNendoTo2.Day = 0
        Me.txtJigyoNendoTo2.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoTo2.Era = "令和"
        Me.txtJigyoNendoTo2.EraNumber = 5
        Me.txtJigyoNendoTo2.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo2.EraSetting = True
        Me.txtJigyoNendoTo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo2.Location = New System.Drawing.Point(413, 210)
        Me.txtJigyoNendoTo2.Month = 0
        Me.txtJigyoNendoTo2.Name = "txtJigyoNendoTo2"
        Me.txtJigyoNendoTo2.Size = New System.Drawing.Size(114, 25)
        Me.txtJigyoNendoTo2.TabIndex = 30
        Me.txtJigyoNendoTo2.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo2.Year = 0
        '
        'txtJigyoNendoTo1
        '
        Me.txtJigyoNendoTo1.ButtonWidth = 11
        Me.txtJigyoNendoTo1.CmbEraWidth = 22
        Me.txtJigyoNendoTo1.CmbNumWidth = 21
        Me.txtJigyoNendoTo1.Day = 0
        Me.txtJigyoNendoTo1.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoTo1.Era = "令和"
        Me.txtJigyoNendoTo1.EraNumber = 5
        Me.txtJigyoNendoTo1.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo1.EraSetting = True
        Me.txtJigyoNendoTo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo1.Location = New System.Drawing.Point(413, 129)
        Me.txtJigyoNendoTo1.Month = 0
        Me.txtJigyoNendoTo1.Name = "txtJigyoNendoTo1"
        Me.txtJigyoNendoTo1.Size = New System.Drawing.Size(114, 25)
        Me.txtJigyoNendoTo1.TabIndex = 24
        Me.txtJigyoNendoTo1.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo1.Year = 0
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine49.Location = New System.Drawing.Point(528, 364)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(297, 1)
        Me.JalnorexLine49.TabIndex = 0
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine48.Location = New System.Drawing.Point(528, 284)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(297, 1)
        Me.JalnorexLine48.TabIndex = 0
        Me.JalnorexLine48.TabStop = False
        '
        'lblYen4
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblYen4.Appearance = Appearance9
        Me.lblYen4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen4.Location = New System.Drawing.Point(805, 167)
        Me.lblYen4.Name = "lblYen4"
        Me.lblYen4.Size = New System.Drawing.Size(17, 14)
        Me.lblYen4.TabIndex = 2429
        Me.lblYen4.Text = "円"
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine46.Location = New System.Drawing.Point(528, 204)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(297, 1)
        Me.JalnorexLine46.TabIndex = 0
        Me.JalnorexLine46.TabStop = False
        '
        'lblKojoTaishoGendoChokaForeignZei1x1
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Bottom"
        Me.lblKojoTaishoGendoChokaForeignZei1x1.Appearance = Appearance10
        Me.lblKojoTaishoGendoChokaForeignZei1x1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoTaishoGendoChokaForeignZei1x1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoTaishoGendoChokaForeignZei1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoGendoChokaForeignZei1x1.JustifyFull = True
        Me.lblKojoTaishoGendoChokaForeignZei1x1.JustifyPaddingLeft = 10
        Me.lblKojoTaishoGendoChokaForeignZei1x1.JustifyPaddingRight = 10
        Me.lblKojoTaishoGendoChokaForeignZei1x1.Location = New System.Drawing.Point(31, 136)
        Me.lblKojoTaishoGendoChokaForeignZei1x1.Name = "lblKojoTaishoGendoChokaForeignZei1x1"
        Me.lblKojoTaishoGendoChokaForeignZei1x1.Size = New System.Drawing.Size(256, 21)
        Me.lblKojoTaishoGendoChokaForeignZei1x1.TabIndex = 2404
        Me.lblKojoTaishoGendoChokaForeignZei1x1.Text = "前3年以内の控除限度額を超える"
        '
        'lblKomoku2
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Bottom"
        Me.lblKomoku2.Appearance = Appearance11
        Me.lblKomoku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKomoku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKomoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomoku2.Location = New System.Drawing.Point(270, 136)
        Me.lblKomoku2.Name = "lblKomoku2"
        Me.lblKomoku2.Size = New System.Drawing.Size(17, 44)
        Me.lblKomoku2.TabIndex = 0
        Me.lblKomoku2.Text = "②"
        '
        'lblKojoTaishoKei1x1
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Bottom"
        Me.lblKojoTaishoKei1x1.Appearance = Appearance12
        Me.lblKojoTaishoKei1x1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoTaishoKei1x1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoTaishoKei1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoKei1x1.JustifyPaddingLeft = 1
        Me.lblKojoTaishoKei1x1.JustifyPaddingRight = 1
        Me.lblKojoTaishoKei1x1.Location = New System.Drawing.Point(31, 181)
        Me.lblKojoTaishoKei1x1.Name = "lblKojoTaishoKei1x1"
        Me.lblKojoTaishoKei1x1.Size = New System.Drawing.Size(256, 21)
        Me.lblKojoTaishoKei1x1.TabIndex = 2408
        Me.lblKojoTaishoKei1x1.Text = "計"
        '
        'lblKomoku3
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Bottom"
        Me.lblKomoku3.Appearance = Appearance13
        Me.lblKomoku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKomoku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKomoku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomoku3.Location = New System.Drawing.Point(270, 181)
        Me.lblKomoku3.Name = "lblKomoku3"
        Me.lblKomoku3.Size = New System.Drawing.Size(17, 44)
        Me.lblKomoku3.TabIndex = 0
        Me.lblKomoku3.Text = "③"
        '
        'lblTokiKokuzeiKojoGendogaku1x1
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Bottom"
        Me.lblTokiKokuzeiKojoGendogaku1x1.Appearance = Appearance14
        Me.lblTokiKokuzeiKojoGendogaku1x1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKokuzeiKojoGendogaku1x1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKokuzeiKojoGendogaku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKokuzeiKojoGendogaku1x1.JustifyFull = True
        Me.lblTokiKokuzeiKojoGendogaku1x1.JustifyPaddingLeft = 2
        Me.lblTokiKokuzeiKojoGendogaku1x1.JustifyPaddingRight = 2
        Me.lblTokiKokuzeiKojoGendogaku1x1.Location = New System.Drawing.Point(31, 226)
        Me.lblTokiKokuzeiKojoGendogaku1x1.Name = "lblTokiKokuzeiKojoGendogaku1x1"
        Me.lblTokiKokuzeiKojoGendogaku1x1.Size = New System.Drawing.Size(254, 21)
        Me.lblTokiKokuzeiKojoGendogaku1x1.TabIndex = 2396
        Me.lblTokiKokuzeiKojoGendogaku1x1.Text = "国税の控除限度額(別表1の①、同表の⑥又は"
        '
        'lblKomoku4
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Bottom"
        Me.lblKomoku4.Appearance = Appearance15
        Me.lblKomoku4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKomoku4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKomoku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomoku4.Location = New System.Drawing.Point(270, 226)
        Me.lblKomoku4.Name = "lblKomoku4"
        Me.lblKomoku4.Size = New System.Drawing.Size(17, 44)
        Me.lblKomoku4.TabIndex = 0
        Me.lblKomoku4.Text = "④"
        '
        'lblTokiDofukenKojoGendogaku1x1
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Bottom"
        Me.lblTokiDofukenKojoGendogaku1x1.Appearance = Appearance16
        Me.lblTokiDofukenKojoGendogaku1x1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiDofukenKojoGendogaku1x1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiDofukenKojoGendogaku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiDofukenKojoGendogaku1x1.JustifyFull = True
        Me.lblTokiDofukenKojoGendogaku1x1.JustifyPaddingLeft = 10
        Me.lblTokiDofukenKojoGendogaku1x1.JustifyPaddingRight = 10
        Me.lblTokiDofukenKojoGendogaku1x1.Location = New System.Drawing.Point(31, 334)
        Me.lblTokiDofukenKojoGendogaku1x1.Name = "lblTokiDofukenKojoGendogaku1x1"
        Me.lblTokiDofukenKojoGendogaku1x1.Size = New System.Drawing.Size(256, 21)
        Me.lblTokiDofukenKojoGendogaku1x1.TabIndex = 2421
        Me.lblTokiDofukenKojoGendogaku1x1.Text = "道府県民税の控除限度額"
        '
        'lblKomoku6
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Bottom"
        Me.lblKomoku6.Appearance = Appearance17
        Me.lblKomoku6.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKomoku6.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKomoku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomoku6.Location = New System.Drawing.Point(270, 334)
        Me.lblKomoku6.Name = "lblKomoku6"
        Me.lblKomoku6.Size = New System.Drawing.Size(17, 43)
        Me.lblKomoku6.TabIndex = 0
        Me.lblKomoku6.Text = "⑥"
        '
        'txtDofukenKojoMisaiGaikokuzei4
        '
        Me.txtDofukenKojoMisaiGaikokuzei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenKojoMisaiGaikokuzei4.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtDofukenKojoMisaiGaikokuzei4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtDofukenKojoMisaiGaikokuzei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", ",", ".", "-", "", ",", ".")
        Me.txtDofukenKojoMisaiGaikokuzei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKojoMisaiGaikokuzei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenKojoMisaiGaikokuzei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", ",", ".", "-", "", ",", ".")
        Me.txtDofukenKojoMisaiGaikokuzei4.Location = New System.Drawing.Point(529, 335)
        Me.txtDofukenKojoMisaiGaikokuzei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenKojoMisaiGaikokuzei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenKojoMisaiGaikokuzei4.Name = "txtDofukenKojoMisaiGaikokuzei4"
        Me.txtDofukenKojoMisaiGaikokuzei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenKojoMisaiGaikokuzei4.Size = New System.Drawing.Size(96, 21)
        Me.txtDofukenKojoMisaiGaikokuzei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKojoMisaiGaikokuzei4.TabIndex = 47
        Me.txtDofukenKojoMisaiGaikokuzei4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtDofukenKojoMisaiGaikokuzei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenKojoMisaiGaikokuzei4.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtShichosonKojoMisaiGaikokuzei3
        '
        Me.txtShichosonKojoMisaiGaikokuzei3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonKojoMisaiGaikokuzei3.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtShichosonKojoMisaiGaikokuzei3.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtShichosonKojoMisaiGaikokuzei3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", ",", ".", "-", "", ",", ".")
        Me.txtShichosonKojoMisaiGaikokuzei3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonKojoMisaiGaikokuzei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonKojoMisaiGaikokuzei3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", ",", ".", "-", "", ",", ".")
        Me.txtShichosonKojoMisaiGaikokuzei3.Location = New System.Drawing.Point(529, 294)
        Me.txtShichosonKojoMisaiGaikokuzei3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonKojoMisaiGaikokuzei3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonKojoMisaiGaikokuzei3.Name = "txtShichosonKojoMisaiGaikokuzei3"
        Me.txtShichosonKojoMisaiGaikokuzei3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonKojoMisaiGaikokuzei3.Size = New System.Drawing.Size(96, 21)
        Me.txtShichosonKojoMisaiGaikokuzei3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonKojoMisaiGaikokuzei3.TabIndex = 43
        Me.txtShichosonKojoMisaiGaikokuzei3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShichosonKojoMisaiGaikokuzei3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonKojoMisaiGaikokuzei3.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtDofukenKojoMisaiGaikokuzei3
        '
        Me.txtDofukenKojoMisaiGaikokuzei3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenKojoMisaiGaikokuzei3.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtDofukenKojoMisaiGaikokuzei3.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtDofukenKojoMisaiGaikokuzei3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", ",", ".", "-", "", ",", ".")
        Me.txtDofukenKojoMisaiGaikokuzei3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKojoMisaiGaikokuzei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenKojoMisaiGaikokuzei3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", ",", ".", "-", "", ",", ".")
        Me.txtDofukenKojoMisaiGaikokuzei3.Location = New System.Drawing.Point(529, 255)
        Me.txtDofukenKojoMisaiGaikokuzei3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenKojoMisaiGaikokuzei3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenKojoMisaiGaikokuzei3.Name = "txtDofukenKojoMisaiGaikokuzei3"
        Me.txtDofukenKojoMisaiGaikokuzei3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenKojoMisaiGaikokuzei3.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenKojoMisaiGaikokuzei3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKojoMisaiGaikokuzei3.TabIndex = 40
        Me.txtDofukenKojoMisaiGaikokuzei3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtDofukenKojoMisaiGaikokuzei3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenKojoMisaiGaikokuzei3.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtShichosonKojoMisaiGaikokuzei2
        '
        Me.txtShichosonKojoMisaiGaikokuzei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonKojoMisaiGaikokuzei2.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtShichosonKojoMisaiGaikokuzei2.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtShichosonKojoMisaiGaikokuzei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", ",", ".", "-", "", ",", ".")
        Me.txtShichosonKojoMisaiGaikokuzei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonKojoMisaiGaikokuzei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonKojoMisaiGaikokuzei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", ",", ".", "-", "", ",", ".")
        Me.txtShichosonKojoMisaiGaikokuzei2.Location = New System.Drawing.Point(529, 214)
        Me.txtShichosonKojoMisaiGaikokuzei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonKojoMisaiGaikokuzei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonKojoMisaiGaikokuzei2.Name = "txtShichosonKojoMisaiGaikokuzei2"
        Me.txtShichosonKojoMisaiGaikokuzei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonKojoMisaiGaikokuzei2.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonKojoMisaiGaikokuzei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonKojoMisaiGaikokuzei2.TabIndex = 34
        Me.txtShichosonKojoMisaiGaikokuzei2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShichosonKojoMisaiGaikokuzei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonKojoMisaiGaikokuzei2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtDofukenKojoMisaiGaikokuzei2
        '
        Me.txtDofukenKojoMisaiGaikokuzei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenKojoMisaiGaikokuzei2.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtDofukenKojoMisaiGaikokuzei2.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtDofukenKojoMisaiGaikokuzei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", ",", ".", "-", "", ",", ".")
        Me.txtDofukenKojoMisaiGaikokuzei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKojoMisaiGaikokuzei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenKojoMisaiGaikokuzei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", ",", ".", "-", "", ",", ".")
        Me.txtDofukenKojoMisaiGaikokuzei2.Location = New System.Drawing.Point(529, 181)
        Me.txtDofukenKojoMisaiGaikokuzei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenKojoMisaiGaikokuzei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenKojoMisaiGaikokuzei2.Name = "txtDofukenKojoMisaiGaikokuzei2"
        Me.txtDofukenKojoMisaiGaikokuzei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenKojoMisaiGaikokuzei2.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenKojoMisaiGaikokuzei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKojoMisaiGaikokuzei2.TabIndex = 31
        Me.txtDofukenKojoMisaiGaikokuzei2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtDofukenKojoMisaiGaikokuzei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenKojoMisaiGaikokuzei2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtShichosonKojoMisaiGaikokuzei1
        '
        Me.txtShichosonKojoMisaiGaikokuzei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonKojoMisaiGaikokuzei1.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtShichosonKojoMisaiGaikokuzei1.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtShichosonKojoMisaiGaikokuzei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", ",", ".", "-", "", ",", ".")
        Me.txtShichosonKojoMisaiGaikokuzei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonKojoMisaiGaikokuzei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonKojoMisaiGaikokuzei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", ",", ".", "-", "", ",", ".")
        Me.txtShichosonKojoMisaiGaikokuzei1.Location = New System.Drawing.Point(529, 134)
        Me.txtShichosonKojoMisaiGaikokuzei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonKojoMisaiGaikokuzei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonKojoMisaiGaikokuzei1.Name = "txtShichosonKojoMisaiGaikokuzei1"
        Me.txtShichosonKojoMisaiGaikokuzei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonKojoMisaiGaikokuzei1.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonKojoMisaiGaikokuzei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonKojoMisaiGaikokuzei1.TabIndex = 27
        Me.txtShichosonKojoMisaiGaikokuzei1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShichosonKojoMisaiGaikokuzei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonKojoMisaiGaikokuzei1.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine40.Location = New System.Drawing.Point(411, 324)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(414, 1)
        Me.JalnorexLine40.TabIndex = 0
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine39.Location = New System.Drawing.Point(411, 244)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(414, 1)
        Me.JalnorexLine39.TabIndex = 0
        Me.JalnorexLine39.TabStop = False
        Me.pnlSeireiShichosonTekiyoUmu.ResumeLayout(False)
        Me.pnlSeireiDofukenTekiyoUmu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
