<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsKenzan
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim lblMessage_Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTitle_Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnTotalChkOK = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.lblMessage = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtRiekiTsumitateKishuTsumitateTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtSokeiRyuho = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtCyukanbunKakuteibunGokei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtDoufukenminZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lbDoufukenminZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShichosonminZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShichosonminZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtSagaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblRiekiTsumitateKishu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSokeiRyuho = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblCyukanbunKakuteibu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblCyukanbunKakuteibu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblCyukanbunKakuteibu3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKigou1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKigou2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRiekiTsumitateKish2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKigou3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtRiekiTsumitateSashihikiTsumitateTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblRiekiTsumitateSashi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSokeiRyuho2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRiekiTsumitateSashi2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSagaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtMinoHojinEkikinZogen = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtMinoDofukenEkikinZogen = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtMinoShichosonEkikinZogen = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtMinoHojinEkikinZogenKubun = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtMinoDofukenEkikinZogenKubun = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtMinoShichosonEkikinZogenKubun = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.lblBetuhyou5no1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKubun = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtHojinKakuteiToukiHasseiZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtDofukenKakuteiToukiHasseiZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShichosonKakuteiToukiHasseiZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblBetuhyou5no2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKnpuSagaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKnpuSagaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.btnTotalChkCancel = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.lblKigou4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlKenzan = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        CType(Me.txtRiekiTsumitateKishuTsumitateTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSokeiRyuho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCyukanbunKakuteibunGokei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDoufukenminZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonminZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTsumitateSashihikiTsumitateTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinoHojinEkikinZogen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinoDofukenEkikinZogen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinoShichosonEkikinZogen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinoHojinEkikinZogenKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinoDofukenEkikinZogenKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinoShichosonEkikinZogenKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinKakuteiToukiHasseiZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenKakuteiToukiHasseiZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonKakuteiToukiHasseiZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKnpuSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnTotalChkOK
        '
        Me.btnTotalChkOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnTotalChkOK.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTotalChkOK.Location = New System.Drawing.Point(448, 360)
        Me.btnTotalChkOK.Name = "btnTotalChkOK"
        Me.btnTotalChkOK.Size = New System.Drawing.Size(72, 30)
        Me.btnTotalChkOK.TabIndex = 0
        Me.btnTotalChkOK.Text = "はい"
        Me.btnTotalChkOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblMessage
        '
        lblMessage_Appearance5.ForeColor = System.Drawing.Color.Black
        lblMessage_Appearance5.ForeColorDisabled = System.Drawing.Color.DarkGreen
        lblMessage_Appearance5.TextHAlignAsString = "Left"
        lblMessage_Appearance5.TextVAlignAsString = "Middle"
        Me.lblMessage.Appearance = lblMessage_Appearance5
        Me.lblMessage.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMessage.Location = New System.Drawing.Point(9, 365)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(408, 24)
        Me.lblMessage.TabIndex = 121
        Me.lblMessage.Text = "検算結果が一致しません。再度、入力内容を確認しますか？"
        '
        'lblTitle
        '
        lblTitle_Appearance6.ForeColor = System.Drawing.Color.Black
        lblTitle_Appearance6.ForeColorDisabled = System.Drawing.Color.Green
        lblTitle_Appearance6.TextHAlignAsString = "Left"
        lblTitle_Appearance6.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = lblTitle_Appearance6
        Me.lblTitle.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(232, 25)
        Me.lblTitle.TabIndex = 79
        Me.lblTitle.Text = "検算結果確認画面"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine1.Location = New System.Drawing.Point(8, 40)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(134, 72)
        Me.JalnorexLine1.TabIndex = 122
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine2.Location = New System.Drawing.Point(171, 40)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(134, 72)
        Me.JalnorexLine2.TabIndex = 123
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine3.Location = New System.Drawing.Point(333, 40)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(134, 72)
        Me.JalnorexLine3.TabIndex = 124
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine4.Location = New System.Drawing.Point(334, 136)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(134, 73)
        Me.JalnorexLine4.TabIndex = 125
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine5.Location = New System.Drawing.Point(8, 87)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(134, 1)
        Me.JalnorexLine5.TabIndex = 126
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(171, 87)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(134, 1)
        Me.JalnorexLine6.TabIndex = 127
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine7.Location = New System.Drawing.Point(333, 87)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(134, 1)
        Me.JalnorexLine7.TabIndex = 128
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine8.Location = New System.Drawing.Point(334, 160)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(134, 1)
        Me.JalnorexLine8.TabIndex = 129
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine9.Location = New System.Drawing.Point(334, 184)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(134, 1)
        Me.JalnorexLine9.TabIndex = 130
        Me.JalnorexLine9.TabStop = False
        '
        'txtRiekiTsumitateKishuTsumitateTotal
        '
        Me.txtRiekiTsumitateKishuTsumitateTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiTsumitateKishuTsumitateTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTsumitateKishuTsumitateTotal.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRiekiTsumitateKishuTsumitateTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiTsumitateKishuTsumitateTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTsumitateKishuTsumitateTotal.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTsumitateKishuTsumitateTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTsumitateKishuTsumitateTotal.Location = New System.Drawing.Point(10, 89)
        Me.txtRiekiTsumitateKishuTsumitateTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRiekiTsumitateKishuTsumitateTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRiekiTsumitateKishuTsumitateTotal.Name = "txtRiekiTsumitateKishuTsumitateTotal"
        Me.txtRiekiTsumitateKishuTsumitateTotal.ReadOnly = True
        Me.txtRiekiTsumitateKishuTsumitateTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTsumitateKishuTsumitateTotal.Size = New System.Drawing.Size(130, 21)
        Me.txtRiekiTsumitateKishuTsumitateTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTsumitateKishuTsumitateTotal.TabIndex = 0
        Me.txtRiekiTsumitateKishuTsumitateTotal.TabStop = False
        Me.txtRiekiTsumitateKishuTsumitateTotal.Value = Nothing
        '
        'txtSokeiRyuho
        '
        Me.txtSokeiRyuho.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSokeiRyuho.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSokeiRyuho.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSokeiRyuho.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSokeiRyuho.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtSokeiRyuho.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSokeiRyuho.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtSokeiRyuho.Location = New System.Drawing.Point(173, 89)
        Me.txtSokeiRyuho.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSokeiRyuho.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSokeiRyuho.Name = "txtSokeiRyuho"
        Me.txtSokeiRyuho.ReadOnly = True
        Me.txtSokeiRyuho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSokeiRyuho.Size = New System.Drawing.Size(130, 21)
        Me.txtSokeiRyuho.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSokeiRyuho.TabIndex = 0
        Me.txtSokeiRyuho.TabStop = False
        Me.txtSokeiRyuho.Value = Nothing
        '
        'txtCyukanbunKakuteibunGokei
        '
        Me.txtCyukanbunKakuteibunGokei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCyukanbunKakuteibunGokei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCyukanbunKakuteibunGokei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtCyukanbunKakuteibunGokei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCyukanbunKakuteibunGokei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtCyukanbunKakuteibunGokei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtCyukanbunKakuteibunGokei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtCyukanbunKakuteibunGokei.Location = New System.Drawing.Point(335, 89)
        Me.txtCyukanbunKakuteibunGokei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtCyukanbunKakuteibunGokei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtCyukanbunKakuteibunGokei.Name = "txtCyukanbunKakuteibunGokei"
        Me.txtCyukanbunKakuteibunGokei.ReadOnly = True
        Me.txtCyukanbunKakuteibunGokei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtCyukanbunKakuteibunGokei.Size = New System.Drawing.Size(130, 21)
        Me.txtCyukanbunKakuteibunGokei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtCyukanbunKakuteibunGokei.TabIndex = 0
        Me.txtCyukanbunKakuteibunGokei.TabStop = False
        Me.txtCyukanbunKakuteibunGokei.Value = Nothing
        '
        'lblHojinZei
        '
        Me.lblHojinZei.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZei.JustifyFull = True
        Me.lblHojinZei.Location = New System.Drawing.Point(256, 140)
        Me.lblHojinZei.Name = "lblHojinZei"
        Me.lblHojinZei.Size = New System.Drawing.Size(72, 16)
        Me.lblHojinZei.TabIndex = 137
        Me.lblHojinZei.Text = "法人税"
        '
        'txtHojinZei
        '
        Me.txtHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinZei.Location = New System.Drawing.Point(336, 138)
        Me.txtHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinZei.Name = "txtHojinZei"
        Me.txtHojinZei.ReadOnly = True
        Me.txtHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinZei.Size = New System.Drawing.Size(130, 21)
        Me.txtHojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZei.TabIndex = 0
        Me.txtHojinZei.TabStop = False
        Me.txtHojinZei.Value = Nothing
        '
        'txtDoufukenminZei
        '
        Me.txtDoufukenminZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDoufukenminZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDoufukenminZei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtDoufukenminZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDoufukenminZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtDoufukenminZei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDoufukenminZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtDoufukenminZei.Location = New System.Drawing.Point(336, 162)
        Me.txtDoufukenminZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDoufukenminZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDoufukenminZei.Name = "txtDoufukenminZei"
        Me.txtDoufukenminZei.ReadOnly = True
        Me.txtDoufukenminZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDoufukenminZei.Size = New System.Drawing.Size(130, 21)
        Me.txtDoufukenminZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDoufukenminZei.TabIndex = 0
        Me.txtDoufukenminZei.TabStop = False
        Me.txtDoufukenminZei.Value = Nothing
        '
        'lbDoufukenminZei
        '
        Me.lbDoufukenminZei.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbDoufukenminZei.JustifyFull = True
        Me.lbDoufukenminZei.Location = New System.Drawing.Point(256, 164)
        Me.lbDoufukenminZei.Name = "lbDoufukenminZei"
        Me.lbDoufukenminZei.Size = New System.Drawing.Size(72, 16)
        Me.lbDoufukenminZei.TabIndex = 141
        Me.lbDoufukenminZei.Text = "道府県民税"
        '
        'lblShichosonminZei
        '
        Me.lblShichosonminZei.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShichosonminZei.JustifyFull = True
        Me.lblShichosonminZei.Location = New System.Drawing.Point(256, 188)
        Me.lblShichosonminZei.Name = "lblShichosonminZei"
        Me.lblShichosonminZei.Size = New System.Drawing.Size(72, 16)
        Me.lblShichosonminZei.TabIndex = 143
        Me.lblShichosonminZei.Text = "市町村民税"
        '
        'txtShichosonminZei
        '
        Me.txtShichosonminZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonminZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonminZei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShichosonminZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonminZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShichosonminZei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonminZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShichosonminZei.Location = New System.Drawing.Point(336, 186)
        Me.txtShichosonminZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonminZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonminZei.Name = "txtShichosonminZei"
        Me.txtShichosonminZei.ReadOnly = True
        Me.txtShichosonminZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonminZei.Size = New System.Drawing.Size(130, 21)
        Me.txtShichosonminZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonminZei.TabIndex = 0
        Me.txtShichosonminZei.TabStop = False
        Me.txtShichosonminZei.Value = Nothing
        '
        'txtSagaku
        '
        Me.txtSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSagaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSagaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtSagaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSagaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtSagaku.Location = New System.Drawing.Point(498, 138)
        Me.txtSagaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSagaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSagaku.Name = "txtSagaku"
        Me.txtSagaku.ReadOnly = True
        Me.txtSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSagaku.Size = New System.Drawing.Size(130, 21)
        Me.txtSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSagaku.TabIndex = 0
        Me.txtSagaku.TabStop = False
        Me.txtSagaku.Value = Nothing
        '
        'lblRiekiTsumitateKishu
        '
        Me.lblRiekiTsumitateKishu.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRiekiTsumitateKishu.Location = New System.Drawing.Point(23, 44)
        Me.lblRiekiTsumitateKishu.Name = "lblRiekiTsumitateKishu"
        Me.lblRiekiTsumitateKishu.Size = New System.Drawing.Size(115, 30)
        Me.lblRiekiTsumitateKishu.TabIndex = 144
        Me.lblRiekiTsumitateKishu.Text = "期首現在　　　　　　　　利益積立金合計　"
        '
        'lblSokeiRyuho
        '
        Me.lblSokeiRyuho.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSokeiRyuho.Location = New System.Drawing.Point(200, 44)
        Me.lblSokeiRyuho.Name = "lblSokeiRyuho"
        Me.lblSokeiRyuho.Size = New System.Drawing.Size(96, 27)
        Me.lblSokeiRyuho.TabIndex = 145
        Me.lblSokeiRyuho.Text = "留保所得金額　　　　　　　　　　　　　　　又は欠損金額"
        '
        'lblCyukanbunKakuteibu1
        '
        Me.lblCyukanbunKakuteibu1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCyukanbunKakuteibu1.Location = New System.Drawing.Point(353, 43)
        Me.lblCyukanbunKakuteibu1.Name = "lblCyukanbunKakuteibu1"
        Me.lblCyukanbunKakuteibu1.Size = New System.Drawing.Size(96, 14)
        Me.lblCyukanbunKakuteibu1.TabIndex = 146
        Me.lblCyukanbunKakuteibu1.Text = "中間分、確定分"
        '
        'lblCyukanbunKakuteibu2
        '
        Me.lblCyukanbunKakuteibu2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCyukanbunKakuteibu2.Location = New System.Drawing.Point(352, 57)
        Me.lblCyukanbunKakuteibu2.Name = "lblCyukanbunKakuteibu2"
        Me.lblCyukanbunKakuteibu2.Size = New System.Drawing.Size(99, 14)
        Me.lblCyukanbunKakuteibu2.TabIndex = 189
        Me.lblCyukanbunKakuteibu2.Text = "法人税県市民税"
        '
        'lblCyukanbunKakuteibu3
        '
        Me.lblCyukanbunKakuteibu3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCyukanbunKakuteibu3.Location = New System.Drawing.Point(338, 72)
        Me.lblCyukanbunKakuteibu3.Name = "lblCyukanbunKakuteibu3"
        Me.lblCyukanbunKakuteibu3.Size = New System.Drawing.Size(127, 15)
        Me.lblCyukanbunKakuteibu3.TabIndex = 189
        Me.lblCyukanbunKakuteibu3.Text = "の合計額 別表五（一）"
        '
        'lblKigou1
        '
        Me.lblKigou1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKigou1.Location = New System.Drawing.Point(144, 64)
        Me.lblKigou1.Name = "lblKigou1"
        Me.lblKigou1.Size = New System.Drawing.Size(24, 16)
        Me.lblKigou1.TabIndex = 147
        Me.lblKigou1.Text = "＋"
        '
        'lblKigou2
        '
        Me.lblKigou2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKigou2.Location = New System.Drawing.Point(307, 64)
        Me.lblKigou2.Name = "lblKigou2"
        Me.lblKigou2.Size = New System.Drawing.Size(24, 16)
        Me.lblKigou2.TabIndex = 148
        Me.lblKigou2.Text = "－"
        '
        'lblRiekiTsumitateKish2
        '
        Me.lblRiekiTsumitateKish2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRiekiTsumitateKish2.Location = New System.Drawing.Point(17, 72)
        Me.lblRiekiTsumitateKish2.Name = "lblRiekiTsumitateKish2"
        Me.lblRiekiTsumitateKish2.Size = New System.Drawing.Size(117, 13)
        Me.lblRiekiTsumitateKish2.TabIndex = 150
        Me.lblRiekiTsumitateKish2.Text = "別表五（一） 「31の①」"
        '
        'lblKigou3
        '
        Me.lblKigou3.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKigou3.Location = New System.Drawing.Point(469, 64)
        Me.lblKigou3.Name = "lblKigou3"
        Me.lblKigou3.Size = New System.Drawing.Size(24, 16)
        Me.lblKigou3.TabIndex = 151
        Me.lblKigou3.Text = "＝"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine12.Location = New System.Drawing.Point(496, 40)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(134, 72)
        Me.JalnorexLine12.TabIndex = 152
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine13.Location = New System.Drawing.Point(497, 87)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(132, 1)
        Me.JalnorexLine13.TabIndex = 153
        Me.JalnorexLine13.TabStop = False
        '
        'txtRiekiTsumitateSashihikiTsumitateTotal
        '
        Me.txtRiekiTsumitateSashihikiTsumitateTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiTsumitateSashihikiTsumitateTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTsumitateSashihikiTsumitateTotal.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRiekiTsumitateSashihikiTsumitateTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiTsumitateSashihikiTsumitateTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTsumitateSashihikiTsumitateTotal.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTsumitateSashihikiTsumitateTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTsumitateSashihikiTsumitateTotal.Location = New System.Drawing.Point(498, 89)
        Me.txtRiekiTsumitateSashihikiTsumitateTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRiekiTsumitateSashihikiTsumitateTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRiekiTsumitateSashihikiTsumitateTotal.Name = "txtRiekiTsumitateSashihikiTsumitateTotal"
        Me.txtRiekiTsumitateSashihikiTsumitateTotal.ReadOnly = True
        Me.txtRiekiTsumitateSashihikiTsumitateTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTsumitateSashihikiTsumitateTotal.Size = New System.Drawing.Size(130, 21)
        Me.txtRiekiTsumitateSashihikiTsumitateTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTsumitateSashihikiTsumitateTotal.TabIndex = 0
        Me.txtRiekiTsumitateSashihikiTsumitateTotal.TabStop = False
        Me.txtRiekiTsumitateSashihikiTsumitateTotal.Value = Nothing
        '
        'lblRiekiTsumitateSashi
        '
        Me.lblRiekiTsumitateSashi.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRiekiTsumitateSashi.Location = New System.Drawing.Point(509, 44)
        Me.lblRiekiTsumitateSashi.Name = "lblRiekiTsumitateSashi"
        Me.lblRiekiTsumitateSashi.Size = New System.Drawing.Size(112, 32)
        Me.lblRiekiTsumitateSashi.TabIndex = 155
        Me.lblRiekiTsumitateSashi.Text = "差引翌期首現在　　利益積立金合計"
        '
        'lblSokeiRyuho2
        '
        Me.lblSokeiRyuho2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSokeiRyuho2.Location = New System.Drawing.Point(192, 71)
        Me.lblSokeiRyuho2.Name = "lblSokeiRyuho2"
        Me.lblSokeiRyuho2.Size = New System.Drawing.Size(112, 16)
        Me.lblSokeiRyuho2.TabIndex = 156
        Me.lblSokeiRyuho2.Text = "別表四　「52の②」"
        '
        'lblRiekiTsumitateSashi2
        '
        Me.lblRiekiTsumitateSashi2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRiekiTsumitateSashi2.Location = New System.Drawing.Point(505, 72)
        Me.lblRiekiTsumitateSashi2.Name = "lblRiekiTsumitateSashi2"
        Me.lblRiekiTsumitateSashi2.Size = New System.Drawing.Size(117, 13)
        Me.lblRiekiTsumitateSashi2.TabIndex = 157
        Me.lblRiekiTsumitateSashi2.Text = "別表五（一） 「31の④」"
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine10.Location = New System.Drawing.Point(496, 136)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(134, 25)
        Me.JalnorexLine10.TabIndex = 158
        Me.JalnorexLine10.TabStop = False
        '
        'lblSagaku
        '
        Me.lblSagaku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSagaku.Location = New System.Drawing.Point(474, 136)
        Me.lblSagaku.Name = "lblSagaku"
        Me.lblSagaku.Size = New System.Drawing.Size(20, 33)
        Me.lblSagaku.TabIndex = 159
        Me.lblSagaku.Text = "差額"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine11.Location = New System.Drawing.Point(-16, 216)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(672, 1)
        Me.JalnorexLine11.TabIndex = 161
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine14.Location = New System.Drawing.Point(8, 248)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(296, 97)
        Me.JalnorexLine14.TabIndex = 162
        Me.JalnorexLine14.TabStop = False
        '
        'txtMinoHojinEkikinZogen
        '
        Me.txtMinoHojinEkikinZogen.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMinoHojinEkikinZogen.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMinoHojinEkikinZogen.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtMinoHojinEkikinZogen.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMinoHojinEkikinZogen.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtMinoHojinEkikinZogen.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtMinoHojinEkikinZogen.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtMinoHojinEkikinZogen.Location = New System.Drawing.Point(172, 274)
        Me.txtMinoHojinEkikinZogen.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtMinoHojinEkikinZogen.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtMinoHojinEkikinZogen.Name = "txtMinoHojinEkikinZogen"
        Me.txtMinoHojinEkikinZogen.ReadOnly = True
        Me.txtMinoHojinEkikinZogen.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMinoHojinEkikinZogen.Size = New System.Drawing.Size(130, 21)
        Me.txtMinoHojinEkikinZogen.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtMinoHojinEkikinZogen.TabIndex = 0
        Me.txtMinoHojinEkikinZogen.TabStop = False
        Me.txtMinoHojinEkikinZogen.Value = Nothing
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine15.Location = New System.Drawing.Point(8, 272)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(296, 1)
        Me.JalnorexLine15.TabIndex = 164
        Me.JalnorexLine15.TabStop = False
        '
        'txtMinoDofukenEkikinZogen
        '
        Me.txtMinoDofukenEkikinZogen.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMinoDofukenEkikinZogen.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMinoDofukenEkikinZogen.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtMinoDofukenEkikinZogen.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMinoDofukenEkikinZogen.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtMinoDofukenEkikinZogen.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtMinoDofukenEkikinZogen.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtMinoDofukenEkikinZogen.Location = New System.Drawing.Point(172, 298)
        Me.txtMinoDofukenEkikinZogen.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtMinoDofukenEkikinZogen.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtMinoDofukenEkikinZogen.Name = "txtMinoDofukenEkikinZogen"
        Me.txtMinoDofukenEkikinZogen.ReadOnly = True
        Me.txtMinoDofukenEkikinZogen.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMinoDofukenEkikinZogen.Size = New System.Drawing.Size(130, 21)
        Me.txtMinoDofukenEkikinZogen.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtMinoDofukenEkikinZogen.TabIndex = 0
        Me.txtMinoDofukenEkikinZogen.TabStop = False
        Me.txtMinoDofukenEkikinZogen.Value = Nothing
        '
        'txtMinoShichosonEkikinZogen
        '
        Me.txtMinoShichosonEkikinZogen.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMinoShichosonEkikinZogen.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMinoShichosonEkikinZogen.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtMinoShichosonEkikinZogen.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMinoShichosonEkikinZogen.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtMinoShichosonEkikinZogen.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtMinoShichosonEkikinZogen.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtMinoShichosonEkikinZogen.Location = New System.Drawing.Point(172, 322)
        Me.txtMinoShichosonEkikinZogen.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtMinoShichosonEkikinZogen.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtMinoShichosonEkikinZogen.Name = "txtMinoShichosonEkikinZogen"
        Me.txtMinoShichosonEkikinZogen.ReadOnly = True
        Me.txtMinoShichosonEkikinZogen.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMinoShichosonEkikinZogen.Size = New System.Drawing.Size(130, 21)
        Me.txtMinoShichosonEkikinZogen.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtMinoShichosonEkikinZogen.TabIndex = 0
        Me.txtMinoShichosonEkikinZogen.TabStop = False
        Me.txtMinoShichosonEkikinZogen.Value = Nothing
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(8, 296)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(296, 1)
        Me.JalnorexLine16.TabIndex = 167
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(8, 320)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(296, 1)
        Me.JalnorexLine17.TabIndex = 168
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertial
        Me.JalnorexLine18.Location = New System.Drawing.Point(170, 248)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1, 97)
        Me.JalnorexLine18.TabIndex = 169
        Me.JalnorexLine18.TabStop = False
        '
        'txtMinoHojinEkikinZogenKubun
        '
        Me.txtMinoHojinEkikinZogenKubun.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtMinoHojinEkikinZogenKubun.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMinoHojinEkikinZogenKubun.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtMinoHojinEkikinZogenKubun.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMinoHojinEkikinZogenKubun.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMinoHojinEkikinZogenKubun.Location = New System.Drawing.Point(15, 279)
        Me.txtMinoHojinEkikinZogenKubun.Name = "txtMinoHojinEkikinZogenKubun"
        Me.txtMinoHojinEkikinZogenKubun.ReadOnly = True
        Me.txtMinoHojinEkikinZogenKubun.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMinoHojinEkikinZogenKubun.Size = New System.Drawing.Size(150, 16)
        Me.txtMinoHojinEkikinZogenKubun.TabIndex = 170
        Me.txtMinoHojinEkikinZogenKubun.TabStop = False
        '
        'txtMinoDofukenEkikinZogenKubun
        '
        Me.txtMinoDofukenEkikinZogenKubun.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtMinoDofukenEkikinZogenKubun.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMinoDofukenEkikinZogenKubun.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtMinoDofukenEkikinZogenKubun.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMinoDofukenEkikinZogenKubun.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMinoDofukenEkikinZogenKubun.Location = New System.Drawing.Point(15, 303)
        Me.txtMinoDofukenEkikinZogenKubun.Name = "txtMinoDofukenEkikinZogenKubun"
        Me.txtMinoDofukenEkikinZogenKubun.ReadOnly = True
        Me.txtMinoDofukenEkikinZogenKubun.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMinoDofukenEkikinZogenKubun.Size = New System.Drawing.Size(150, 16)
        Me.txtMinoDofukenEkikinZogenKubun.TabIndex = 171
        Me.txtMinoDofukenEkikinZogenKubun.TabStop = False
        '
        'txtMinoShichosonEkikinZogenKubun
        '
        Me.txtMinoShichosonEkikinZogenKubun.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtMinoShichosonEkikinZogenKubun.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMinoShichosonEkikinZogenKubun.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtMinoShichosonEkikinZogenKubun.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMinoShichosonEkikinZogenKubun.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMinoShichosonEkikinZogenKubun.Location = New System.Drawing.Point(15, 327)
        Me.txtMinoShichosonEkikinZogenKubun.Name = "txtMinoShichosonEkikinZogenKubun"
        Me.txtMinoShichosonEkikinZogenKubun.ReadOnly = True
        Me.txtMinoShichosonEkikinZogenKubun.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMinoShichosonEkikinZogenKubun.Size = New System.Drawing.Size(150, 16)
        Me.txtMinoShichosonEkikinZogenKubun.TabIndex = 172
        Me.txtMinoShichosonEkikinZogenKubun.TabStop = False
        '
        'lblBetuhyou5no1
        '
        Me.lblBetuhyou5no1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBetuhyou5no1.JustifyFull = True
        Me.lblBetuhyou5no1.Location = New System.Drawing.Point(184, 256)
        Me.lblBetuhyou5no1.Name = "lblBetuhyou5no1"
        Me.lblBetuhyou5no1.Size = New System.Drawing.Size(104, 16)
        Me.lblBetuhyou5no1.TabIndex = 173
        Me.lblBetuhyou5no1.Text = "別表五（一）"
        '
        'lblKubun
        '
        Me.lblKubun.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKubun.JustifyFull = True
        Me.lblKubun.Location = New System.Drawing.Point(40, 256)
        Me.lblKubun.Name = "lblKubun"
        Me.lblKubun.Size = New System.Drawing.Size(88, 16)
        Me.lblKubun.TabIndex = 174
        Me.lblKubun.Text = "区分"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine21.Location = New System.Drawing.Point(336, 248)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(134, 97)
        Me.JalnorexLine21.TabIndex = 178
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine20.Location = New System.Drawing.Point(336, 272)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(134, 1)
        Me.JalnorexLine20.TabIndex = 179
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine19.Location = New System.Drawing.Point(336, 320)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(134, 1)
        Me.JalnorexLine19.TabIndex = 180
        Me.JalnorexLine19.TabStop = False
        '
        'txtHojinKakuteiToukiHasseiZei
        '
        Me.txtHojinKakuteiToukiHasseiZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinKakuteiToukiHasseiZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinKakuteiToukiHasseiZei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinKakuteiToukiHasseiZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinKakuteiToukiHasseiZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinKakuteiToukiHasseiZei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinKakuteiToukiHasseiZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinKakuteiToukiHasseiZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinKakuteiToukiHasseiZei.Location = New System.Drawing.Point(338, 274)
        Me.txtHojinKakuteiToukiHasseiZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinKakuteiToukiHasseiZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinKakuteiToukiHasseiZei.Name = "txtHojinKakuteiToukiHasseiZei"
        Me.txtHojinKakuteiToukiHasseiZei.ReadOnly = True
        Me.txtHojinKakuteiToukiHasseiZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinKakuteiToukiHasseiZei.Size = New System.Drawing.Size(130, 21)
        Me.txtHojinKakuteiToukiHasseiZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinKakuteiToukiHasseiZei.TabIndex = 0
        Me.txtHojinKakuteiToukiHasseiZei.TabStop = False
        Me.txtHojinKakuteiToukiHasseiZei.Value = Nothing
        '
        'txtDofukenKakuteiToukiHasseiZei
        '
        Me.txtDofukenKakuteiToukiHasseiZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenKakuteiToukiHasseiZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenKakuteiToukiHasseiZei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtDofukenKakuteiToukiHasseiZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenKakuteiToukiHasseiZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtDofukenKakuteiToukiHasseiZei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKakuteiToukiHasseiZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenKakuteiToukiHasseiZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtDofukenKakuteiToukiHasseiZei.Location = New System.Drawing.Point(338, 298)
        Me.txtDofukenKakuteiToukiHasseiZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenKakuteiToukiHasseiZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenKakuteiToukiHasseiZei.Name = "txtDofukenKakuteiToukiHasseiZei"
        Me.txtDofukenKakuteiToukiHasseiZei.ReadOnly = True
        Me.txtDofukenKakuteiToukiHasseiZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenKakuteiToukiHasseiZei.Size = New System.Drawing.Size(130, 21)
        Me.txtDofukenKakuteiToukiHasseiZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKakuteiToukiHasseiZei.TabIndex = 0
        Me.txtDofukenKakuteiToukiHasseiZei.TabStop = False
        Me.txtDofukenKakuteiToukiHasseiZei.Value = Nothing
        '
        'txtShichosonKakuteiToukiHasseiZei
        '
        Me.txtShichosonKakuteiToukiHasseiZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonKakuteiToukiHasseiZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonKakuteiToukiHasseiZei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShichosonKakuteiToukiHasseiZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonKakuteiToukiHasseiZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShichosonKakuteiToukiHasseiZei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonKakuteiToukiHasseiZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonKakuteiToukiHasseiZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShichosonKakuteiToukiHasseiZei.Location = New System.Drawing.Point(338, 322)
        Me.txtShichosonKakuteiToukiHasseiZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonKakuteiToukiHasseiZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonKakuteiToukiHasseiZei.Name = "txtShichosonKakuteiToukiHasseiZei"
        Me.txtShichosonKakuteiToukiHasseiZei.ReadOnly = True
        Me.txtShichosonKakuteiToukiHasseiZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonKakuteiToukiHasseiZei.Size = New System.Drawing.Size(130, 21)
        Me.txtShichosonKakuteiToukiHasseiZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonKakuteiToukiHasseiZei.TabIndex = 0
        Me.txtShichosonKakuteiToukiHasseiZei.TabStop = False
        Me.txtShichosonKakuteiToukiHasseiZei.Value = Nothing
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine22.Location = New System.Drawing.Point(336, 296)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(134, 1)
        Me.JalnorexLine22.TabIndex = 181
        Me.JalnorexLine22.TabStop = False
        '
        'lblBetuhyou5no2
        '
        Me.lblBetuhyou5no2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBetuhyou5no2.JustifyFull = True
        Me.lblBetuhyou5no2.Location = New System.Drawing.Point(352, 256)
        Me.lblBetuhyou5no2.Name = "lblBetuhyou5no2"
        Me.lblBetuhyou5no2.Size = New System.Drawing.Size(104, 16)
        Me.lblBetuhyou5no2.TabIndex = 182
        Me.lblBetuhyou5no2.Text = "別表五（二）"
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine23.Location = New System.Drawing.Point(496, 248)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(134, 49)
        Me.JalnorexLine23.TabIndex = 183
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine24.Location = New System.Drawing.Point(496, 272)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(134, 1)
        Me.JalnorexLine24.TabIndex = 184
        Me.JalnorexLine24.TabStop = False
        '
        'txtKnpuSagaku
        '
        Me.txtKnpuSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKnpuSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKnpuSagaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKnpuSagaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKnpuSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKnpuSagaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKnpuSagaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKnpuSagaku.Location = New System.Drawing.Point(498, 274)
        Me.txtKnpuSagaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKnpuSagaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKnpuSagaku.Name = "txtKnpuSagaku"
        Me.txtKnpuSagaku.ReadOnly = True
        Me.txtKnpuSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKnpuSagaku.Size = New System.Drawing.Size(130, 21)
        Me.txtKnpuSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKnpuSagaku.TabIndex = 0
        Me.txtKnpuSagaku.TabStop = False
        Me.txtKnpuSagaku.Value = Nothing
        '
        'lblKnpuSagaku
        '
        Me.lblKnpuSagaku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKnpuSagaku.JustifyFull = True
        Me.lblKnpuSagaku.Location = New System.Drawing.Point(529, 256)
        Me.lblKnpuSagaku.Name = "lblKnpuSagaku"
        Me.lblKnpuSagaku.Size = New System.Drawing.Size(61, 16)
        Me.lblKnpuSagaku.TabIndex = 186
        Me.lblKnpuSagaku.Text = "差額"
        '
        'btnTotalChkCancel
        '
        Me.btnTotalChkCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnTotalChkCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTotalChkCancel.Location = New System.Drawing.Point(536, 360)
        Me.btnTotalChkCancel.Name = "btnTotalChkCancel"
        Me.btnTotalChkCancel.Size = New System.Drawing.Size(72, 30)
        Me.btnTotalChkCancel.TabIndex = 1
        Me.btnTotalChkCancel.Text = "いいえ"
        Me.btnTotalChkCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblKigou4
        '
        Me.lblKigou4.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKigou4.Location = New System.Drawing.Point(308, 288)
        Me.lblKigou4.Name = "lblKigou4"
        Me.lblKigou4.Size = New System.Drawing.Size(24, 16)
        Me.lblKigou4.TabIndex = 187
        Me.lblKigou4.Text = "＝"
        '
        'pnlKenzan
        '
        Me.pnlKenzan.Location = New System.Drawing.Point(0, 0)
        Me.pnlKenzan.Name = "pnlKenzan"
        Me.pnlKenzan.Size = New System.Drawing.Size(656, 392)
        Me.pnlKenzan.TabIndex = 188
        '
        'frmHtsKenzan
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(656, 392)
        Me.Controls.Add(Me.lblCyukanbunKakuteibu3)
        Me.Controls.Add(Me.lblKigou4)
        Me.Controls.Add(Me.lblKnpuSagaku)
        Me.Controls.Add(Me.txtKnpuSagaku)
        Me.Controls.Add(Me.JalnorexLine24)
        Me.Controls.Add(Me.JalnorexLine23)
        Me.Controls.Add(Me.lblBetuhyou5no2)
        Me.Controls.Add(Me.JalnorexLine22)
        Me.Controls.Add(Me.txtShichosonKakuteiToukiHasseiZei)
        Me.Controls.Add(Me.txtDofukenKakuteiToukiHasseiZei)
        Me.Controls.Add(Me.txtHojinKakuteiToukiHasseiZei)
        Me.Controls.Add(Me.JalnorexLine19)
        Me.Controls.Add(Me.JalnorexLine20)
        Me.Controls.Add(Me.JalnorexLine21)
        Me.Controls.Add(Me.lblKubun)
        Me.Controls.Add(Me.lblBetuhyou5no1)
        Me.Controls.Add(Me.txtMinoShichosonEkikinZogenKubun)
        Me.Controls.Add(Me.txtMinoDofukenEkikinZogenKubun)
        Me.Controls.Add(Me.txtMinoHojinEkikinZogenKubun)
        Me.Controls.Add(Me.JalnorexLine18)
        Me.Controls.Add(Me.JalnorexLine17)
        Me.Controls.Add(Me.JalnorexLine16)
        Me.Controls.Add(Me.txtMinoShichosonEkikinZogen)
        Me.Controls.Add(Me.txtMinoDofukenEkikinZogen)
        Me.Controls.Add(Me.JalnorexLine15)
        Me.Controls.Add(Me.txtMinoHojinEkikinZogen)
        Me.Controls.Add(Me.JalnorexLine14)
        Me.Controls.Add(Me.JalnorexLine11)
        Me.Controls.Add(Me.lblSagaku)
        Me.Controls.Add(Me.txtSagaku)
        Me.Controls.Add(Me.JalnorexLine10)
        Me.Controls.Add(Me.lblRiekiTsumitateSashi2)
        Me.Controls.Add(Me.lblSokeiRyuho2)
        Me.Controls.Add(Me.lblRiekiTsumitateSashi)
        Me.Controls.Add(Me.txtRiekiTsumitateSashihikiTsumitateTotal)
        Me.Controls.Add(Me.JalnorexLine13)
        Me.Controls.Add(Me.JalnorexLine12)
        Me.Controls.Add(Me.lblKigou3)
        Me.Controls.Add(Me.lblRiekiTsumitateKish2)
        Me.Controls.Add(Me.lblKigou2)
        Me.Controls.Add(Me.lblKigou1)
        Me.Controls.Add(Me.lblCyukanbunKakuteibu1)
        Me.Controls.Add(Me.lblCyukanbunKakuteibu2)
        Me.Controls.Add(Me.lblSokeiRyuho)
        Me.Controls.Add(Me.lblRiekiTsumitateKishu)
        Me.Controls.Add(Me.txtShichosonminZei)
        Me.Controls.Add(Me.lblShichosonminZei)
        Me.Controls.Add(Me.lbDoufukenminZei)
        Me.Controls.Add(Me.txtDoufukenminZei)
        Me.Controls.Add(Me.txtHojinZei)
        Me.Controls.Add(Me.lblHojinZei)
        Me.Controls.Add(Me.txtCyukanbunKakuteibunGokei)
        Me.Controls.Add(Me.txtSokeiRyuho)
        Me.Controls.Add(Me.txtRiekiTsumitateKishuTsumitateTotal)
        Me.Controls.Add(Me.JalnorexLine9)
        Me.Controls.Add(Me.JalnorexLine8)
        Me.Controls.Add(Me.JalnorexLine7)
        Me.Controls.Add(Me.JalnorexLine6)
        Me.Controls.Add(Me.JalnorexLine5)
        Me.Controls.Add(Me.JalnorexLine4)
        Me.Controls.Add(Me.JalnorexLine3)
        Me.Controls.Add(Me.JalnorexLine2)
        Me.Controls.Add(Me.JalnorexLine1)
        Me.Controls.Add(Me.btnTotalChkCancel)
        Me.Controls.Add(Me.btnTotalChkOK)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.pnlKenzan)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IsModalDialog = True
        Me.Name = "frmHtsKenzan"
        Me.Text = "検算結果確認画面"
        CType(Me.txtRiekiTsumitateKishuTsumitateTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSokeiRyuho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCyukanbunKakuteibunGokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDoufukenminZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonminZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTsumitateSashihikiTsumitateTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinoHojinEkikinZogen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinoDofukenEkikinZogen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinoShichosonEkikinZogen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinoHojinEkikinZogenKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinoDofukenEkikinZogenKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinoShichosonEkikinZogenKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinKakuteiToukiHasseiZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenKakuteiToukiHasseiZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonKakuteiToukiHasseiZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKnpuSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnTotalChkOK As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents lblMessage As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKigou1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKigou2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine12 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents btnTotalChkCancel As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents txtRiekiTsumitateKishuTsumitateTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSokeiRyuho As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtCyukanbunKakuteibunGokei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblHojinZei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtHojinZei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDoufukenminZei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lbDoufukenminZei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShichosonminZei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtShichosonminZei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSagaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblRiekiTsumitateKishu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSokeiRyuho As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblCyukanbunKakuteibu1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblCyukanbunKakuteibu2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblCyukanbunKakuteibu3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRiekiTsumitateKish2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKigou3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtRiekiTsumitateSashihikiTsumitateTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblRiekiTsumitateSashi As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSokeiRyuho2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRiekiTsumitateSashi2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSagaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtMinoHojinEkikinZogen As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtMinoDofukenEkikinZogen As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtMinoShichosonEkikinZogen As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblBetuhyou5no1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKubun As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtHojinKakuteiToukiHasseiZei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDofukenKakuteiToukiHasseiZei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShichosonKakuteiToukiHasseiZei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblBetuhyou5no2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKnpuSagaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKnpuSagaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKigou4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlKenzan As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents txtMinoHojinEkikinZogenKubun As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtMinoDofukenEkikinZogenKubun As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtMinoShichosonEkikinZogenKubun As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor

End Class
