<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsC06RitsuHyoji
    Inherits frmHtsChihozeiZeritsuHyojiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtDai5goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblDai5goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine9 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblDai4goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine7 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblDai3goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtDai4goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDai3goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDai2goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtDai1goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblDai2goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblDai1goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuKenKintoJoken As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuKenKintoTani As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuKenKinto As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuKenHojin As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents shtZeiritsuGaikeiGai As Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents shtZeiritsuGaikei As Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents lblZeiritsuGaikeiGai As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuGaikei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents shtZeiritsuKenHojin As Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim _ShtZeiritsuData As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsC06RitsuHyoji))
        Dim _ShtZeiritsuData1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection
        Dim _ShtZeiritsuData2 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtDai5goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblDai5goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblDai4goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblDai3goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtDai4goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDai3goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDai2goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtDai1goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblDai2goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDai1goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeiritsuKenKintoJoken = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeiritsuKenKintoTani = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeiritsuKenKinto = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeiritsuKenHojin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.shtZeiritsuGaikeiGai = New Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx
        Me.shtZeiritsuGaikei = New Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx
        Me.lblZeiritsuGaikeiGai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeiritsuGaikei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.shtZeiritsuKenHojin = New Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        CType(Me.txtDai5goZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai4goZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai3goZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai2goZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai1goZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shtZeiritsuGaikeiGai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shtZeiritsuGaikei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shtZeiritsuKenHojin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Text = "都道府県　税率表示"
        '
        'lblShikuchosonName
        '
        Me.lblShikuchosonName.Visible = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(347, 215)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 53)
        Me.JalnorexLine8.TabIndex = 15
        Me.JalnorexLine8.TabStop = False
        '
        'txtDai5goZeiritsu
        '
        Me.txtDai5goZeiritsu.BackColor = System.Drawing.SystemColors.Control
        Me.txtDai5goZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai5goZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.SetEmpty
        Me.txtDai5goZeiritsu.DisabledBackColor = System.Drawing.SystemColors.ControlLight
        Me.txtDai5goZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtDai5goZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOuter, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtDai5goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai5goZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtDai5goZeiritsu.Location = New System.Drawing.Point(349, 241)
        Me.txtDai5goZeiritsu.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtDai5goZeiritsu.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtDai5goZeiritsu.Name = "txtDai5goZeiritsu"
        Me.txtDai5goZeiritsu.ReadOnly = True
        Me.txtDai5goZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrevious})
        Me.txtDai5goZeiritsu.Size = New System.Drawing.Size(78, 24)
        Me.txtDai5goZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftOuter, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtDai5goZeiritsu.TabIndex = 23
        Me.txtDai5goZeiritsu.TabStop = False
        Me.txtDai5goZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDai5goZeiritsu.Value = Nothing
        '
        'lblDai5goZeiritsu
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblDai5goZeiritsu.Appearance = appearance2
        Me.lblDai5goZeiritsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai5goZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDai5goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai5goZeiritsu.Location = New System.Drawing.Point(347, 215)
        Me.lblDai5goZeiritsu.Name = "lblDai5goZeiritsu"
        Me.lblDai5goZeiritsu.Size = New System.Drawing.Size(82, 24)
        Me.lblDai5goZeiritsu.TabIndex = 16
        Me.lblDai5goZeiritsu.Text = "⑤"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(266, 215)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 53)
        Me.JalnorexLine9.TabIndex = 13
        Me.JalnorexLine9.TabStop = False
        '
        'lblDai4goZeiritsu
        '
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblDai4goZeiritsu.Appearance = appearance3
        Me.lblDai4goZeiritsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai4goZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDai4goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai4goZeiritsu.Location = New System.Drawing.Point(266, 215)
        Me.lblDai4goZeiritsu.Name = "lblDai4goZeiritsu"
        Me.lblDai4goZeiritsu.Size = New System.Drawing.Size(82, 24)
        Me.lblDai4goZeiritsu.TabIndex = 14
        Me.lblDai4goZeiritsu.Text = "④"
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(185, 215)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 53)
        Me.JalnorexLine7.TabIndex = 11
        Me.JalnorexLine7.TabStop = False
        '
        'lblDai3goZeiritsu
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblDai3goZeiritsu.Appearance = appearance4
        Me.lblDai3goZeiritsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai3goZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDai3goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai3goZeiritsu.Location = New System.Drawing.Point(185, 215)
        Me.lblDai3goZeiritsu.Name = "lblDai3goZeiritsu"
        Me.lblDai3goZeiritsu.Size = New System.Drawing.Size(82, 24)
        Me.lblDai3goZeiritsu.TabIndex = 12
        Me.lblDai3goZeiritsu.Text = "③"
        '
        'txtDai4goZeiritsu
        '
        Me.txtDai4goZeiritsu.BackColor = System.Drawing.SystemColors.Control
        Me.txtDai4goZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai4goZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.SetEmpty
        Me.txtDai4goZeiritsu.DisabledBackColor = System.Drawing.SystemColors.ControlLight
        Me.txtDai4goZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtDai4goZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOuter, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtDai4goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai4goZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtDai4goZeiritsu.Location = New System.Drawing.Point(268, 241)
        Me.txtDai4goZeiritsu.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtDai4goZeiritsu.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtDai4goZeiritsu.Name = "txtDai4goZeiritsu"
        Me.txtDai4goZeiritsu.ReadOnly = True
        Me.txtDai4goZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrevious})
        Me.txtDai4goZeiritsu.Size = New System.Drawing.Size(78, 24)
        Me.txtDai4goZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftOuter, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtDai4goZeiritsu.TabIndex = 22
        Me.txtDai4goZeiritsu.TabStop = False
        Me.txtDai4goZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDai4goZeiritsu.Value = Nothing
        '
        'txtDai3goZeiritsu
        '
        Me.txtDai3goZeiritsu.BackColor = System.Drawing.SystemColors.Control
        Me.txtDai3goZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai3goZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.SetEmpty
        Me.txtDai3goZeiritsu.DisabledBackColor = System.Drawing.SystemColors.ControlLight
        Me.txtDai3goZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtDai3goZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOuter, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtDai3goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai3goZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtDai3goZeiritsu.Location = New System.Drawing.Point(187, 241)
        Me.txtDai3goZeiritsu.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtDai3goZeiritsu.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtDai3goZeiritsu.Name = "txtDai3goZeiritsu"
        Me.txtDai3goZeiritsu.ReadOnly = True
        Me.txtDai3goZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrevious})
        Me.txtDai3goZeiritsu.Size = New System.Drawing.Size(78, 24)
        Me.txtDai3goZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftOuter, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtDai3goZeiritsu.TabIndex = 21
        Me.txtDai3goZeiritsu.TabStop = False
        Me.txtDai3goZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDai3goZeiritsu.Value = Nothing
        '
        'txtDai2goZeiritsu
        '
        Me.txtDai2goZeiritsu.BackColor = System.Drawing.SystemColors.Control
        Me.txtDai2goZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai2goZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.SetEmpty
        Me.txtDai2goZeiritsu.DisabledBackColor = System.Drawing.SystemColors.ControlLight
        Me.txtDai2goZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtDai2goZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOuter, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtDai2goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai2goZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtDai2goZeiritsu.Location = New System.Drawing.Point(106, 241)
        Me.txtDai2goZeiritsu.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtDai2goZeiritsu.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtDai2goZeiritsu.Name = "txtDai2goZeiritsu"
        Me.txtDai2goZeiritsu.ReadOnly = True
        Me.txtDai2goZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrevious})
        Me.txtDai2goZeiritsu.Size = New System.Drawing.Size(78, 24)
        Me.txtDai2goZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftOuter, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtDai2goZeiritsu.TabIndex = 20
        Me.txtDai2goZeiritsu.TabStop = False
        Me.txtDai2goZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDai2goZeiritsu.Value = Nothing
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(104, 215)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 53)
        Me.JalnorexLine5.TabIndex = 7
        Me.JalnorexLine5.TabStop = False
        '
        'txtDai1goZeiritsu
        '
        Me.txtDai1goZeiritsu.BackColor = System.Drawing.SystemColors.Control
        Me.txtDai1goZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai1goZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.SetEmpty
        Me.txtDai1goZeiritsu.DisabledBackColor = System.Drawing.SystemColors.ControlLight
        Me.txtDai1goZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtDai1goZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOuter, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtDai1goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai1goZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtDai1goZeiritsu.Location = New System.Drawing.Point(25, 241)
        Me.txtDai1goZeiritsu.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtDai1goZeiritsu.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtDai1goZeiritsu.Name = "txtDai1goZeiritsu"
        Me.txtDai1goZeiritsu.ReadOnly = True
        Me.txtDai1goZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabNext, GrapeCity.Win.Input.KeyActions.TabPrevious})
        Me.txtDai1goZeiritsu.Size = New System.Drawing.Size(78, 24)
        Me.txtDai1goZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftOuter, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtDai1goZeiritsu.TabIndex = 19
        Me.txtDai1goZeiritsu.TabStop = False
        Me.txtDai1goZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDai1goZeiritsu.Value = Nothing
        '
        'lblDai2goZeiritsu
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblDai2goZeiritsu.Appearance = appearance5
        Me.lblDai2goZeiritsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai2goZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDai2goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai2goZeiritsu.Location = New System.Drawing.Point(104, 215)
        Me.lblDai2goZeiritsu.Name = "lblDai2goZeiritsu"
        Me.lblDai2goZeiritsu.Size = New System.Drawing.Size(82, 24)
        Me.lblDai2goZeiritsu.TabIndex = 10
        Me.lblDai2goZeiritsu.Text = "②"
        '
        'lblDai1goZeiritsu
        '
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblDai1goZeiritsu.Appearance = appearance1
        Me.lblDai1goZeiritsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai1goZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDai1goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai1goZeiritsu.Location = New System.Drawing.Point(23, 215)
        Me.lblDai1goZeiritsu.Name = "lblDai1goZeiritsu"
        Me.lblDai1goZeiritsu.Size = New System.Drawing.Size(82, 24)
        Me.lblDai1goZeiritsu.TabIndex = 9
        Me.lblDai1goZeiritsu.Text = "①"
        '
        'lblZeiritsuKenKintoJoken
        '
        Me.lblZeiritsuKenKintoJoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuKenKintoJoken.Location = New System.Drawing.Point(491, 215)
        Me.lblZeiritsuKenKintoJoken.Name = "lblZeiritsuKenKintoJoken"
        Me.lblZeiritsuKenKintoJoken.Size = New System.Drawing.Size(511, 80)
        Me.lblZeiritsuKenKintoJoken.TabIndex = 24
        Me.lblZeiritsuKenKintoJoken.Text = "①資本金等の額が1,000万円以下、公益法人等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "②資本金等の額が1,000万円超～1億円以下" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "③資本金等の額が1億円超～10億円以下" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "④資本金等の額が10億円超～50億円以下" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "⑤資本金等の額が50億円超" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblZeiritsuKenKintoTani
        '
        Me.lblZeiritsuKenKintoTani.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuKenKintoTani.Location = New System.Drawing.Point(85, 195)
        Me.lblZeiritsuKenKintoTani.Name = "lblZeiritsuKenKintoTani"
        Me.lblZeiritsuKenKintoTani.Size = New System.Drawing.Size(111, 23)
        Me.lblZeiritsuKenKintoTani.TabIndex = 5
        Me.lblZeiritsuKenKintoTani.Text = "（単位：円）"
        '
        'lblZeiritsuKenKinto
        '
        Me.lblZeiritsuKenKinto.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuKenKinto.Location = New System.Drawing.Point(21, 195)
        Me.lblZeiritsuKenKinto.Name = "lblZeiritsuKenKinto"
        Me.lblZeiritsuKenKinto.Size = New System.Drawing.Size(111, 23)
        Me.lblZeiritsuKenKinto.TabIndex = 4
        Me.lblZeiritsuKenKinto.Text = "均等割"
        '
        'lblZeiritsuKenHojin
        '
        Me.lblZeiritsuKenHojin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuKenHojin.Location = New System.Drawing.Point(21, 73)
        Me.lblZeiritsuKenHojin.Name = "lblZeiritsuKenHojin"
        Me.lblZeiritsuKenHojin.Size = New System.Drawing.Size(111, 23)
        Me.lblZeiritsuKenHojin.TabIndex = 2
        Me.lblZeiritsuKenHojin.Text = "法人税割"
        '
        'shtZeiritsuGaikeiGai
        '
        Me.shtZeiritsuGaikeiGai.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.shtZeiritsuGaikeiGai.ColumnHeaders.Highlight = False
        Me.shtZeiritsuGaikeiGai.CustomToolTipInfo = _ShtZeiritsuData
        Me.shtZeiritsuGaikeiGai.Data = CType(resources.GetObject("shtZeiritsuGaikeiGai.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.shtZeiritsuGaikeiGai.EditType = GrapeCity.Win.ElTabelle.EditType.Drop
        Me.shtZeiritsuGaikeiGai.ExitOnArrows = True
        Me.shtZeiritsuGaikeiGai.KeepHighlighted = False
        Me.shtZeiritsuGaikeiGai.Location = New System.Drawing.Point(22, 306)
        Me.shtZeiritsuGaikeiGai.Name = "shtZeiritsuGaikeiGai"
        Me.shtZeiritsuGaikeiGai.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.shtZeiritsuGaikeiGai.RowHeaders.Highlight = False
        Me.shtZeiritsuGaikeiGai.Size = New System.Drawing.Size(1052, 136)
        Me.shtZeiritsuGaikeiGai.TabIndex = 27
        Me.shtZeiritsuGaikeiGai.TabStop = False
        Me.shtZeiritsuGaikeiGai.Text = "JalnorexMultiRowSheetEx1"
        Me.shtZeiritsuGaikeiGai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'shtZeiritsuGaikei
        '
        Me.shtZeiritsuGaikei.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.shtZeiritsuGaikei.ColumnHeaders.Highlight = False
        Me.shtZeiritsuGaikei.CustomToolTipInfo = _ShtZeiritsuData1
        Me.shtZeiritsuGaikei.Data = CType(resources.GetObject("shtZeiritsuGaikei.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.shtZeiritsuGaikei.EditType = GrapeCity.Win.ElTabelle.EditType.Drop
        Me.shtZeiritsuGaikei.ExitOnArrows = True
        Me.shtZeiritsuGaikei.KeepHighlighted = False
        Me.shtZeiritsuGaikei.Location = New System.Drawing.Point(22, 489)
        Me.shtZeiritsuGaikei.Name = "shtZeiritsuGaikei"
        Me.shtZeiritsuGaikei.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.shtZeiritsuGaikei.RowHeaders.Highlight = False
        Me.shtZeiritsuGaikei.Size = New System.Drawing.Size(1008, 114)
        Me.shtZeiritsuGaikei.TabIndex = 29
        Me.shtZeiritsuGaikei.TabStop = False
        Me.shtZeiritsuGaikei.Text = "JalnorexMultiRowSheetEx2"
        Me.shtZeiritsuGaikei.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblZeiritsuGaikeiGai
        '
        Me.lblZeiritsuGaikeiGai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuGaikeiGai.Location = New System.Drawing.Point(21, 465)
        Me.lblZeiritsuGaikeiGai.Name = "lblZeiritsuGaikeiGai"
        Me.lblZeiritsuGaikeiGai.Size = New System.Drawing.Size(240, 23)
        Me.lblZeiritsuGaikeiGai.TabIndex = 26
        Me.lblZeiritsuGaikeiGai.Text = "事業税　外形標準課税対象"
        '
        'lblZeiritsuGaikei
        '
        Me.lblZeiritsuGaikei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuGaikei.Location = New System.Drawing.Point(21, 283)
        Me.lblZeiritsuGaikei.Name = "lblZeiritsuGaikei"
        Me.lblZeiritsuGaikei.Size = New System.Drawing.Size(240, 23)
        Me.lblZeiritsuGaikei.TabIndex = 28
        Me.lblZeiritsuGaikei.Text = "事業税　外形標準課税以外"
        '
        'shtZeiritsuKenHojin
        '
        Me.shtZeiritsuKenHojin.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.shtZeiritsuKenHojin.ColumnHeaders.Highlight = False
        Me.shtZeiritsuKenHojin.CustomToolTipInfo = _ShtZeiritsuData2
        Me.shtZeiritsuKenHojin.Data = CType(resources.GetObject("shtZeiritsuKenHojin.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.shtZeiritsuKenHojin.EditType = GrapeCity.Win.ElTabelle.EditType.Drop
        Me.shtZeiritsuKenHojin.ExitOnArrows = True
        Me.shtZeiritsuKenHojin.KeepHighlighted = False
        Me.shtZeiritsuKenHojin.Location = New System.Drawing.Point(22, 94)
        Me.shtZeiritsuKenHojin.Name = "shtZeiritsuKenHojin"
        Me.shtZeiritsuKenHojin.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.shtZeiritsuKenHojin.RowHeaders.Highlight = False
        Me.shtZeiritsuKenHojin.Size = New System.Drawing.Size(658, 79)
        Me.shtZeiritsuKenHojin.TabIndex = 3
        Me.shtZeiritsuKenHojin.TabStop = False
        Me.shtZeiritsuKenHojin.Text = "JalnorexMultiRowSheetEx3"
        Me.shtZeiritsuKenHojin.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine1.Location = New System.Drawing.Point(428, 215)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(1, 53)
        Me.JalnorexLine1.TabIndex = 17
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine2.Location = New System.Drawing.Point(23, 215)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 53)
        Me.JalnorexLine2.TabIndex = 8
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.Location = New System.Drawing.Point(23, 267)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(406, 1)
        Me.JalnorexLine3.TabIndex = 25
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine4.Location = New System.Drawing.Point(23, 238)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(406, 1)
        Me.JalnorexLine4.TabIndex = 18
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(23, 215)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(406, 1)
        Me.JalnorexLine6.TabIndex = 6
        Me.JalnorexLine6.TabStop = False
        '
        'frmHtsC06RitsuHyoji
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1084, 772)
        Me.Controls.Add(Me.JalnorexLine6)
        Me.Controls.Add(Me.JalnorexLine4)
        Me.Controls.Add(Me.JalnorexLine9)
        Me.Controls.Add(Me.JalnorexLine8)
        Me.Controls.Add(Me.JalnorexLine7)
        Me.Controls.Add(Me.JalnorexLine5)
        Me.Controls.Add(Me.JalnorexLine1)
        Me.Controls.Add(Me.JalnorexLine2)
        Me.Controls.Add(Me.JalnorexLine3)
        Me.Controls.Add(Me.lblDai3goZeiritsu)
        Me.Controls.Add(Me.lblDai2goZeiritsu)
        Me.Controls.Add(Me.lblDai1goZeiritsu)
        Me.Controls.Add(Me.shtZeiritsuKenHojin)
        Me.Controls.Add(Me.lblZeiritsuKenKintoTani)
        Me.Controls.Add(Me.lblZeiritsuGaikei)
        Me.Controls.Add(Me.lblZeiritsuGaikeiGai)
        Me.Controls.Add(Me.shtZeiritsuGaikei)
        Me.Controls.Add(Me.shtZeiritsuGaikeiGai)
        Me.Controls.Add(Me.lblZeiritsuKenKintoJoken)
        Me.Controls.Add(Me.lblZeiritsuKenHojin)
        Me.Controls.Add(Me.lblZeiritsuKenKinto)
        Me.Controls.Add(Me.txtDai5goZeiritsu)
        Me.Controls.Add(Me.lblDai5goZeiritsu)
        Me.Controls.Add(Me.lblDai4goZeiritsu)
        Me.Controls.Add(Me.txtDai4goZeiritsu)
        Me.Controls.Add(Me.txtDai3goZeiritsu)
        Me.Controls.Add(Me.txtDai2goZeiritsu)
        Me.Controls.Add(Me.txtDai1goZeiritsu)
        Me.FormID = "frmHtsC06RitsuHyoji"
        Me.HelpID = "frmHtsC06RitsuHyoji"
        Me.Name = "frmHtsC06RitsuHyoji"
        Me.Text = "第六号様式　地方税税率表示"
        Me.Controls.SetChildIndex(Me.txtDai1goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.txtDai2goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.txtDai3goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.txtDai4goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.lblDai4goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.lblDai5goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.txtDai5goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.lblZeiritsuKenKinto, 0)
        Me.Controls.SetChildIndex(Me.lblZeiritsuKenHojin, 0)
        Me.Controls.SetChildIndex(Me.lblZeiritsuKenKintoJoken, 0)
        Me.Controls.SetChildIndex(Me.shtZeiritsuGaikeiGai, 0)
        Me.Controls.SetChildIndex(Me.shtZeiritsuGaikei, 0)
        Me.Controls.SetChildIndex(Me.lblZeiritsuGaikeiGai, 0)
        Me.Controls.SetChildIndex(Me.lblZeiritsuGaikei, 0)
        Me.Controls.SetChildIndex(Me.lblZeiritsuKenKintoTani, 0)
        Me.Controls.SetChildIndex(Me.shtZeiritsuKenHojin, 0)
        Me.Controls.SetChildIndex(Me.lblDai1goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.lblDai2goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.lblDai3goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine3, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine2, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine1, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine5, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine7, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine8, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine9, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine4, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine6, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.lblTodofukenName, 0)
        Me.Controls.SetChildIndex(Me.lblShikuchosonName, 0)
        CType(Me.txtDai5goZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai4goZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai3goZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai2goZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai1goZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shtZeiritsuGaikeiGai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shtZeiritsuGaikei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shtZeiritsuKenHojin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
