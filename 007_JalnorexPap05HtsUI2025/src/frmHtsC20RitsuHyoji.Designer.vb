<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsC20RitsuHyoji
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsChihozeiZeritsuHyojiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblFukinitsuKazeiTaisho As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents shtZeiritsuShiHojin As Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents lblZeiritsuShiHojin As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblZeiritsuShiKintoJoken As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblDai9goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtDai9goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblDai8goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine12 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblDai7goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtDai8goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDai7goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDai6goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine13 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtDai5goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblDai6goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblDai5goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine9 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblDai4goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine7 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblDai3goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtDai4goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDai3goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDai2goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtDai1goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblDai2goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblDai1goZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuShiKintoTani As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuShiKinto As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ToolTipDataCollection As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsC20RitsuHyoji))
        Me.lblFukinitsuKazeiTaisho = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.shtZeiritsuShiHojin = New Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx()
        Me.lblZeiritsuShiHojin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblZeiritsuShiKintoJoken = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblDai9goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtDai9goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblDai8goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblDai7goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtDai8goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtDai7goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtDai6goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtDai5goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblDai6goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblDai5goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblDai4goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblDai3goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtDai4goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtDai3goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtDai2goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtDai1goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblDai2goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblDai1goZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZeiritsuShiKintoTani = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZeiritsuShiKinto = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        CType(Me.shtZeiritsuShiHojin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai9goZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai8goZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai7goZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai6goZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai5goZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai4goZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai3goZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai2goZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDai1goZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Text = "市町村　税率表示"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(665, 465)
        '
        'lblFukinitsuKazeiTaisho
        '
        Me.lblFukinitsuKazeiTaisho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukinitsuKazeiTaisho.Location = New System.Drawing.Point(397, 38)
        Me.lblFukinitsuKazeiTaisho.Name = "lblFukinitsuKazeiTaisho"
        Me.lblFukinitsuKazeiTaisho.Size = New System.Drawing.Size(356, 46)
        Me.lblFukinitsuKazeiTaisho.TabIndex = 4
        Me.lblFukinitsuKazeiTaisho.Text = "不均一課税の市町村です。この一覧にない税率の場合は、共通マスタの「法人地方　税率設定」で登録して" & _
    "ください。"
        '
        'shtZeiritsuShiHojin
        '
        Me.shtZeiritsuShiHojin.ColumnHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.shtZeiritsuShiHojin.ColumnHeaders.Highlight = False
        Me.shtZeiritsuShiHojin.CustomToolTipInfo = ToolTipDataCollection
        Me.shtZeiritsuShiHojin.Data = CType(resources.GetObject("shtZeiritsuShiHojin.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.shtZeiritsuShiHojin.EditType = CType(2, GrapeCity.Win.ElTabelle.EditType)
        Me.shtZeiritsuShiHojin.ExitOnArrows = True
        Me.shtZeiritsuShiHojin.KeepHighlighted = False
        Me.shtZeiritsuShiHojin.Location = New System.Drawing.Point(22, 94)
        Me.shtZeiritsuShiHojin.MaxMRows = 3
        Me.shtZeiritsuShiHojin.Name = "shtZeiritsuShiHojin"
        Me.shtZeiritsuShiHojin.RowFooters.MaxMFooters = 3
        Me.shtZeiritsuShiHojin.RowHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.shtZeiritsuShiHojin.RowHeaders.Highlight = False
        Me.shtZeiritsuShiHojin.RowHeaders.MaxMHeaders = 3
        Me.shtZeiritsuShiHojin.Size = New System.Drawing.Size(674, 99)
        Me.shtZeiritsuShiHojin.TabIndex = 6
        Me.shtZeiritsuShiHojin.TabStop = False
        Me.shtZeiritsuShiHojin.Text = "shtZeiritsuShiHojin"
        Me.shtZeiritsuShiHojin.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblZeiritsuShiHojin
        '
        Me.lblZeiritsuShiHojin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuShiHojin.Location = New System.Drawing.Point(21, 73)
        Me.lblZeiritsuShiHojin.Name = "lblZeiritsuShiHojin"
        Me.lblZeiritsuShiHojin.Size = New System.Drawing.Size(73, 18)
        Me.lblZeiritsuShiHojin.TabIndex = 5
        Me.lblZeiritsuShiHojin.Text = "法人税割"
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        Me.JalnorexLine4.Location = New System.Drawing.Point(23, 255)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(730, 1)
        Me.JalnorexLine4.TabIndex = 12
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        Me.JalnorexLine3.Location = New System.Drawing.Point(23, 232)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(729, 1)
        Me.JalnorexLine3.TabIndex = 9
        Me.JalnorexLine3.TabStop = False
        '
        'lblZeiritsuShiKintoJoken
        '
        Me.lblZeiritsuShiKintoJoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuShiKintoJoken.Location = New System.Drawing.Point(25, 298)
        Me.lblZeiritsuShiKintoJoken.Name = "lblZeiritsuShiKintoJoken"
        Me.lblZeiritsuShiKintoJoken.Size = New System.Drawing.Size(617, 137)
        Me.lblZeiritsuShiKintoJoken.TabIndex = 40
        Me.lblZeiritsuShiKintoJoken.Text = resources.GetString("lblZeiritsuShiKintoJoken.Text")
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine10.Location = New System.Drawing.Point(671, 232)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 53)
        Me.JalnorexLine10.TabIndex = 35
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine1.Location = New System.Drawing.Point(752, 232)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(1, 53)
        Me.JalnorexLine1.TabIndex = 38
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        Me.JalnorexLine15.Location = New System.Drawing.Point(23, 284)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(729, 1)
        Me.JalnorexLine15.TabIndex = 39
        Me.JalnorexLine15.TabStop = False
        '
        'lblDai9goZeiritsu
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblDai9goZeiritsu.Appearance = Appearance22
        Me.lblDai9goZeiritsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai9goZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDai9goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai9goZeiritsu.Location = New System.Drawing.Point(671, 232)
        Me.lblDai9goZeiritsu.Name = "lblDai9goZeiritsu"
        Me.lblDai9goZeiritsu.Size = New System.Drawing.Size(82, 24)
        Me.lblDai9goZeiritsu.TabIndex = 36
        Me.lblDai9goZeiritsu.Text = "⑨"
        '
        'txtDai9goZeiritsu
        '
        Me.txtDai9goZeiritsu.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtDai9goZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai9goZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtDai9goZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txtDai9goZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDai9goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai9goZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txtDai9goZeiritsu.Location = New System.Drawing.Point(673, 258)
        Me.txtDai9goZeiritsu.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtDai9goZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai9goZeiritsu.Name = "txtDai9goZeiritsu"
        Me.txtDai9goZeiritsu.ReadOnly = True
        Me.txtDai9goZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtDai9goZeiritsu.Size = New System.Drawing.Size(78, 24)
        Me.txtDai9goZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDai9goZeiritsu.TabIndex = 37
        Me.txtDai9goZeiritsu.TabStop = False
        Me.txtDai9goZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDai9goZeiritsu.Value = Nothing
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine8.Location = New System.Drawing.Point(347, 232)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 53)
        Me.JalnorexLine8.TabIndex = 23
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine11.Location = New System.Drawing.Point(590, 232)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 53)
        Me.JalnorexLine11.TabIndex = 32
        Me.JalnorexLine11.TabStop = False
        '
        'lblDai8goZeiritsu
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblDai8goZeiritsu.Appearance = Appearance23
        Me.lblDai8goZeiritsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai8goZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDai8goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai8goZeiritsu.Location = New System.Drawing.Point(590, 232)
        Me.lblDai8goZeiritsu.Name = "lblDai8goZeiritsu"
        Me.lblDai8goZeiritsu.Size = New System.Drawing.Size(82, 24)
        Me.lblDai8goZeiritsu.TabIndex = 33
        Me.lblDai8goZeiritsu.Text = "⑧"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine12.Location = New System.Drawing.Point(509, 232)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 53)
        Me.JalnorexLine12.TabIndex = 29
        Me.JalnorexLine12.TabStop = False
        '
        'lblDai7goZeiritsu
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblDai7goZeiritsu.Appearance = Appearance24
        Me.lblDai7goZeiritsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai7goZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDai7goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai7goZeiritsu.Location = New System.Drawing.Point(509, 232)
        Me.lblDai7goZeiritsu.Name = "lblDai7goZeiritsu"
        Me.lblDai7goZeiritsu.Size = New System.Drawing.Size(83, 24)
        Me.lblDai7goZeiritsu.TabIndex = 30
        Me.lblDai7goZeiritsu.Text = "⑦"
        '
        'txtDai8goZeiritsu
        '
        Me.txtDai8goZeiritsu.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtDai8goZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai8goZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtDai8goZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txtDai8goZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDai8goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai8goZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txtDai8goZeiritsu.Location = New System.Drawing.Point(592, 258)
        Me.txtDai8goZeiritsu.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtDai8goZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai8goZeiritsu.Name = "txtDai8goZeiritsu"
        Me.txtDai8goZeiritsu.ReadOnly = True
        Me.txtDai8goZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtDai8goZeiritsu.Size = New System.Drawing.Size(78, 24)
        Me.txtDai8goZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDai8goZeiritsu.TabIndex = 34
        Me.txtDai8goZeiritsu.TabStop = False
        Me.txtDai8goZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDai8goZeiritsu.Value = Nothing
        '
        'txtDai7goZeiritsu
        '
        Me.txtDai7goZeiritsu.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtDai7goZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai7goZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtDai7goZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txtDai7goZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDai7goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai7goZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txtDai7goZeiritsu.Location = New System.Drawing.Point(511, 258)
        Me.txtDai7goZeiritsu.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtDai7goZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai7goZeiritsu.Name = "txtDai7goZeiritsu"
        Me.txtDai7goZeiritsu.ReadOnly = True
        Me.txtDai7goZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtDai7goZeiritsu.Size = New System.Drawing.Size(78, 24)
        Me.txtDai7goZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDai7goZeiritsu.TabIndex = 31
        Me.txtDai7goZeiritsu.TabStop = False
        Me.txtDai7goZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDai7goZeiritsu.Value = Nothing
        '
        'txtDai6goZeiritsu
        '
        Me.txtDai6goZeiritsu.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtDai6goZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai6goZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtDai6goZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txtDai6goZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDai6goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai6goZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txtDai6goZeiritsu.Location = New System.Drawing.Point(430, 258)
        Me.txtDai6goZeiritsu.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtDai6goZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai6goZeiritsu.Name = "txtDai6goZeiritsu"
        Me.txtDai6goZeiritsu.ReadOnly = True
        Me.txtDai6goZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtDai6goZeiritsu.Size = New System.Drawing.Size(78, 24)
        Me.txtDai6goZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDai6goZeiritsu.TabIndex = 28
        Me.txtDai6goZeiritsu.TabStop = False
        Me.txtDai6goZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDai6goZeiritsu.Value = Nothing
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine13.Location = New System.Drawing.Point(428, 232)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 53)
        Me.JalnorexLine13.TabIndex = 26
        Me.JalnorexLine13.TabStop = False
        '
        'txtDai5goZeiritsu
        '
        Me.txtDai5goZeiritsu.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtDai5goZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai5goZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtDai5goZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txtDai5goZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDai5goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai5goZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txtDai5goZeiritsu.Location = New System.Drawing.Point(349, 258)
        Me.txtDai5goZeiritsu.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtDai5goZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai5goZeiritsu.Name = "txtDai5goZeiritsu"
        Me.txtDai5goZeiritsu.ReadOnly = True
        Me.txtDai5goZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtDai5goZeiritsu.Size = New System.Drawing.Size(78, 24)
        Me.txtDai5goZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDai5goZeiritsu.TabIndex = 25
        Me.txtDai5goZeiritsu.TabStop = False
        Me.txtDai5goZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDai5goZeiritsu.Value = Nothing
        '
        'lblDai6goZeiritsu
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblDai6goZeiritsu.Appearance = Appearance25
        Me.lblDai6goZeiritsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai6goZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDai6goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai6goZeiritsu.Location = New System.Drawing.Point(428, 232)
        Me.lblDai6goZeiritsu.Name = "lblDai6goZeiritsu"
        Me.lblDai6goZeiritsu.Size = New System.Drawing.Size(82, 24)
        Me.lblDai6goZeiritsu.TabIndex = 27
        Me.lblDai6goZeiritsu.Text = "⑥"
        '
        'lblDai5goZeiritsu
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblDai5goZeiritsu.Appearance = Appearance21
        Me.lblDai5goZeiritsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai5goZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDai5goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai5goZeiritsu.Location = New System.Drawing.Point(347, 232)
        Me.lblDai5goZeiritsu.Name = "lblDai5goZeiritsu"
        Me.lblDai5goZeiritsu.Size = New System.Drawing.Size(82, 24)
        Me.lblDai5goZeiritsu.TabIndex = 24
        Me.lblDai5goZeiritsu.Text = "⑤"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine9.Location = New System.Drawing.Point(266, 232)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 53)
        Me.JalnorexLine9.TabIndex = 20
        Me.JalnorexLine9.TabStop = False
        '
        'lblDai4goZeiritsu
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblDai4goZeiritsu.Appearance = Appearance18
        Me.lblDai4goZeiritsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai4goZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDai4goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai4goZeiritsu.Location = New System.Drawing.Point(266, 232)
        Me.lblDai4goZeiritsu.Name = "lblDai4goZeiritsu"
        Me.lblDai4goZeiritsu.Size = New System.Drawing.Size(82, 24)
        Me.lblDai4goZeiritsu.TabIndex = 21
        Me.lblDai4goZeiritsu.Text = "④"
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine7.Location = New System.Drawing.Point(185, 232)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 53)
        Me.JalnorexLine7.TabIndex = 17
        Me.JalnorexLine7.TabStop = False
        '
        'lblDai3goZeiritsu
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblDai3goZeiritsu.Appearance = Appearance20
        Me.lblDai3goZeiritsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai3goZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDai3goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai3goZeiritsu.Location = New System.Drawing.Point(185, 232)
        Me.lblDai3goZeiritsu.Name = "lblDai3goZeiritsu"
        Me.lblDai3goZeiritsu.Size = New System.Drawing.Size(83, 24)
        Me.lblDai3goZeiritsu.TabIndex = 18
        Me.lblDai3goZeiritsu.Text = "③"
        '
        'txtDai4goZeiritsu
        '
        Me.txtDai4goZeiritsu.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtDai4goZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai4goZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtDai4goZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txtDai4goZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDai4goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai4goZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txtDai4goZeiritsu.Location = New System.Drawing.Point(268, 258)
        Me.txtDai4goZeiritsu.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtDai4goZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai4goZeiritsu.Name = "txtDai4goZeiritsu"
        Me.txtDai4goZeiritsu.ReadOnly = True
        Me.txtDai4goZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtDai4goZeiritsu.Size = New System.Drawing.Size(78, 24)
        Me.txtDai4goZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDai4goZeiritsu.TabIndex = 22
        Me.txtDai4goZeiritsu.TabStop = False
        Me.txtDai4goZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDai4goZeiritsu.Value = Nothing
        '
        'txtDai3goZeiritsu
        '
        Me.txtDai3goZeiritsu.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtDai3goZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai3goZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtDai3goZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txtDai3goZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDai3goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai3goZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txtDai3goZeiritsu.Location = New System.Drawing.Point(187, 258)
        Me.txtDai3goZeiritsu.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtDai3goZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai3goZeiritsu.Name = "txtDai3goZeiritsu"
        Me.txtDai3goZeiritsu.ReadOnly = True
        Me.txtDai3goZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtDai3goZeiritsu.Size = New System.Drawing.Size(78, 24)
        Me.txtDai3goZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDai3goZeiritsu.TabIndex = 19
        Me.txtDai3goZeiritsu.TabStop = False
        Me.txtDai3goZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDai3goZeiritsu.Value = Nothing
        '
        'txtDai2goZeiritsu
        '
        Me.txtDai2goZeiritsu.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtDai2goZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai2goZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtDai2goZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txtDai2goZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDai2goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai2goZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txtDai2goZeiritsu.Location = New System.Drawing.Point(106, 258)
        Me.txtDai2goZeiritsu.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtDai2goZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai2goZeiritsu.Name = "txtDai2goZeiritsu"
        Me.txtDai2goZeiritsu.ReadOnly = True
        Me.txtDai2goZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtDai2goZeiritsu.Size = New System.Drawing.Size(78, 24)
        Me.txtDai2goZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDai2goZeiritsu.TabIndex = 16
        Me.txtDai2goZeiritsu.TabStop = False
        Me.txtDai2goZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDai2goZeiritsu.Value = Nothing
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine2.Location = New System.Drawing.Point(23, 232)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 53)
        Me.JalnorexLine2.TabIndex = 10
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine5.Location = New System.Drawing.Point(104, 232)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 53)
        Me.JalnorexLine5.TabIndex = 14
        Me.JalnorexLine5.TabStop = False
        '
        'txtDai1goZeiritsu
        '
        Me.txtDai1goZeiritsu.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtDai1goZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai1goZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtDai1goZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txtDai1goZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDai1goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai1goZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txtDai1goZeiritsu.Location = New System.Drawing.Point(25, 258)
        Me.txtDai1goZeiritsu.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtDai1goZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai1goZeiritsu.Name = "txtDai1goZeiritsu"
        Me.txtDai1goZeiritsu.ReadOnly = True
        Me.txtDai1goZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtDai1goZeiritsu.Size = New System.Drawing.Size(78, 24)
        Me.txtDai1goZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDai1goZeiritsu.TabIndex = 13
        Me.txtDai1goZeiritsu.TabStop = False
        Me.txtDai1goZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDai1goZeiritsu.Value = Nothing
        '
        'lblDai2goZeiritsu
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblDai2goZeiritsu.Appearance = Appearance19
        Me.lblDai2goZeiritsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai2goZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDai2goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai2goZeiritsu.Location = New System.Drawing.Point(104, 232)
        Me.lblDai2goZeiritsu.Name = "lblDai2goZeiritsu"
        Me.lblDai2goZeiritsu.Size = New System.Drawing.Size(82, 24)
        Me.lblDai2goZeiritsu.TabIndex = 15
        Me.lblDai2goZeiritsu.Text = "②"
        '
        'lblDai1goZeiritsu
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblDai1goZeiritsu.Appearance = Appearance17
        Me.lblDai1goZeiritsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai1goZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDai1goZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai1goZeiritsu.Location = New System.Drawing.Point(23, 232)
        Me.lblDai1goZeiritsu.Name = "lblDai1goZeiritsu"
        Me.lblDai1goZeiritsu.Size = New System.Drawing.Size(82, 24)
        Me.lblDai1goZeiritsu.TabIndex = 11
        Me.lblDai1goZeiritsu.Text = "①"
        '
        'lblZeiritsuShiKintoTani
        '
        Me.lblZeiritsuShiKintoTani.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuShiKintoTani.Location = New System.Drawing.Point(85, 211)
        Me.lblZeiritsuShiKintoTani.Name = "lblZeiritsuShiKintoTani"
        Me.lblZeiritsuShiKintoTani.Size = New System.Drawing.Size(111, 18)
        Me.lblZeiritsuShiKintoTani.TabIndex = 8
        Me.lblZeiritsuShiKintoTani.Text = "（単位：円）"
        '
        'lblZeiritsuShiKinto
        '
        Me.lblZeiritsuShiKinto.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuShiKinto.Location = New System.Drawing.Point(21, 211)
        Me.lblZeiritsuShiKinto.Name = "lblZeiritsuShiKinto"
        Me.lblZeiritsuShiKinto.Size = New System.Drawing.Size(73, 18)
        Me.lblZeiritsuShiKinto.TabIndex = 7
        Me.lblZeiritsuShiKinto.Text = "均等割"
        '
        'frmHtsC20RitsuHyoji
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(784, 522)
        Me.Controls.Add(Me.JalnorexLine4)
        Me.Controls.Add(Me.JalnorexLine3)
        Me.Controls.Add(Me.lblZeiritsuShiKintoJoken)
        Me.Controls.Add(Me.JalnorexLine10)
        Me.Controls.Add(Me.JalnorexLine1)
        Me.Controls.Add(Me.JalnorexLine15)
        Me.Controls.Add(Me.lblDai9goZeiritsu)
        Me.Controls.Add(Me.txtDai9goZeiritsu)
        Me.Controls.Add(Me.JalnorexLine8)
        Me.Controls.Add(Me.JalnorexLine11)
        Me.Controls.Add(Me.lblDai8goZeiritsu)
        Me.Controls.Add(Me.JalnorexLine12)
        Me.Controls.Add(Me.lblDai7goZeiritsu)
        Me.Controls.Add(Me.txtDai8goZeiritsu)
        Me.Controls.Add(Me.txtDai7goZeiritsu)
        Me.Controls.Add(Me.txtDai6goZeiritsu)
        Me.Controls.Add(Me.JalnorexLine13)
        Me.Controls.Add(Me.txtDai5goZeiritsu)
        Me.Controls.Add(Me.lblDai6goZeiritsu)
        Me.Controls.Add(Me.lblDai5goZeiritsu)
        Me.Controls.Add(Me.JalnorexLine9)
        Me.Controls.Add(Me.lblDai4goZeiritsu)
        Me.Controls.Add(Me.JalnorexLine7)
        Me.Controls.Add(Me.lblDai3goZeiritsu)
        Me.Controls.Add(Me.txtDai4goZeiritsu)
        Me.Controls.Add(Me.txtDai3goZeiritsu)
        Me.Controls.Add(Me.txtDai2goZeiritsu)
        Me.Controls.Add(Me.JalnorexLine2)
        Me.Controls.Add(Me.JalnorexLine5)
        Me.Controls.Add(Me.txtDai1goZeiritsu)
        Me.Controls.Add(Me.lblDai2goZeiritsu)
        Me.Controls.Add(Me.lblDai1goZeiritsu)
        Me.Controls.Add(Me.lblZeiritsuShiKintoTani)
        Me.Controls.Add(Me.lblZeiritsuShiKinto)
        Me.Controls.Add(Me.shtZeiritsuShiHojin)
        Me.Controls.Add(Me.lblZeiritsuShiHojin)
        Me.Controls.Add(Me.lblFukinitsuKazeiTaisho)
        Me.FormID = "frmHtsC20RitsuHyoji"
        Me.HelpID = "frmHtsC20RitsuHyoji"
        Me.Name = "frmHtsC20RitsuHyoji"
        Me.Text = "第二十号様式　地方税税率表示"
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.lblTodofukenName, 0)
        Me.Controls.SetChildIndex(Me.lblShikuchosonName, 0)
        Me.Controls.SetChildIndex(Me.lblFukinitsuKazeiTaisho, 0)
        Me.Controls.SetChildIndex(Me.lblZeiritsuShiHojin, 0)
        Me.Controls.SetChildIndex(Me.shtZeiritsuShiHojin, 0)
        Me.Controls.SetChildIndex(Me.lblZeiritsuShiKinto, 0)
        Me.Controls.SetChildIndex(Me.lblZeiritsuShiKintoTani, 0)
        Me.Controls.SetChildIndex(Me.lblDai1goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.lblDai2goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.txtDai1goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine5, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine2, 0)
        Me.Controls.SetChildIndex(Me.txtDai2goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.txtDai3goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.txtDai4goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.lblDai3goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine7, 0)
        Me.Controls.SetChildIndex(Me.lblDai4goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine9, 0)
        Me.Controls.SetChildIndex(Me.lblDai5goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.lblDai6goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.txtDai5goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine13, 0)
        Me.Controls.SetChildIndex(Me.txtDai6goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.txtDai7goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.txtDai8goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.lblDai7goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine12, 0)
        Me.Controls.SetChildIndex(Me.lblDai8goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine11, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine8, 0)
        Me.Controls.SetChildIndex(Me.txtDai9goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.lblDai9goZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine15, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine1, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine10, 0)
        Me.Controls.SetChildIndex(Me.lblZeiritsuShiKintoJoken, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine3, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine4, 0)
        CType(Me.shtZeiritsuShiHojin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai9goZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai8goZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai7goZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai6goZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai5goZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai4goZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai3goZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai2goZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai1goZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
