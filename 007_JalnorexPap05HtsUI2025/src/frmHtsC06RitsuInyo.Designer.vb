Option Strict Off
Option Explicit On
Partial Class frmHtsC06RitsuInyo
#Region "Windows フォーム デザイナで生成されたコード "
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim scitFruits As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsC06RitsuInyo))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblTodofukenMeisho = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlHtsC06RitsuInyo = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.dgdDofukenminzeiSelect = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtDofukenminzeiSelect = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
        Me.lblDofuKenminzei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNoSelect = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtNoSelect = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.btnOk = New Jalnorex.Pap05.Framework.UI.JalnorexButton
        Me.btnCancel = New Jalnorex.Pap05.Framework.UI.JalnorexButton
        Me.pnlHtsC06RitsuInyo.SuspendLayout()
        Me.dgdDofukenminzeiSelect.SuspendLayout()
        CType(Me.shtDofukenminzeiSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTodofukenMeisho
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblTodofukenMeisho.Appearance = Appearance7
        Me.lblTodofukenMeisho.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTodofukenMeisho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodofukenMeisho.JustifyFull = True
        Me.lblTodofukenMeisho.JustifyPaddingLeft = 1
        Me.lblTodofukenMeisho.JustifyPaddingRight = 1
        Me.lblTodofukenMeisho.Location = New System.Drawing.Point(24, 16)
        Me.lblTodofukenMeisho.Name = "lblTodofukenMeisho"
        Me.lblTodofukenMeisho.Size = New System.Drawing.Size(72, 21)
        Me.lblTodofukenMeisho.TabIndex = 815
        '
        'pnlHtsC06RitsuInyo
        '
        Me.pnlHtsC06RitsuInyo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHtsC06RitsuInyo.Controls.Add(Me.dgdDofukenminzeiSelect)
        Me.pnlHtsC06RitsuInyo.Location = New System.Drawing.Point(24, 88)
        Me.pnlHtsC06RitsuInyo.Name = "pnlHtsC06RitsuInyo"
        Me.pnlHtsC06RitsuInyo.Size = New System.Drawing.Size(581, 176)
        Me.pnlHtsC06RitsuInyo.TabIndex = 0
        '
        'dgdDofukenminzeiSelect
        '
        Me.dgdDofukenminzeiSelect.AllowTabsResize = False
        Me.dgdDofukenminzeiSelect.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdDofukenminzeiSelect.Controls.Add(Me.shtDofukenminzeiSelect)
        Me.dgdDofukenminzeiSelect.KeepHighlighted = False
        Me.dgdDofukenminzeiSelect.Location = New System.Drawing.Point(0, 0)
        Me.dgdDofukenminzeiSelect.Name = "dgdDofukenminzeiSelect"
        Me.dgdDofukenminzeiSelect.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdDofukenminzeiSelect.ShowTabs = False
        Me.dgdDofukenminzeiSelect.Size = New System.Drawing.Size(580, 175)
        Me.dgdDofukenminzeiSelect.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdDofukenminzeiSelect.TabIndex = 1
        '
        'shtDofukenminzeiSelect
        '
        Me.shtDofukenminzeiSelect.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtDofukenminzeiSelect.CustomToolTipInfo = scitFruits
        Me.shtDofukenminzeiSelect.Data = CType(resources.GetObject("shtDofukenminzeiSelect.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtDofukenminzeiSelect.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.InputCustomTool
        Me.shtDofukenminzeiSelect.HoldBackColor = System.Drawing.Color.Empty
        Me.shtDofukenminzeiSelect.HoldForeColor = System.Drawing.Color.Empty
        Me.shtDofukenminzeiSelect.Location = New System.Drawing.Point(0, 0)
        Me.shtDofukenminzeiSelect.Name = "shtDofukenminzeiSelect"
        Me.shtDofukenminzeiSelect.Size = New System.Drawing.Size(580, 175)
        Me.shtDofukenminzeiSelect.TabIndex = 0
        Me.shtDofukenminzeiSelect.TabStop = False
        Me.shtDofukenminzeiSelect.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblDofuKenminzei
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblDofuKenminzei.Appearance = Appearance1
        Me.lblDofuKenminzei.AutoSize = True
        Me.lblDofuKenminzei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblDofuKenminzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDofuKenminzei.JustifyFull = True
        Me.lblDofuKenminzei.JustifyPaddingLeft = 1
        Me.lblDofuKenminzei.JustifyPaddingRight = 1
        Me.lblDofuKenminzei.Location = New System.Drawing.Point(24, 64)
        Me.lblDofuKenminzei.Name = "lblDofuKenminzei"
        Me.lblDofuKenminzei.Size = New System.Drawing.Size(83, 17)
        Me.lblDofuKenminzei.TabIndex = 818
        Me.lblDofuKenminzei.Text = "道府県民税"
        '
        'lblNoSelect
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblNoSelect.Appearance = Appearance3
        Me.lblNoSelect.AutoSize = True
        Me.lblNoSelect.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblNoSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNoSelect.JustifyFull = True
        Me.lblNoSelect.JustifyPaddingLeft = 1
        Me.lblNoSelect.JustifyPaddingRight = 1
        Me.lblNoSelect.Location = New System.Drawing.Point(480, 274)
        Me.lblNoSelect.Name = "lblNoSelect"
        Me.lblNoSelect.Size = New System.Drawing.Size(67, 17)
        Me.lblNoSelect.TabIndex = 819
        Me.lblNoSelect.Text = "番号選択"
        '
        'txtNoSelect
        '
        Me.txtNoSelect.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNoSelect.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNoSelect.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "0", "")
        Me.txtNoSelect.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNoSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNoSelect.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "0", "")
        Me.txtNoSelect.Location = New System.Drawing.Point(568, 272)
        Me.txtNoSelect.MaxValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.txtNoSelect.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtNoSelect.Name = "txtNoSelect"
        Me.txtNoSelect.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNoSelect.Size = New System.Drawing.Size(21, 21)
        Me.txtNoSelect.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNoSelect.TabIndex = 0
        Me.txtNoSelect.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNoSelect.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNoSelect.Value = Nothing
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance12.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance12
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 353)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(608, 74)
        Me.gpbKoteiGuide.TabIndex = 821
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
        'btnOk
        '
        Me.btnOk.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOk.Location = New System.Drawing.Point(400, 312)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(88, 32)
        Me.btnOk.TabIndex = 1
        Me.btnOk.Text = "ＯＫ"
        Me.btnOk.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnCancel
        '
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.btnCancel.Location = New System.Drawing.Point(512, 312)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'frmHtsC06RitsuInyo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(632, 446)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.txtNoSelect)
        Me.Controls.Add(Me.lblNoSelect)
        Me.Controls.Add(Me.lblDofuKenminzei)
        Me.Controls.Add(Me.pnlHtsC06RitsuInyo)
        Me.Controls.Add(Me.lblTodofukenMeisho)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IsModalDialog = True
        Me.Name = "frmHtsC06RitsuInyo"
        Me.Text = "第六号様式　地方税率引用"
        Me.pnlHtsC06RitsuInyo.ResumeLayout(False)
        Me.dgdDofukenminzeiSelect.ResumeLayout(False)
        CType(Me.shtDofukenminzeiSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    'メモ : 以下のプロシージャは Windows フォーム デザイナで必要です
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents gpbKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTodofukenMeisho As Framework.UI.JalnorexLabel
    Friend WithEvents pnlHtsC06RitsuInyo As Framework.UI.JalnorexPanel
    Friend WithEvents lblDofuKenminzei As Framework.UI.JalnorexLabel
    Friend WithEvents lblNoSelect As Framework.UI.JalnorexLabel
    Friend WithEvents txtNoSelect As Framework.UI.JalnorexNumericEditor
    Friend WithEvents btnOk As Framework.UI.JalnorexButton
    Friend WithEvents btnCancel As Framework.UI.JalnorexButton
    Friend WithEvents dgdDofukenminzeiSelect As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtDofukenminzeiSelect As Framework.UI.JalnorexSheetEx
#End Region
End Class
