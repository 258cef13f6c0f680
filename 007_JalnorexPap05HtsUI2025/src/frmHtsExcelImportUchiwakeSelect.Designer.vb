<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsExcelImportUchiwakeSelect
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsExcelExportImportBase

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
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CustomToolTipInfo1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsExcelImportUchiwakeSelect))
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblMessage1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.dgdList = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtList = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.btnAllSelect = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnAllClear = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.lblMessage2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblErrorSheet = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblErrorSheetCount = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.dgdList.SuspendLayout()
        CType(Me.shtList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F2KeyText = "戻る"
        Me.uclBaseFunction.SF12Enabled = False
        Me.uclBaseFunction.SF12KeyText = ""
        '
        'lblMessage1
        '
        Appearance38.ForeColor = System.Drawing.Color.Black
        Appearance38.ForeColorDisabled = System.Drawing.Color.DarkGreen
        Appearance38.TextHAlignAsString = "Left"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblMessage1.Appearance = Appearance38
        Me.lblMessage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMessage1.Location = New System.Drawing.Point(8, 42)
        Me.lblMessage1.Name = "lblMessage1"
        Me.lblMessage1.Size = New System.Drawing.Size(992, 18)
        Me.lblMessage1.TabIndex = 126
        Me.lblMessage1.Text = "法人税別表明細に取り込むシートにチェックを付けて[F10 開始]を押してください。"
        '
        'dgdList
        '
        Me.dgdList.AllowTabsResize = False
        Me.dgdList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgdList.Controls.Add(Me.shtList)
        Me.dgdList.Location = New System.Drawing.Point(8, 113)
        Me.dgdList.Name = "dgdList"
        Me.dgdList.ShowTabs = False
        Me.dgdList.Size = New System.Drawing.Size(1000, 438)
        Me.dgdList.TabFont = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.dgdList.TabIndex = 2
        '
        'shtList
        '
        Me.shtList.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtList.CustomToolTipInfo = CustomToolTipInfo1
        Me.shtList.Data = CType(resources.GetObject("shtList.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtList.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.ScreenHelp
        Me.shtList.HoldBackColor = System.Drawing.Color.Empty
        Me.shtList.HoldForeColor = System.Drawing.Color.Empty
        Me.shtList.Location = New System.Drawing.Point(2, 2)
        Me.shtList.Name = "shtList"
        Me.shtList.Size = New System.Drawing.Size(979, 417)
        Me.shtList.TabIndex = 0
        Me.shtList.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'btnAllSelect
        '
        Me.btnAllSelect.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAllSelect.ExecuteEnterClick = False
        Me.btnAllSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAllSelect.Location = New System.Drawing.Point(834, 83)
        Me.btnAllSelect.MoveShiftEnter = True
        Me.btnAllSelect.Name = "btnAllSelect"
        Me.btnAllSelect.Size = New System.Drawing.Size(84, 24)
        Me.btnAllSelect.TabIndex = 0
        Me.btnAllSelect.Text = "全チェック"
        Me.btnAllSelect.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnAllClear
        '
        Me.btnAllClear.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAllClear.ExecuteEnterClick = False
        Me.btnAllClear.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAllClear.Location = New System.Drawing.Point(924, 83)
        Me.btnAllClear.MoveShiftEnter = True
        Me.btnAllClear.Name = "btnAllClear"
        Me.btnAllClear.Size = New System.Drawing.Size(84, 24)
        Me.btnAllClear.TabIndex = 1
        Me.btnAllClear.Text = "全クリア"
        Me.btnAllClear.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblMessage2
        '
        Appearance39.ForeColor = System.Drawing.Color.Black
        Appearance39.ForeColorDisabled = System.Drawing.Color.DarkGreen
        Appearance39.TextHAlignAsString = "Left"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblMessage2.Appearance = Appearance39
        Me.lblMessage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMessage2.Location = New System.Drawing.Point(8, 59)
        Me.lblMessage2.Name = "lblMessage2"
        Me.lblMessage2.Size = New System.Drawing.Size(992, 18)
        Me.lblMessage2.TabIndex = 126
        Me.lblMessage2.Text = "※取込対象の明細を全て削除してから明細を追加します。"
        '
        'lblErrorSheet
        '
        Appearance36.ForeColor = System.Drawing.Color.Black
        Appearance36.ForeColorDisabled = System.Drawing.Color.DarkGreen
        Appearance36.TextHAlignAsString = "Left"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblErrorSheet.Appearance = Appearance36
        Me.lblErrorSheet.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblErrorSheet.Location = New System.Drawing.Point(8, 89)
        Me.lblErrorSheet.Name = "lblErrorSheet"
        Me.lblErrorSheet.Size = New System.Drawing.Size(210, 18)
        Me.lblErrorSheet.TabIndex = 127
        Me.lblErrorSheet.Text = "取り込めなかったシート数："
        '
        'lblErrorSheetCount
        '
        Appearance37.ForeColor = System.Drawing.Color.Black
        Appearance37.ForeColorDisabled = System.Drawing.Color.DarkGreen
        Appearance37.TextHAlignAsString = "Left"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblErrorSheetCount.Appearance = Appearance37
        Me.lblErrorSheetCount.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblErrorSheetCount.Location = New System.Drawing.Point(215, 89)
        Me.lblErrorSheetCount.Name = "lblErrorSheetCount"
        Me.lblErrorSheetCount.Size = New System.Drawing.Size(100, 18)
        Me.lblErrorSheetCount.TabIndex = 127
        Me.lblErrorSheetCount.Text = "99件"
        '
        'frmHtsExcelImportUchiwakeSelect
        '
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblErrorSheetCount)
        Me.Controls.Add(Me.lblErrorSheet)
        Me.Controls.Add(Me.lblMessage2)
        Me.Controls.Add(Me.lblMessage1)
        Me.Controls.Add(Me.dgdList)
        Me.Controls.Add(Me.btnAllSelect)
        Me.Controls.Add(Me.btnAllClear)
        Me.Name = "frmHtsExcelImportUchiwakeSelect"
        Me.Text = "法人税別表明細データエクセル取込"
        Me.Controls.SetChildIndex(Me.btnAllClear, 0)
        Me.Controls.SetChildIndex(Me.btnAllSelect, 0)
        Me.Controls.SetChildIndex(Me.dgdList, 0)
        Me.Controls.SetChildIndex(Me.lblMessage1, 0)
        Me.Controls.SetChildIndex(Me.lblMessage2, 0)
        Me.Controls.SetChildIndex(Me.lblErrorSheet, 0)
        Me.Controls.SetChildIndex(Me.lblErrorSheetCount, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.btnStart, 0)
        Me.dgdList.ResumeLayout(False)
        CType(Me.shtList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents lblMessage1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Private WithEvents dgdList As GrapeCity.Win.ElTabelle.WorkBook
    Private WithEvents shtList As Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
    Private WithEvents btnAllSelect As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Private WithEvents btnAllClear As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Private WithEvents lblMessage2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Private WithEvents lblErrorSheet As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Private WithEvents lblErrorSheetCount As Jalnorex.Pap05.Framework.UI.JalnorexLabel

End Class
