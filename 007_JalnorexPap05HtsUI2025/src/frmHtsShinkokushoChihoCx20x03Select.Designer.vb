Imports Jalnorex.Pap05.Framework.UI

Partial Class frmHtsShinkokushoChihoCx20x03Select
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

    Friend WithEvents staShichosonSelect As Jalnorex.Pap05.Framework.UI.JalnorexStatusBar
    Friend WithEvents dgdShichoson As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtShichoson As Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
    Friend WithEvents btnSelectAll As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents lblShichosonSelect As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtShichosonSelect As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents uclHeaderControl1 As Jalnorex.Pap05.Framework.UI.JalnorexHeaderControl
    Friend WithEvents uclFunction As Jalnorex.Pap05.Framework.UI.JalnorexFunctionControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsShinkokushoChihoCx20x03Select))
        Me.staShichosonSelect = New Jalnorex.Pap05.Framework.UI.JalnorexStatusBar()
        Me.uclFunction = New Jalnorex.Pap05.Framework.UI.JalnorexFunctionControl()
        Me.dgdShichoson = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtShichoson = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.btnSelectAll = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.lblShichosonSelect = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShichosonSelect = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.uclHeaderControl1 = New Jalnorex.Pap05.Framework.UI.JalnorexHeaderControl()
        Me.dgdShichoson.SuspendLayout()
        CType(Me.shtShichoson, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'staShichosonSelect
        '
        Me.staShichosonSelect.Location = New System.Drawing.Point(0, 596)
        Me.staShichosonSelect.Name = "staShichosonSelect"
        Me.staShichosonSelect.Size = New System.Drawing.Size(864, 22)
        Me.staShichosonSelect.StatusPanelLoad = ""
        Me.staShichosonSelect.TabIndex = 6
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
        Me.uclFunction.TabIndex = 7
        Me.uclFunction.TabStop = False
        '
        'dgdShichoson
        '
        Me.dgdShichoson.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgdShichoson.Controls.Add(Me.shtShichoson)
        Me.dgdShichoson.Location = New System.Drawing.Point(20, 40)
        Me.dgdShichoson.Name = "dgdShichoson"
        Me.dgdShichoson.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdShichoson.ShowTabs = False
        Me.dgdShichoson.Size = New System.Drawing.Size(828, 464)
        Me.dgdShichoson.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdShichoson.TabIndex = 1
        '
        'shtShichoson
        '
        Me.shtShichoson.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtShichoson.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtShichoson.Data = CType(resources.GetObject("shtShichoson.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtShichoson.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Normal
        Me.shtShichoson.HoldBackColor = System.Drawing.Color.Empty
        Me.shtShichoson.HoldForeColor = System.Drawing.Color.Empty
        Me.shtShichoson.Location = New System.Drawing.Point(2, 2)
        Me.shtShichoson.Name = "shtShichoson"
        Me.shtShichoson.Size = New System.Drawing.Size(807, 460)
        Me.shtShichoson.TabIndex = 0
        Me.shtShichoson.TabStop = False
        Me.shtShichoson.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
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
        'lblShichosonSelect
        '
        Me.lblShichosonSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShichosonSelect.Location = New System.Drawing.Point(632, 520)
        Me.lblShichosonSelect.Name = "lblShichosonSelect"
        Me.lblShichosonSelect.Size = New System.Drawing.Size(136, 24)
        Me.lblShichosonSelect.TabIndex = 13
        Me.lblShichosonSelect.Text = "処理市町村選択"
        '
        'txtShichosonSelect
        '
        Me.txtShichosonSelect.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonSelect.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtShichosonSelect.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("000000", "", "", "-", "", "0", "")
        Me.txtShichosonSelect.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightSide, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonSelect.Format = New GrapeCity.Win.Input.NumberFormat("000000", "", "", "-", "", "0", "")
        Me.txtShichosonSelect.Location = New System.Drawing.Point(776, 520)
        Me.txtShichosonSelect.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtShichosonSelect.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonSelect.Name = "txtShichosonSelect"
        Me.txtShichosonSelect.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonSelect.Size = New System.Drawing.Size(72, 24)
        Me.txtShichosonSelect.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightSide, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonSelect.TabIndex = 1
        Me.txtShichosonSelect.Value = Nothing
        Me.txtShichosonSelect.ValueSign = GrapeCity.Win.Input.ValueSign.Positive
        '
        'uclHeaderControl1
        '
        Me.uclHeaderControl1.ActiveSubSystem = ""
        Me.uclHeaderControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uclHeaderControl1.BackColor = System.Drawing.Color.White
        Me.uclHeaderControl1.ColumnColor = System.Drawing.Color.White
        Me.uclHeaderControl1.FormTitle = "第二十号の三様式対象市町村選択"
        Me.uclHeaderControl1.GyomuName = "市町村選択"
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
        Me.uclHeaderControl1.TabIndex = 15
        Me.uclHeaderControl1.TabStop = False
        '
        'frmHtsShinkokushoChihoCx20x03Select
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(864, 618)
        Me.Controls.Add(Me.uclHeaderControl1)
        Me.Controls.Add(Me.txtShichosonSelect)
        Me.Controls.Add(Me.lblShichosonSelect)
        Me.Controls.Add(Me.btnSelectAll)
        Me.Controls.Add(Me.dgdShichoson)
        Me.Controls.Add(Me.uclFunction)
        Me.Controls.Add(Me.staShichosonSelect)
        Me.Name = "frmHtsShinkokushoChihoCx20x03Select"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "第二十号の三様式対象市町村選択"
        Me.dgdShichoson.ResumeLayout(False)
        CType(Me.shtShichoson, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
