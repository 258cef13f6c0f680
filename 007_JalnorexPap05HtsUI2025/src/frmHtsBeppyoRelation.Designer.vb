<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsBeppyoRelation
    Inherits frmHtsBasicTreePageBase

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。 
    'コード エディタでは変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlTaxLinkedDivision = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.optHojinKojinRendoKbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optHojinKojinRendoKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.pnlYoshiki = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.optShotokuCalcStyleKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optShotokuCalcStyleKbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.lblSubTitle1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSubTitle2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSubTitle3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlKampu = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtRiekiTsumitateKampuShichosonName = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtRiekiTsumitateKampuDofukenName = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtRiekiTsumitateKampuHojinName = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.lblHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.optRiekiTsumitateKampuTenkiKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optRiekiTsumitateKampuTenkiKbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.lblDouhukenminZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShityosonminZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMainTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.gpbHojinKojinRendoKbn = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.gpbShotokuCalcStyleKbn = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.gpbShotokuCalcGskKbn = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.pnlShotokuCalcGskKbn = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.optShotokuCalcGskKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optShotokuCalcGskKbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.gpbShotokuCalcNozeiJutoKbn = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.pnlShotokuCalcNozeiJutoKbn = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.optShotokuCalcNozeiJutoKbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optShotokuCalcNozeiJutoKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.gpbRiekiTsumitateKampuTenkiKbn = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.gpbRiekiTsumitateMinouZeiKbn = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.pnlRiekiTsumitateMinouZeiKbn = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.optRiekiTsumitateMinouZeiKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optRiekiTsumitateMinouZeiKbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.gpbSozeiKokaJuminzeiSosaiKbn = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.pnlSozeiKokaJuminzeiSosaiKbn = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.optSozeiKokaJuminzeiSosaiKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optSozeiKokaJuminzeiSosaiKbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.UclHtsHeader2 = New Jalnorex.Pap05.Hts.UI2025.uclHtsHeader()
        Me.gpbTreePageOrder = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.pnlTreePageOrder = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.optBeppyoOrder = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optCustomOrder = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.pnlTaxLinkedDivision.SuspendLayout()
        Me.pnlYoshiki.SuspendLayout()
        Me.pnlKampu.SuspendLayout()
        CType(Me.txtRiekiTsumitateKampuShichosonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTsumitateKampuDofukenName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTsumitateKampuHojinName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        CType(Me.gpbHojinKojinRendoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHojinKojinRendoKbn.SuspendLayout()
        CType(Me.gpbShotokuCalcStyleKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShotokuCalcStyleKbn.SuspendLayout()
        CType(Me.gpbShotokuCalcGskKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShotokuCalcGskKbn.SuspendLayout()
        Me.pnlShotokuCalcGskKbn.SuspendLayout()
        CType(Me.gpbShotokuCalcNozeiJutoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShotokuCalcNozeiJutoKbn.SuspendLayout()
        Me.pnlShotokuCalcNozeiJutoKbn.SuspendLayout()
        CType(Me.gpbRiekiTsumitateKampuTenkiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbRiekiTsumitateKampuTenkiKbn.SuspendLayout()
        CType(Me.gpbRiekiTsumitateMinouZeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbRiekiTsumitateMinouZeiKbn.SuspendLayout()
        Me.pnlRiekiTsumitateMinouZeiKbn.SuspendLayout()
        CType(Me.gpbSozeiKokaJuminzeiSosaiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSozeiKokaJuminzeiSosaiKbn.SuspendLayout()
        Me.pnlSozeiKokaJuminzeiSosaiKbn.SuspendLayout()
        CType(Me.gpbTreePageOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTreePageOrder.SuspendLayout()
        Me.pnlTreePageOrder.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.TabIndex = 20
        '
        'pnlTaxLinkedDivision
        '
        Me.pnlTaxLinkedDivision.Controls.Add(Me.optHojinKojinRendoKbn0)
        Me.pnlTaxLinkedDivision.Controls.Add(Me.optHojinKojinRendoKbn1)
        Me.pnlTaxLinkedDivision.Location = New System.Drawing.Point(8, 24)
        Me.pnlTaxLinkedDivision.Name = "pnlTaxLinkedDivision"
        Me.pnlTaxLinkedDivision.Size = New System.Drawing.Size(240, 24)
        Me.pnlTaxLinkedDivision.TabIndex = 1
        Me.pnlTaxLinkedDivision.TabStop = True
        '
        'optHojinKojinRendoKbn0
        '
        Me.optHojinKojinRendoKbn0.Checked = True
        Me.optHojinKojinRendoKbn0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optHojinKojinRendoKbn0.Location = New System.Drawing.Point(24, 4)
        Me.optHojinKojinRendoKbn0.Name = "optHojinKojinRendoKbn0"
        Me.optHojinKojinRendoKbn0.Size = New System.Drawing.Size(96, 18)
        Me.optHojinKojinRendoKbn0.TabIndex = 0
        Me.optHojinKojinRendoKbn0.TabStop = True
        Me.optHojinKojinRendoKbn0.Text = "連動しない"
        '
        'optHojinKojinRendoKbn1
        '
        Me.optHojinKojinRendoKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optHojinKojinRendoKbn1.Location = New System.Drawing.Point(139, 4)
        Me.optHojinKojinRendoKbn1.Name = "optHojinKojinRendoKbn1"
        Me.optHojinKojinRendoKbn1.Size = New System.Drawing.Size(85, 18)
        Me.optHojinKojinRendoKbn1.TabIndex = 1
        Me.optHojinKojinRendoKbn1.TabStop = True
        Me.optHojinKojinRendoKbn1.Text = "連動する"
        '
        'pnlYoshiki
        '
        Me.pnlYoshiki.Controls.Add(Me.optShotokuCalcStyleKbn1)
        Me.pnlYoshiki.Controls.Add(Me.optShotokuCalcStyleKbn0)
        Me.pnlYoshiki.Location = New System.Drawing.Point(8, 24)
        Me.pnlYoshiki.Name = "pnlYoshiki"
        Me.pnlYoshiki.Size = New System.Drawing.Size(232, 24)
        Me.pnlYoshiki.TabIndex = 2
        Me.pnlYoshiki.TabStop = True
        '
        'optShotokuCalcStyleKbn1
        '
        Me.optShotokuCalcStyleKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShotokuCalcStyleKbn1.Location = New System.Drawing.Point(139, 4)
        Me.optShotokuCalcStyleKbn1.Name = "optShotokuCalcStyleKbn1"
        Me.optShotokuCalcStyleKbn1.Size = New System.Drawing.Size(120, 18)
        Me.optShotokuCalcStyleKbn1.TabIndex = 5
        Me.optShotokuCalcStyleKbn1.TabStop = True
        Me.optShotokuCalcStyleKbn1.Text = "簡易様式"
        '
        'optShotokuCalcStyleKbn0
        '
        Me.optShotokuCalcStyleKbn0.Checked = True
        Me.optShotokuCalcStyleKbn0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShotokuCalcStyleKbn0.Location = New System.Drawing.Point(24, 4)
        Me.optShotokuCalcStyleKbn0.Name = "optShotokuCalcStyleKbn0"
        Me.optShotokuCalcStyleKbn0.Size = New System.Drawing.Size(96, 18)
        Me.optShotokuCalcStyleKbn0.TabIndex = 4
        Me.optShotokuCalcStyleKbn0.TabStop = True
        Me.optShotokuCalcStyleKbn0.Text = "正式様式"
        '
        'lblSubTitle1
        '
        Me.lblSubTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubTitle1.Location = New System.Drawing.Point(24, 98)
        Me.lblSubTitle1.Name = "lblSubTitle1"
        Me.lblSubTitle1.Size = New System.Drawing.Size(178, 16)
        Me.lblSubTitle1.TabIndex = 63
        Me.lblSubTitle1.Text = "<< 別表四　連動設定 >>"
        '
        'lblSubTitle2
        '
        Me.lblSubTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubTitle2.Location = New System.Drawing.Point(24, 256)
        Me.lblSubTitle2.Name = "lblSubTitle2"
        Me.lblSubTitle2.Size = New System.Drawing.Size(232, 16)
        Me.lblSubTitle2.TabIndex = 69
        Me.lblSubTitle2.Text = "<< 別表五（一）　連動設定 >>"
        '
        'lblSubTitle3
        '
        Me.lblSubTitle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubTitle3.Location = New System.Drawing.Point(24, 344)
        Me.lblSubTitle3.Name = "lblSubTitle3"
        Me.lblSubTitle3.Size = New System.Drawing.Size(224, 16)
        Me.lblSubTitle3.TabIndex = 75
        Me.lblSubTitle3.Text = "<< 別表五（二）　連動設定 >>"
        '
        'pnlKampu
        '
        Me.pnlKampu.Controls.Add(Me.txtRiekiTsumitateKampuShichosonName)
        Me.pnlKampu.Controls.Add(Me.txtRiekiTsumitateKampuDofukenName)
        Me.pnlKampu.Controls.Add(Me.txtRiekiTsumitateKampuHojinName)
        Me.pnlKampu.Controls.Add(Me.lblHojinZei)
        Me.pnlKampu.Controls.Add(Me.optRiekiTsumitateKampuTenkiKbn1)
        Me.pnlKampu.Controls.Add(Me.optRiekiTsumitateKampuTenkiKbn0)
        Me.pnlKampu.Controls.Add(Me.lblDouhukenminZei)
        Me.pnlKampu.Controls.Add(Me.lblShityosonminZei)
        Me.pnlKampu.Location = New System.Drawing.Point(8, 24)
        Me.pnlKampu.Name = "pnlKampu"
        Me.pnlKampu.Size = New System.Drawing.Size(300, 101)
        Me.pnlKampu.TabIndex = 11
        Me.pnlKampu.TabStop = True
        '
        'txtRiekiTsumitateKampuShichosonName
        '
        Me.txtRiekiTsumitateKampuShichosonName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtRiekiTsumitateKampuShichosonName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTsumitateKampuShichosonName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTsumitateKampuShichosonName.Location = New System.Drawing.Point(140, 74)
        Me.txtRiekiTsumitateKampuShichosonName.MaxLength = 20
        Me.txtRiekiTsumitateKampuShichosonName.Name = "txtRiekiTsumitateKampuShichosonName"
        Me.txtRiekiTsumitateKampuShichosonName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CursorDown, GrapeCity.Win.Input.KeyActions.CursorUp})
        Me.txtRiekiTsumitateKampuShichosonName.Size = New System.Drawing.Size(145, 20)
        Me.txtRiekiTsumitateKampuShichosonName.TabIndex = 17
        Me.txtRiekiTsumitateKampuShichosonName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiTsumitateKampuDofukenName
        '
        Me.txtRiekiTsumitateKampuDofukenName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtRiekiTsumitateKampuDofukenName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTsumitateKampuDofukenName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTsumitateKampuDofukenName.Location = New System.Drawing.Point(140, 50)
        Me.txtRiekiTsumitateKampuDofukenName.MaxLength = 20
        Me.txtRiekiTsumitateKampuDofukenName.Name = "txtRiekiTsumitateKampuDofukenName"
        Me.txtRiekiTsumitateKampuDofukenName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CursorDown, GrapeCity.Win.Input.KeyActions.CursorUp})
        Me.txtRiekiTsumitateKampuDofukenName.Size = New System.Drawing.Size(145, 20)
        Me.txtRiekiTsumitateKampuDofukenName.TabIndex = 16
        Me.txtRiekiTsumitateKampuDofukenName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiTsumitateKampuHojinName
        '
        Me.txtRiekiTsumitateKampuHojinName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtRiekiTsumitateKampuHojinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTsumitateKampuHojinName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTsumitateKampuHojinName.Location = New System.Drawing.Point(140, 27)
        Me.txtRiekiTsumitateKampuHojinName.MaxLength = 20
        Me.txtRiekiTsumitateKampuHojinName.Name = "txtRiekiTsumitateKampuHojinName"
        Me.txtRiekiTsumitateKampuHojinName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CursorDown, GrapeCity.Win.Input.KeyActions.CursorUp})
        Me.txtRiekiTsumitateKampuHojinName.Size = New System.Drawing.Size(145, 20)
        Me.txtRiekiTsumitateKampuHojinName.TabIndex = 15
        Me.txtRiekiTsumitateKampuHojinName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'lblHojinZei
        '
        Me.lblHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZei.JustifyFull = True
        Me.lblHojinZei.Location = New System.Drawing.Point(24, 29)
        Me.lblHojinZei.Name = "lblHojinZei"
        Me.lblHojinZei.Size = New System.Drawing.Size(80, 16)
        Me.lblHojinZei.TabIndex = 78
        Me.lblHojinZei.Text = "法人税"
        '
        'optRiekiTsumitateKampuTenkiKbn1
        '
        Me.optRiekiTsumitateKampuTenkiKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optRiekiTsumitateKampuTenkiKbn1.Location = New System.Drawing.Point(139, 4)
        Me.optRiekiTsumitateKampuTenkiKbn1.Name = "optRiekiTsumitateKampuTenkiKbn1"
        Me.optRiekiTsumitateKampuTenkiKbn1.Size = New System.Drawing.Size(120, 18)
        Me.optRiekiTsumitateKampuTenkiKbn1.TabIndex = 14
        Me.optRiekiTsumitateKampuTenkiKbn1.TabStop = True
        Me.optRiekiTsumitateKampuTenkiKbn1.Text = "する"
        '
        'optRiekiTsumitateKampuTenkiKbn0
        '
        Me.optRiekiTsumitateKampuTenkiKbn0.Checked = True
        Me.optRiekiTsumitateKampuTenkiKbn0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optRiekiTsumitateKampuTenkiKbn0.Location = New System.Drawing.Point(24, 4)
        Me.optRiekiTsumitateKampuTenkiKbn0.Name = "optRiekiTsumitateKampuTenkiKbn0"
        Me.optRiekiTsumitateKampuTenkiKbn0.Size = New System.Drawing.Size(120, 18)
        Me.optRiekiTsumitateKampuTenkiKbn0.TabIndex = 13
        Me.optRiekiTsumitateKampuTenkiKbn0.TabStop = True
        Me.optRiekiTsumitateKampuTenkiKbn0.Text = "しない"
        '
        'lblDouhukenminZei
        '
        Me.lblDouhukenminZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDouhukenminZei.JustifyFull = True
        Me.lblDouhukenminZei.Location = New System.Drawing.Point(24, 52)
        Me.lblDouhukenminZei.Name = "lblDouhukenminZei"
        Me.lblDouhukenminZei.Size = New System.Drawing.Size(80, 16)
        Me.lblDouhukenminZei.TabIndex = 79
        Me.lblDouhukenminZei.Text = "道府県民税"
        '
        'lblShityosonminZei
        '
        Me.lblShityosonminZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShityosonminZei.JustifyFull = True
        Me.lblShityosonminZei.Location = New System.Drawing.Point(24, 76)
        Me.lblShityosonminZei.Name = "lblShityosonminZei"
        Me.lblShityosonminZei.Size = New System.Drawing.Size(80, 16)
        Me.lblShityosonminZei.TabIndex = 80
        Me.lblShityosonminZei.Text = "市町村民税"
        '
        'lblMainTitle
        '
        Me.lblMainTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMainTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblMainTitle.Name = "lblMainTitle"
        Me.lblMainTitle.Size = New System.Drawing.Size(208, 16)
        Me.lblMainTitle.TabIndex = 81
        Me.lblMainTitle.Text = "帳表別設定　別表間の連動"
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance1
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 82
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(718, 69)
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'gpbHojinKojinRendoKbn
        '
        Me.gpbHojinKojinRendoKbn.Controls.Add(Me.pnlTaxLinkedDivision)
        Me.gpbHojinKojinRendoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbHojinKojinRendoKbn.HeaderAppearance = Appearance2
        Me.gpbHojinKojinRendoKbn.Location = New System.Drawing.Point(48, 32)
        Me.gpbHojinKojinRendoKbn.Name = "gpbHojinKojinRendoKbn"
        Me.gpbHojinKojinRendoKbn.Size = New System.Drawing.Size(256, 60)
        Me.gpbHojinKojinRendoKbn.TabIndex = 0
        Me.gpbHojinKojinRendoKbn.Text = "法人税と地方税の連動区分"
        '
        'gpbShotokuCalcStyleKbn
        '
        Me.gpbShotokuCalcStyleKbn.Controls.Add(Me.pnlYoshiki)
        Me.gpbShotokuCalcStyleKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbShotokuCalcStyleKbn.HeaderAppearance = Appearance3
        Me.gpbShotokuCalcStyleKbn.Location = New System.Drawing.Point(48, 120)
        Me.gpbShotokuCalcStyleKbn.Name = "gpbShotokuCalcStyleKbn"
        Me.gpbShotokuCalcStyleKbn.Size = New System.Drawing.Size(256, 60)
        Me.gpbShotokuCalcStyleKbn.TabIndex = 2
        Me.gpbShotokuCalcStyleKbn.Text = "様式"
        '
        'gpbShotokuCalcGskKbn
        '
        Me.gpbShotokuCalcGskKbn.Controls.Add(Me.pnlShotokuCalcGskKbn)
        Me.gpbShotokuCalcGskKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbShotokuCalcGskKbn.HeaderAppearance = Appearance4
        Me.gpbShotokuCalcGskKbn.Location = New System.Drawing.Point(424, 120)
        Me.gpbShotokuCalcGskKbn.Name = "gpbShotokuCalcGskKbn"
        Me.gpbShotokuCalcGskKbn.Size = New System.Drawing.Size(248, 60)
        Me.gpbShotokuCalcGskKbn.TabIndex = 4
        Me.gpbShotokuCalcGskKbn.Text = "減価償却費の自動転記"
        '
        'pnlShotokuCalcGskKbn
        '
        Me.pnlShotokuCalcGskKbn.Controls.Add(Me.optShotokuCalcGskKbn1)
        Me.pnlShotokuCalcGskKbn.Controls.Add(Me.optShotokuCalcGskKbn0)
        Me.pnlShotokuCalcGskKbn.Location = New System.Drawing.Point(8, 24)
        Me.pnlShotokuCalcGskKbn.Name = "pnlShotokuCalcGskKbn"
        Me.pnlShotokuCalcGskKbn.Size = New System.Drawing.Size(232, 24)
        Me.pnlShotokuCalcGskKbn.TabIndex = 4
        Me.pnlShotokuCalcGskKbn.TabStop = True
        '
        'optShotokuCalcGskKbn1
        '
        Me.optShotokuCalcGskKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShotokuCalcGskKbn1.Location = New System.Drawing.Point(139, 3)
        Me.optShotokuCalcGskKbn1.Name = "optShotokuCalcGskKbn1"
        Me.optShotokuCalcGskKbn1.Size = New System.Drawing.Size(85, 19)
        Me.optShotokuCalcGskKbn1.TabIndex = 9
        Me.optShotokuCalcGskKbn1.TabStop = True
        Me.optShotokuCalcGskKbn1.Text = "連動する"
        '
        'optShotokuCalcGskKbn0
        '
        Me.optShotokuCalcGskKbn0.Checked = True
        Me.optShotokuCalcGskKbn0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShotokuCalcGskKbn0.Location = New System.Drawing.Point(24, 3)
        Me.optShotokuCalcGskKbn0.Name = "optShotokuCalcGskKbn0"
        Me.optShotokuCalcGskKbn0.Size = New System.Drawing.Size(96, 18)
        Me.optShotokuCalcGskKbn0.TabIndex = 8
        Me.optShotokuCalcGskKbn0.TabStop = True
        Me.optShotokuCalcGskKbn0.Text = "連動しない"
        '
        'gpbShotokuCalcNozeiJutoKbn
        '
        Me.gpbShotokuCalcNozeiJutoKbn.Controls.Add(Me.pnlShotokuCalcNozeiJutoKbn)
        Me.gpbShotokuCalcNozeiJutoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbShotokuCalcNozeiJutoKbn.HeaderAppearance = Appearance5
        Me.gpbShotokuCalcNozeiJutoKbn.Location = New System.Drawing.Point(48, 186)
        Me.gpbShotokuCalcNozeiJutoKbn.Name = "gpbShotokuCalcNozeiJutoKbn"
        Me.gpbShotokuCalcNozeiJutoKbn.Size = New System.Drawing.Size(384, 60)
        Me.gpbShotokuCalcNozeiJutoKbn.TabIndex = 3
        Me.gpbShotokuCalcNozeiJutoKbn.Text = "納税充当金の当期繰入額の自動計算（確定納付額のみ）"
        '
        'pnlShotokuCalcNozeiJutoKbn
        '
        Me.pnlShotokuCalcNozeiJutoKbn.Controls.Add(Me.optShotokuCalcNozeiJutoKbn0)
        Me.pnlShotokuCalcNozeiJutoKbn.Controls.Add(Me.optShotokuCalcNozeiJutoKbn1)
        Me.pnlShotokuCalcNozeiJutoKbn.Location = New System.Drawing.Point(8, 24)
        Me.pnlShotokuCalcNozeiJutoKbn.Name = "pnlShotokuCalcNozeiJutoKbn"
        Me.pnlShotokuCalcNozeiJutoKbn.Size = New System.Drawing.Size(224, 24)
        Me.pnlShotokuCalcNozeiJutoKbn.TabIndex = 6
        Me.pnlShotokuCalcNozeiJutoKbn.TabStop = True
        '
        'optShotokuCalcNozeiJutoKbn0
        '
        Me.optShotokuCalcNozeiJutoKbn0.Checked = True
        Me.optShotokuCalcNozeiJutoKbn0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShotokuCalcNozeiJutoKbn0.Location = New System.Drawing.Point(24, 4)
        Me.optShotokuCalcNozeiJutoKbn0.Name = "optShotokuCalcNozeiJutoKbn0"
        Me.optShotokuCalcNozeiJutoKbn0.Size = New System.Drawing.Size(96, 18)
        Me.optShotokuCalcNozeiJutoKbn0.TabIndex = 6
        Me.optShotokuCalcNozeiJutoKbn0.TabStop = True
        Me.optShotokuCalcNozeiJutoKbn0.Text = "連動しない"
        '
        'optShotokuCalcNozeiJutoKbn1
        '
        Me.optShotokuCalcNozeiJutoKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShotokuCalcNozeiJutoKbn1.Location = New System.Drawing.Point(139, 4)
        Me.optShotokuCalcNozeiJutoKbn1.Name = "optShotokuCalcNozeiJutoKbn1"
        Me.optShotokuCalcNozeiJutoKbn1.Size = New System.Drawing.Size(85, 18)
        Me.optShotokuCalcNozeiJutoKbn1.TabIndex = 7
        Me.optShotokuCalcNozeiJutoKbn1.TabStop = True
        Me.optShotokuCalcNozeiJutoKbn1.Text = "連動する"
        '
        'gpbRiekiTsumitateKampuTenkiKbn
        '
        Me.gpbRiekiTsumitateKampuTenkiKbn.Controls.Add(Me.pnlKampu)
        Me.gpbRiekiTsumitateKampuTenkiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance6.ForeColor = System.Drawing.Color.Blue
        Me.gpbRiekiTsumitateKampuTenkiKbn.HeaderAppearance = Appearance6
        Me.gpbRiekiTsumitateKampuTenkiKbn.Location = New System.Drawing.Point(424, 274)
        Me.gpbRiekiTsumitateKampuTenkiKbn.Name = "gpbRiekiTsumitateKampuTenkiKbn"
        Me.gpbRiekiTsumitateKampuTenkiKbn.Size = New System.Drawing.Size(320, 130)
        Me.gpbRiekiTsumitateKampuTenkiKbn.TabIndex = 6
        Me.gpbRiekiTsumitateKampuTenkiKbn.Text = "還付額の自動計算"
        '
        'gpbRiekiTsumitateMinouZeiKbn
        '
        Me.gpbRiekiTsumitateMinouZeiKbn.Controls.Add(Me.pnlRiekiTsumitateMinouZeiKbn)
        Me.gpbRiekiTsumitateMinouZeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance7.ForeColor = System.Drawing.Color.Blue
        Me.gpbRiekiTsumitateMinouZeiKbn.HeaderAppearance = Appearance7
        Me.gpbRiekiTsumitateMinouZeiKbn.Location = New System.Drawing.Point(48, 274)
        Me.gpbRiekiTsumitateMinouZeiKbn.Name = "gpbRiekiTsumitateMinouZeiKbn"
        Me.gpbRiekiTsumitateMinouZeiKbn.Size = New System.Drawing.Size(232, 60)
        Me.gpbRiekiTsumitateMinouZeiKbn.TabIndex = 5
        Me.gpbRiekiTsumitateMinouZeiKbn.Text = "期首未納額の自動転記"
        '
        'pnlRiekiTsumitateMinouZeiKbn
        '
        Me.pnlRiekiTsumitateMinouZeiKbn.Controls.Add(Me.optRiekiTsumitateMinouZeiKbn1)
        Me.pnlRiekiTsumitateMinouZeiKbn.Controls.Add(Me.optRiekiTsumitateMinouZeiKbn0)
        Me.pnlRiekiTsumitateMinouZeiKbn.Location = New System.Drawing.Point(8, 24)
        Me.pnlRiekiTsumitateMinouZeiKbn.Name = "pnlRiekiTsumitateMinouZeiKbn"
        Me.pnlRiekiTsumitateMinouZeiKbn.Size = New System.Drawing.Size(208, 24)
        Me.pnlRiekiTsumitateMinouZeiKbn.TabIndex = 16
        Me.pnlRiekiTsumitateMinouZeiKbn.TabStop = True
        '
        'optRiekiTsumitateMinouZeiKbn1
        '
        Me.optRiekiTsumitateMinouZeiKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optRiekiTsumitateMinouZeiKbn1.Location = New System.Drawing.Point(139, 4)
        Me.optRiekiTsumitateMinouZeiKbn1.Name = "optRiekiTsumitateMinouZeiKbn1"
        Me.optRiekiTsumitateMinouZeiKbn1.Size = New System.Drawing.Size(93, 18)
        Me.optRiekiTsumitateMinouZeiKbn1.TabIndex = 12
        Me.optRiekiTsumitateMinouZeiKbn1.TabStop = True
        Me.optRiekiTsumitateMinouZeiKbn1.Text = "する"
        '
        'optRiekiTsumitateMinouZeiKbn0
        '
        Me.optRiekiTsumitateMinouZeiKbn0.Checked = True
        Me.optRiekiTsumitateMinouZeiKbn0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optRiekiTsumitateMinouZeiKbn0.Location = New System.Drawing.Point(24, 4)
        Me.optRiekiTsumitateMinouZeiKbn0.Name = "optRiekiTsumitateMinouZeiKbn0"
        Me.optRiekiTsumitateMinouZeiKbn0.Size = New System.Drawing.Size(88, 18)
        Me.optRiekiTsumitateMinouZeiKbn0.TabIndex = 11
        Me.optRiekiTsumitateMinouZeiKbn0.TabStop = True
        Me.optRiekiTsumitateMinouZeiKbn0.Text = "しない"
        '
        'gpbSozeiKokaJuminzeiSosaiKbn
        '
        Me.gpbSozeiKokaJuminzeiSosaiKbn.Controls.Add(Me.pnlSozeiKokaJuminzeiSosaiKbn)
        Me.gpbSozeiKokaJuminzeiSosaiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance8.ForeColor = System.Drawing.Color.Blue
        Me.gpbSozeiKokaJuminzeiSosaiKbn.HeaderAppearance = Appearance8
        Me.gpbSozeiKokaJuminzeiSosaiKbn.Location = New System.Drawing.Point(48, 368)
        Me.gpbSozeiKokaJuminzeiSosaiKbn.Name = "gpbSozeiKokaJuminzeiSosaiKbn"
        Me.gpbSozeiKokaJuminzeiSosaiKbn.Size = New System.Drawing.Size(272, 60)
        Me.gpbSozeiKokaJuminzeiSosaiKbn.TabIndex = 7
        Me.gpbSozeiKokaJuminzeiSosaiKbn.Text = "住民税転記時　納付額還付額の相殺"
        '
        'pnlSozeiKokaJuminzeiSosaiKbn
        '
        Me.pnlSozeiKokaJuminzeiSosaiKbn.Controls.Add(Me.optSozeiKokaJuminzeiSosaiKbn1)
        Me.pnlSozeiKokaJuminzeiSosaiKbn.Controls.Add(Me.optSozeiKokaJuminzeiSosaiKbn0)
        Me.pnlSozeiKokaJuminzeiSosaiKbn.Location = New System.Drawing.Point(8, 24)
        Me.pnlSozeiKokaJuminzeiSosaiKbn.Name = "pnlSozeiKokaJuminzeiSosaiKbn"
        Me.pnlSozeiKokaJuminzeiSosaiKbn.Size = New System.Drawing.Size(248, 24)
        Me.pnlSozeiKokaJuminzeiSosaiKbn.TabIndex = 18
        Me.pnlSozeiKokaJuminzeiSosaiKbn.TabStop = True
        '
        'optSozeiKokaJuminzeiSosaiKbn1
        '
        Me.optSozeiKokaJuminzeiSosaiKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optSozeiKokaJuminzeiSosaiKbn1.Location = New System.Drawing.Point(139, 4)
        Me.optSozeiKokaJuminzeiSosaiKbn1.Name = "optSozeiKokaJuminzeiSosaiKbn1"
        Me.optSozeiKokaJuminzeiSosaiKbn1.Size = New System.Drawing.Size(93, 18)
        Me.optSozeiKokaJuminzeiSosaiKbn1.TabIndex = 19
        Me.optSozeiKokaJuminzeiSosaiKbn1.TabStop = True
        Me.optSozeiKokaJuminzeiSosaiKbn1.Text = "する"
        '
        'optSozeiKokaJuminzeiSosaiKbn0
        '
        Me.optSozeiKokaJuminzeiSosaiKbn0.Checked = True
        Me.optSozeiKokaJuminzeiSosaiKbn0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optSozeiKokaJuminzeiSosaiKbn0.Location = New System.Drawing.Point(24, 4)
        Me.optSozeiKokaJuminzeiSosaiKbn0.Name = "optSozeiKokaJuminzeiSosaiKbn0"
        Me.optSozeiKokaJuminzeiSosaiKbn0.Size = New System.Drawing.Size(88, 18)
        Me.optSozeiKokaJuminzeiSosaiKbn0.TabIndex = 18
        Me.optSozeiKokaJuminzeiSosaiKbn0.TabStop = True
        Me.optSozeiKokaJuminzeiSosaiKbn0.Text = "しない"
        '
        'UclHtsHeader2
        '
        Me.UclHtsHeader2.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.UclHtsHeader2.Location = New System.Drawing.Point(712, 0)
        Me.UclHtsHeader2.Name = "UclHtsHeader2"
        Me.UclHtsHeader2.Size = New System.Drawing.Size(160, 26)
        Me.UclHtsHeader2.TabIndex = 105
        Me.UclHtsHeader2.TabStop = False
        '
        'gpbTreePageOrder
        '
        Me.gpbTreePageOrder.Controls.Add(Me.pnlTreePageOrder)
        Me.gpbTreePageOrder.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance9.ForeColor = System.Drawing.Color.Blue
        Me.gpbTreePageOrder.HeaderAppearance = Appearance9
        Me.gpbTreePageOrder.Location = New System.Drawing.Point(424, 32)
        Me.gpbTreePageOrder.Name = "gpbTreePageOrder"
        Me.gpbTreePageOrder.Size = New System.Drawing.Size(264, 60)
        Me.gpbTreePageOrder.TabIndex = 1
        Me.gpbTreePageOrder.Text = "画面遷移区分"
        '
        'pnlTreePageOrder
        '
        Me.pnlTreePageOrder.Controls.Add(Me.optBeppyoOrder)
        Me.pnlTreePageOrder.Controls.Add(Me.optCustomOrder)
        Me.pnlTreePageOrder.Location = New System.Drawing.Point(8, 24)
        Me.pnlTreePageOrder.Name = "pnlTreePageOrder"
        Me.pnlTreePageOrder.Size = New System.Drawing.Size(240, 24)
        Me.pnlTreePageOrder.TabIndex = 1
        Me.pnlTreePageOrder.TabStop = True
        '
        'optBeppyoOrder
        '
        Me.optBeppyoOrder.Checked = True
        Me.optBeppyoOrder.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optBeppyoOrder.Location = New System.Drawing.Point(24, 4)
        Me.optBeppyoOrder.Name = "optBeppyoOrder"
        Me.optBeppyoOrder.Size = New System.Drawing.Size(96, 18)
        Me.optBeppyoOrder.TabIndex = 2
        Me.optBeppyoOrder.TabStop = True
        Me.optBeppyoOrder.Text = "別表番号順"
        '
        'optCustomOrder
        '
        Me.optCustomOrder.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optCustomOrder.Location = New System.Drawing.Point(139, 4)
        Me.optCustomOrder.Name = "optCustomOrder"
        Me.optCustomOrder.Size = New System.Drawing.Size(96, 18)
        Me.optCustomOrder.TabIndex = 3
        Me.optCustomOrder.Text = "設定入力順"
        '
        'frmHtsBeppyoRelation
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.gpbTreePageOrder)
        Me.Controls.Add(Me.UclHtsHeader2)
        Me.Controls.Add(Me.gpbSozeiKokaJuminzeiSosaiKbn)
        Me.Controls.Add(Me.gpbRiekiTsumitateMinouZeiKbn)
        Me.Controls.Add(Me.gpbRiekiTsumitateKampuTenkiKbn)
        Me.Controls.Add(Me.gpbShotokuCalcNozeiJutoKbn)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.lblMainTitle)
        Me.Controls.Add(Me.lblSubTitle3)
        Me.Controls.Add(Me.lblSubTitle2)
        Me.Controls.Add(Me.lblSubTitle1)
        Me.Controls.Add(Me.gpbHojinKojinRendoKbn)
        Me.Controls.Add(Me.gpbShotokuCalcStyleKbn)
        Me.Controls.Add(Me.gpbShotokuCalcGskKbn)
        Me.Name = "frmHtsBeppyoRelation"
        Me.Controls.SetChildIndex(Me.gpbShotokuCalcGskKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbShotokuCalcStyleKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbHojinKojinRendoKbn, 0)
        Me.Controls.SetChildIndex(Me.lblSubTitle1, 0)
        Me.Controls.SetChildIndex(Me.lblSubTitle2, 0)
        Me.Controls.SetChildIndex(Me.lblSubTitle3, 0)
        Me.Controls.SetChildIndex(Me.lblMainTitle, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.gpbShotokuCalcNozeiJutoKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbRiekiTsumitateKampuTenkiKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbRiekiTsumitateMinouZeiKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbSozeiKokaJuminzeiSosaiKbn, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.UclHtsHeader2, 0)
        Me.Controls.SetChildIndex(Me.gpbTreePageOrder, 0)
        Me.pnlTaxLinkedDivision.ResumeLayout(False)
        Me.pnlYoshiki.ResumeLayout(False)
        Me.pnlKampu.ResumeLayout(False)
        CType(Me.txtRiekiTsumitateKampuShichosonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTsumitateKampuDofukenName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTsumitateKampuHojinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        CType(Me.gpbHojinKojinRendoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHojinKojinRendoKbn.ResumeLayout(False)
        CType(Me.gpbShotokuCalcStyleKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShotokuCalcStyleKbn.ResumeLayout(False)
        CType(Me.gpbShotokuCalcGskKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShotokuCalcGskKbn.ResumeLayout(False)
        Me.pnlShotokuCalcGskKbn.ResumeLayout(False)
        CType(Me.gpbShotokuCalcNozeiJutoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShotokuCalcNozeiJutoKbn.ResumeLayout(False)
        Me.pnlShotokuCalcNozeiJutoKbn.ResumeLayout(False)
        CType(Me.gpbRiekiTsumitateKampuTenkiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbRiekiTsumitateKampuTenkiKbn.ResumeLayout(False)
        CType(Me.gpbRiekiTsumitateMinouZeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbRiekiTsumitateMinouZeiKbn.ResumeLayout(False)
        Me.pnlRiekiTsumitateMinouZeiKbn.ResumeLayout(False)
        CType(Me.gpbSozeiKokaJuminzeiSosaiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSozeiKokaJuminzeiSosaiKbn.ResumeLayout(False)
        Me.pnlSozeiKokaJuminzeiSosaiKbn.ResumeLayout(False)
        CType(Me.gpbTreePageOrder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTreePageOrder.ResumeLayout(False)
        Me.pnlTreePageOrder.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlYoshiki As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lblSubTitle1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSubTitle2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlKampu As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lblHojinZei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMainTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlTaxLinkedDivision As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lblDouhukenminZei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShityosonminZei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSubTitle3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents optHojinKojinRendoKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optHojinKojinRendoKbn0 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optShotokuCalcStyleKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optShotokuCalcStyleKbn0 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents txtRiekiTsumitateKampuShichosonName As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiTsumitateKampuDofukenName As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiTsumitateKampuHojinName As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents optRiekiTsumitateKampuTenkiKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optRiekiTsumitateKampuTenkiKbn0 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents grpKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents optShotokuCalcGskKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optShotokuCalcGskKbn0 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optShotokuCalcNozeiJutoKbn0 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optShotokuCalcNozeiJutoKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optRiekiTsumitateMinouZeiKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optRiekiTsumitateMinouZeiKbn0 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSozeiKokaJuminzeiSosaiKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSozeiKokaJuminzeiSosaiKbn0 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbHojinKojinRendoKbn As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbShotokuCalcStyleKbn As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbShotokuCalcGskKbn As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlShotokuCalcGskKbn As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents gpbShotokuCalcNozeiJutoKbn As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlShotokuCalcNozeiJutoKbn As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents gpbRiekiTsumitateKampuTenkiKbn As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbRiekiTsumitateMinouZeiKbn As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlRiekiTsumitateMinouZeiKbn As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents gpbSozeiKokaJuminzeiSosaiKbn As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlSozeiKokaJuminzeiSosaiKbn As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents UclHtsHeader2 As uclHtsHeader
    Friend WithEvents optBeppyoOrder As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optCustomOrder As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbTreePageOrder As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlTreePageOrder As Jalnorex.Pap05.Framework.UI.JalnorexPanel

End Class
