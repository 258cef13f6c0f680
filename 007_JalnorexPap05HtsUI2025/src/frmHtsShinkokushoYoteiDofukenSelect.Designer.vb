<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsShinkokushoYoteiDofukenSelect
    Inherits Jalnorex.Pap05.Framework.UI.FormBase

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

    Friend WithEvents uclHeaderControl1 As Jalnorex.Pap05.Framework.UI.JalnorexHeaderControl
    Friend WithEvents staTodohukenSelect As Jalnorex.Pap05.Framework.UI.JalnorexStatusBar
    Friend WithEvents btnSelectAll As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents lblTodohukenSelect As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtTodohukenSelect As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents dgdTodohuken As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtTodohuken As Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
    Friend WithEvents uclFunction As Jalnorex.Pap05.Framework.UI.JalnorexFunctionControl
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection2 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsShinkokushoYoteiDofukenSelect))
        Me.uclHeaderControl1 = New Jalnorex.Pap05.Framework.UI.JalnorexHeaderControl()
        Me.staTodohukenSelect = New Jalnorex.Pap05.Framework.UI.JalnorexStatusBar()
        Me.uclFunction = New Jalnorex.Pap05.Framework.UI.JalnorexFunctionControl()
        Me.btnSelectAll = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.lblTodohukenSelect = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTodohukenSelect = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.dgdTodohuken = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtTodohuken = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        CType(Me.txtTodohukenSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdTodohuken.SuspendLayout()
        CType(Me.shtTodohuken, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclHeaderControl1
        '
        Me.uclHeaderControl1.ActiveSubSystem = ""
        Me.uclHeaderControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uclHeaderControl1.BackColor = System.Drawing.Color.White
        Me.uclHeaderControl1.ColumnColor = System.Drawing.Color.White
        Me.uclHeaderControl1.FormTitle = "第六号の三様式対象都道府県選択"
        Me.uclHeaderControl1.GyomuName = "都道府県選択"
        Me.uclHeaderControl1.IsDisplayBtnTodokede = False
        Me.uclHeaderControl1.IsDisplayKomonInfo = False
        Me.uclHeaderControl1.IsKanendo = False
        Me.uclHeaderControl1.KanendoImage = Nothing
        Me.uclHeaderControl1.KomonKubun = 1
        Me.uclHeaderControl1.KomonName = ""
        Me.uclHeaderControl1.KomonNumber = ""
        Me.uclHeaderControl1.KubunColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.uclHeaderControl1.Location = New System.Drawing.Point(0, 0)
        Me.uclHeaderControl1.Name = "uclHeaderControl1"
        Me.uclHeaderControl1.NendoFrom = ""
        Me.uclHeaderControl1.NendoTo = ""
        Me.uclHeaderControl1.Size = New System.Drawing.Size(864, 36)
        Me.uclHeaderControl1.SubSystemColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.uclHeaderControl1.TabIndex = 1
        Me.uclHeaderControl1.TabStop = False
        '
        'staTodohukenSelect
        '
        Me.staTodohukenSelect.Location = New System.Drawing.Point(0, 596)
        Me.staTodohukenSelect.Name = "staTodohukenSelect"
        Me.staTodohukenSelect.Size = New System.Drawing.Size(864, 22)
        Me.staTodohukenSelect.StatusPanelLoad = ""
        Me.staTodohukenSelect.TabIndex = 5
        '
        'uclFunction
        '
        Me.uclFunction.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.uclFunction.F10KeyText = "開始"
        Me.uclFunction.F12KeyText = "閉じる"
        Me.uclFunction.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFunction.Location = New System.Drawing.Point(0, 558)
        Me.uclFunction.Name = "uclFunction"
        Me.uclFunction.Size = New System.Drawing.Size(864, 38)
        Me.uclFunction.TabIndex = 6
        Me.uclFunction.TabStop = False
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSelectAll.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnSelectAll.ExecuteEnterClick = False
        Me.btnSelectAll.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSelectAll.Location = New System.Drawing.Point(20, 516)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(88, 28)
        Me.btnSelectAll.TabIndex = 0
        Me.btnSelectAll.Text = "全て選択"
        Me.btnSelectAll.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblTodohukenSelect
        '
        Me.lblTodohukenSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodohukenSelect.Location = New System.Drawing.Point(632, 520)
        Me.lblTodohukenSelect.Name = "lblTodohukenSelect"
        Me.lblTodohukenSelect.Size = New System.Drawing.Size(136, 24)
        Me.lblTodohukenSelect.TabIndex = 8
        Me.lblTodohukenSelect.Text = "処理都道府県選択"
        '
        'txtTodohukenSelect
        '
        Me.txtTodohukenSelect.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTodohukenSelect.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTodohukenSelect.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("00", "", "", "-", "", "0", "")
        Me.txtTodohukenSelect.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTodohukenSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTodohukenSelect.Format = New GrapeCity.Win.Input.NumberFormat("00", "", "", "-", "", "0", "")
        Me.txtTodohukenSelect.Location = New System.Drawing.Point(776, 520)
        Me.txtTodohukenSelect.MaxValue = New Decimal(New Integer() {47, 0, 0, 0})
        Me.txtTodohukenSelect.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTodohukenSelect.Name = "txtTodohukenSelect"
        Me.txtTodohukenSelect.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTodohukenSelect.Size = New System.Drawing.Size(72, 24)
        Me.txtTodohukenSelect.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTodohukenSelect.TabIndex = 1
        Me.txtTodohukenSelect.Value = Nothing
        Me.txtTodohukenSelect.ValueSign = CType(1, GrapeCity.Win.Input.ValueSign)
        '
        'dgdTodohuken
        '
        Me.dgdTodohuken.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgdTodohuken.Controls.Add(Me.shtTodohuken)
        Me.dgdTodohuken.Location = New System.Drawing.Point(20, 40)
        Me.dgdTodohuken.Name = "dgdTodohuken"
        Me.dgdTodohuken.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdTodohuken.ShowTabs = False
        Me.dgdTodohuken.Size = New System.Drawing.Size(828, 464)
        Me.dgdTodohuken.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdTodohuken.TabIndex = 1
        '
        'shtTodohuken
        '
        Me.shtTodohuken.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtTodohuken.CustomToolTipInfo = SheetToolTipDataCollection2
        Me.shtTodohuken.Data = CType(resources.GetObject("shtTodohuken.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtTodohuken.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.F1
        Me.shtTodohuken.HoldBackColor = System.Drawing.Color.Empty
        Me.shtTodohuken.HoldForeColor = System.Drawing.Color.Empty
        Me.shtTodohuken.Location = New System.Drawing.Point(2, 2)
        Me.shtTodohuken.Name = "shtTodohuken"
        Me.shtTodohuken.Size = New System.Drawing.Size(807, 460)
        Me.shtTodohuken.TabIndex = 0
        Me.shtTodohuken.TabStop = False
        Me.shtTodohuken.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'frmHtsShinkokushoYoteiDofukenSelect
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(864, 618)
        Me.Controls.Add(Me.dgdTodohuken)
        Me.Controls.Add(Me.txtTodohukenSelect)
        Me.Controls.Add(Me.lblTodohukenSelect)
        Me.Controls.Add(Me.btnSelectAll)
        Me.Controls.Add(Me.uclFunction)
        Me.Controls.Add(Me.staTodohukenSelect)
        Me.Controls.Add(Me.uclHeaderControl1)
        Me.Name = "frmHtsShinkokushoYoteiDofukenSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "第六号の三様式対象都道府県選択"
        CType(Me.txtTodohukenSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdTodohuken.ResumeLayout(False)
        CType(Me.shtTodohuken, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
