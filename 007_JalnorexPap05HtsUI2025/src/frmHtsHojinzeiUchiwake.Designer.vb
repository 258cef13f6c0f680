<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("10.1.0")> _
Partial Class frmHtsHojinzeiUchiwake
    Inherits Jalnorex.Pap05.Framework.UI.FormBase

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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpbChukan = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblHojinzei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChihoHojinzei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtChukanShinkokuHojinzei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtChukanShinkokuChihoHojinzei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblFrmTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.btnCancel = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnOK = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.gpbKakutei = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.txtHojinKakuteiToukiHasseiZeiHojinKampu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojinKampu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtHojinKakuteiToukiHasseiZeiHojin = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblChihoHojinzei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinzei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        CType(Me.gpbChukan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbChukan.SuspendLayout()
        CType(Me.txtChukanShinkokuHojinzei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChukanShinkokuChihoHojinzei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKakutei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKakutei.SuspendLayout()
        CType(Me.txtHojinKakuteiToukiHasseiZeiHojinKampu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinKakuteiToukiHasseiZeiChihoHojinKampu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinKakuteiToukiHasseiZeiChihoHojin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinKakuteiToukiHasseiZeiHojin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbChukan
        '
        Me.gpbChukan.Controls.Add(Me.lblHojinzei1)
        Me.gpbChukan.Controls.Add(Me.lblChihoHojinzei1)
        Me.gpbChukan.Controls.Add(Me.txtChukanShinkokuHojinzei)
        Me.gpbChukan.Controls.Add(Me.txtChukanShinkokuChihoHojinzei)
        Me.gpbChukan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbChukan.HeaderAppearance = Appearance1
        Me.gpbChukan.Location = New System.Drawing.Point(12, 36)
        Me.gpbChukan.Name = "gpbChukan"
        Me.gpbChukan.Size = New System.Drawing.Size(282, 83)
        Me.gpbChukan.TabIndex = 0
        Me.gpbChukan.Text = "中間申告分"
        '
        'lblHojinzei1
        '
        Me.lblHojinzei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzei1.JustifyFull = True
        Me.lblHojinzei1.Location = New System.Drawing.Point(22, 22)
        Me.lblHojinzei1.Name = "lblHojinzei1"
        Me.lblHojinzei1.Size = New System.Drawing.Size(103, 21)
        Me.lblHojinzei1.TabIndex = 986
        Me.lblHojinzei1.Text = "法人税"
        '
        'lblChihoHojinzei1
        '
        Me.lblChihoHojinzei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoHojinzei1.JustifyFull = True
        Me.lblChihoHojinzei1.Location = New System.Drawing.Point(22, 51)
        Me.lblChihoHojinzei1.Name = "lblChihoHojinzei1"
        Me.lblChihoHojinzei1.Size = New System.Drawing.Size(103, 21)
        Me.lblChihoHojinzei1.TabIndex = 977
        Me.lblChihoHojinzei1.Text = "地方法人税"
        '
        'txtChukanShinkokuHojinzei
        '
        Me.txtChukanShinkokuHojinzei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChukanShinkokuHojinzei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearContent
        Me.txtChukanShinkokuHojinzei.ControlEffect = GrapeCity.Win.Input.ControlEffect.Hidden
        Me.txtChukanShinkokuHojinzei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChukanShinkokuHojinzei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChukanShinkokuHojinzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChukanShinkokuHojinzei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChukanShinkokuHojinzei.Location = New System.Drawing.Point(130, 21)
        Me.txtChukanShinkokuHojinzei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChukanShinkokuHojinzei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChukanShinkokuHojinzei.Name = "txtChukanShinkokuHojinzei"
        Me.txtChukanShinkokuHojinzei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChukanShinkokuHojinzei.Size = New System.Drawing.Size(126, 22)
        Me.txtChukanShinkokuHojinzei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChukanShinkokuHojinzei.TabIndex = 1
        Me.txtChukanShinkokuHojinzei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChukanShinkokuHojinzei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChukanShinkokuHojinzei.Value = Nothing
        '
        'txtChukanShinkokuChihoHojinzei
        '
        Me.txtChukanShinkokuChihoHojinzei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChukanShinkokuChihoHojinzei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearContent
        Me.txtChukanShinkokuChihoHojinzei.ControlEffect = GrapeCity.Win.Input.ControlEffect.Hidden
        Me.txtChukanShinkokuChihoHojinzei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChukanShinkokuChihoHojinzei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChukanShinkokuChihoHojinzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChukanShinkokuChihoHojinzei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChukanShinkokuChihoHojinzei.Location = New System.Drawing.Point(130, 49)
        Me.txtChukanShinkokuChihoHojinzei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChukanShinkokuChihoHojinzei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChukanShinkokuChihoHojinzei.Name = "txtChukanShinkokuChihoHojinzei"
        Me.txtChukanShinkokuChihoHojinzei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChukanShinkokuChihoHojinzei.Size = New System.Drawing.Size(126, 22)
        Me.txtChukanShinkokuChihoHojinzei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChukanShinkokuChihoHojinzei.TabIndex = 2
        Me.txtChukanShinkokuChihoHojinzei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChukanShinkokuChihoHojinzei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChukanShinkokuChihoHojinzei.Value = Nothing
        '
        'lblFrmTitle
        '
        Me.lblFrmTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFrmTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFrmTitle.Location = New System.Drawing.Point(12, 12)
        Me.lblFrmTitle.Name = "lblFrmTitle"
        Me.lblFrmTitle.Size = New System.Drawing.Size(178, 18)
        Me.lblFrmTitle.TabIndex = 976
        Me.lblFrmTitle.Text = "法人税・地方法人税内訳"
        '
        'btnCancel
        '
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(198, 259)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 28)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnOK
        '
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(94, 259)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 28)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbKakutei
        '
        Me.gpbKakutei.Controls.Add(Me.txtHojinKakuteiToukiHasseiZeiHojinKampu)
        Me.gpbKakutei.Controls.Add(Me.txtHojinKakuteiToukiHasseiZeiChihoHojinKampu)
        Me.gpbKakutei.Controls.Add(Me.txtHojinKakuteiToukiHasseiZeiChihoHojin)
        Me.gpbKakutei.Controls.Add(Me.txtHojinKakuteiToukiHasseiZeiHojin)
        Me.gpbKakutei.Controls.Add(Me.lblChihoHojinzei2)
        Me.gpbKakutei.Controls.Add(Me.lblHojinzei2)
        Me.gpbKakutei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbKakutei.HeaderAppearance = Appearance2
        Me.gpbKakutei.Location = New System.Drawing.Point(12, 122)
        Me.gpbKakutei.Name = "gpbKakutei"
        Me.gpbKakutei.Size = New System.Drawing.Size(282, 127)
        Me.gpbKakutei.TabIndex = 1
        Me.gpbKakutei.Text = "確定申告分"
        '
        'txtHojinKakuteiToukiHasseiZeiHojinKampu
        '
        Me.txtHojinKakuteiToukiHasseiZeiHojinKampu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinKakuteiToukiHasseiZeiHojinKampu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearContent
        Me.txtHojinKakuteiToukiHasseiZeiHojinKampu.ControlEffect = GrapeCity.Win.Input.ControlEffect.Hidden
        Me.txtHojinKakuteiToukiHasseiZeiHojinKampu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinKakuteiToukiHasseiZeiHojinKampu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinKakuteiToukiHasseiZeiHojinKampu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinKakuteiToukiHasseiZeiHojinKampu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinKakuteiToukiHasseiZeiHojinKampu.Location = New System.Drawing.Point(130, 22)
        Me.txtHojinKakuteiToukiHasseiZeiHojinKampu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinKakuteiToukiHasseiZeiHojinKampu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinKakuteiToukiHasseiZeiHojinKampu.Name = "txtHojinKakuteiToukiHasseiZeiHojinKampu"
        Me.txtHojinKakuteiToukiHasseiZeiHojinKampu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinKakuteiToukiHasseiZeiHojinKampu.Size = New System.Drawing.Size(126, 22)
        Me.txtHojinKakuteiToukiHasseiZeiHojinKampu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinKakuteiToukiHasseiZeiHojinKampu.TabIndex = 0
        Me.txtHojinKakuteiToukiHasseiZeiHojinKampu.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHojinKakuteiToukiHasseiZeiHojinKampu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHojinKakuteiToukiHasseiZeiHojinKampu.Value = Nothing
        '
        'txtHojinKakuteiToukiHasseiZeiChihoHojinKampu
        '
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojinKampu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojinKampu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearContent
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojinKampu.ControlEffect = GrapeCity.Win.Input.ControlEffect.Hidden
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojinKampu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojinKampu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojinKampu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojinKampu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojinKampu.Location = New System.Drawing.Point(130, 70)
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojinKampu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojinKampu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojinKampu.Name = "txtHojinKakuteiToukiHasseiZeiChihoHojinKampu"
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojinKampu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojinKampu.Size = New System.Drawing.Size(126, 22)
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojinKampu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojinKampu.TabIndex = 2
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojinKampu.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojinKampu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojinKampu.Value = Nothing
        '
        'txtHojinKakuteiToukiHasseiZeiChihoHojin
        '
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.ClearAction = GrapeCity.Win.Input.ClearAction.ClearContent
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.ControlEffect = GrapeCity.Win.Input.ControlEffect.Hidden
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.Location = New System.Drawing.Point(130, 93)
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.Name = "txtHojinKakuteiToukiHasseiZeiChihoHojin"
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.ReadOnly = True
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.Size = New System.Drawing.Size(126, 22)
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.TabIndex = 3
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.TabStop = False
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHojinKakuteiToukiHasseiZeiChihoHojin.Value = Nothing
        '
        'txtHojinKakuteiToukiHasseiZeiHojin
        '
        Me.txtHojinKakuteiToukiHasseiZeiHojin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinKakuteiToukiHasseiZeiHojin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinKakuteiToukiHasseiZeiHojin.ClearAction = GrapeCity.Win.Input.ClearAction.ClearContent
        Me.txtHojinKakuteiToukiHasseiZeiHojin.ControlEffect = GrapeCity.Win.Input.ControlEffect.Hidden
        Me.txtHojinKakuteiToukiHasseiZeiHojin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinKakuteiToukiHasseiZeiHojin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinKakuteiToukiHasseiZeiHojin.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinKakuteiToukiHasseiZeiHojin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinKakuteiToukiHasseiZeiHojin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinKakuteiToukiHasseiZeiHojin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinKakuteiToukiHasseiZeiHojin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinKakuteiToukiHasseiZeiHojin.Location = New System.Drawing.Point(130, 45)
        Me.txtHojinKakuteiToukiHasseiZeiHojin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinKakuteiToukiHasseiZeiHojin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinKakuteiToukiHasseiZeiHojin.Name = "txtHojinKakuteiToukiHasseiZeiHojin"
        Me.txtHojinKakuteiToukiHasseiZeiHojin.ReadOnly = True
        Me.txtHojinKakuteiToukiHasseiZeiHojin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinKakuteiToukiHasseiZeiHojin.Size = New System.Drawing.Size(126, 22)
        Me.txtHojinKakuteiToukiHasseiZeiHojin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinKakuteiToukiHasseiZeiHojin.TabIndex = 1
        Me.txtHojinKakuteiToukiHasseiZeiHojin.TabStop = False
        Me.txtHojinKakuteiToukiHasseiZeiHojin.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHojinKakuteiToukiHasseiZeiHojin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHojinKakuteiToukiHasseiZeiHojin.Value = Nothing
        '
        'lblChihoHojinzei2
        '
        Me.lblChihoHojinzei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoHojinzei2.JustifyFull = True
        Me.lblChihoHojinzei2.Location = New System.Drawing.Point(22, 83)
        Me.lblChihoHojinzei2.Name = "lblChihoHojinzei2"
        Me.lblChihoHojinzei2.Size = New System.Drawing.Size(103, 21)
        Me.lblChihoHojinzei2.TabIndex = 991
        Me.lblChihoHojinzei2.Text = "地方法人税"
        '
        'lblHojinzei2
        '
        Me.lblHojinzei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzei2.JustifyFull = True
        Me.lblHojinzei2.Location = New System.Drawing.Point(22, 36)
        Me.lblHojinzei2.Name = "lblHojinzei2"
        Me.lblHojinzei2.Size = New System.Drawing.Size(103, 21)
        Me.lblHojinzei2.TabIndex = 990
        Me.lblHojinzei2.Text = "法人税"
        '
        'frmHtsHojinzeiUchiwake
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(307, 299)
        Me.Controls.Add(Me.gpbKakutei)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Controls.Add(Me.gpbChukan)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHtsHojinzeiUchiwake"
        Me.Text = "法人税・地方法人税内訳"
        CType(Me.gpbChukan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbChukan.ResumeLayout(False)
        CType(Me.txtChukanShinkokuHojinzei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChukanShinkokuChihoHojinzei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKakutei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKakutei.ResumeLayout(False)
        CType(Me.txtHojinKakuteiToukiHasseiZeiHojinKampu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinKakuteiToukiHasseiZeiChihoHojinKampu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinKakuteiToukiHasseiZeiChihoHojin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinKakuteiToukiHasseiZeiHojin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbChukan As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblFrmTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinzei1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblChihoHojinzei1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtChukanShinkokuHojinzei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChukanShinkokuChihoHojinzei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents btnCancel As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents btnOK As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents gpbKakutei As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents txtHojinKakuteiToukiHasseiZeiHojinKampu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinKakuteiToukiHasseiZeiChihoHojinKampu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinKakuteiToukiHasseiZeiChihoHojin As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinKakuteiToukiHasseiZeiHojin As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblChihoHojinzei2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinzei2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
End Class
