<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsChiho
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsBasicTreePageBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CaptionAppearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CaptionLabelAppearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim CaptionLabelAppearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim CaptionLabelAppearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim CaptionLabelAppearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gpbTekiyoJigyoBunkatsuKijunKbn = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.pnlBunkatsu = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.pnlGyousyuKbn = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.lblGyosyukbn1Message = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGyoshuKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.optGyosyukbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optGyosyukbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.txtBunkatsuKijunTani1 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.lblTanni = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.optTekiyoJigyoBunkatsuKijunKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optTekiyoJigyoBunkatsuKijunKbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optTekiyoJigyoBunkatsuKijunKbn3 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.txtBunkatsuKijunTani2 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.lblChihozei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.gpbShinkokushoSentaku = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.chkDenkiKyokyuGyoKbn = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
        Me.optJigyoYoshikiKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optJigyoYoshikiKbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.UclHtsHeader2 = New Jalnorex.Pap05.Hts.UI2025.uclHtsHeader
        Me.gpbGaikeiKazeiKbn = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.txtGaikeiKazeiKbn = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.cboGaikeiKazeiAutoKbn = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
        Me.gpbZenkiGaikeiKazeiKbn = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.optZenkiGaikeiKazeiKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optZenkiGaikeiKazeiKbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.gpbShihonShihonJoyokinGassanGaku = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblShihonShihonJoyokinGassanGakuMessage = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtShihonShihonJoyokinGassanGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblShihonShihonJoyokinGassanGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtShihonJoyokinGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblShihonJoyokinGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtShihonkin = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblShihonkin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        CType(Me.gpbTekiyoJigyoBunkatsuKijunKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTekiyoJigyoBunkatsuKijunKbn.SuspendLayout()
        Me.pnlBunkatsu.SuspendLayout()
        Me.pnlGyousyuKbn.SuspendLayout()
        CType(Me.txtBunkatsuKijunTani1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBunkatsuKijunTani2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbShinkokushoSentaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShinkokushoSentaku.SuspendLayout()
        CType(Me.chkDenkiKyokyuGyoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        CType(Me.gpbGaikeiKazeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbGaikeiKazeiKbn.SuspendLayout()
        CType(Me.txtGaikeiKazeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGaikeiKazeiAutoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbZenkiGaikeiKazeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbZenkiGaikeiKazeiKbn.SuspendLayout()
        CType(Me.gpbShihonShihonJoyokinGassanGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShihonShihonJoyokinGassanGaku.SuspendLayout()
        CType(Me.txtShihonShihonJoyokinGassanGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonJoyokinGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonkin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 17
        '
        'gpbTekiyoJigyoBunkatsuKijunKbn
        '
        Me.gpbTekiyoJigyoBunkatsuKijunKbn.Controls.Add(Me.pnlBunkatsu)
        Me.gpbTekiyoJigyoBunkatsuKijunKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbTekiyoJigyoBunkatsuKijunKbn.HeaderAppearance = Appearance1
        Me.gpbTekiyoJigyoBunkatsuKijunKbn.Location = New System.Drawing.Point(24, 107)
        Me.gpbTekiyoJigyoBunkatsuKijunKbn.Name = "gpbTekiyoJigyoBunkatsuKijunKbn"
        Me.gpbTekiyoJigyoBunkatsuKijunKbn.Size = New System.Drawing.Size(763, 159)
        Me.gpbTekiyoJigyoBunkatsuKijunKbn.TabIndex = 1
        Me.gpbTekiyoJigyoBunkatsuKijunKbn.Text = "事業税の分割基準"
        '
        'pnlBunkatsu
        '
        Me.pnlBunkatsu.Controls.Add(Me.pnlGyousyuKbn)
        Me.pnlBunkatsu.Controls.Add(Me.txtBunkatsuKijunTani1)
        Me.pnlBunkatsu.Controls.Add(Me.lblTanni)
        Me.pnlBunkatsu.Controls.Add(Me.optTekiyoJigyoBunkatsuKijunKbn1)
        Me.pnlBunkatsu.Controls.Add(Me.optTekiyoJigyoBunkatsuKijunKbn0)
        Me.pnlBunkatsu.Controls.Add(Me.optTekiyoJigyoBunkatsuKijunKbn3)
        Me.pnlBunkatsu.Controls.Add(Me.txtBunkatsuKijunTani2)
        Me.pnlBunkatsu.Location = New System.Drawing.Point(8, 18)
        Me.pnlBunkatsu.Name = "pnlBunkatsu"
        Me.pnlBunkatsu.Size = New System.Drawing.Size(749, 133)
        Me.pnlBunkatsu.TabIndex = 3
        '
        'pnlGyousyuKbn
        '
        Me.pnlGyousyuKbn.Controls.Add(Me.lblGyosyukbn1Message)
        Me.pnlGyousyuKbn.Controls.Add(Me.lblGyoshuKbn)
        Me.pnlGyousyuKbn.Controls.Add(Me.optGyosyukbn1)
        Me.pnlGyousyuKbn.Controls.Add(Me.optGyosyukbn0)
        Me.pnlGyousyuKbn.Location = New System.Drawing.Point(54, 23)
        Me.pnlGyousyuKbn.Name = "pnlGyousyuKbn"
        Me.pnlGyousyuKbn.Size = New System.Drawing.Size(695, 52)
        Me.pnlGyousyuKbn.TabIndex = 4
        '
        'lblGyosyukbn1Message
        '
        Me.lblGyosyukbn1Message.Location = New System.Drawing.Point(167, 30)
        Me.lblGyosyukbn1Message.Name = "lblGyosyukbn1Message"
        Me.lblGyosyukbn1Message.Size = New System.Drawing.Size(532, 20)
        Me.lblGyosyukbn1Message.TabIndex = 62
        Me.lblGyosyukbn1Message.Text = "※製造業で電気供給業が主たる事業の場合は、こちらを選択してください。"
        '
        'lblGyoshuKbn
        '
        Me.lblGyoshuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoshuKbn.Location = New System.Drawing.Point(3, 8)
        Me.lblGyoshuKbn.Name = "lblGyoshuKbn"
        Me.lblGyoshuKbn.Size = New System.Drawing.Size(67, 17)
        Me.lblGyoshuKbn.TabIndex = 66
        Me.lblGyoshuKbn.Text = "業種区分"
        '
        'optGyosyukbn1
        '
        Me.optGyosyukbn1.Location = New System.Drawing.Point(170, 6)
        Me.optGyosyukbn1.Name = "optGyosyukbn1"
        Me.optGyosyukbn1.Size = New System.Drawing.Size(290, 20)
        Me.optGyosyukbn1.TabIndex = 5
        Me.optGyosyukbn1.Text = "非製造業・電気供給業(小売)"
        '
        'optGyosyukbn0
        '
        Me.optGyosyukbn0.Location = New System.Drawing.Point(79, 6)
        Me.optGyosyukbn0.Name = "optGyosyukbn0"
        Me.optGyosyukbn0.Size = New System.Drawing.Size(85, 20)
        Me.optGyosyukbn0.TabIndex = 4
        Me.optGyosyukbn0.TabStop = True
        Me.optGyosyukbn0.Text = "製造業"
        '
        'txtBunkatsuKijunTani1
        '
        Me.txtBunkatsuKijunTani1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtBunkatsuKijunTani1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBunkatsuKijunTani1.HighlightText = True
        Me.txtBunkatsuKijunTani1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBunkatsuKijunTani1.Location = New System.Drawing.Point(77, 109)
        Me.txtBunkatsuKijunTani1.MaxLength = 4
        Me.txtBunkatsuKijunTani1.Name = "txtBunkatsuKijunTani1"
        Me.txtBunkatsuKijunTani1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtBunkatsuKijunTani1.Size = New System.Drawing.Size(34, 20)
        Me.txtBunkatsuKijunTani1.TabIndex = 8
        Me.txtBunkatsuKijunTani1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'lblTanni
        '
        Me.lblTanni.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTanni.Location = New System.Drawing.Point(24, 110)
        Me.lblTanni.Name = "lblTanni"
        Me.lblTanni.Size = New System.Drawing.Size(52, 16)
        Me.lblTanni.TabIndex = 61
        Me.lblTanni.Text = "単位："
        '
        'optTekiyoJigyoBunkatsuKijunKbn1
        '
        Me.optTekiyoJigyoBunkatsuKijunKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTekiyoJigyoBunkatsuKijunKbn1.Location = New System.Drawing.Point(24, 84)
        Me.optTekiyoJigyoBunkatsuKijunKbn1.Name = "optTekiyoJigyoBunkatsuKijunKbn1"
        Me.optTekiyoJigyoBunkatsuKijunKbn1.Size = New System.Drawing.Size(146, 20)
        Me.optTekiyoJigyoBunkatsuKijunKbn1.TabIndex = 6
        Me.optTekiyoJigyoBunkatsuKijunKbn1.Text = "固定資産の価額"
        '
        'optTekiyoJigyoBunkatsuKijunKbn0
        '
        Me.optTekiyoJigyoBunkatsuKijunKbn0.Checked = True
        Me.optTekiyoJigyoBunkatsuKijunKbn0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTekiyoJigyoBunkatsuKijunKbn0.Location = New System.Drawing.Point(24, 3)
        Me.optTekiyoJigyoBunkatsuKijunKbn0.Name = "optTekiyoJigyoBunkatsuKijunKbn0"
        Me.optTekiyoJigyoBunkatsuKijunKbn0.Size = New System.Drawing.Size(255, 20)
        Me.optTekiyoJigyoBunkatsuKijunKbn0.TabIndex = 3
        Me.optTekiyoJigyoBunkatsuKijunKbn0.TabStop = True
        Me.optTekiyoJigyoBunkatsuKijunKbn0.Text = str2TekiyoJigyoBunkatsuKijunKbn0
        '
        'optTekiyoJigyoBunkatsuKijunKbn3
        '
        Me.optTekiyoJigyoBunkatsuKijunKbn3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTekiyoJigyoBunkatsuKijunKbn3.Location = New System.Drawing.Point(176, 84)
        Me.optTekiyoJigyoBunkatsuKijunKbn3.Name = "optTekiyoJigyoBunkatsuKijunKbn3"
        Me.optTekiyoJigyoBunkatsuKijunKbn3.Size = New System.Drawing.Size(216, 20)
        Me.optTekiyoJigyoBunkatsuKijunKbn3.TabIndex = 7
        Me.optTekiyoJigyoBunkatsuKijunKbn3.Text = "軌道の延長キロメートル数"
        '
        'txtBunkatsuKijunTani2
        '
        Me.txtBunkatsuKijunTani2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtBunkatsuKijunTani2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBunkatsuKijunTani2.HighlightText = True
        Me.txtBunkatsuKijunTani2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBunkatsuKijunTani2.Location = New System.Drawing.Point(122, 109)
        Me.txtBunkatsuKijunTani2.MaxLength = 4
        Me.txtBunkatsuKijunTani2.Name = "txtBunkatsuKijunTani2"
        Me.txtBunkatsuKijunTani2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtBunkatsuKijunTani2.Size = New System.Drawing.Size(34, 20)
        Me.txtBunkatsuKijunTani2.TabIndex = 9
        Me.txtBunkatsuKijunTani2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'lblChihozei
        '
        Me.lblChihozei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihozei.Location = New System.Drawing.Point(8, 8)
        Me.lblChihozei.Name = "lblChihozei"
        Me.lblChihozei.Size = New System.Drawing.Size(100, 23)
        Me.lblChihozei.TabIndex = 62
        Me.lblChihozei.Text = "地方税"
        '
        'gpbShinkokushoSentaku
        '
        Me.gpbShinkokushoSentaku.Controls.Add(Me.chkDenkiKyokyuGyoKbn)
        Me.gpbShinkokushoSentaku.Controls.Add(Me.optJigyoYoshikiKbn1)
        Me.gpbShinkokushoSentaku.Controls.Add(Me.optJigyoYoshikiKbn0)
        Me.gpbShinkokushoSentaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbShinkokushoSentaku.HeaderAppearance = Appearance2
        Me.gpbShinkokushoSentaku.Location = New System.Drawing.Point(24, 29)
        Me.gpbShinkokushoSentaku.Name = "gpbShinkokushoSentaku"
        Me.gpbShinkokushoSentaku.Size = New System.Drawing.Size(565, 72)
        Me.gpbShinkokushoSentaku.TabIndex = 0
        Me.gpbShinkokushoSentaku.Text = "申告書の選択"
        '
        'chkDenkiKyokyuGyoKbn
        '
        Me.chkDenkiKyokyuGyoKbn.Location = New System.Drawing.Point(159, 46)
        Me.chkDenkiKyokyuGyoKbn.Name = "chkDenkiKyokyuGyoKbn"
        Me.chkDenkiKyokyuGyoKbn.Size = New System.Drawing.Size(245, 19)
        Me.chkDenkiKyokyuGyoKbn.TabIndex = 2
        Me.chkDenkiKyokyuGyoKbn.Text = "電気供給業(小売・発電)のみ"
        '
        'optJigyoYoshikiKbn1
        '
        Me.optJigyoYoshikiKbn1.AutoSize = True
        Me.optJigyoYoshikiKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optJigyoYoshikiKbn1.Location = New System.Drawing.Point(141, 21)
        Me.optJigyoYoshikiKbn1.Name = "optJigyoYoshikiKbn1"
        Me.optJigyoYoshikiKbn1.Size = New System.Drawing.Size(169, 19)
        Me.optJigyoYoshikiKbn1.TabIndex = 1
        Me.optJigyoYoshikiKbn1.TabStop = True
        Me.optJigyoYoshikiKbn1.Text = "第六号様式(その２)"
        Me.optJigyoYoshikiKbn1.UseVisualStyleBackColor = True
        '
        'optJigyoYoshikiKbn0
        '
        Me.optJigyoYoshikiKbn0.AutoSize = True
        Me.optJigyoYoshikiKbn0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optJigyoYoshikiKbn0.Location = New System.Drawing.Point(23, 21)
        Me.optJigyoYoshikiKbn0.Name = "optJigyoYoshikiKbn0"
        Me.optJigyoYoshikiKbn0.Size = New System.Drawing.Size(105, 19)
        Me.optJigyoYoshikiKbn0.TabIndex = 0
        Me.optJigyoYoshikiKbn0.TabStop = True
        Me.optJigyoYoshikiKbn0.Text = "第六号様式"
        Me.optJigyoYoshikiKbn0.UseVisualStyleBackColor = True
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        CaptionAppearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = CaptionAppearance3
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 70
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 69)
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'UclHtsHeader2
        '
        Me.UclHtsHeader2.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.UclHtsHeader2.Location = New System.Drawing.Point(712, 0)
        Me.UclHtsHeader2.Name = "UclHtsHeader2"
        Me.UclHtsHeader2.Size = New System.Drawing.Size(160, 26)
        Me.UclHtsHeader2.TabIndex = 105
        '
        'gpbGaikeiKazeiKbn
        '
        Me.gpbGaikeiKazeiKbn.Controls.Add(Me.txtGaikeiKazeiKbn)
        Me.gpbGaikeiKazeiKbn.Controls.Add(Me.cboGaikeiKazeiAutoKbn)
        Me.gpbGaikeiKazeiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbGaikeiKazeiKbn.HeaderAppearance = Appearance3
        Me.gpbGaikeiKazeiKbn.Location = New System.Drawing.Point(24, 272)
        Me.gpbGaikeiKazeiKbn.Name = "gpbGaikeiKazeiKbn"
        Me.gpbGaikeiKazeiKbn.Size = New System.Drawing.Size(255, 55)
        Me.gpbGaikeiKazeiKbn.TabIndex = 4
        Me.gpbGaikeiKazeiKbn.Text = "外形標準課税対象法人の判定"
        '
        'txtGaikeiKazeiKbn
        '
        Me.txtGaikeiKazeiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGaikeiKazeiKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGaikeiKazeiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGaikeiKazeiKbn.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtGaikeiKazeiKbn.Location = New System.Drawing.Point(157, 23)
        Me.txtGaikeiKazeiKbn.MaxLength = 6
        Me.txtGaikeiKazeiKbn.Name = "txtGaikeiKazeiKbn"
        Me.txtGaikeiKazeiKbn.ReadOnly = True
        Me.txtGaikeiKazeiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtGaikeiKazeiKbn.Size = New System.Drawing.Size(76, 20)
        Me.txtGaikeiKazeiKbn.TabIndex = 11
        Me.txtGaikeiKazeiKbn.TabStop = False
        Me.txtGaikeiKazeiKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtGaikeiKazeiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'cboGaikeiKazeiAutoKbn
        '
        Me.cboGaikeiKazeiAutoKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGaikeiKazeiAutoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboGaikeiKazeiAutoKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(1, Nothing, "自動判断", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(2, Nothing, strGaikeiKazeiKbn0, Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(3, Nothing, strGaikeiKazeiKbn1, Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboGaikeiKazeiAutoKbn.Location = New System.Drawing.Point(23, 23)
        Me.cboGaikeiKazeiAutoKbn.MaxDropDownItems = 15
        Me.cboGaikeiKazeiAutoKbn.MenuCenterEnabled = True
        Me.cboGaikeiKazeiAutoKbn.MenuLeftEnabled = True
        Me.cboGaikeiKazeiAutoKbn.MenuRightEnabled = True
        Me.cboGaikeiKazeiAutoKbn.Name = "cboGaikeiKazeiAutoKbn"
        Me.cboGaikeiKazeiAutoKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.cboGaikeiKazeiAutoKbn.Size = New System.Drawing.Size(109, 20)
        Me.cboGaikeiKazeiAutoKbn.TabIndex = 10
        Me.cboGaikeiKazeiAutoKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cboGaikeiKazeiAutoKbn.Value = ""
        '
        'gpbZenkiGaikeiKazeiKbn
        '
        Me.gpbZenkiGaikeiKazeiKbn.Controls.Add(Me.optZenkiGaikeiKazeiKbn1)
        Me.gpbZenkiGaikeiKazeiKbn.Controls.Add(Me.optZenkiGaikeiKazeiKbn0)
        Me.gpbZenkiGaikeiKazeiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbZenkiGaikeiKazeiKbn.HeaderAppearance = Appearance4
        Me.gpbZenkiGaikeiKazeiKbn.Location = New System.Drawing.Point(291, 272)
        Me.gpbZenkiGaikeiKazeiKbn.Name = "gpbZenkiGaikeiKazeiKbn"
        Me.gpbZenkiGaikeiKazeiKbn.Size = New System.Drawing.Size(255, 55)
        Me.gpbZenkiGaikeiKazeiKbn.TabIndex = 5
        Me.gpbZenkiGaikeiKazeiKbn.Text = "前期事業年度が外形標準課税"
        '
        'optZenkiGaikeiKazeiKbn1
        '
        Me.optZenkiGaikeiKazeiKbn1.AutoSize = True
        Me.optZenkiGaikeiKazeiKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optZenkiGaikeiKazeiKbn1.Location = New System.Drawing.Point(141, 23)
        Me.optZenkiGaikeiKazeiKbn1.Name = "optZenkiGaikeiKazeiKbn1"
        Me.optZenkiGaikeiKazeiKbn1.Size = New System.Drawing.Size(57, 19)
        Me.optZenkiGaikeiKazeiKbn1.TabIndex = 13
        Me.optZenkiGaikeiKazeiKbn1.TabStop = True
        Me.optZenkiGaikeiKazeiKbn1.Text = strGaikeiKazeiKbn1
        Me.optZenkiGaikeiKazeiKbn1.UseVisualStyleBackColor = True
        '
        'optZenkiGaikeiKazeiKbn0
        '
        Me.optZenkiGaikeiKazeiKbn0.AutoSize = True
        Me.optZenkiGaikeiKazeiKbn0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optZenkiGaikeiKazeiKbn0.Location = New System.Drawing.Point(23, 23)
        Me.optZenkiGaikeiKazeiKbn0.Name = "optZenkiGaikeiKazeiKbn0"
        Me.optZenkiGaikeiKazeiKbn0.Size = New System.Drawing.Size(73, 19)
        Me.optZenkiGaikeiKazeiKbn0.TabIndex = 12
        Me.optZenkiGaikeiKazeiKbn0.TabStop = True
        Me.optZenkiGaikeiKazeiKbn0.Text = strGaikeiKazeiKbn0
        Me.optZenkiGaikeiKazeiKbn0.UseVisualStyleBackColor = True
        '
        'gpbShihonShihonJoyokinGassanGaku
        '
        Me.gpbShihonShihonJoyokinGassanGaku.Controls.Add(Me.lblShihonShihonJoyokinGassanGakuMessage)
        Me.gpbShihonShihonJoyokinGassanGaku.Controls.Add(Me.txtShihonShihonJoyokinGassanGaku)
        Me.gpbShihonShihonJoyokinGassanGaku.Controls.Add(Me.lblShihonShihonJoyokinGassanGaku)
        Me.gpbShihonShihonJoyokinGassanGaku.Controls.Add(Me.txtShihonJoyokinGaku)
        Me.gpbShihonShihonJoyokinGassanGaku.Controls.Add(Me.lblShihonJoyokinGaku)
        Me.gpbShihonShihonJoyokinGassanGaku.Controls.Add(Me.txtShihonkin)
        Me.gpbShihonShihonJoyokinGassanGaku.Controls.Add(Me.lblShihonkin)
        Me.gpbShihonShihonJoyokinGassanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbShihonShihonJoyokinGassanGaku.HeaderAppearance = Appearance5
        Me.gpbShihonShihonJoyokinGassanGaku.Location = New System.Drawing.Point(24, 333)
        Me.gpbShihonShihonJoyokinGassanGaku.Name = "gpbShihonShihonJoyokinGassanGaku"
        Me.gpbShihonShihonJoyokinGassanGaku.Size = New System.Drawing.Size(671, 129)
        Me.gpbShihonShihonJoyokinGassanGaku.TabIndex = 6
        Me.gpbShihonShihonJoyokinGassanGaku.Text = "資本金と資本剰余金の合算額"
        '
        'lblShihonShihonJoyokinGassanGakuMessage
        '
        CaptionLabelAppearance70.TextVAlignAsString = "Middle"
        Me.lblShihonShihonJoyokinGassanGakuMessage.Appearance = CaptionLabelAppearance70
        Me.lblShihonShihonJoyokinGassanGakuMessage.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShihonShihonJoyokinGassanGakuMessage.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShihonShihonJoyokinGassanGakuMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonShihonJoyokinGassanGakuMessage.Location = New System.Drawing.Point(23, 101)
        Me.lblShihonShihonJoyokinGassanGakuMessage.Name = "lblShihonShihonJoyokinGassanGakuMessage"
        Me.lblShihonShihonJoyokinGassanGakuMessage.Size = New System.Drawing.Size(658, 20)
        Me.lblShihonShihonJoyokinGassanGakuMessage.TabIndex = 1731
        Me.lblShihonShihonJoyokinGassanGakuMessage.Text = "※資本剰余金を財務会計システムから引用する場合は、「F7 財務引用」を押してください。"
        '
        'txtShihonShihonJoyokinGassanGaku
        '
        Me.txtShihonShihonJoyokinGassanGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonShihonJoyokinGassanGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonShihonJoyokinGassanGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtShihonShihonJoyokinGassanGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonShihonJoyokinGassanGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonShihonJoyokinGassanGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShihonShihonJoyokinGassanGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonShihonJoyokinGassanGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonShihonJoyokinGassanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihonShihonJoyokinGassanGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonShihonJoyokinGassanGaku.Location = New System.Drawing.Point(151, 75)
        Me.txtShihonShihonJoyokinGassanGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShihonShihonJoyokinGassanGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShihonShihonJoyokinGassanGaku.Name = "txtShihonShihonJoyokinGassanGaku"
        Me.txtShihonShihonJoyokinGassanGaku.ReadOnly = True
        Me.txtShihonShihonJoyokinGassanGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtShihonShihonJoyokinGassanGaku.Size = New System.Drawing.Size(125, 20)
        Me.txtShihonShihonJoyokinGassanGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonShihonJoyokinGassanGaku.TabIndex = 16
        Me.txtShihonShihonJoyokinGassanGaku.TabStop = False
        Me.txtShihonShihonJoyokinGassanGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShihonShihonJoyokinGassanGaku.Value = Nothing
        '
        'lblShihonShihonJoyokinGassanGaku
        '
        CaptionLabelAppearance72.TextVAlignAsString = "Middle"
        Me.lblShihonShihonJoyokinGassanGaku.Appearance = CaptionLabelAppearance72
        Me.lblShihonShihonJoyokinGassanGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShihonShihonJoyokinGassanGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShihonShihonJoyokinGassanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonShihonJoyokinGassanGaku.Location = New System.Drawing.Point(23, 75)
        Me.lblShihonShihonJoyokinGassanGaku.Name = "lblShihonShihonJoyokinGassanGaku"
        Me.lblShihonShihonJoyokinGassanGaku.Size = New System.Drawing.Size(130, 20)
        Me.lblShihonShihonJoyokinGassanGaku.TabIndex = 1730
        Me.lblShihonShihonJoyokinGassanGaku.Text = "合算額　　　　："
        '
        'txtShihonJoyokinGaku
        '
        Me.txtShihonJoyokinGaku.BackColor = System.Drawing.Color.White
        Me.txtShihonJoyokinGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonJoyokinGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtShihonJoyokinGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonJoyokinGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShihonJoyokinGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonJoyokinGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonJoyokinGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihonJoyokinGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonJoyokinGaku.Location = New System.Drawing.Point(151, 49)
        Me.txtShihonJoyokinGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShihonJoyokinGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShihonJoyokinGaku.Name = "txtShihonJoyokinGaku"
        Me.txtShihonJoyokinGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtShihonJoyokinGaku.Size = New System.Drawing.Size(125, 20)
        Me.txtShihonJoyokinGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonJoyokinGaku.TabIndex = 15
        Me.txtShihonJoyokinGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShihonJoyokinGaku.Value = Nothing
        '
        'lblShihonJoyokinGaku
        '
        CaptionLabelAppearance48.TextVAlignAsString = "Middle"
        Me.lblShihonJoyokinGaku.Appearance = CaptionLabelAppearance48
        Me.lblShihonJoyokinGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShihonJoyokinGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShihonJoyokinGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonJoyokinGaku.Location = New System.Drawing.Point(23, 49)
        Me.lblShihonJoyokinGaku.Name = "lblShihonJoyokinGaku"
        Me.lblShihonJoyokinGaku.Size = New System.Drawing.Size(130, 20)
        Me.lblShihonJoyokinGaku.TabIndex = 1727
        Me.lblShihonJoyokinGaku.Text = "資本剰余金の額："
        '
        'txtShihonkin
        '
        Me.txtShihonkin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonkin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonkin.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtShihonkin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonkin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonkin.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShihonkin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonkin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonkin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihonkin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonkin.Location = New System.Drawing.Point(151, 23)
        Me.txtShihonkin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShihonkin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShihonkin.Name = "txtShihonkin"
        Me.txtShihonkin.ReadOnly = True
        Me.txtShihonkin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtShihonkin.Size = New System.Drawing.Size(125, 20)
        Me.txtShihonkin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonkin.TabIndex = 14
        Me.txtShihonkin.TabStop = False
        Me.txtShihonkin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShihonkin.Value = Nothing
        '
        'lblShihonkin
        '
        CaptionLabelAppearance38.TextVAlignAsString = "Middle"
        Me.lblShihonkin.Appearance = CaptionLabelAppearance38
        Me.lblShihonkin.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShihonkin.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShihonkin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonkin.Location = New System.Drawing.Point(23, 23)
        Me.lblShihonkin.Name = "lblShihonkin"
        Me.lblShihonkin.Size = New System.Drawing.Size(130, 20)
        Me.lblShihonkin.TabIndex = 1725
        Me.lblShihonkin.Text = "資本金の額　　："
        '
        'frmHtsChiho
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.gpbShihonShihonJoyokinGassanGaku)
        Me.Controls.Add(Me.gpbZenkiGaikeiKazeiKbn)
        Me.Controls.Add(Me.gpbGaikeiKazeiKbn)
        Me.Controls.Add(Me.UclHtsHeader2)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.gpbShinkokushoSentaku)
        Me.Controls.Add(Me.lblChihozei)
        Me.Controls.Add(Me.gpbTekiyoJigyoBunkatsuKijunKbn)
        Me.Name = "frmHtsChiho"
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbTekiyoJigyoBunkatsuKijunKbn, 0)
        Me.Controls.SetChildIndex(Me.lblChihozei, 0)
        Me.Controls.SetChildIndex(Me.gpbShinkokushoSentaku, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.UclHtsHeader2, 0)
        Me.Controls.SetChildIndex(Me.gpbGaikeiKazeiKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbZenkiGaikeiKazeiKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbShihonShihonJoyokinGassanGaku, 0)
        CType(Me.gpbTekiyoJigyoBunkatsuKijunKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTekiyoJigyoBunkatsuKijunKbn.ResumeLayout(False)
        Me.pnlBunkatsu.ResumeLayout(False)
        Me.pnlGyousyuKbn.ResumeLayout(False)
        CType(Me.txtBunkatsuKijunTani1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBunkatsuKijunTani2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbShinkokushoSentaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShinkokushoSentaku.ResumeLayout(False)
        Me.gpbShinkokushoSentaku.PerformLayout()
        CType(Me.chkDenkiKyokyuGyoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        CType(Me.gpbGaikeiKazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbGaikeiKazeiKbn.ResumeLayout(False)
        CType(Me.txtGaikeiKazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGaikeiKazeiAutoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbZenkiGaikeiKazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbZenkiGaikeiKazeiKbn.ResumeLayout(False)
        Me.gpbZenkiGaikeiKazeiKbn.PerformLayout()
        CType(Me.gpbShihonShihonJoyokinGassanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShihonShihonJoyokinGassanGaku.ResumeLayout(False)
        CType(Me.txtShihonShihonJoyokinGassanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonJoyokinGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonkin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbTekiyoJigyoBunkatsuKijunKbn As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlBunkatsu As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents txtBunkatsuKijunTani1 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblTanni As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents optTekiyoJigyoBunkatsuKijunKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optTekiyoJigyoBunkatsuKijunKbn0 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optTekiyoJigyoBunkatsuKijunKbn3 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents txtBunkatsuKijunTani2 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents pnlGyousyuKbn As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents optGyosyukbn1 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optGyosyukbn0 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblChihozei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblGyoshuKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents gpbShinkokushoSentaku As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents chkDenkiKyokyuGyoKbn As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents optJigyoYoshikiKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optJigyoYoshikiKbn0 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents UclHtsHeader2 As Jalnorex.Pap05.Hts.UI2025.uclHtsHeader
    Friend WithEvents lblGyosyukbn1Message As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents gpbGaikeiKazeiKbn As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbZenkiGaikeiKazeiKbn As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents optZenkiGaikeiKazeiKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optZenkiGaikeiKazeiKbn0 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents txtGaikeiKazeiKbn As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents cboGaikeiKazeiAutoKbn As Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
    Friend WithEvents gpbShihonShihonJoyokinGassanGaku As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents txtShihonkin As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShihonkin As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShihonJoyokinGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShihonShihonJoyokinGassanGakuMessage As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtShihonShihonJoyokinGassanGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShihonShihonJoyokinGassanGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtShihonJoyokinGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor


End Class
