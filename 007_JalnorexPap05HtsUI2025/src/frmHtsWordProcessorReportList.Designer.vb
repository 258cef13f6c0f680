<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsWordProcessorReportList
    Inherits Jalnorex.Pap05.Framework.UI.TreePageBase2

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsWordProcessorReportList))
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMessage1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.dgdList = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtList = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.dgdList.SuspendLayout()
        CType(Me.shtList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 10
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
        Me.grpKoteiGuide.TabIndex = 11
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
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblTitle
        '
        Me.lblTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(19, 19)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(164, 16)
        Me.lblTitle.TabIndex = 976
        Me.lblTitle.Text = "作成帳表一覧"
        '
        'lblMessage1
        '
        Appearance2.ForeColor = System.Drawing.Color.Black
        Appearance2.ForeColorDisabled = System.Drawing.Color.DarkGreen
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblMessage1.Appearance = Appearance2
        Me.lblMessage1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMessage1.Location = New System.Drawing.Point(46, 41)
        Me.lblMessage1.Name = "lblMessage1"
        Me.lblMessage1.Size = New System.Drawing.Size(760, 18)
        Me.lblMessage1.TabIndex = 977
        Me.lblMessage1.Text = "入力・出力したい帳表の作成区分にチェックを入れてください。"
        '
        'dgdList
        '
        Me.dgdList.AllowTabsResize = False
        Me.dgdList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgdList.Controls.Add(Me.shtList)
        Me.dgdList.Location = New System.Drawing.Point(50, 89)
        Me.dgdList.Name = "dgdList"
        Me.dgdList.ShowTabs = False
        Me.dgdList.Size = New System.Drawing.Size(746, 416)
        Me.dgdList.TabFont = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.dgdList.TabIndex = 1
        '
        'shtList
        '
        Me.shtList.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtList.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtList.Data = CType(resources.GetObject("shtList.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtList.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.ConditionJumper
        Me.shtList.HoldBackColor = System.Drawing.Color.Empty
        Me.shtList.HoldForeColor = System.Drawing.Color.Empty
        Me.shtList.Location = New System.Drawing.Point(2, 2)
        Me.shtList.Name = "shtList"
        Me.shtList.Size = New System.Drawing.Size(725, 395)
        Me.shtList.TabIndex = 0
        Me.shtList.ToolTipDisplayPositionLowerRate = 0.0D
        '
        'frmHtsWordProcessorReportList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.dgdList)
        Me.Controls.Add(Me.lblMessage1)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Name = "frmHtsWordProcessorReportList"
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.lblMessage1, 0)
        Me.Controls.SetChildIndex(Me.dgdList, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.dgdList.ResumeLayout(False)
        CType(Me.shtList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents lblMessage1 As Framework.UI.JalnorexLabel
    Private WithEvents dgdList As GrapeCity.Win.ElTabelle.WorkBook
    Private WithEvents shtList As Framework.UI.JalnorexSheetEx
End Class
