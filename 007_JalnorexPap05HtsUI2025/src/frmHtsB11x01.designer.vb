Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports GrapeCity.Win.ElTabelle.Editors
Imports Jalnorex.Pap05.Framework.Data

Partial Class frmHtsB11x01
    Inherits frmHtsTreePageBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblTitle As JalnorexLabel
    Friend WithEvents gpbKoteiGuide As JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As JalnorexTransparentLabel
    Friend WithEvents pnlScroll As JalnorexPanel
    Friend WithEvents JalnorexLine2 As JalnorexLine
    Friend WithEvents JalnorexLine3 As JalnorexLine
    Friend WithEvents dgdSonekiSannyuGokei As WorkBook
    Friend WithEvents JalnorexLine1 As JalnorexLine
    Friend WithEvents dgdSonekiSannyu As WorkBook
    Friend WithEvents JalnorexLine4 As JalnorexLine
    Friend WithEvents JalnorexLine5 As JalnorexLine
    Friend WithEvents JalnorexLine6 As JalnorexLine
    Friend WithEvents JalnorexLine8 As JalnorexLine
    Friend WithEvents JalnorexLine9 As JalnorexLine
    Friend WithEvents JalnorexLine10 As JalnorexLine
    Friend WithEvents JalnorexLine11 As JalnorexLine
    Friend WithEvents JalnorexLine12 As JalnorexLine
    Friend WithEvents JalnorexLine13 As JalnorexLine
    Friend WithEvents JalnorexLine14 As JalnorexLine
    Friend WithEvents JalnorexLine15 As JalnorexLine
    Friend WithEvents shtSonekiSannyuGokei As JalnorexSheetEx
    Friend WithEvents shtSonekiSannyu As JalnorexSheetEx

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB11x01))
        Dim SheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim SheetToolTipDataCollection2 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.pnlScroll = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.dgdSonekiSannyu = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtSonekiSannyu = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.dgdSonekiSannyuGokei = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtSonekiSannyuGokei = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.pnlScroll.SuspendLayout()
        Me.dgdSonekiSannyu.SuspendLayout()
        CType(Me.shtSonekiSannyu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdSonekiSannyuGokei.SuspendLayout()
        CType(Me.shtSonekiSannyuGokei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 1
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(624, 24)
        Me.lblTitle.TabIndex = 3
        Me.lblTitle.Text = "別表十一(一)　個別評価金銭債権に係る貸倒引当金の損金算入に関する明細書"
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance8.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance8
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 2
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'pnlScroll
        '
        Me.pnlScroll.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlScroll.AutoScroll = True
        Me.pnlScroll.Controls.Add(Me.JalnorexLine4)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine1)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine3)
        Me.pnlScroll.Controls.Add(Me.dgdSonekiSannyu)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine2)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine15)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine14)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine13)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine12)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine11)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine10)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine9)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine8)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine6)
        Me.pnlScroll.Controls.Add(Me.JalnorexLine5)
        Me.pnlScroll.Controls.Add(Me.dgdSonekiSannyuGokei)
        Me.pnlScroll.Location = New System.Drawing.Point(4, 32)
        Me.pnlScroll.Name = "pnlScroll"
        Me.pnlScroll.Size = New System.Drawing.Size(843, 464)
        Me.pnlScroll.TabIndex = 0
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalRight
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(824, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 1155)
        Me.JalnorexLine4.TabIndex = 1436
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalRight
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(2, 1155)
        Me.JalnorexLine1.TabIndex = 1
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLeft
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(825, 2)
        Me.JalnorexLine3.TabIndex = 0
        Me.JalnorexLine3.TabStop = False
        '
        'dgdSonekiSannyu
        '
        Me.dgdSonekiSannyu.AllowTabsResize = False
        Me.dgdSonekiSannyu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdSonekiSannyu.Controls.Add(Me.shtSonekiSannyu)
        Me.dgdSonekiSannyu.KeepHighlighted = False
        Me.dgdSonekiSannyu.Location = New System.Drawing.Point(1, 1)
        Me.dgdSonekiSannyu.Name = "dgdSonekiSannyu"
        Me.dgdSonekiSannyu.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgdSonekiSannyu.ShowTabs = False
        Me.dgdSonekiSannyu.Size = New System.Drawing.Size(711, 1152)
        Me.dgdSonekiSannyu.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdSonekiSannyu.TabIndex = 0
        '
        'shtSonekiSannyu
        '
        Me.shtSonekiSannyu.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtSonekiSannyu.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtSonekiSannyu.Data = CType(resources.GetObject("shtSonekiSannyu.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtSonekiSannyu.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Ver2
        Me.shtSonekiSannyu.HoldBackColor = System.Drawing.Color.Empty
        Me.shtSonekiSannyu.HoldForeColor = System.Drawing.Color.Empty
        Me.shtSonekiSannyu.Location = New System.Drawing.Point(0, 0)
        Me.shtSonekiSannyu.Name = "shtSonekiSannyu"
        Me.shtSonekiSannyu.Size = New System.Drawing.Size(711, 1135)
        Me.shtSonekiSannyu.TabIndex = 0
        Me.shtSonekiSannyu.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLeft
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 1153)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(825, 2)
        Me.JalnorexLine2.TabIndex = 2
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.White
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cell
        Me.JalnorexLine15.Location = New System.Drawing.Point(711, 188)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(114, 39)
        Me.JalnorexLine15.TabIndex = 1447
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.White
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cell
        Me.JalnorexLine14.Location = New System.Drawing.Point(711, 548)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(114, 39)
        Me.JalnorexLine14.TabIndex = 1446
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.White
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cell
        Me.JalnorexLine13.Location = New System.Drawing.Point(711, 508)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(114, 39)
        Me.JalnorexLine13.TabIndex = 1445
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.White
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cell
        Me.JalnorexLine12.Location = New System.Drawing.Point(711, 468)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(114, 39)
        Me.JalnorexLine12.TabIndex = 1444
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.White
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cell
        Me.JalnorexLine11.Location = New System.Drawing.Point(711, 428)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(114, 39)
        Me.JalnorexLine11.TabIndex = 1443
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.White
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cell
        Me.JalnorexLine10.Location = New System.Drawing.Point(711, 388)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(114, 39)
        Me.JalnorexLine10.TabIndex = 1442
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.White
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cell
        Me.JalnorexLine9.Location = New System.Drawing.Point(711, 348)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(114, 39)
        Me.JalnorexLine9.TabIndex = 1441
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.White
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cell
        Me.JalnorexLine8.Location = New System.Drawing.Point(711, 308)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(114, 39)
        Me.JalnorexLine8.TabIndex = 1440
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.White
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cell
        Me.JalnorexLine6.Location = New System.Drawing.Point(711, 148)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(114, 39)
        Me.JalnorexLine6.TabIndex = 1438
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.White
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cell
        Me.JalnorexLine5.Location = New System.Drawing.Point(711, 86)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(114, 61)
        Me.JalnorexLine5.TabIndex = 1437
        Me.JalnorexLine5.TabStop = False
        '
        'dgdSonekiSannyuGokei
        '
        Me.dgdSonekiSannyuGokei.AllowTabsResize = False
        Me.dgdSonekiSannyuGokei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdSonekiSannyuGokei.Controls.Add(Me.shtSonekiSannyuGokei)
        Me.dgdSonekiSannyuGokei.KeepHighlighted = False
        Me.dgdSonekiSannyuGokei.Location = New System.Drawing.Point(710, 0)
        Me.dgdSonekiSannyuGokei.Name = "dgdSonekiSannyuGokei"
        Me.dgdSonekiSannyuGokei.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdSonekiSannyuGokei.ShowTabs = False
        Me.dgdSonekiSannyuGokei.Size = New System.Drawing.Size(116, 1154)
        Me.dgdSonekiSannyuGokei.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdSonekiSannyuGokei.TabIndex = 0
        '
        'shtSonekiSannyuGokei
        '
        Me.shtSonekiSannyuGokei.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtSonekiSannyuGokei.CustomToolTipInfo = SheetToolTipDataCollection2
        Me.shtSonekiSannyuGokei.Data = CType(resources.GetObject("shtSonekiSannyuGokei.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtSonekiSannyuGokei.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Ver2
        Me.shtSonekiSannyuGokei.HoldBackColor = System.Drawing.Color.Empty
        Me.shtSonekiSannyuGokei.HoldForeColor = System.Drawing.Color.Empty
        Me.shtSonekiSannyuGokei.Location = New System.Drawing.Point(1, 1)
        Me.shtSonekiSannyuGokei.Name = "shtSonekiSannyuGokei"
        Me.shtSonekiSannyuGokei.Size = New System.Drawing.Size(114, 1152)
        Me.shtSonekiSannyuGokei.TabIndex = 0
        Me.shtSonekiSannyuGokei.TabStop = False
        Me.shtSonekiSannyuGokei.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'frmHtsB11x01
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlScroll)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.lblTitle)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsB11x01"
        Me.ReportClassName = New String() {"HtsB11x01Edit"}
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlScroll, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.pnlScroll.ResumeLayout(False)
        Me.dgdSonekiSannyu.ResumeLayout(False)
        CType(Me.shtSonekiSannyu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdSonekiSannyuGokei.ResumeLayout(False)
        CType(Me.shtSonekiSannyuGokei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
