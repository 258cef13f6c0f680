<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsExcelExport
    Inherits frmHtsExcelExportImportBase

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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim shtList_ToolTipInfo1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsExcelExport))
        Dim JalnorexLabelAppearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.btnAllSelect = New Jalnorex.Pap05.Framework.UI.JalnorexButton
        Me.btnAllClear = New Jalnorex.Pap05.Framework.UI.JalnorexButton
        Me.dgdList = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtList = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
        Me.lblMessage1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lnkFormatFile = New Jalnorex.Pap05.Framework.UI.JalnorexLinkLabel
        Me.lblMessage2x3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMessage2x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMessage2x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.dgdList.SuspendLayout()
        CType(Me.shtList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAllSelect
        '
        Me.btnAllSelect.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAllSelect.ExecuteEnterClick = False
        Me.btnAllSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAllSelect.Location = New System.Drawing.Point(411, 143)
        Me.btnAllSelect.MoveShiftEnter = True
        Me.btnAllSelect.Name = "btnAllSelect"
        Me.btnAllSelect.Size = New System.Drawing.Size(84, 24)
        Me.btnAllSelect.TabIndex = 1
        Me.btnAllSelect.Text = "全チェック"
        Me.btnAllSelect.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnAllClear
        '
        Me.btnAllClear.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAllClear.ExecuteEnterClick = False
        Me.btnAllClear.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAllClear.Location = New System.Drawing.Point(501, 143)
        Me.btnAllClear.MoveShiftEnter = True
        Me.btnAllClear.Name = "btnAllClear"
        Me.btnAllClear.Size = New System.Drawing.Size(84, 24)
        Me.btnAllClear.TabIndex = 2
        Me.btnAllClear.Text = "全クリア"
        Me.btnAllClear.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'dgdList
        '
        Me.dgdList.AllowTabsResize = False
        Me.dgdList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdList.Controls.Add(Me.shtList)
        Me.dgdList.Location = New System.Drawing.Point(12, 173)
        Me.dgdList.Name = "dgdList"
        Me.dgdList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdList.ShowTabs = False
        Me.dgdList.Size = New System.Drawing.Size(573, 249)
        Me.dgdList.TabFont = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.dgdList.TabIndex = 3
        '
        'shtList
        '
        Me.shtList.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtList.CustomToolTipInfo = shtList_ToolTipInfo1
        Me.shtList.Data = CType(resources.GetObject("shtList.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtList.HelpKind = Framework.Data.FwkConst.SheetHelpKind.Grid
        Me.shtList.HoldBackColor = System.Drawing.Color.Empty
        Me.shtList.HoldForeColor = System.Drawing.Color.Empty
        Me.shtList.Location = New System.Drawing.Point(2, 2)
        Me.shtList.Name = "shtList"
        Me.shtList.Size = New System.Drawing.Size(552, 245)
        Me.shtList.TabIndex = 0
        Me.shtList.ToolTipDisplayPositionLowerRate = 0
        '
        'lblMessage1
        '
        JalnorexLabelAppearance1.ForeColor = System.Drawing.Color.Black
        JalnorexLabelAppearance1.ForeColorDisabled = System.Drawing.Color.DarkGreen
        JalnorexLabelAppearance1.TextHAlignAsString = "Left"
        JalnorexLabelAppearance1.TextVAlignAsString = "Middle"
        Me.lblMessage1.Appearance = JalnorexLabelAppearance1
        Me.lblMessage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMessage1.Location = New System.Drawing.Point(12, 42)
        Me.lblMessage1.Name = "lblMessage1"
        Me.lblMessage1.Size = New System.Drawing.Size(992, 18)
        Me.lblMessage1.TabIndex = 122
        Me.lblMessage1.Text = "出力したい法人税別表明細にチェックを付けて[F10 開始]を押してください。"
        '
        'lnkFormatFile
        '
        Me.lnkFormatFile.AutoSize = True
        Me.lnkFormatFile.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lnkFormatFile.Location = New System.Drawing.Point(18, 132)
        Me.lnkFormatFile.Name = "lnkFormatFile"
        Me.lnkFormatFile.Size = New System.Drawing.Size(103, 15)
        Me.lnkFormatFile.TabIndex = 0
        Me.lnkFormatFile.TabStop = True
        Me.lnkFormatFile.Text = "フォーマット"
        '
        'lblMessage2x3
        '
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.ForeColorDisabled = System.Drawing.Color.DarkGreen
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblMessage2x3.Appearance = Appearance1
        Me.lblMessage2x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMessage2x3.Location = New System.Drawing.Point(21, 109)
        Me.lblMessage2x3.Name = "lblMessage2x3"
        Me.lblMessage2x3.Size = New System.Drawing.Size(977, 18)
        Me.lblMessage2x3.TabIndex = 133
        Me.lblMessage2x3.Text = "すべて空のフォーマットが出力されます。"
        '
        'lblMessage2x2
        '
        Appearance2.ForeColor = System.Drawing.Color.Black
        Appearance2.ForeColorDisabled = System.Drawing.Color.DarkGreen
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblMessage2x2.Appearance = Appearance2
        Me.lblMessage2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMessage2x2.Location = New System.Drawing.Point(21, 88)
        Me.lblMessage2x2.Name = "lblMessage2x2"
        Me.lblMessage2x2.Size = New System.Drawing.Size(977, 18)
        Me.lblMessage2x2.TabIndex = 132
        Me.lblMessage2x2.Text = "法人税別表明細データが不要な場合は、以下のリンクをクリックすると"
        '
        'lblMessage2x1
        '
        Appearance3.ForeColor = System.Drawing.Color.Black
        Appearance3.ForeColorDisabled = System.Drawing.Color.DarkGreen
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblMessage2x1.Appearance = Appearance3
        Me.lblMessage2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMessage2x1.Location = New System.Drawing.Point(12, 69)
        Me.lblMessage2x1.Name = "lblMessage2x1"
        Me.lblMessage2x1.Size = New System.Drawing.Size(992, 18)
        Me.lblMessage2x1.TabIndex = 131
        Me.lblMessage2x1.Text = "＜エクセルのフォーマットについて＞"
        '
        'frmHtsExcelExport
        '
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lnkFormatFile)
        Me.Controls.Add(Me.lblMessage2x3)
        Me.Controls.Add(Me.lblMessage2x2)
        Me.Controls.Add(Me.lblMessage2x1)
        Me.Controls.Add(Me.lblMessage1)
        Me.Controls.Add(Me.dgdList)
        Me.Controls.Add(Me.btnAllSelect)
        Me.Controls.Add(Me.btnAllClear)
        Me.IsNeedExclusionRegist = True
        Me.Name = "frmHtsExcelExport"
        Me.Text = "法人税別表明細データエクセル出力"
        Me.Controls.SetChildIndex(Me.btnAllClear, 0)
        Me.Controls.SetChildIndex(Me.btnAllSelect, 0)
        Me.Controls.SetChildIndex(Me.dgdList, 0)
        Me.Controls.SetChildIndex(Me.lblMessage1, 0)
        Me.Controls.SetChildIndex(Me.lblMessage2x1, 0)
        Me.Controls.SetChildIndex(Me.lblMessage2x2, 0)
        Me.Controls.SetChildIndex(Me.lblMessage2x3, 0)
        Me.Controls.SetChildIndex(Me.lnkFormatFile, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.btnStart, 0)
        Me.dgdList.ResumeLayout(False)
        CType(Me.shtList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private WithEvents btnAllSelect As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Private WithEvents btnAllClear As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Private WithEvents dgdList As GrapeCity.Win.ElTabelle.WorkBook
    Private WithEvents shtList As Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
    Private WithEvents lblMessage1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Private WithEvents lnkFormatFile As Jalnorex.Pap05.Framework.UI.JalnorexLinkLabel
    Private WithEvents lblMessage2x3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Private WithEvents lblMessage2x2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Private WithEvents lblMessage2x1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
End Class
