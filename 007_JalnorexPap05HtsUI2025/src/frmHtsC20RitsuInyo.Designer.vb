<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsC20RitsuInyo
    Inherits Jalnorex.Pap05.Framework.UI.FormBase

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblTodofukenMeisho As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtNoSelect As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblNoSelect As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents btnCancel As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents btnOk As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents gpbKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblShikuTyosonMeisho As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShityosonminzei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlHtsC20RitsuInyo As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents dgdShityosonminzeiSelect As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtShityosonminzeiSelect As Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
    Friend WithEvents lblHozinKintowari As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsC20RitsuInyo))
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTodofukenMeisho = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShikuTyosonMeisho = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShityosonminzei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlHtsC20RitsuInyo = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.dgdShityosonminzeiSelect = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtShityosonminzeiSelect = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.txtNoSelect = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblNoSelect = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.btnCancel = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnOk = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblHozinKintowari = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlHtsC20RitsuInyo.SuspendLayout()
        Me.dgdShityosonminzeiSelect.SuspendLayout()
        CType(Me.shtShityosonminzeiSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTodofukenMeisho
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTodofukenMeisho.Appearance = Appearance1
        Me.lblTodofukenMeisho.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTodofukenMeisho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodofukenMeisho.JustifyFull = True
        Me.lblTodofukenMeisho.JustifyPaddingLeft = 1
        Me.lblTodofukenMeisho.JustifyPaddingRight = 1
        Me.lblTodofukenMeisho.Location = New System.Drawing.Point(24, 16)
        Me.lblTodofukenMeisho.Name = "lblTodofukenMeisho"
        Me.lblTodofukenMeisho.Size = New System.Drawing.Size(72, 21)
        Me.lblTodofukenMeisho.TabIndex = 816
        '
        'lblShikuTyosonMeisho
        '
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblShikuTyosonMeisho.Appearance = Appearance2
        Me.lblShikuTyosonMeisho.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShikuTyosonMeisho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShikuTyosonMeisho.JustifyPaddingLeft = 1
        Me.lblShikuTyosonMeisho.JustifyPaddingRight = 1
        Me.lblShikuTyosonMeisho.Location = New System.Drawing.Point(112, 16)
        Me.lblShikuTyosonMeisho.Name = "lblShikuTyosonMeisho"
        Me.lblShikuTyosonMeisho.Size = New System.Drawing.Size(240, 21)
        Me.lblShikuTyosonMeisho.TabIndex = 817
        '
        'lblShityosonminzei
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblShityosonminzei.Appearance = Appearance3
        Me.lblShityosonminzei.AutoSize = True
        Me.lblShityosonminzei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblShityosonminzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShityosonminzei.JustifyFull = True
        Me.lblShityosonminzei.JustifyPaddingLeft = 1
        Me.lblShityosonminzei.JustifyPaddingRight = 1
        Me.lblShityosonminzei.Location = New System.Drawing.Point(24, 48)
        Me.lblShityosonminzei.Name = "lblShityosonminzei"
        Me.lblShityosonminzei.Size = New System.Drawing.Size(83, 17)
        Me.lblShityosonminzei.TabIndex = 820
        Me.lblShityosonminzei.Text = "市町村民税"
        '
        'pnlHtsC20RitsuInyo
        '
        Me.pnlHtsC20RitsuInyo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHtsC20RitsuInyo.Controls.Add(Me.dgdShityosonminzeiSelect)
        Me.pnlHtsC20RitsuInyo.Location = New System.Drawing.Point(24, 72)
        Me.pnlHtsC20RitsuInyo.Name = "pnlHtsC20RitsuInyo"
        Me.pnlHtsC20RitsuInyo.Size = New System.Drawing.Size(581, 251)
        Me.pnlHtsC20RitsuInyo.TabIndex = 0
        '
        'dgdShityosonminzeiSelect
        '
        Me.dgdShityosonminzeiSelect.AllowTabsResize = False
        Me.dgdShityosonminzeiSelect.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdShityosonminzeiSelect.Controls.Add(Me.shtShityosonminzeiSelect)
        Me.dgdShityosonminzeiSelect.KeepHighlighted = False
        Me.dgdShityosonminzeiSelect.Location = New System.Drawing.Point(0, 0)
        Me.dgdShityosonminzeiSelect.Name = "dgdShityosonminzeiSelect"
        Me.dgdShityosonminzeiSelect.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdShityosonminzeiSelect.ShowTabs = False
        Me.dgdShityosonminzeiSelect.Size = New System.Drawing.Size(580, 250)
        Me.dgdShityosonminzeiSelect.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdShityosonminzeiSelect.TabIndex = 1
        '
        'shtShityosonminzeiSelect
        '
        Me.shtShityosonminzeiSelect.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtShityosonminzeiSelect.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtShityosonminzeiSelect.Data = CType(resources.GetObject("shtShityosonminzeiSelect.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtShityosonminzeiSelect.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Normal
        Me.shtShityosonminzeiSelect.HoldBackColor = System.Drawing.Color.Empty
        Me.shtShityosonminzeiSelect.HoldForeColor = System.Drawing.Color.Empty
        Me.shtShityosonminzeiSelect.Location = New System.Drawing.Point(0, 0)
        Me.shtShityosonminzeiSelect.Name = "shtShityosonminzeiSelect"
        Me.shtShityosonminzeiSelect.Size = New System.Drawing.Size(580, 250)
        Me.shtShityosonminzeiSelect.TabIndex = 0
        Me.shtShityosonminzeiSelect.TabStop = False
        Me.shtShityosonminzeiSelect.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtNoSelect
        '
        Me.txtNoSelect.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNoSelect.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNoSelect.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#", "", "", "-", "", "0", "")
        Me.txtNoSelect.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNoSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNoSelect.Format = New GrapeCity.Win.Input.NumberFormat("#", "", "", "-", "", "0", "")
        Me.txtNoSelect.Location = New System.Drawing.Point(568, 336)
        Me.txtNoSelect.MaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txtNoSelect.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtNoSelect.Name = "txtNoSelect"
        Me.txtNoSelect.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNoSelect.Size = New System.Drawing.Size(21, 21)
        Me.txtNoSelect.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNoSelect.TabIndex = 0
        Me.txtNoSelect.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtNoSelect.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNoSelect.Value = Nothing
        '
        'lblNoSelect
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblNoSelect.Appearance = Appearance4
        Me.lblNoSelect.AutoSize = True
        Me.lblNoSelect.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblNoSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNoSelect.JustifyFull = True
        Me.lblNoSelect.JustifyPaddingLeft = 1
        Me.lblNoSelect.JustifyPaddingRight = 1
        Me.lblNoSelect.Location = New System.Drawing.Point(480, 336)
        Me.lblNoSelect.Name = "lblNoSelect"
        Me.lblNoSelect.Size = New System.Drawing.Size(67, 17)
        Me.lblNoSelect.TabIndex = 822
        Me.lblNoSelect.Text = "番号選択"
        '
        'btnCancel
        '
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.btnCancel.Location = New System.Drawing.Point(512, 368)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnOk
        '
        Me.btnOk.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOk.Location = New System.Drawing.Point(400, 368)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(88, 32)
        Me.btnOk.TabIndex = 1
        Me.btnOk.Text = "ＯＫ"
        Me.btnOk.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance5
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 408)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(608, 74)
        Me.gpbKoteiGuide.TabIndex = 825
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKoteiGuide.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 3)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(602, 68)
        Me.lblKoteiGuide.TabIndex = 84
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblHozinKintowari
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblHozinKintowari.Appearance = Appearance6
        Me.lblHozinKintowari.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblHozinKintowari.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHozinKintowari.JustifyPaddingLeft = 1
        Me.lblHozinKintowari.JustifyPaddingRight = 1
        Me.lblHozinKintowari.Location = New System.Drawing.Point(104, 48)
        Me.lblHozinKintowari.Name = "lblHozinKintowari"
        Me.lblHozinKintowari.Size = New System.Drawing.Size(200, 17)
        Me.lblHozinKintowari.TabIndex = 826
        Me.lblHozinKintowari.Text = "（法人均等割 単位：千円）"
        '
        'frmHtsC20RitsuInyo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(632, 496)
        Me.Controls.Add(Me.lblHozinKintowari)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.txtNoSelect)
        Me.Controls.Add(Me.lblNoSelect)
        Me.Controls.Add(Me.lblShityosonminzei)
        Me.Controls.Add(Me.pnlHtsC20RitsuInyo)
        Me.Controls.Add(Me.lblShikuTyosonMeisho)
        Me.Controls.Add(Me.lblTodofukenMeisho)
        Me.Name = "frmHtsC20RitsuInyo"
        Me.Text = "第二十号様式　地方税率引用"
        Me.pnlHtsC20RitsuInyo.ResumeLayout(False)
        Me.dgdShityosonminzeiSelect.ResumeLayout(False)
        CType(Me.shtShityosonminzeiSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
