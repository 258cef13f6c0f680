Option Strict Off
Option Explicit On

Partial Public Class frmHtsB04
    Inherits frmHtsTreePageBase

#Region " InitializeComponent "
    ''' <summary>
    ''' InitializeComponent
    ''' </summary>
    ''' <remarks>InitializeComponentの分割</remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()

        Dim ResultTextAppearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ResultTextAppearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ResultTextAppearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ResultTextAppearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ResultTextAppearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ResultTextAppearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        '
        'txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku
        '
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku.Location = New System.Drawing.Point(354, 1357)
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku.Name = "txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku"
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku.ReadOnly = True
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku.Size = New System.Drawing.Size(128, 20)
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku.TabIndex = 0
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku.TabStop = False
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku.Value = Nothing
        '
        'lblOkinawaSpecialKokusaiSenryakuSonkinEkikin4
        '
        ResultTextAppearance1.TextHAlignAsString = "Center"
        ResultTextAppearance1.TextVAlignAsString = "Middle"
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikin4.Appearance = ResultTextAppearance1
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikin4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikin4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikin4.Location = New System.Drawing.Point(328, 1356)
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikin4.Name = "lblOkinawaSpecialKokusaiSenryakuSonkinEkikin4"
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikin4.Size = New System.Drawing.Size(21, 22)
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikin4.TabIndex = 1526
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikin4.Text = "28"
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikin4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine109
        '
        Me.JalnorexLine109.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine109.Location = New System.Drawing.Point(0, 1389)
        Me.JalnorexLine109.Name = "JalnorexLine109"
        Me.JalnorexLine109.Size = New System.Drawing.Size(828, 1)
        Me.JalnorexLine109.TabIndex = 1525
        Me.JalnorexLine109.TabStop = False
        '
        'txtShotokuKessonGaku32
        '
        Me.txtShotokuKessonGaku32.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShotokuKessonGaku32.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuKessonGaku32.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShotokuKessonGaku32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuKessonGaku32.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuKessonGaku32.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKessonGaku32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuKessonGaku32.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuKessonGaku32.Location = New System.Drawing.Point(697, 2270)
        Me.txtShotokuKessonGaku32.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuKessonGaku32.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuKessonGaku32.Name = "txtShotokuKessonGaku32"
        Me.txtShotokuKessonGaku32.ReadOnly = True
        Me.txtShotokuKessonGaku32.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuKessonGaku32.Size = New System.Drawing.Size(116, 20)
        Me.txtShotokuKessonGaku32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKessonGaku32.TabIndex = 36
        Me.txtShotokuKessonGaku32.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShotokuKessonGaku32.Value = Nothing
        '
        'txtShotokuKessonGaku31
        '
        Me.txtShotokuKessonGaku31.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShotokuKessonGaku31.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuKessonGaku31.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShotokuKessonGaku31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuKessonGaku31.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuKessonGaku31.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKessonGaku31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuKessonGaku31.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuKessonGaku31.Location = New System.Drawing.Point(697, 2248)
        Me.txtShotokuKessonGaku31.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuKessonGaku31.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuKessonGaku31.Name = "txtShotokuKessonGaku31"
        Me.txtShotokuKessonGaku31.ReadOnly = True
        Me.txtShotokuKessonGaku31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuKessonGaku31.Size = New System.Drawing.Size(116, 20)
        Me.txtShotokuKessonGaku31.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKessonGaku31.TabIndex = 35
        Me.txtShotokuKessonGaku31.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShotokuKessonGaku31.Value = Nothing
        '
        'txtSashihikiKei32
        '
        Me.txtSashihikiKei32.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSashihikiKei32.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiKei32.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSashihikiKei32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiKei32.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiKei32.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKei32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiKei32.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiKei32.Location = New System.Drawing.Point(697, 1739)
        Me.txtSashihikiKei32.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiKei32.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiKei32.Name = "txtSashihikiKei32"
        Me.txtSashihikiKei32.ReadOnly = True
        Me.txtSashihikiKei32.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSashihikiKei32.Size = New System.Drawing.Size(116, 20)
        Me.txtSashihikiKei32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKei32.TabIndex = 27
        Me.txtSashihikiKei32.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSashihikiKei32.Value = Nothing
        '
        'txtSashihikiKei31
        '
        Me.txtSashihikiKei31.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSashihikiKei31.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiKei31.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSashihikiKei31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiKei31.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiKei31.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKei31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiKei31.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiKei31.Location = New System.Drawing.Point(697, 1717)
        Me.txtSashihikiKei31.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiKei31.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiKei31.Name = "txtSashihikiKei31"
        Me.txtSashihikiKei31.ReadOnly = True
        Me.txtSashihikiKei31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSashihikiKei31.Size = New System.Drawing.Size(116, 20)
        Me.txtSashihikiKei31.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKei31.TabIndex = 26
        Me.txtSashihikiKei31.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSashihikiKei31.Value = Nothing
        '
        'txtYakuinKyuyoFusannyugaku3
        '
        Me.txtYakuinKyuyoFusannyugaku3.BackColor = System.Drawing.Color.White
        Me.txtYakuinKyuyoFusannyugaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYakuinKyuyoFusannyugaku3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtYakuinKyuyoFusannyugaku3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYakuinKyuyoFusannyugaku3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtYakuinKyuyoFusannyugaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYakuinKyuyoFusannyugaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYakuinKyuyoFusannyugaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYakuinKyuyoFusannyugaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYakuinKyuyoFusannyugaku3.Location = New System.Drawing.Point(697, 225)
        Me.txtYakuinKyuyoFusannyugaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYakuinKyuyoFusannyugaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYakuinKyuyoFusannyugaku3.Name = "txtYakuinKyuyoFusannyugaku3"
        Me.txtYakuinKyuyoFusannyugaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYakuinKyuyoFusannyugaku3.Size = New System.Drawing.Size(116, 20)
        Me.txtYakuinKyuyoFusannyugaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYakuinKyuyoFusannyugaku3.TabIndex = 5
        Me.txtYakuinKyuyoFusannyugaku3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtYakuinKyuyoFusannyugaku3.Value = Nothing
        '
        'txtZanyoZaisan2
        '
        Me.txtZanyoZaisan2.BackColor = System.Drawing.Color.White
        Me.txtZanyoZaisan2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZanyoZaisan2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZanyoZaisan2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZanyoZaisan2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZanyoZaisan2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZanyoZaisan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZanyoZaisan2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZanyoZaisan2.Location = New System.Drawing.Point(505, 2220)
        Me.txtZanyoZaisan2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZanyoZaisan2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZanyoZaisan2.Name = "txtZanyoZaisan2"
        Me.txtZanyoZaisan2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZanyoZaisan2.Size = New System.Drawing.Size(113, 20)
        Me.txtZanyoZaisan2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZanyoZaisan2.TabIndex = 34
        Me.txtZanyoZaisan2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtZanyoZaisan2.Value = Nothing
        '
        'txtZanyoZaisan1
        '
        Me.txtZanyoZaisan1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZanyoZaisan1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZanyoZaisan1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZanyoZaisan1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZanyoZaisan1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZanyoZaisan1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZanyoZaisan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZanyoZaisan1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZanyoZaisan1.Location = New System.Drawing.Point(366, 2220)
        Me.txtZanyoZaisan1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZanyoZaisan1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZanyoZaisan1.Name = "txtZanyoZaisan1"
        Me.txtZanyoZaisan1.ReadOnly = True
        Me.txtZanyoZaisan1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZanyoZaisan1.Size = New System.Drawing.Size(116, 20)
        Me.txtZanyoZaisan1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZanyoZaisan1.TabIndex = 1520
        Me.txtZanyoZaisan1.TabStop = False
        Me.txtZanyoZaisan1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtZanyoZaisan1.Value = Nothing
        '
        'lblMinus12
        '
        Me.lblMinus12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinus12.Location = New System.Drawing.Point(489, 2225)
        Me.lblMinus12.Name = "lblMinus12"
        Me.lblMinus12.Size = New System.Drawing.Size(14, 12)
        Me.lblMinus12.TabIndex = 1517
        Me.lblMinus12.Text = "△"
        '
        'lblMinus11
        '
        Me.lblMinus11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinus11.Location = New System.Drawing.Point(351, 2225)
        Me.lblMinus11.Name = "lblMinus11"
        Me.lblMinus11.Size = New System.Drawing.Size(14, 12)
        Me.lblMinus11.TabIndex = 1516
        Me.lblMinus11.Text = "△"
        '
        'lbltxtZanyoZaisan3
        '
        ResultTextAppearance2.TextHAlignAsString = "Center"
        ResultTextAppearance2.TextVAlignAsString = "Middle"
        Me.lbltxtZanyoZaisan3.Appearance = ResultTextAppearance2
        Me.lbltxtZanyoZaisan3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbltxtZanyoZaisan3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbltxtZanyoZaisan3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbltxtZanyoZaisan3.Location = New System.Drawing.Point(328, 2220)
        Me.lbltxtZanyoZaisan3.Name = "lbltxtZanyoZaisan3"
        Me.lbltxtZanyoZaisan3.Size = New System.Drawing.Size(21, 22)
        Me.lbltxtZanyoZaisan3.TabIndex = 1515
        Me.lbltxtZanyoZaisan3.Text = "51"
        '
        'lbltxtZanyoZaisan2
        '
        Me.lbltxtZanyoZaisan2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbltxtZanyoZaisan2.JustifyFull = True
        Me.lbltxtZanyoZaisan2.Location = New System.Drawing.Point(8, 2231)
        Me.lbltxtZanyoZaisan2.Name = "lbltxtZanyoZaisan2"
        Me.lbltxtZanyoZaisan2.Size = New System.Drawing.Size(316, 12)
        Me.lbltxtZanyoZaisan2.TabIndex = 1514
        Me.lbltxtZanyoZaisan2.Text = "係る事業税及び特別法人事業税の損金算入額"
        '
        'lbltxtZanyoZaisan1
        '
        ResultTextAppearance3.TextVAlignAsString = "Middle"
        Me.lbltxtZanyoZaisan1.Appearance = ResultTextAppearance3
        Me.lbltxtZanyoZaisan1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbltxtZanyoZaisan1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbltxtZanyoZaisan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbltxtZanyoZaisan1.JustifyFull = True
        Me.lbltxtZanyoZaisan1.Location = New System.Drawing.Point(8, 2218)
        Me.lbltxtZanyoZaisan1.Name = "lbltxtZanyoZaisan1"
        Me.lbltxtZanyoZaisan1.Size = New System.Drawing.Size(316, 14)
        Me.lbltxtZanyoZaisan1.TabIndex = 1513
        Me.lbltxtZanyoZaisan1.Text = "残余財産の確定の日の属する事業年度に"
        '
        'txtKeiyakuHaito2
        '
        Me.txtKeiyakuHaito2.BackColor = System.Drawing.Color.White
        Me.txtKeiyakuHaito2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKeiyakuHaito2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKeiyakuHaito2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKeiyakuHaito2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKeiyakuHaito2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKeiyakuHaito2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKeiyakuHaito2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeiyakuHaito2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKeiyakuHaito2.Location = New System.Drawing.Point(490, 1602)
        Me.txtKeiyakuHaito2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKeiyakuHaito2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKeiyakuHaito2.Name = "txtKeiyakuHaito2"
        Me.txtKeiyakuHaito2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKeiyakuHaito2.Size = New System.Drawing.Size(128, 20)
        Me.txtKeiyakuHaito2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKeiyakuHaito2.TabIndex = 22
        Me.txtKeiyakuHaito2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKeiyakuHaito2.Value = Nothing
        '
        'txtGensanTekikakuGenbutsu3
        '
        Me.txtGensanTekikakuGenbutsu3.BackColor = System.Drawing.Color.White
        Me.txtGensanTekikakuGenbutsu3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGensanTekikakuGenbutsu3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtGensanTekikakuGenbutsu3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGensanTekikakuGenbutsu3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtGensanTekikakuGenbutsu3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGensanTekikakuGenbutsu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGensanTekikakuGenbutsu3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtGensanTekikakuGenbutsu3.Location = New System.Drawing.Point(697, 757)
        Me.txtGensanTekikakuGenbutsu3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGensanTekikakuGenbutsu3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGensanTekikakuGenbutsu3.Name = "txtGensanTekikakuGenbutsu3"
        Me.txtGensanTekikakuGenbutsu3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGensanTekikakuGenbutsu3.Size = New System.Drawing.Size(116, 20)
        Me.txtGensanTekikakuGenbutsu3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGensanTekikakuGenbutsu3.TabIndex = 10
        Me.txtGensanTekikakuGenbutsu3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtGensanTekikakuGenbutsu3.Value = Nothing
        '
        'lblGensanTekikakuGenbutsuAsterisk
        '
        ResultTextAppearance4.TextHAlignAsString = "Center"
        ResultTextAppearance4.TextVAlignAsString = "Middle"
        Me.lblGensanTekikakuGenbutsuAsterisk.Appearance = ResultTextAppearance4
        Me.lblGensanTekikakuGenbutsuAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanTekikakuGenbutsuAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanTekikakuGenbutsuAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanTekikakuGenbutsuAsterisk.Location = New System.Drawing.Point(627, 760)
        Me.lblGensanTekikakuGenbutsuAsterisk.Name = "lblGensanTekikakuGenbutsuAsterisk"
        Me.lblGensanTekikakuGenbutsuAsterisk.Size = New System.Drawing.Size(64, 18)
        Me.lblGensanTekikakuGenbutsuAsterisk.TabIndex = 1510
        Me.lblGensanTekikakuGenbutsuAsterisk.Text = "※"
        '
        'txtGensanTekikakuGenbutsu1
        '
        Me.txtGensanTekikakuGenbutsu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanTekikakuGenbutsu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGensanTekikakuGenbutsu1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtGensanTekikakuGenbutsu1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGensanTekikakuGenbutsu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanTekikakuGenbutsu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGensanTekikakuGenbutsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGensanTekikakuGenbutsu1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanTekikakuGenbutsu1.Location = New System.Drawing.Point(354, 758)
        Me.txtGensanTekikakuGenbutsu1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGensanTekikakuGenbutsu1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGensanTekikakuGenbutsu1.Name = "txtGensanTekikakuGenbutsu1"
        Me.txtGensanTekikakuGenbutsu1.ReadOnly = True
        Me.txtGensanTekikakuGenbutsu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGensanTekikakuGenbutsu1.Size = New System.Drawing.Size(128, 20)
        Me.txtGensanTekikakuGenbutsu1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGensanTekikakuGenbutsu1.TabIndex = 1508
        Me.txtGensanTekikakuGenbutsu1.TabStop = False
        Me.txtGensanTekikakuGenbutsu1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtGensanTekikakuGenbutsu1.Value = Nothing
        '
        'lblGensanTekikakuGenbutsu2
        '
        ResultTextAppearance5.TextHAlignAsString = "Center"
        ResultTextAppearance5.TextVAlignAsString = "Middle"
        Me.lblGensanTekikakuGenbutsu2.Appearance = ResultTextAppearance5
        Me.lblGensanTekikakuGenbutsu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanTekikakuGenbutsu2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanTekikakuGenbutsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanTekikakuGenbutsu2.Location = New System.Drawing.Point(329, 757)
        Me.lblGensanTekikakuGenbutsu2.Name = "lblGensanTekikakuGenbutsu2"
        Me.lblGensanTekikakuGenbutsu2.Size = New System.Drawing.Size(20, 22)
        Me.lblGensanTekikakuGenbutsu2.TabIndex = 1507
        Me.lblGensanTekikakuGenbutsu2.Text = "17"
        '
        'lblGensanTekikakuGenbutsu1
        '
        ResultTextAppearance6.TextVAlignAsString = "Middle"
        Me.lblGensanTekikakuGenbutsu1.Appearance = ResultTextAppearance6
        Me.lblGensanTekikakuGenbutsu1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanTekikakuGenbutsu1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanTekikakuGenbutsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanTekikakuGenbutsu1.JustifyFull = True
        Me.lblGensanTekikakuGenbutsu1.Location = New System.Drawing.Point(36, 755)
        Me.lblGensanTekikakuGenbutsu1.Name = "lblGensanTekikakuGenbutsu1"
        Me.lblGensanTekikakuGenbutsu1.Size = New System.Drawing.Size(288, 26)

    End Sub
#End Region

End Class
