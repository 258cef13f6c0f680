Partial Public Class frmHtsC06x05_Old
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtKukoSeibiJumbiKinSonkinsannyu
        '
        Me.txtKukoSeibiJumbiKinSonkinsannyu.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtKukoSeibiJumbiKinSonkinsannyu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKukoSeibiJumbiKinSonkinsannyu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKukoSeibiJumbiKinSonkinsannyu.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKukoSeibiJumbiKinSonkinsannyu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKukoSeibiJumbiKinSonkinsannyu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKukoSeibiJumbiKinSonkinsannyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKukoSeibiJumbiKinSonkinsannyu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKukoSeibiJumbiKinSonkinsannyu.Location = New System.Drawing.Point(265, 1170)
        Me.txtKukoSeibiJumbiKinSonkinsannyu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKukoSeibiJumbiKinSonkinsannyu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKukoSeibiJumbiKinSonkinsannyu.Name = "txtKukoSeibiJumbiKinSonkinsannyu"
        Me.txtKukoSeibiJumbiKinSonkinsannyu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKukoSeibiJumbiKinSonkinsannyu.Size = New System.Drawing.Size(136, 20)
        Me.txtKukoSeibiJumbiKinSonkinsannyu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKukoSeibiJumbiKinSonkinsannyu.TabIndex = 30
        Me.txtKukoSeibiJumbiKinSonkinsannyu.Value = Nothing
        '
        'txtNoyochiAsshukuGakuSonkinsannyu
        '
        Me.txtNoyochiAsshukuGakuSonkinsannyu.BackColor = System.Drawing.Color.White
        Me.txtNoyochiAsshukuGakuSonkinsannyu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNoyochiAsshukuGakuSonkinsannyu.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtNoyochiAsshukuGakuSonkinsannyu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNoyochiAsshukuGakuSonkinsannyu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNoyochiAsshukuGakuSonkinsannyu.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNoyochiAsshukuGakuSonkinsannyu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNoyochiAsshukuGakuSonkinsannyu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNoyochiAsshukuGakuSonkinsannyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNoyochiAsshukuGakuSonkinsannyu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNoyochiAsshukuGakuSonkinsannyu.Location = New System.Drawing.Point(265, 1132)
        Me.txtNoyochiAsshukuGakuSonkinsannyu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNoyochiAsshukuGakuSonkinsannyu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNoyochiAsshukuGakuSonkinsannyu.Name = "txtNoyochiAsshukuGakuSonkinsannyu"
        Me.txtNoyochiAsshukuGakuSonkinsannyu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNoyochiAsshukuGakuSonkinsannyu.Size = New System.Drawing.Size(136, 20)
        Me.txtNoyochiAsshukuGakuSonkinsannyu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNoyochiAsshukuGakuSonkinsannyu.TabIndex = 29
        Me.txtNoyochiAsshukuGakuSonkinsannyu.Value = Nothing
        '
        'txtNogyoKeieiJumbiKinSonkinsannyu
        '
        Me.txtNogyoKeieiJumbiKinSonkinsannyu.BackColor = System.Drawing.Color.White
        Me.txtNogyoKeieiJumbiKinSonkinsannyu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKeieiJumbiKinSonkinsannyu.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtNogyoKeieiJumbiKinSonkinsannyu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNogyoKeieiJumbiKinSonkinsannyu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKeieiJumbiKinSonkinsannyu.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNogyoKeieiJumbiKinSonkinsannyu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKeieiJumbiKinSonkinsannyu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKeieiJumbiKinSonkinsannyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKeieiJumbiKinSonkinsannyu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKeieiJumbiKinSonkinsannyu.Location = New System.Drawing.Point(265, 1094)
        Me.txtNogyoKeieiJumbiKinSonkinsannyu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNogyoKeieiJumbiKinSonkinsannyu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNogyoKeieiJumbiKinSonkinsannyu.Name = "txtNogyoKeieiJumbiKinSonkinsannyu"
        Me.txtNogyoKeieiJumbiKinSonkinsannyu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKeieiJumbiKinSonkinsannyu.Size = New System.Drawing.Size(136, 20)
        Me.txtNogyoKeieiJumbiKinSonkinsannyu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKeieiJumbiKinSonkinsannyu.TabIndex = 28
        Me.txtNogyoKeieiJumbiKinSonkinsannyu.Value = Nothing
        '
        'lblShotokuTotal8
        '
        Me.lblShotokuTotal8.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuTotal8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuTotal8.IsEllipse = True
        Me.lblShotokuTotal8.Location = New System.Drawing.Point(154, 1387)
        Me.lblShotokuTotal8.Name = "lblShotokuTotal8"
        Me.lblShotokuTotal8.Size = New System.Drawing.Size(14, 14)
        Me.lblShotokuTotal8.TabIndex = 2130
        Me.lblShotokuTotal8.TabStop = False
        Me.lblShotokuTotal8.Text = "31"
        Me.lblShotokuTotal8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuTotal7
        '
        Me.lblShotokuTotal7.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuTotal7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuTotal7.IsEllipse = True
        Me.lblShotokuTotal7.Location = New System.Drawing.Point(129, 1387)
        Me.lblShotokuTotal7.Name = "lblShotokuTotal7"
        Me.lblShotokuTotal7.Size = New System.Drawing.Size(14, 14)
        Me.lblShotokuTotal7.TabIndex = 2129
        Me.lblShotokuTotal7.TabStop = False
        Me.lblShotokuTotal7.Text = "30"
        Me.lblShotokuTotal7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuTotal6
        '
        Me.lblShotokuTotal6.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuTotal6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuTotal6.IsEllipse = True
        Me.lblShotokuTotal6.Location = New System.Drawing.Point(104, 1387)
        Me.lblShotokuTotal6.Name = "lblShotokuTotal6"
        Me.lblShotokuTotal6.Size = New System.Drawing.Size(14, 14)
        Me.lblShotokuTotal6.TabIndex = 2128
        Me.lblShotokuTotal6.TabStop = False
        Me.lblShotokuTotal6.Text = "29"
        Me.lblShotokuTotal6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuTotal5
        '
        Me.lblShotokuTotal5.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuTotal5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuTotal5.IsEllipse = True
        Me.lblShotokuTotal5.Location = New System.Drawing.Point(80, 1387)
        Me.lblShotokuTotal5.Name = "lblShotokuTotal5"
        Me.lblShotokuTotal5.Size = New System.Drawing.Size(14, 14)
        Me.lblShotokuTotal5.TabIndex = 2127
        Me.lblShotokuTotal5.TabStop = False
        Me.lblShotokuTotal5.Text = "28"
        Me.lblShotokuTotal5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuTotal4
        '
        Me.lblShotokuTotal4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuTotal4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuTotal4.IsEllipse = True
        Me.lblShotokuTotal4.Location = New System.Drawing.Point(55, 1387)
        Me.lblShotokuTotal4.Name = "lblShotokuTotal4"
        Me.lblShotokuTotal4.Size = New System.Drawing.Size(14, 14)
        Me.lblShotokuTotal4.TabIndex = 2126
        Me.lblShotokuTotal4.TabStop = False
        Me.lblShotokuTotal4.Text = "27"
        Me.lblShotokuTotal4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuTotal3
        '
        Me.lblShotokuTotal3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuTotal3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuTotal3.IsEllipse = True
        Me.lblShotokuTotal3.Location = New System.Drawing.Point(29, 1387)
        Me.lblShotokuTotal3.Name = "lblShotokuTotal3"
        Me.lblShotokuTotal3.Size = New System.Drawing.Size(14, 14)
        Me.lblShotokuTotal3.TabIndex = 2125
        Me.lblShotokuTotal3.TabStop = False
        Me.lblShotokuTotal3.Text = "26"
        Me.lblShotokuTotal3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuTotal1
        '
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblShotokuTotal1.Appearance = Appearance40
        Me.lblShotokuTotal1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuTotal1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblShotokuTotal1.Location = New System.Drawing.Point(2, 1387)
        Me.lblShotokuTotal1.Name = "lblShotokuTotal1"
        Me.lblShotokuTotal1.Size = New System.Drawing.Size(30, 14)
        Me.lblShotokuTotal1.TabIndex = 2123
        Me.lblShotokuTotal1.Text = "合計"
        '
        'lblTokubetsuJigyoSonkinsannyuNo
        '
        Me.lblTokubetsuJigyoSonkinsannyuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuJigyoSonkinsannyuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokubetsuJigyoSonkinsannyuNo.IsEllipse = True
        Me.lblTokubetsuJigyoSonkinsannyuNo.Location = New System.Drawing.Point(245, 1342)
        Me.lblTokubetsuJigyoSonkinsannyuNo.Name = "lblTokubetsuJigyoSonkinsannyuNo"
        Me.lblTokubetsuJigyoSonkinsannyuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblTokubetsuJigyoSonkinsannyuNo.TabIndex = 2111
        Me.lblTokubetsuJigyoSonkinsannyuNo.TabStop = False
        Me.lblTokubetsuJigyoSonkinsannyuNo.Text = "34"
        Me.lblTokubetsuJigyoSonkinsannyuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtShinKoshoTankoSpecialKojo
        '
        Me.txtShinKoshoTankoSpecialKojo.BackColor = System.Drawing.Color.White
        Me.txtShinKoshoTankoSpecialKojo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShinKoshoTankoSpecialKojo.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtShinKoshoTankoSpecialKojo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShinKoshoTankoSpecialKojo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinKoshoTankoSpecialKojo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShinKoshoTankoSpecialKojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShinKoshoTankoSpecialKojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShinKoshoTankoSpecialKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinKoshoTankoSpecialKojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShinKoshoTankoSpecialKojo.Location = New System.Drawing.Point(265, 1056)
        Me.txtShinKoshoTankoSpecialKojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShinKoshoTankoSpecialKojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShinKoshoTankoSpecialKojo.Name = "txtShinKoshoTankoSpecialKojo"
        Me.txtShinKoshoTankoSpecialKojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShinKoshoTankoSpecialKojo.Size = New System.Drawing.Size(136, 20)
        Me.txtShinKoshoTankoSpecialKojo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShinKoshoTankoSpecialKojo.TabIndex = 27
        Me.txtShinKoshoTankoSpecialKojo.Value = Nothing
        '
        'lblTokubetsuJigyoEkikinsannyuNo
        '
        Me.lblTokubetsuJigyoEkikinsannyuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuJigyoEkikinsannyuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokubetsuJigyoEkikinsannyuNo.IsEllipse = True
        Me.lblTokubetsuJigyoEkikinsannyuNo.Location = New System.Drawing.Point(245, 1292)
        Me.lblTokubetsuJigyoEkikinsannyuNo.Name = "lblTokubetsuJigyoEkikinsannyuNo"
        Me.lblTokubetsuJigyoEkikinsannyuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblTokubetsuJigyoEkikinsannyuNo.TabIndex = 2111
        Me.lblTokubetsuJigyoEkikinsannyuNo.TabStop = False
        Me.lblTokubetsuJigyoEkikinsannyuNo.Text = "33"
        Me.lblTokubetsuJigyoEkikinsannyuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuTotalNo
        '
        Me.lblShotokuTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuTotalNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuTotalNo.IsEllipse = True
        Me.lblShotokuTotalNo.Location = New System.Drawing.Point(245, 1387)
        Me.lblShotokuTotalNo.Name = "lblShotokuTotalNo"
        Me.lblShotokuTotalNo.Size = New System.Drawing.Size(14, 14)
        Me.lblShotokuTotalNo.TabIndex = 2112
        Me.lblShotokuTotalNo.TabStop = False
        Me.lblShotokuTotalNo.Text = "35"
        Me.lblShotokuTotalNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSaitoshiJumbiKinSonkinsannyuNo
        '
        Me.lblSaitoshiJumbiKinSonkinsannyuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaitoshiJumbiKinSonkinsannyuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSaitoshiJumbiKinSonkinsannyuNo.IsEllipse = True
        Me.lblSaitoshiJumbiKinSonkinsannyuNo.Location = New System.Drawing.Point(245, 1250)
        Me.lblSaitoshiJumbiKinSonkinsannyuNo.Name = "lblSaitoshiJumbiKinSonkinsannyuNo"
        Me.lblSaitoshiJumbiKinSonkinsannyuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblSaitoshiJumbiKinSonkinsannyuNo.TabIndex = 2111
        Me.lblSaitoshiJumbiKinSonkinsannyuNo.TabStop = False
        Me.lblSaitoshiJumbiKinSonkinsannyuNo.Text = "32"
        Me.lblSaitoshiJumbiKinSonkinsannyuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKukoSeibiJumbiKinSonkinsannyuNo
        '
        Me.lblKukoSeibiJumbiKinSonkinsannyuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKukoSeibiJumbiKinSonkinsannyuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKukoSeibiJumbiKinSonkinsannyuNo.IsEllipse = True
        Me.lblKukoSeibiJumbiKinSonkinsannyuNo.Location = New System.Drawing.Point(245, 1174)
        Me.lblKukoSeibiJumbiKinSonkinsannyuNo.Name = "lblKukoSeibiJumbiKinSonkinsannyuNo"
        Me.lblKukoSeibiJumbiKinSonkinsannyuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblKukoSeibiJumbiKinSonkinsannyuNo.TabIndex = 2110
        Me.lblKukoSeibiJumbiKinSonkinsannyuNo.TabStop = False
        Me.lblKukoSeibiJumbiKinSonkinsannyuNo.Text = "30"
        Me.lblKukoSeibiJumbiKinSonkinsannyuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNoyochiAsshukuGakuSonkinsannyuNo
        '
        Me.lblNoyochiAsshukuGakuSonkinsannyuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNoyochiAsshukuGakuSonkinsannyuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNoyochiAsshukuGakuSonkinsannyuNo.IsEllipse = True
        Me.lblNoyochiAsshukuGakuSonkinsannyuNo.Location = New System.Drawing.Point(245, 1136)
        Me.lblNoyochiAsshukuGakuSonkinsannyuNo.Name = "lblNoyochiAsshukuGakuSonkinsannyuNo"
        Me.lblNoyochiAsshukuGakuSonkinsannyuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblNoyochiAsshukuGakuSonkinsannyuNo.TabIndex = 2109
        Me.lblNoyochiAsshukuGakuSonkinsannyuNo.TabStop = False
        Me.lblNoyochiAsshukuGakuSonkinsannyuNo.Text = "29"
        Me.lblNoyochiAsshukuGakuSonkinsannyuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.YokoHankaku
        Me.JalnorexLine49.Location = New System.Drawing.Point(0, 1238)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine49.TabIndex = 2108
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.YokoHankaku
        Me.JalnorexLine48.Location = New System.Drawing.Point(0, 1200)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine48.TabIndex = 2107
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.YokoHankaku
        Me.JalnorexLine47.Location = New System.Drawing.Point(0, 1162)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine47.TabIndex = 2106
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.YokoHankaku
        Me.JalnorexLine39.Location = New System.Drawing.Point(0, 1124)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine39.TabIndex = 2105
        Me.JalnorexLine39.TabStop = False
        '
        'lblNo1
        '
        Me.lblNo1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo1.JustifyFull = True
        Me.lblNo1.Location = New System.Drawing.Point(243, 36)
        Me.lblNo1.Name = "lblNo1"
        Me.lblNo1.Size = New System.Drawing.Size(20, 16)
        Me.lblNo1.TabIndex = 1770
        Me.lblNo1.Text = "①"
        '
        'txt16KariKei
        '
        Me.txt16KariKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt16KariKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt16KariKei.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txt16KariKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt16KariKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt16KariKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt16KariKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txt16KariKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt16KariKei.Location = New System.Drawing.Point(265, 599)
        Me.txt16KariKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt16KariKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt16KariKei.Name = "txt16KariKei"
        Me.txt16KariKei.ReadOnly = True
        Me.txt16KariKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt16KariKei.Size = New System.Drawing.Size(136, 21)
        Me.txt16KariKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt16KariKei.TabIndex = 15
        Me.txt16KariKei.Value = Nothing
        '
        'txt15Shokei
        '
        Me.txt15Shokei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt15Shokei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt15Shokei.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txt15Shokei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt15Shokei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt15Shokei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt15Shokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txt15Shokei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt15Shokei.Location = New System.Drawing.Point(265, 563)
        Me.txt15Shokei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt15Shokei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt15Shokei.Name = "txt15Shokei"
        Me.txt15Shokei.ReadOnly = True
        Me.txt15Shokei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt15Shokei.Size = New System.Drawing.Size(136, 21)
        Me.txt15Shokei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt15Shokei.TabIndex = 14
        Me.txt15Shokei.Value = Nothing
        '
        'txtShotokuTotal
        '
        Me.txtShotokuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShotokuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtShotokuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShotokuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtShotokuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuTotal.Location = New System.Drawing.Point(265, 1384)
        Me.txtShotokuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuTotal.Name = "txtShotokuTotal"
        Me.txtShotokuTotal.ReadOnly = True
        Me.txtShotokuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuTotal.Size = New System.Drawing.Size(136, 21)
        Me.txtShotokuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuTotal.TabIndex = 35
        Me.txtShotokuTotal.Value = Nothing
        '
        'txt27ShotokuKingakuSashihikiKei
        '
        Me.txt27ShotokuKingakuSashihikiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt27ShotokuKingakuSashihikiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt27ShotokuKingakuSashihikiKei.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txt27ShotokuKingakuSashihikiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt27ShotokuKingakuSashihikiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt27ShotokuKingakuSashihikiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt27ShotokuKingakuSashihikiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txt27ShotokuKingakuSashihikiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt27ShotokuKingakuSashihikiKei.Location = New System.Drawing.Point(265, 1018)
        Me.txt27ShotokuKingakuSashihikiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt27ShotokuKingakuSashihikiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt27ShotokuKingakuSashihikiKei.Name = "txt27ShotokuKingakuSashihikiKei"
        Me.txt27ShotokuKingakuSashihikiKei.ReadOnly = True
        Me.txt27ShotokuKingakuSashihikiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt27ShotokuKingakuSashihikiKei.Size = New System.Drawing.Size(136, 21)
        Me.txt27ShotokuKingakuSashihikiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt27ShotokuKingakuSashihikiKei.TabIndex = 26
        Me.txt27ShotokuKingakuSashihikiKei.Value = Nothing
        '
        'txt24ShotokuKingakuSashihikiKei
        '
        Me.txt24ShotokuKingakuSashihikiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt24ShotokuKingakuSashihikiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt24ShotokuKingakuSashihikiKei.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txt24ShotokuKingakuSashihikiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt24ShotokuKingakuSashihikiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt24ShotokuKingakuSashihikiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt24ShotokuKingakuSashihikiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txt24ShotokuKingakuSashihikiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt24ShotokuKingakuSashihikiKei.Location = New System.Drawing.Point(265, 902)
        Me.txt24ShotokuKingakuSashihikiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt24ShotokuKingakuSashihikiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt24ShotokuKingakuSashihikiKei.Name = "txt24ShotokuKingakuSashihikiKei"
        Me.txt24ShotokuKingakuSashihikiKei.ReadOnly = True
        Me.txt24ShotokuKingakuSashihikiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt24ShotokuKingakuSashihikiKei.Size = New System.Drawing.Size(136, 21)
        Me.txt24ShotokuKingakuSashihikiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt24ShotokuKingakuSashihikiKei.TabIndex = 23
        Me.txt24ShotokuKingakuSashihikiKei.Value = Nothing
        '
        'txt23Shokei
        '
        Me.txt23Shokei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt23Shokei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt23Shokei.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txt23Shokei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt23Shokei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt23Shokei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt23Shokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
    End Sub
End Class
