<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsNofushoDofukenKakuteiInput
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase2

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

    Friend WithEvents grpKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents dgdNofusho As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlBase As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents dgdNofushoGokei As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents NofuBankNameGuide As Jalnorex.Pap05.Framework.UI.JalnorexGuide
    Friend WithEvents shtNofushoGokei As Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
    Friend WithEvents shtNofusho As Jalnorex.Pap05.Framework.UI.JalnorexSheetEx

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsNofushoDofukenKakuteiInput))
        Dim SheetToolTipDataCollection2 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlBase = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.dgdNofushoGokei = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtNofushoGokei = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.dgdNofusho = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtNofusho = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.NofuBankNameGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.pnlBase.SuspendLayout()
        Me.dgdNofushoGokei.SuspendLayout()
        CType(Me.shtNofushoGokei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdNofusho.SuspendLayout()
        CType(Me.shtNofusho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.TabIndex = 1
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
        Me.grpKoteiGuide.TabIndex = 973
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 128
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblTitle
        '
        Me.lblTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(324, 21)
        Me.lblTitle.TabIndex = 978
        Me.lblTitle.Text = "法人道府県民税・事業税・特別法人事業税"
        '
        'pnlBase
        '
        Me.pnlBase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlBase.AutoScroll = True
        Me.pnlBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.pnlBase.Controls.Add(Me.dgdNofushoGokei)
        Me.pnlBase.Controls.Add(Me.dgdNofusho)
        Me.pnlBase.Controls.Add(Me.lblTitle)
        Me.pnlBase.Controls.Add(Me.JalnorexLine1)
        Me.pnlBase.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlBase.Location = New System.Drawing.Point(0, 0)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(845, 516)
        Me.pnlBase.TabIndex = 0
        '
        'dgdNofushoGokei
        '
        Me.dgdNofushoGokei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdNofushoGokei.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdNofushoGokei.Controls.Add(Me.shtNofushoGokei)
        Me.dgdNofushoGokei.Location = New System.Drawing.Point(670, 32)
        Me.dgdNofushoGokei.Name = "dgdNofushoGokei"
        Me.dgdNofushoGokei.ShowTabs = False
        Me.dgdNofushoGokei.Size = New System.Drawing.Size(170, 479)
        Me.dgdNofushoGokei.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdNofushoGokei.TabIndex = 997
        Me.dgdNofushoGokei.TabStyle = GrapeCity.Win.ElTabelle.TabStyle.None
        '
        'shtNofushoGokei
        '
        Me.shtNofushoGokei.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtNofushoGokei.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtNofushoGokei.Data = CType(resources.GetObject("shtNofushoGokei.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtNofushoGokei.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.MemoOnly
        Me.shtNofushoGokei.HoldBackColor = System.Drawing.Color.Empty
        Me.shtNofushoGokei.HoldForeColor = System.Drawing.Color.Empty
        Me.shtNofushoGokei.Location = New System.Drawing.Point(0, 0)
        Me.shtNofushoGokei.Name = "shtNofushoGokei"
        Me.shtNofushoGokei.Size = New System.Drawing.Size(153, 462)
        Me.shtNofushoGokei.TabIndex = 0
        Me.shtNofushoGokei.TabStop = False
        Me.shtNofushoGokei.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'dgdNofusho
        '
        Me.dgdNofusho.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdNofusho.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdNofusho.Controls.Add(Me.shtNofusho)
        Me.dgdNofusho.KeepHighlighted = False
        Me.dgdNofusho.Location = New System.Drawing.Point(10, 32)
        Me.dgdNofusho.Name = "dgdNofusho"
        Me.dgdNofusho.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgdNofusho.ShowTabs = False
        Me.dgdNofusho.Size = New System.Drawing.Size(658, 479)
        Me.dgdNofusho.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdNofusho.TabIndex = 979
        Me.dgdNofusho.TabStyle = GrapeCity.Win.ElTabelle.TabStyle.None
        '
        'shtNofusho
        '
        Me.shtNofusho.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtNofusho.CustomToolTipInfo = SheetToolTipDataCollection2
        Me.shtNofusho.Data = CType(resources.GetObject("shtNofusho.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtNofusho.EnterMoveDirection = Jalnorex.Pap05.Framework.UI.JalnorexSheetEx.Direction.Right
        Me.shtNofusho.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.MemoOnly
        Me.shtNofusho.HoldBackColor = System.Drawing.Color.Empty
        Me.shtNofusho.HoldForeColor = System.Drawing.Color.Empty
        Me.shtNofusho.Location = New System.Drawing.Point(0, 0)
        Me.shtNofusho.Name = "shtNofusho"
        Me.shtNofusho.Size = New System.Drawing.Size(658, 462)
        Me.shtNofusho.TabIndex = 0
        Me.shtNofusho.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalDottedLine
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(8, 30)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(834, 483)
        Me.JalnorexLine1.TabIndex = 996
        Me.JalnorexLine1.TabStop = False
        '
        'NofuBankNameGuide
        '
        Me.NofuBankNameGuide.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.LeftBottom
        Me.NofuBankNameGuide.GuideSize = New System.Drawing.Size(280, 336)
        Me.NofuBankNameGuide.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.NofuBankNameGuide.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.NofuBankNameGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.NofuBankNameGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'frmHtsNofushoDofukenKakuteiInput
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsNofushoDofukenKakuteiInput"
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlBase, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlBase.ResumeLayout(False)
        Me.dgdNofushoGokei.ResumeLayout(False)
        CType(Me.shtNofushoGokei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdNofusho.ResumeLayout(False)
        CType(Me.shtNofusho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
