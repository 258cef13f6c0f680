<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsWB06x22
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsWB06x22))
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtNo01 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo02 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo03 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo04 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo05 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo06 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo07 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo08 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo09 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo10 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo11 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.cboNo12_Kbn = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
        Me.lblNo12Hidden = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtNo12 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo13 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo14 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo15_S_Moji = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtNo15_S = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo15 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo16 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo17 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.cboNo18_Kbn = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
        Me.lblNo18Hidden = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtNo18 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo19 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo20 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo21 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo22 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtM1_No04 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtM2_No04 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtM3_No04 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtM4_No04 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtM1_No02 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtM1_No03 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtM2_No02 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtM2_No03 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtM3_No02 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtM3_No03 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtM1_No01 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
        Me.txtM2_No01 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
        Me.txtM3_No01 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
        Me.pnlMain.SuspendLayout()
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoNendoFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboNo12_Kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo15_S_Moji, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo15_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboNo18_Kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtM1_No04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtM2_No04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtM3_No04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtM4_No04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.cboNo18_Kbn)
        Me.pnlMain.Controls.Add(Me.lblNo18Hidden)
        Me.pnlMain.Controls.Add(Me.txtNo12)
        Me.pnlMain.Controls.Add(Me.txtNo22)
        Me.pnlMain.Controls.Add(Me.txtNo21)
        Me.pnlMain.Controls.Add(Me.txtNo20)
        Me.pnlMain.Controls.Add(Me.txtM3_No01)
        Me.pnlMain.Controls.Add(Me.txtM2_No01)
        Me.pnlMain.Controls.Add(Me.txtM1_No01)
        Me.pnlMain.Controls.Add(Me.txtM3_No02)
        Me.pnlMain.Controls.Add(Me.txtM3_No03)
        Me.pnlMain.Controls.Add(Me.cboNo12_Kbn)
        Me.pnlMain.Controls.Add(Me.lblNo12Hidden)
        Me.pnlMain.Controls.Add(Me.txtNo10)
        Me.pnlMain.Controls.Add(Me.txtNo09)
        Me.pnlMain.Controls.Add(Me.txtNo08)
        Me.pnlMain.Controls.Add(Me.txtNo07)
        Me.pnlMain.Controls.Add(Me.txtNo06)
        Me.pnlMain.Controls.Add(Me.txtNo05)
        Me.pnlMain.Controls.Add(Me.txtNo04)
        Me.pnlMain.Controls.Add(Me.txtNo03)
        Me.pnlMain.Controls.Add(Me.txtNo02)
        Me.pnlMain.Controls.Add(Me.txtM2_No03)
        Me.pnlMain.Controls.Add(Me.txtM1_No03)
        Me.pnlMain.Controls.Add(Me.txtM2_No02)
        Me.pnlMain.Controls.Add(Me.txtM1_No02)
        Me.pnlMain.Controls.Add(Me.txtM4_No04)
        Me.pnlMain.Controls.Add(Me.txtM3_No04)
        Me.pnlMain.Controls.Add(Me.txtM2_No04)
        Me.pnlMain.Controls.Add(Me.txtM1_No04)
        Me.pnlMain.Controls.Add(Me.txtNo18)
        Me.pnlMain.Controls.Add(Me.txtNo17)
        Me.pnlMain.Controls.Add(Me.txtNo16)
        Me.pnlMain.Controls.Add(Me.txtNo19)
        Me.pnlMain.Controls.Add(Me.txtNo14)
        Me.pnlMain.Controls.Add(Me.txtNo13)
        Me.pnlMain.Controls.Add(Me.txtNo11)
        Me.pnlMain.Controls.Add(Me.txtNo15)
        Me.pnlMain.Controls.Add(Me.txtNo15_S)
        Me.pnlMain.Controls.Add(Me.txtNo15_S_Moji)
        Me.pnlMain.Controls.Add(Me.txtNo01)
        Me.pnlMain.Controls.SetChildIndex(Me.picReportImage, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtJigyoNendoFrom, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtJigyoNendoTo, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtKomonsakiName, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo15_S_Moji, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo15_S, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo15, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo11, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo13, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo14, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo19, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo16, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo17, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo18, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No04, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No04, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No04, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No04, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No02, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No02, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No03, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No03, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo02, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo03, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo04, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo05, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo06, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo07, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo08, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo09, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo10, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.lblNo12Hidden, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.cboNo12_Kbn, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No03, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No02, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No01, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No01, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No01, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo20, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo21, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo22, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo12, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.lblNo18Hidden, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.cboNo18_Kbn, 0)
        '
        'picReportImage
        '
        Me.picReportImage.Image = CType(resources.GetObject("picReportImage.Image"), Object)
        Me.picReportImage.Size = New System.Drawing.Size(801, 1134)
        '
        'txtKomonsakiName
        '
        Me.txtKomonsakiName.Location = New System.Drawing.Point(514, 71)
        Me.txtKomonsakiName.Size = New System.Drawing.Size(237, 18)
        '
        'txtJigyoNendoTo
        '
        Me.txtJigyoNendoTo.Location = New System.Drawing.Point(392, 80)
        '
        'txtJigyoNendoFrom
        '
        Me.txtJigyoNendoFrom.Location = New System.Drawing.Point(392, 60)
        '
        'txtNo01
        '
        Me.txtNo01.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo01.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtNo01.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo01.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01.Location = New System.Drawing.Point(282, 130)
        Me.txtNo01.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo01.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo01.Name = "txtNo01"
        Me.txtNo01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo01.Size = New System.Drawing.Size(126, 20)
        Me.txtNo01.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01.TabIndex = 0
        Me.txtNo01.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNo01.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo01.Value = Nothing
        '
        'txtNo02
        '
        Me.txtNo02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo02.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtNo02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo02.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo02.Location = New System.Drawing.Point(282, 196)
        Me.txtNo02.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo02.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo02.Name = "txtNo02"
        Me.txtNo02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo02.Size = New System.Drawing.Size(126, 20)
        Me.txtNo02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo02.TabIndex = 1
        Me.txtNo02.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNo02.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo02.Value = Nothing
        '
        'txtNo03
        '
        Me.txtNo03.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo03.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtNo03.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo03.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03.Location = New System.Drawing.Point(282, 265)
        Me.txtNo03.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo03.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo03.Name = "txtNo03"
        Me.txtNo03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo03.Size = New System.Drawing.Size(126, 20)
        Me.txtNo03.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03.TabIndex = 2
        Me.txtNo03.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNo03.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo03.Value = Nothing
        '
        'txtNo04
        '
        Me.txtNo04.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo04.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtNo04.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo04.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo04.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo04.Location = New System.Drawing.Point(282, 333)
        Me.txtNo04.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo04.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo04.Name = "txtNo04"
        Me.txtNo04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo04.Size = New System.Drawing.Size(126, 20)
        Me.txtNo04.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo04.TabIndex = 3
        Me.txtNo04.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNo04.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo04.Value = Nothing
        '
        'txtNo05
        '
        Me.txtNo05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo05.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtNo05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo05.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo05.Location = New System.Drawing.Point(282, 403)
        Me.txtNo05.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo05.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo05.Name = "txtNo05"
        Me.txtNo05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo05.Size = New System.Drawing.Size(126, 20)
        Me.txtNo05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo05.TabIndex = 4
        Me.txtNo05.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNo05.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo05.Value = Nothing
        '
        'txtNo06
        '
        Me.txtNo06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo06.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtNo06.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo06.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo06.Location = New System.Drawing.Point(282, 472)
        Me.txtNo06.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo06.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo06.Name = "txtNo06"
        Me.txtNo06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo06.Size = New System.Drawing.Size(126, 20)
        Me.txtNo06.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo06.TabIndex = 5
        Me.txtNo06.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNo06.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo06.Value = Nothing
        '
        'txtNo07
        '
        Me.txtNo07.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo07.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtNo07.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo07.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo07.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo07.Location = New System.Drawing.Point(282, 540)
        Me.txtNo07.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo07.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo07.Name = "txtNo07"
        Me.txtNo07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo07.Size = New System.Drawing.Size(126, 20)
        Me.txtNo07.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo07.TabIndex = 6
        Me.txtNo07.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNo07.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo07.Value = Nothing
        '
        'txtNo08
        '
        Me.txtNo08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo08.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtNo08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo08.Location = New System.Drawing.Point(282, 609)
        Me.txtNo08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo08.Name = "txtNo08"
        Me.txtNo08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo08.Size = New System.Drawing.Size(126, 20)
        Me.txtNo08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo08.TabIndex = 7
        Me.txtNo08.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNo08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo08.Value = Nothing
        '
        'txtNo09
        '
        Me.txtNo09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo09.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtNo09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo09.Location = New System.Drawing.Point(282, 678)
        Me.txtNo09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo09.Name = "txtNo09"
        Me.txtNo09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo09.Size = New System.Drawing.Size(126, 20)
        Me.txtNo09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo09.TabIndex = 8
        Me.txtNo09.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNo09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo09.Value = Nothing
        '
        'txtNo10
        '
        Me.txtNo10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo10.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtNo10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo10.Location = New System.Drawing.Point(282, 747)
        Me.txtNo10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo10.Name = "txtNo10"
        Me.txtNo10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo10.Size = New System.Drawing.Size(126, 20)
        Me.txtNo10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo10.TabIndex = 9
        Me.txtNo10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNo10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo10.Value = Nothing
        '
        'txtNo11
        '
        Me.txtNo11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo11.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtNo11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo11.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo11.Location = New System.Drawing.Point(625, 130)
        Me.txtNo11.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo11.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo11.Name = "txtNo11"
        Me.txtNo11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo11.Size = New System.Drawing.Size(126, 20)
        Me.txtNo11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo11.TabIndex = 10
        Me.txtNo11.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNo11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo11.Value = Nothing
        '
        'cboNo12_Kbn
        '
        Me.cboNo12_Kbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNo12_Kbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.cboNo12_Kbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "中小企業者等に該当しない", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboNo12_Kbn.Location = New System.Drawing.Point(459, 189)
        Me.cboNo12_Kbn.MenuCenterEnabled = True
        Me.cboNo12_Kbn.MenuLeftEnabled = True
        Me.cboNo12_Kbn.MenuRightEnabled = True
        Me.cboNo12_Kbn.Name = "cboNo12_Kbn"
        Me.cboNo12_Kbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.cboNo12_Kbn.Size = New System.Drawing.Size(143, 18)
        Me.cboNo12_Kbn.TabIndex = 11
        Me.cboNo12_Kbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cboNo12_Kbn.Value = ""
        '
        'lblNo12Hidden
        '
        Appearance15.BackColor = System.Drawing.Color.White
        Me.lblNo12Hidden.Appearance = Appearance15
        Me.lblNo12Hidden.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblNo12Hidden.Location = New System.Drawing.Point(460, 184)
        Me.lblNo12Hidden.Name = "lblNo12Hidden"
        Me.lblNo12Hidden.Size = New System.Drawing.Size(140, 29)
        Me.lblNo12Hidden.TabIndex = 20
        '
        'txtNo12
        '
        Me.txtNo12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo12.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtNo12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo12.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo12.Location = New System.Drawing.Point(625, 178)
        Me.txtNo12.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo12.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo12.Name = "txtNo12"
        Me.txtNo12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo12.Size = New System.Drawing.Size(126, 20)
        Me.txtNo12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo12.TabIndex = 12
        Me.txtNo12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNo12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo12.Value = Nothing
        '
        'txtNo13
        '
        Me.txtNo13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo13.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtNo13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo13.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo13.Location = New System.Drawing.Point(625, 237)
        Me.txtNo13.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo13.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo13.Name = "txtNo13"
        Me.txtNo13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo13.Size = New System.Drawing.Size(126, 20)
        Me.txtNo13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo13.TabIndex = 13
        Me.txtNo13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNo13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo13.Value = Nothing
        '
        'txtNo14
        '
        Me.txtNo14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo14.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtNo14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo14.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo14.Location = New System.Drawing.Point(625, 298)
        Me.txtNo14.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo14.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo14.Name = "txtNo14"
        Me.txtNo14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo14.Size = New System.Drawing.Size(126, 20)
        Me.txtNo14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo14.TabIndex = 14
        Me.txtNo14.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNo14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo14.Value = Nothing
        '
        'txtNo15_S_Moji
        '
        Me.txtNo15_S_Moji.ControlEffect = GrapeCity.Win.Input.ControlEffect.THREED
        Me.txtNo15_S_Moji.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo15_S_Moji.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo15_S_Moji.HighlightText = True
        Me.txtNo15_S_Moji.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo15_S_Moji.Location = New System.Drawing.Point(624, 337)
        Me.txtNo15_S_Moji.MaxLength = 2
        Me.txtNo15_S_Moji.Name = "txtNo15_S_Moji"
        Me.txtNo15_S_Moji.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo15_S_Moji.Size = New System.Drawing.Size(19, 18)
        Me.txtNo15_S_Moji.TabIndex = 15
        Me.txtNo15_S_Moji.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtNo15_S
        '
        Me.txtNo15_S.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo15_S.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtNo15_S.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo15_S.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo15_S.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo15_S.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo15_S.Location = New System.Drawing.Point(644, 337)
        Me.txtNo15_S.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo15_S.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo15_S.Name = "txtNo15_S"
        Me.txtNo15_S.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo15_S.Size = New System.Drawing.Size(108, 18)
        Me.txtNo15_S.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo15_S.TabIndex = 16
        Me.txtNo15_S.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNo15_S.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo15_S.Value = Nothing
        '
        'txtNo15
        '
        Me.txtNo15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo15.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtNo15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo15.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo15.Location = New System.Drawing.Point(625, 356)
        Me.txtNo15.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo15.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo15.Name = "txtNo15"
        Me.txtNo15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo15.Size = New System.Drawing.Size(126, 20)
        Me.txtNo15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo15.TabIndex = 17
        Me.txtNo15.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNo15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo15.Value = Nothing
        '
        'txtNo16
        '
        Me.txtNo16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo16.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtNo16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo16.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo16.Location = New System.Drawing.Point(625, 421)
        Me.txtNo16.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo16.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo16.Name = "txtNo16"
        Me.txtNo16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo16.Size = New System.Drawing.Size(126, 20)
        Me.txtNo16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo16.TabIndex = 18
        Me.txtNo16.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNo16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo16.Value = Nothing
        '
        'txtNo17
        '
        Me.txtNo17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo17.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtNo17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo17.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo17.Location = New System.Drawing.Point(625, 522)
        Me.txtNo17.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo17.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo17.Name = "txtNo17"
        Me.txtNo17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo17.Size = New System.Drawing.Size(126, 20)
        Me.txtNo17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo17.TabIndex = 19
        Me.txtNo17.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNo17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo17.Value = Nothing
        '
        'cboNo18_Kbn
        '
        Me.cboNo18_Kbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNo18_Kbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboNo18_Kbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "(16)", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "(17)", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboNo18_Kbn.Location = New System.Drawing.Point(524, 598)
        Me.cboNo18_Kbn.MenuCenterEnabled = True
        Me.cboNo18_Kbn.MenuLeftEnabled = True
        Me.cboNo18_Kbn.MenuRightEnabled = True
        Me.cboNo18_Kbn.Name = "cboNo18_Kbn"
        Me.cboNo18_Kbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.cboNo18_Kbn.Size = New System.Drawing.Size(53, 12)
        Me.cboNo18_Kbn.TabIndex = 20
        Me.cboNo18_Kbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cboNo18_Kbn.Value = ""
        '
        'lblNo18Hidden
        '
        Appearance14.BackColor = System.Drawing.Color.White
        Me.lblNo18Hidden.Appearance = Appearance14
        Me.lblNo18Hidden.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblNo18Hidden.Location = New System.Drawing.Point(514, 598)
        Me.lblNo18Hidden.Name = "lblNo18Hidden"
        Me.lblNo18Hidden.Size = New System.Drawing.Size(72, 12)
        Me.lblNo18Hidden.TabIndex = 36
        '
        'txtNo18
        '
        Me.txtNo18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo18.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtNo18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo18.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo18.Location = New System.Drawing.Point(625, 592)
        Me.txtNo18.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo18.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo18.Name = "txtNo18"
        Me.txtNo18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo18.Size = New System.Drawing.Size(126, 20)
        Me.txtNo18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo18.TabIndex = 21
        Me.txtNo18.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNo18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo18.Value = Nothing
        '
        'txtNo19
        '
        Me.txtNo19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo19.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtNo19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo19.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo19.Location = New System.Drawing.Point(625, 627)
        Me.txtNo19.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo19.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo19.Name = "txtNo19"
        Me.txtNo19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo19.Size = New System.Drawing.Size(126, 20)
        Me.txtNo19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo19.TabIndex = 22
        Me.txtNo19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNo19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo19.Value = Nothing
        '
        'txtNo20
        '
        Me.txtNo20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo20.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtNo20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo20.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo20.Location = New System.Drawing.Point(625, 657)
        Me.txtNo20.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo20.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo20.Name = "txtNo20"
        Me.txtNo20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo20.Size = New System.Drawing.Size(126, 20)
        Me.txtNo20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo20.TabIndex = 23
        Me.txtNo20.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNo20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo20.Value = Nothing
        '
        'txtNo21
        '
        Me.txtNo21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo21.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtNo21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo21.Location = New System.Drawing.Point(625, 703)
        Me.txtNo21.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo21.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo21.Name = "txtNo21"
        Me.txtNo21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo21.Size = New System.Drawing.Size(126, 20)
        Me.txtNo21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo21.TabIndex = 24
        Me.txtNo21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNo21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo21.Value = Nothing
        '
        'txtNo22
        '
        Me.txtNo22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo22.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtNo22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo22.Location = New System.Drawing.Point(625, 758)
        Me.txtNo22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo22.Name = "txtNo22"
        Me.txtNo22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo22.Size = New System.Drawing.Size(126, 20)
        Me.txtNo22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo22.TabIndex = 25
        Me.txtNo22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNo22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo22.Value = Nothing
        '
        'txtM1_No04
        '
        Me.txtM1_No04.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No04.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtM1_No04.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No04.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtM1_No04.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No04.Location = New System.Drawing.Point(608, 887)
        Me.txtM1_No04.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No04.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No04.Name = "txtM1_No04"
        Me.txtM1_No04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtM1_No04.Size = New System.Drawing.Size(126, 20)
        Me.txtM1_No04.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No04.TabIndex = 29
        Me.txtM1_No04.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM1_No04.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM1_No04.Value = Nothing
        '
        'txtM2_No04
        '
        Me.txtM2_No04.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No04.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtM2_No04.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No04.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtM2_No04.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No04.Location = New System.Drawing.Point(608, 941)
        Me.txtM2_No04.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No04.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No04.Name = "txtM2_No04"
        Me.txtM2_No04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtM2_No04.Size = New System.Drawing.Size(126, 20)
        Me.txtM2_No04.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No04.TabIndex = 34
        Me.txtM2_No04.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM2_No04.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM2_No04.Value = Nothing
        '
        'txtM3_No04
        '
        Me.txtM3_No04.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No04.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtM3_No04.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No04.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtM3_No04.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No04.Location = New System.Drawing.Point(608, 991)
        Me.txtM3_No04.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No04.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No04.Name = "txtM3_No04"
        Me.txtM3_No04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtM3_No04.Size = New System.Drawing.Size(126, 20)
        Me.txtM3_No04.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No04.TabIndex = 38
        Me.txtM3_No04.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM3_No04.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM3_No04.Value = Nothing
        '
        'txtM4_No04
        '
        Me.txtM4_No04.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No04.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndMinValue
        Me.txtM4_No04.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No04.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtM4_No04.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No04.Location = New System.Drawing.Point(608, 1044)
        Me.txtM4_No04.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No04.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No04.Name = "txtM4_No04"
        Me.txtM4_No04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.NumAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtM4_No04.Size = New System.Drawing.Size(126, 20)
        Me.txtM4_No04.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No04.TabIndex = 39
        Me.txtM4_No04.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM4_No04.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM4_No04.Value = Nothing
        '
        'txtM1_No02
        '
        Me.txtM1_No02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtM1_No02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM1_No02.HighlightText = True
        Me.txtM1_No02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.[On]
        Me.txtM1_No02.IsScaleChanging = False
        Me.txtM1_No02.Location = New System.Drawing.Point(248, 869)
        Me.txtM1_No02.MaxLength = 20
        Me.txtM1_No02.MaxRow = 3
        Me.txtM1_No02.Name = "txtM1_No02"
        Me.txtM1_No02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtM1_No02.Size = New System.Drawing.Size(168, 55)
        Me.txtM1_No02.TabIndex = 27
        Me.txtM1_No02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.OK, 5000, False)
        '
        'txtM1_No03
        '
        Me.txtM1_No03.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM1_No03.HighlightText = True
        Me.txtM1_No03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.[On]
        Me.txtM1_No03.IsScaleChanging = False
        Me.txtM1_No03.Location = New System.Drawing.Point(437, 869)
        Me.txtM1_No03.Margin = New System.Windows.Forms.Padding(0)
        Me.txtM1_No03.MaxLength = 20
        Me.txtM1_No03.MaxRow = 4
        Me.txtM1_No03.Name = "txtM1_No03"
        Me.txtM1_No03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtM1_No03.Size = New System.Drawing.Size(125, 55)
        Me.txtM1_No03.TabIndex = 28
        Me.txtM1_No03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.OK, 5000, False)
        '
        'txtM2_No02
        '
        Me.txtM2_No02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtM2_No02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM2_No02.HighlightText = True
        Me.txtM2_No02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.[On]
        Me.txtM2_No02.IsScaleChanging = False
        Me.txtM2_No02.Location = New System.Drawing.Point(248, 922)
        Me.txtM2_No02.MaxLength = 20
        Me.txtM2_No02.MaxRow = 3
        Me.txtM2_No02.Name = "txtM2_No02"
        Me.txtM2_No02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtM2_No02.Size = New System.Drawing.Size(168, 55)
        Me.txtM2_No02.TabIndex = 31
        Me.txtM2_No02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.OK, 5000, False)
        '
        'txtM2_No03
        '
        Me.txtM2_No03.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM2_No03.HighlightText = True
        Me.txtM2_No03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.[On]
        Me.txtM2_No03.IsScaleChanging = False
        Me.txtM2_No03.Location = New System.Drawing.Point(437, 922)
        Me.txtM2_No03.MaxLength = 20
        Me.txtM2_No03.MaxRow = 4
        Me.txtM2_No03.Name = "txtM2_No03"
        Me.txtM2_No03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtM2_No03.Size = New System.Drawing.Size(125, 55)
        Me.txtM2_No03.TabIndex = 32
        Me.txtM2_No03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.OK, 5000, False)
        '
        'txtM3_No02
        '
        Me.txtM3_No02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtM3_No02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM3_No02.HighlightText = True
        Me.txtM3_No02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.[On]
        Me.txtM3_No02.IsScaleChanging = False
        Me.txtM3_No02.Location = New System.Drawing.Point(248, 976)
        Me.txtM3_No02.MaxLength = 20
        Me.txtM3_No02.MaxRow = 3
        Me.txtM3_No02.Name = "txtM3_No02"
        Me.txtM3_No02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtM3_No02.Size = New System.Drawing.Size(168, 54)
        Me.txtM3_No02.TabIndex = 36
        Me.txtM3_No02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.OK, 5000, False)
        '
        'txtM3_No03
        '
        Me.txtM3_No03.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM3_No03.HighlightText = True
        Me.txtM3_No03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.[On]
        Me.txtM3_No03.IsScaleChanging = False
        Me.txtM3_No03.Location = New System.Drawing.Point(437, 976)
        Me.txtM3_No03.MaxLength = 20
        Me.txtM3_No03.MaxRow = 4
        Me.txtM3_No03.Name = "txtM3_No03"
        Me.txtM3_No03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtM3_No03.Size = New System.Drawing.Size(125, 54)
        Me.txtM3_No03.TabIndex = 37
        Me.txtM3_No03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.OK, 5000, False)
        '
        'txtM1_No01
        '
        Me.txtM1_No01.BackColor = System.Drawing.Color.White
        Me.txtM1_No01.ButtonWidth = 10
        Me.txtM1_No01.Day = 0
        Me.txtM1_No01.DefaultValue = New Date(CType(0, Long))
        Me.txtM1_No01.Era = ""
        Me.txtM1_No01.EraNumber = 0
        Me.txtM1_No01.EraRangeDate = New Date(CType(0, Long))
        Me.txtM1_No01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtM1_No01.Location = New System.Drawing.Point(116, 887)
        Me.txtM1_No01.Month = 0
        Me.txtM1_No01.Name = "txtM1_No01"
        Me.txtM1_No01.Size = New System.Drawing.Size(102, 20)
        Me.txtM1_No01.TabIndex = 26
        Me.txtM1_No01.Value = New Date(CType(0, Long))
        Me.txtM1_No01.Year = 0
        '
        'txtM2_No01
        '
        Me.txtM2_No01.BackColor = System.Drawing.Color.White
        Me.txtM2_No01.ButtonWidth = 10
        Me.txtM2_No01.Day = 0
        Me.txtM2_No01.DefaultValue = New Date(CType(0, Long))
        Me.txtM2_No01.Era = ""
        Me.txtM2_No01.EraNumber = 0
        Me.txtM2_No01.EraRangeDate = New Date(CType(0, Long))
        Me.txtM2_No01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtM2_No01.Location = New System.Drawing.Point(116, 941)
        Me.txtM2_No01.Month = 0
        Me.txtM2_No01.Name = "txtM2_No01"
        Me.txtM2_No01.Size = New System.Drawing.Size(102, 20)
        Me.txtM2_No01.TabIndex = 30
        Me.txtM2_No01.Value = New Date(CType(0, Long))
        Me.txtM2_No01.Year = 0
        '
        'txtM3_No01
        '
        Me.txtM3_No01.BackColor = System.Drawing.Color.White
        Me.txtM3_No01.ButtonWidth = 10
        Me.txtM3_No01.Day = 0
        Me.txtM3_No01.DefaultValue = New Date(CType(0, Long))
        Me.txtM3_No01.Era = ""
        Me.txtM3_No01.EraNumber = 0
        Me.txtM3_No01.EraRangeDate = New Date(CType(0, Long))
        Me.txtM3_No01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtM3_No01.Location = New System.Drawing.Point(116, 991)
        Me.txtM3_No01.Month = 0
        Me.txtM3_No01.Name = "txtM3_No01"
        Me.txtM3_No01.Size = New System.Drawing.Size(102, 20)
        Me.txtM3_No01.TabIndex = 35
        Me.txtM3_No01.Value = New Date(CType(0, Long))
        Me.txtM3_No01.Year = 0
        '
        'frmHtsWB06x22
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.Name = "frmHtsWB06x22"
        Me.PageTypeDataSetID = "HtsWB06x22Data"
        Me.ReportClassName = "HtsWB06x22Edit"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboNo12_Kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo15_S_Moji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo15_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboNo18_Kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtNo01 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo02 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo03 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo04 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo05 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo06 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo07 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo08 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo09 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo10 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo11 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblNo12Hidden As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents cboNo12_Kbn As Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
    Friend WithEvents txtNo12 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo13 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo14 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo15_S_Moji As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtNo15_S As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo15 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo16 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo17 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents cboNo18_Kbn As Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
    Friend WithEvents lblNo18Hidden As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtNo18 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo19 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo20 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo21 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo22 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM1_No01 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtM1_No02 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtM1_No03 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtM1_No04 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM2_No02 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtM2_No03 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtM2_No01 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtM2_No04 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM3_No01 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtM3_No02 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtM3_No03 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtM3_No04 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM4_No04 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
End Class
