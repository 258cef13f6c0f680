<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmHtsWB09x01
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsWB09x01))
        Me.txtNo01 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo02 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo03 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo04 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo05 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo06 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo07 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo08 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo09 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo10 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo11 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo12 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo13 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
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
        CType(Me.txtNo12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtNo13)
        Me.pnlMain.Controls.Add(Me.txtNo12)
        Me.pnlMain.Controls.Add(Me.txtNo11)
        Me.pnlMain.Controls.Add(Me.txtNo10)
        Me.pnlMain.Controls.Add(Me.txtNo09)
        Me.pnlMain.Controls.Add(Me.txtNo08)
        Me.pnlMain.Controls.Add(Me.txtNo07)
        Me.pnlMain.Controls.Add(Me.txtNo06)
        Me.pnlMain.Controls.Add(Me.txtNo05)
        Me.pnlMain.Controls.Add(Me.txtNo04)
        Me.pnlMain.Controls.Add(Me.txtNo03)
        Me.pnlMain.Controls.Add(Me.txtNo02)
        Me.pnlMain.Controls.Add(Me.txtNo01)
        Me.pnlMain.Controls.SetChildIndex(Me.picReportImage, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtJigyoNendoFrom, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtJigyoNendoTo, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtKomonsakiName, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo02, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo03, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo04, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo05, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo06, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo07, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo08, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo09, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo10, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo11, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo12, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo13, 0)
        '
        'picReportImage
        '
        Me.picReportImage.Image = resources.GetObject("picReportImage.Image")
        Me.picReportImage.Size = New System.Drawing.Size(801, 1134)
        '
        'txtKomonsakiName
        '
        Me.txtKomonsakiName.Location = New System.Drawing.Point(495, 73)
        '
        'txtJigyoNendoTo
        '
        Me.txtJigyoNendoTo.Location = New System.Drawing.Point(378, 84)
        '
        'txtJigyoNendoFrom
        '
        Me.txtJigyoNendoFrom.Location = New System.Drawing.Point(378, 61)
        '
        'txtNo01
        '
        Me.txtNo01.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo01.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
        Me.txtNo01.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo01.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01.Location = New System.Drawing.Point(286, 141)
        Me.txtNo01.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo01.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo01.Name = "txtNo01"
        Me.txtNo01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo01.Size = New System.Drawing.Size(112, 18)
        Me.txtNo01.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo01.TabIndex = 0
        Me.txtNo01.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo01.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo01.Value = Nothing
        '
        'txtNo02
        '
        Me.txtNo02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo02.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
        Me.txtNo02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo02.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo02.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo02.Location = New System.Drawing.Point(286, 231)
        Me.txtNo02.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo02.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo02.Name = "txtNo02"
        Me.txtNo02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo02.Size = New System.Drawing.Size(112, 18)
        Me.txtNo02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo02.TabIndex = 1
        Me.txtNo02.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo02.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo02.Value = Nothing
        '
        'txtNo03
        '
        Me.txtNo03.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo03.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
        Me.txtNo03.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo03.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03.Location = New System.Drawing.Point(286, 323)
        Me.txtNo03.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo03.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo03.Name = "txtNo03"
        Me.txtNo03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo03.Size = New System.Drawing.Size(112, 18)
        Me.txtNo03.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo03.TabIndex = 2
        Me.txtNo03.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo03.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo03.Value = Nothing
        '
        'txtNo04
        '
        Me.txtNo04.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo04.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
        Me.txtNo04.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo04.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo04.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo04.Location = New System.Drawing.Point(286, 414)
        Me.txtNo04.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo04.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo04.Name = "txtNo04"
        Me.txtNo04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo04.Size = New System.Drawing.Size(112, 18)
        Me.txtNo04.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo04.TabIndex = 3
        Me.txtNo04.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo04.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo04.Value = Nothing
        '
        'txtNo05
        '
        Me.txtNo05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo05.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
        Me.txtNo05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo05.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo05.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo05.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo05.Location = New System.Drawing.Point(286, 505)
        Me.txtNo05.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo05.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo05.Name = "txtNo05"
        Me.txtNo05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo05.Size = New System.Drawing.Size(112, 18)
        Me.txtNo05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo05.TabIndex = 4
        Me.txtNo05.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo05.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo05.Value = Nothing
        '
        'txtNo06
        '
        Me.txtNo06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo06.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
        Me.txtNo06.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo06.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo06.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo06.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo06.Location = New System.Drawing.Point(286, 598)
        Me.txtNo06.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo06.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo06.Name = "txtNo06"
        Me.txtNo06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo06.Size = New System.Drawing.Size(112, 18)
        Me.txtNo06.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo06.TabIndex = 5
        Me.txtNo06.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo06.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo06.Value = Nothing
        '
        'txtNo07
        '
        Me.txtNo07.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo07.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
        Me.txtNo07.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo07.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo07.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo07.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo07.Location = New System.Drawing.Point(286, 689)
        Me.txtNo07.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo07.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo07.Name = "txtNo07"
        Me.txtNo07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo07.Size = New System.Drawing.Size(112, 18)
        Me.txtNo07.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo07.TabIndex = 6
        Me.txtNo07.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo07.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo07.Value = Nothing
        '
        'txtNo08
        '
        Me.txtNo08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo08.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
        Me.txtNo08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo08.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo08.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo08.Location = New System.Drawing.Point(617, 149)
        Me.txtNo08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo08.Name = "txtNo08"
        Me.txtNo08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo08.Size = New System.Drawing.Size(112, 18)
        Me.txtNo08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo08.TabIndex = 7
        Me.txtNo08.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo08.Value = Nothing
        '
        'txtNo09
        '
        Me.txtNo09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo09.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
        Me.txtNo09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo09.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo09.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo09.Location = New System.Drawing.Point(617, 253)
        Me.txtNo09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo09.Name = "txtNo09"
        Me.txtNo09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo09.Size = New System.Drawing.Size(112, 18)
        Me.txtNo09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo09.TabIndex = 8
        Me.txtNo09.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo09.Value = Nothing
        '
        'txtNo10
        '
        Me.txtNo10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo10.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
        Me.txtNo10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo10.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo10.Location = New System.Drawing.Point(617, 360)
        Me.txtNo10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo10.Name = "txtNo10"
        Me.txtNo10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo10.Size = New System.Drawing.Size(112, 18)
        Me.txtNo10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo10.TabIndex = 9
        Me.txtNo10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo10.Value = Nothing
        '
        'txtNo11
        '
        Me.txtNo11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo11.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
        Me.txtNo11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo11.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo11.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo11.Location = New System.Drawing.Point(617, 466)
        Me.txtNo11.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo11.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo11.Name = "txtNo11"
        Me.txtNo11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo11.Size = New System.Drawing.Size(112, 18)
        Me.txtNo11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo11.TabIndex = 10
        Me.txtNo11.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo11.Value = Nothing
        '
        'txtNo12
        '
        Me.txtNo12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo12.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
        Me.txtNo12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo12.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo12.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo12.Location = New System.Drawing.Point(617, 575)
        Me.txtNo12.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo12.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo12.Name = "txtNo12"
        Me.txtNo12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo12.Size = New System.Drawing.Size(112, 18)
        Me.txtNo12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo12.TabIndex = 11
        Me.txtNo12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo12.Value = Nothing
        '
        'txtNo13
        '
        Me.txtNo13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo13.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
        Me.txtNo13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo13.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo13.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo13.Location = New System.Drawing.Point(617, 681)
        Me.txtNo13.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo13.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo13.Name = "txtNo13"
        Me.txtNo13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo13.Size = New System.Drawing.Size(112, 18)
        Me.txtNo13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo13.TabIndex = 12
        Me.txtNo13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo13.Value = Nothing
        '
        'frmHtsWB09x01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.Name = "frmHtsWB09x01"
        Me.PageTypeDataSetID = "HtsWB09x01Data"
        Me.ReportClassName = "HtsWB09x01Edit"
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
        CType(Me.txtNo12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtNo13 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo12 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo11 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo10 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo09 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo08 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo07 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo06 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo05 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo04 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo03 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo02 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo01 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
End Class
