<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsAddressSelect
    Inherits Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsAddressSelect))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.dgdAddressSelect = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtAddressSelect = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.lblTodofuken = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.btnAffirmation = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.lblAddressSelect = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.cboTodofuken = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor()
        Me.dgdAddressSelect.SuspendLayout()
        CType(Me.shtAddressSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTodofuken, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgdAddressSelect
        '
        Me.dgdAddressSelect.AllowTabsResize = False
        Me.dgdAddressSelect.Controls.Add(Me.shtAddressSelect)
        Me.dgdAddressSelect.Location = New System.Drawing.Point(24, 72)
        Me.dgdAddressSelect.Name = "dgdAddressSelect"
        Me.dgdAddressSelect.ShowTabs = False
        Me.dgdAddressSelect.Size = New System.Drawing.Size(575, 241)
        Me.dgdAddressSelect.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdAddressSelect.TabIndex = 1
        '
        'shtAddressSelect
        '
        Me.shtAddressSelect.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtAddressSelect.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtAddressSelect.Data = CType(resources.GetObject("shtAddressSelect.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtAddressSelect.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.ToolTip
        Me.shtAddressSelect.HoldBackColor = System.Drawing.Color.Empty
        Me.shtAddressSelect.HoldForeColor = System.Drawing.Color.Empty
        Me.shtAddressSelect.Location = New System.Drawing.Point(2, 2)
        Me.shtAddressSelect.Name = "shtAddressSelect"
        Me.shtAddressSelect.Size = New System.Drawing.Size(554, 220)
        Me.shtAddressSelect.TabIndex = 1
        Me.shtAddressSelect.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblTodofuken
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTodofuken.Appearance = Appearance1
        Me.lblTodofuken.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblTodofuken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodofuken.JustifyPaddingLeft = 1
        Me.lblTodofuken.JustifyPaddingRight = 1
        Me.lblTodofuken.Location = New System.Drawing.Point(24, 43)
        Me.lblTodofuken.Name = "lblTodofuken"
        Me.lblTodofuken.Size = New System.Drawing.Size(83, 23)
        Me.lblTodofuken.TabIndex = 0
        Me.lblTodofuken.Text = "都道府県："
        '
        'btnAffirmation
        '
        Me.btnAffirmation.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAffirmation.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAffirmation.Location = New System.Drawing.Point(511, 328)
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.Size = New System.Drawing.Size(88, 32)
        Me.btnAffirmation.TabIndex = 2
        Me.btnAffirmation.Text = "確認"
        Me.btnAffirmation.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblAddressSelect
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblAddressSelect.Appearance = Appearance2
        Me.lblAddressSelect.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblAddressSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddressSelect.JustifyPaddingLeft = 1
        Me.lblAddressSelect.JustifyPaddingRight = 1
        Me.lblAddressSelect.Location = New System.Drawing.Point(107, 16)
        Me.lblAddressSelect.Name = "lblAddressSelect"
        Me.lblAddressSelect.Size = New System.Drawing.Size(440, 17)
        Me.lblAddressSelect.TabIndex = 0
        Me.lblAddressSelect.Text = "地方税申告書の所在地とする事業所を選択して下さい。"
        '
        'cboTodofuken
        '
        Me.cboTodofuken.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboTodofuken.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTodofuken.Location = New System.Drawing.Point(108, 44)
        Me.cboTodofuken.Name = "cboTodofuken"
        Me.cboTodofuken.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboTodofuken.Size = New System.Drawing.Size(120, 20)
        Me.cboTodofuken.TabIndex = 0
        Me.cboTodofuken.Value = ""
        '
        'frmHtsAddressSelect
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(624, 374)
        Me.Controls.Add(Me.cboTodofuken)
        Me.Controls.Add(Me.dgdAddressSelect)
        Me.Controls.Add(Me.lblAddressSelect)
        Me.Controls.Add(Me.btnAffirmation)
        Me.Controls.Add(Me.lblTodofuken)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IsModalDialog = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHtsAddressSelect"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "申告住所選択"
        Me.dgdAddressSelect.ResumeLayout(False)
        CType(Me.shtAddressSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTodofuken, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnAffirmation As Framework.UI.JalnorexButton
    Friend WithEvents cboTodofuken As Framework.UI.JalnorexComboEditor
    Friend WithEvents dgdAddressSelect As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents lblAddressSelect As Framework.UI.JalnorexLabel
    Friend WithEvents lblTodofuken As Framework.UI.JalnorexLabel
    Friend WithEvents shtAddressSelect As Framework.UI.JalnorexSheetEx
End Class
