Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Common2.Data
Imports Common2.UI
Imports Common2.Data.Common
Imports Common2.UI.Common
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.HtsC06
Imports Jalnorex.Pap05.Hts.UI2025.HtsC00
Imports Jalnorex.Pap05.Framework.UI.ScreenPattern
Imports Jalnorex.Pap05.Framework.UI.MyChildForms
Imports Infragistics.Win


Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsC06_Old
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' These four one-character boxes are read-only and skipped by Tab. Enter and Shift+Enter still
    ''' move focus forward and back.
    ''' </summary>
    Friend WithEvents txtEnchoJigyoZei As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    ''' <summary>
    ''' Its BackColor matches its DisabledBackColor (220, 210, 255), so the box looks the same
    ''' whether it is enabled or not.
    ''' </summary>
    Friend WithEvents txtEnchoHojinZei As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKokugaiKanren As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtYokuChukan As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    ''' <summary>
    ''' Circled item number "72", drawn as a 20×20 ellipse beside the interim payment row's label.
    ''' </summary>
    Friend WithEvents lblKanpuchukanNofuGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' Read-only refund account number, capped at 13 characters with the IME turned off.
    ''' </summary>
    Friend WithEvents txtKampuKinyuKozaNumber As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    ''' <summary>
    ''' Wide rule at y 1235 between the item 26 label, which ends at y 1236, and the item 27 label,
    ''' which starts at y 1237.
    ''' </summary>
    Friend WithEvents JalnorexLine168 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Left header cell, 58 px tall, which is the same height and top as lblKingaku73's row.
    ''' </summary>
    Friend WithEvents lblKanpuSeikyu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo27 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo26 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' The small circled "26" marks which item the rate beside it multiplies.
    ''' </summary>
    Friend WithEvents lblKingaku27Calc26 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' Rate for item 27, placed in the blank of lblKingaku27Calc's "×       /100". MaxValue is 9999
    ''' at scale 2 (131072 = 2 &lt;&lt; 16), so the range is 0 to 99.99. For example, 3.75 means
    ''' item 26 × 3.75/100.
    ''' </summary>
    Friend WithEvents txtZeigaku27 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' The text is right-aligned across x 532–680. txtZeigaku27 (x 612–652) covers the run of
    ''' spaces, so "/100" shows just to its right.
    ''' </summary>
    Friend WithEvents lblKingaku27Calc As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku25Calc24 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' Same 0 to 99.99 rate range as txtZeigaku27, applied to item 24.
    ''' </summary>
    Friend WithEvents txtZeigaku25 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' Same overlay layout as lblKingaku27Calc, at y 1188, with txtZeigaku25 filling the blank.
    ''' </summary>
    Friend WithEvents lblKingaku25Calc As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Wide rule at y 1203 under the item 25 row. JalnorexLine152 at y 1169 closes the top of that
    ''' row.
    ''' </summary>
    Friend WithEvents JalnorexLine153 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine152 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Only 11 px wide and 82 px tall, so its text wraps about one character per line and reads
    ''' vertically beside items 24–27.
    ''' </summary>
    Friend WithEvents lblCaseTokyo1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Vertical rule, 130 px tall from y 1139, forming the left edge of the items 24–27 block.
    ''' </summary>
    Friend WithEvents JalnorexLine150 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Starts empty and read-only. It shows the period end below txtCalcKikanFr, in Japanese era
    ''' format.
    ''' </summary>
    Friend WithEvents txtCalcKikanTo As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
    ''' <summary>
    ''' Edited as "g. ee年MM月dd日" with a space as the prompt character, and displayed in the longer
    ''' "ggg e年M月d日" form.
    ''' </summary>
    Friend WithEvents txtCalcKikanFr As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
    ''' <summary>
    ''' With JalnorexLine140 at x 742, it splits the y 1435 row into the columns holding
    ''' txtEnchoJigyoZei (x 745) and txtEnchoHojinZei (x 803).
    ''' </summary>
    Friend WithEvents JalnorexLine141 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine140 As Jalnorex.Pap05.Framework.UI.JalnorexLine

#Region "初期化"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim UltraLabel_Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel_Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel_Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel_Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel_Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel_Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel_Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel_Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel_Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel_Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel_Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel_Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel_Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel_Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel_Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel_Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel_Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel_Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtEnchoJigyoZei
        '
        Me.txtEnchoJigyoZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEnchoJigyoZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtEnchoJigyoZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEnchoJigyoZei.Location = New System.Drawing.Point(745, 1442)
        Me.txtEnchoJigyoZei.Name = "txtEnchoJigyoZei"
        Me.txtEnchoJigyoZei.ReadOnly = True
        Me.txtEnchoJigyoZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtEnchoJigyoZei.Size = New System.Drawing.Size(19, 20)
        Me.txtEnchoJigyoZei.TabIndex = 73
        Me.txtEnchoJigyoZei.TabStop = False
        Me.txtEnchoJigyoZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtEnchoHojinZei
        '
        Me.txtEnchoHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEnchoHojinZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEnchoHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtEnchoHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEnchoHojinZei.Location = New System.Drawing.Point(803, 1442)
        Me.txtEnchoHojinZei.Name = "txtEnchoHojinZei"
        Me.txtEnchoHojinZei.ReadOnly = True
        Me.txtEnchoHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtEnchoHojinZei.Size = New System.Drawing.Size(19, 20)
        Me.txtEnchoHojinZei.TabIndex = 74
        Me.txtEnchoHojinZei.TabStop = False
        Me.txtEnchoHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtKokugaiKanren
        '
        Me.txtKokugaiKanren.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokugaiKanren.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokugaiKanren.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKokugaiKanren.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokugaiKanren.Location = New System.Drawing.Point(803, 1577)
        Me.txtKokugaiKanren.Name = "txtKokugaiKanren"
        Me.txtKokugaiKanren.ReadOnly = True
        Me.txtKokugaiKanren.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtKokugaiKanren.Size = New System.Drawing.Size(19, 20)
        Me.txtKokugaiKanren.TabIndex = 79
        Me.txtKokugaiKanren.TabStop = False
        Me.txtKokugaiKanren.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtYokuChukan
        '
        Me.txtYokuChukan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokuChukan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokuChukan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtYokuChukan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokuChukan.Location = New System.Drawing.Point(644, 1577)
        Me.txtYokuChukan.Name = "txtYokuChukan"
        Me.txtYokuChukan.ReadOnly = True
        Me.txtYokuChukan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtYokuChukan.Size = New System.Drawing.Size(19, 20)
        Me.txtYokuChukan.TabIndex = 78
        Me.txtYokuChukan.TabStop = False
        Me.txtYokuChukan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblKanpuchukanNofuGakuNo
        '
        Me.lblKanpuchukanNofuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanpuchukanNofuGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKanpuchukanNofuGakuNo.IsEllipse = True
        Me.lblKanpuchukanNofuGakuNo.Location = New System.Drawing.Point(364, 1626)
        Me.lblKanpuchukanNofuGakuNo.Name = "lblKanpuchukanNofuGakuNo"
        Me.lblKanpuchukanNofuGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblKanpuchukanNofuGakuNo.TabIndex = 2129
        Me.lblKanpuchukanNofuGakuNo.TabStop = False
        Me.lblKanpuchukanNofuGakuNo.Text = "72"
        Me.lblKanpuchukanNofuGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKozaBango
        '
        UltraLabel_Appearance94.TextVAlignAsString = "Middle"
        Me.lblKozaBango.Appearance = UltraLabel_Appearance94
        Me.lblKozaBango.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKozaBango.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKozaBango.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKozaBango.Location = New System.Drawing.Point(640, 1645)
        Me.lblKozaBango.Name = "lblKozaBango"
        Me.lblKozaBango.Size = New System.Drawing.Size(103, 23)
        Me.lblKozaBango.TabIndex = 2127
        Me.lblKozaBango.Text = "口座番号(　　　　)"
        '
        'txtKampuKinyuKozaNumber
        '
        Me.txtKampuKinyuKozaNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKinyuKozaNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.txtKampuKinyuKozaNumber.HighlightText = True
        Me.txtKampuKinyuKozaNumber.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKampuKinyuKozaNumber.Location = New System.Drawing.Point(743, 1647)
        Me.txtKampuKinyuKozaNumber.MaxLength = 13
        Me.txtKampuKinyuKozaNumber.Name = "txtKampuKinyuKozaNumber"
        Me.txtKampuKinyuKozaNumber.ReadOnly = True
        Me.txtKampuKinyuKozaNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtKampuKinyuKozaNumber.Size = New System.Drawing.Size(80, 16)
        Me.txtKampuKinyuKozaNumber.TabIndex = 71
        Me.txtKampuKinyuKozaNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblShiten
        '
        UltraLabel_Appearance95.TextVAlignAsString = "Middle"
        Me.lblShiten.Appearance = UltraLabel_Appearance95
        Me.lblShiten.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShiten.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShiten.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiten.Location = New System.Drawing.Point(798, 1625)
        Me.lblShiten.Name = "lblShiten"
        Me.lblShiten.Size = New System.Drawing.Size(28, 22)
        Me.lblShiten.TabIndex = 2124
        Me.lblShiten.Text = "支店"
        '
        'lblBank
        '
        UltraLabel_Appearance90.TextVAlignAsString = "Middle"
        Me.lblBank.Appearance = UltraLabel_Appearance90
        Me.lblBank.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblBank.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBank.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBank.Location = New System.Drawing.Point(798, 1612)
        Me.lblBank.Name = "lblBank"
        Me.lblBank.Size = New System.Drawing.Size(28, 16)
        Me.lblBank.TabIndex = 2123
        Me.lblBank.Text = "銀行"
        '
        'JalnorexLine168
        '
        Me.JalnorexLine168.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Wide
        Me.JalnorexLine168.Location = New System.Drawing.Point(528, 1235)
        Me.JalnorexLine168.Name = "JalnorexLine168"
        Me.JalnorexLine168.Size = New System.Drawing.Size(296, 1)
        Me.JalnorexLine168.TabIndex = 2114
        Me.JalnorexLine168.TabStop = False
        '
        'lblKingaku73
        '
        UltraLabel_Appearance91.TextVAlignAsString = "Middle"
        Me.lblKingaku73.Appearance = UltraLabel_Appearance91
        Me.lblKingaku73.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku73.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku73.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku73.JustifyFull = True
        Me.lblKingaku73.Location = New System.Drawing.Point(187, 1608)
        Me.lblKingaku73.Name = "lblKingaku73"
        Me.lblKingaku73.Size = New System.Drawing.Size(167, 58)
        Me.lblKingaku73.TabIndex = 2113
        Me.lblKingaku73.Text = "中間納付額"
        '
        'lblKanpuSeikyu
        '
        UltraLabel_Appearance92.TextHAlignAsString = "Center"
        UltraLabel_Appearance92.TextVAlignAsString = "Middle"
        Me.lblKanpuSeikyu.Appearance = UltraLabel_Appearance92
        Me.lblKanpuSeikyu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanpuSeikyu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanpuSeikyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanpuSeikyu.JustifyFull = True
        Me.lblKanpuSeikyu.Location = New System.Drawing.Point(4, 1608)
        Me.lblKanpuSeikyu.Name = "lblKanpuSeikyu"
        Me.lblKanpuSeikyu.Size = New System.Drawing.Size(172, 58)
        Me.lblKanpuSeikyu.TabIndex = 2111
        Me.lblKanpuSeikyu.Text = "還付請求"
        '
        'lblNo27
        '
        Me.lblNo27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo27.IsEllipse = True
        Me.lblNo27.Location = New System.Drawing.Point(684, 1242)
        Me.lblNo27.Name = "lblNo27"
        Me.lblNo27.Size = New System.Drawing.Size(20, 20)
        Me.lblNo27.TabIndex = 2078
        Me.lblNo27.TabStop = False
        Me.lblNo27.Text = "27"
        Me.lblNo27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo26
        '
        Me.lblNo26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo26.IsEllipse = True
        Me.lblNo26.Location = New System.Drawing.Point(684, 1209)
        Me.lblNo26.Name = "lblNo26"
        Me.lblNo26.Size = New System.Drawing.Size(20, 20)
        Me.lblNo26.TabIndex = 2077
        Me.lblNo26.TabStop = False
        Me.lblNo26.Text = "26"
        Me.lblNo26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku27Calc26
        '
        Me.lblKingaku27Calc26.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku27Calc26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku27Calc26.IsEllipse = True
        Me.lblKingaku27Calc26.Location = New System.Drawing.Point(584, 1254)
        Me.lblKingaku27Calc26.Name = "lblKingaku27Calc26"
        Me.lblKingaku27Calc26.Size = New System.Drawing.Size(12, 12)
        Me.lblKingaku27Calc26.TabIndex = 2076
        Me.lblKingaku27Calc26.TabStop = False
        Me.lblKingaku27Calc26.Text = "26"
        Me.lblKingaku27Calc26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtZeigaku27
        '
        Me.txtZeigaku27.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeigaku27.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku27.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtZeigaku27.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "", "", "", "")
        Me.txtZeigaku27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku27.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku27.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "", "", "", "")
        Me.txtZeigaku27.Location = New System.Drawing.Point(612, 1248)
        Me.txtZeigaku27.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtZeigaku27.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku27.Name = "txtZeigaku27"
        Me.txtZeigaku27.ReadOnly = True
        Me.txtZeigaku27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AddValue, GrapeCity.Win.Input.KeyActions.SubtractValue, GrapeCity.Win.Input.KeyActions.MultiplyValue, GrapeCity.Win.Input.KeyActions.DivideValue, GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtZeigaku27.Size = New System.Drawing.Size(40, 20)
        Me.txtZeigaku27.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku27.TabIndex = 36
        Me.txtZeigaku27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeigaku27.Value = Nothing
        '
        'lblKingaku27Calc
        '
        UltraLabel_Appearance93.TextHAlignAsString = "Right"
        UltraLabel_Appearance93.TextVAlignAsString = "Middle"
        Me.lblKingaku27Calc.Appearance = UltraLabel_Appearance93
        Me.lblKingaku27Calc.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku27Calc.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku27Calc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku27Calc.Location = New System.Drawing.Point(532, 1254)
        Me.lblKingaku27Calc.Name = "lblKingaku27Calc"
        Me.lblKingaku27Calc.Size = New System.Drawing.Size(148, 14)
        Me.lblKingaku27Calc.TabIndex = 2074
        Me.lblKingaku27Calc.Text = "×       /100"
        '
        'lblKingaku27
        '
        UltraLabel_Appearance86.TextVAlignAsString = "Middle"
        Me.lblKingaku27.Appearance = UltraLabel_Appearance86
        Me.lblKingaku27.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku27.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku27.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku27.Location = New System.Drawing.Point(529, 1237)
        Me.lblKingaku27.Name = "lblKingaku27"
        Me.lblKingaku27.Size = New System.Drawing.Size(148, 12)
        Me.lblKingaku27.TabIndex = 2072
        Me.lblKingaku27.Text = "同上に対する税額"
        '
        'lblKingaku25Calc24
        '
        Me.lblKingaku25Calc24.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku25Calc24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku25Calc24.IsEllipse = True
        Me.lblKingaku25Calc24.Location = New System.Drawing.Point(584, 1187)
        Me.lblKingaku25Calc24.Name = "lblKingaku25Calc24"
        Me.lblKingaku25Calc24.Size = New System.Drawing.Size(12, 12)
        Me.lblKingaku25Calc24.TabIndex = 2071
        Me.lblKingaku25Calc24.TabStop = False
        Me.lblKingaku25Calc24.Text = "24"
        Me.lblKingaku25Calc24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtZeigaku25
        '
        Me.txtZeigaku25.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeigaku25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku25.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtZeigaku25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "", "", "", "")
        Me.txtZeigaku25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku25.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku25.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "", "", "", "")
        Me.txtZeigaku25.Location = New System.Drawing.Point(611, 1181)
        Me.txtZeigaku25.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtZeigaku25.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku25.Name = "txtZeigaku25"
        Me.txtZeigaku25.ReadOnly = True
        Me.txtZeigaku25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AddValue, GrapeCity.Win.Input.KeyActions.SubtractValue, GrapeCity.Win.Input.KeyActions.MultiplyValue, GrapeCity.Win.Input.KeyActions.DivideValue, GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtZeigaku25.Size = New System.Drawing.Size(40, 20)
        Me.txtZeigaku25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku25.TabIndex = 35
        Me.txtZeigaku25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeigaku25.Value = Nothing
        '
        'lblKingaku25Calc
        '
        UltraLabel_Appearance87.TextHAlignAsString = "Right"
        UltraLabel_Appearance87.TextVAlignAsString = "Middle"
        Me.lblKingaku25Calc.Appearance = UltraLabel_Appearance87
        Me.lblKingaku25Calc.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku25Calc.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku25Calc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku25Calc.Location = New System.Drawing.Point(532, 1188)
        Me.lblKingaku25Calc.Name = "lblKingaku25Calc"
        Me.lblKingaku25Calc.Size = New System.Drawing.Size(148, 14)
        Me.lblKingaku25Calc.TabIndex = 2069
        Me.lblKingaku25Calc.Text = "×       /100"
        '
        'JalnorexLine153
        '
        Me.JalnorexLine153.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Wide
        Me.JalnorexLine153.Location = New System.Drawing.Point(528, 1203)
        Me.JalnorexLine153.Name = "JalnorexLine153"
        Me.JalnorexLine153.Size = New System.Drawing.Size(297, 1)
        Me.JalnorexLine153.TabIndex = 2064
        Me.JalnorexLine153.TabStop = False
        '
        'lblKingaku26
        '
        UltraLabel_Appearance88.TextVAlignAsString = "Middle"
        Me.lblKingaku26.Appearance = UltraLabel_Appearance88
        Me.lblKingaku26.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku26.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku26.Location = New System.Drawing.Point(529, 1200)
        Me.lblKingaku26.Name = "lblKingaku26"
        Me.lblKingaku26.Size = New System.Drawing.Size(148, 36)
        Me.lblKingaku26.TabIndex = 2063
        Me.lblKingaku26.Text = "市町村分の課税標準額"
        '
        'JalnorexLine152
        '
        Me.JalnorexLine152.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Wide
        Me.JalnorexLine152.Location = New System.Drawing.Point(528, 1169)
        Me.JalnorexLine152.Name = "JalnorexLine152"
        Me.JalnorexLine152.Size = New System.Drawing.Size(297, 1)
        Me.JalnorexLine152.TabIndex = 2062
        Me.JalnorexLine152.TabStop = False
        '
        'lblKingaku25
        '
        UltraLabel_Appearance89.TextVAlignAsString = "Middle"
        Me.lblKingaku25.Appearance = UltraLabel_Appearance89
        Me.lblKingaku25.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku25.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku25.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku25.Location = New System.Drawing.Point(529, 1170)
        Me.lblKingaku25.Name = "lblKingaku25"
        Me.lblKingaku25.Size = New System.Drawing.Size(148, 12)
        Me.lblKingaku25.TabIndex = 2061
        Me.lblKingaku25.Text = "同上に対する税額"
        '
        'lblKingaku24
        '
        UltraLabel_Appearance82.TextVAlignAsString = "Middle"
        Me.lblKingaku24.Appearance = UltraLabel_Appearance82
        Me.lblKingaku24.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku24.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku24.Location = New System.Drawing.Point(529, 1142)
        Me.lblKingaku24.Name = "lblKingaku24"
        Me.lblKingaku24.Size = New System.Drawing.Size(148, 26)
        Me.lblKingaku24.TabIndex = 2059
        Me.lblKingaku24.Text = "特別区分の課税標準額"
        '
        'lblCaseTokyo1
        '
        UltraLabel_Appearance83.TextHAlignAsString = "Center"
        UltraLabel_Appearance83.TextVAlignAsString = "Middle"
        Me.lblCaseTokyo1.Appearance = UltraLabel_Appearance83
        Me.lblCaseTokyo1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblCaseTokyo1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblCaseTokyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaseTokyo1.Location = New System.Drawing.Point(509, 1161)
        Me.lblCaseTokyo1.Name = "lblCaseTokyo1"
        Me.lblCaseTokyo1.Size = New System.Drawing.Size(11, 82)
        Me.lblCaseTokyo1.TabIndex = 2057
        Me.lblCaseTokyo1.Text = "東京都に申告する"
        '
        'JalnorexLine150
        '
        Me.JalnorexLine150.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine150.Location = New System.Drawing.Point(528, 1139)
        Me.JalnorexLine150.Name = "JalnorexLine150"
        Me.JalnorexLine150.Size = New System.Drawing.Size(1, 130)
        Me.JalnorexLine150.TabIndex = 2056
        Me.JalnorexLine150.TabStop = False
        '
        'lblKokugaiKanrensha
        '
        UltraLabel_Appearance84.TextHAlignAsString = "Center"
        UltraLabel_Appearance84.TextVAlignAsString = "Middle"
        Me.lblKokugaiKanrensha.Appearance = UltraLabel_Appearance84
        Me.lblKokugaiKanrensha.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKokugaiKanrensha.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKokugaiKanrensha.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokugaiKanrensha.JustifyFull = True
        Me.lblKokugaiKanrensha.Location = New System.Drawing.Point(670, 1575)
        Me.lblKokugaiKanrensha.Name = "lblKokugaiKanrensha"
        Me.lblKokugaiKanrensha.Size = New System.Drawing.Size(128, 24)
        Me.lblKokugaiKanrensha.TabIndex = 2052
        Me.lblKokugaiKanrensha.Text = "国外関連者の有無"
        '
        'lblHojinKingaku1
        '
        UltraLabel_Appearance85.TextVAlignAsString = "Middle"
        Me.lblHojinKingaku1.Appearance = UltraLabel_Appearance85
        Me.lblHojinKingaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinKingaku1.JustifyFull = True
        Me.lblHojinKingaku1.Location = New System.Drawing.Point(512, 1312)
        Me.lblHojinKingaku1.Name = "lblHojinKingaku1"
        Me.lblHojinKingaku1.Size = New System.Drawing.Size(190, 14)
        Me.lblHojinKingaku1.TabIndex = 2049
        Me.lblHojinKingaku1.Text = "法人税の当期の確定税額"
        '
        'lblYokuChukanShinkoku
        '
        UltraLabel_Appearance78.TextVAlignAsString = "Middle"
        Me.lblYokuChukanShinkoku.Appearance = UltraLabel_Appearance78
        Me.lblYokuChukanShinkoku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokuChukanShinkoku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokuChukanShinkoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokuChukanShinkoku.JustifyFull = True
        Me.lblYokuChukanShinkoku.Location = New System.Drawing.Point(512, 1575)
        Me.lblYokuChukanShinkoku.Name = "lblYokuChukanShinkoku"
        Me.lblYokuChukanShinkoku.Size = New System.Drawing.Size(128, 24)
        Me.lblYokuChukanShinkoku.TabIndex = 2046
        Me.lblYokuChukanShinkoku.Text = "翌期の中間申告の要否"
        '
        'lblChukanShinkokuKikan
        '
        UltraLabel_Appearance79.TextVAlignAsString = "Middle"
        Me.lblChukanShinkokuKikan.Appearance = UltraLabel_Appearance79
        Me.lblChukanShinkokuKikan.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChukanShinkokuKikan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChukanShinkokuKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanShinkokuKikan.JustifyFull = True
        Me.lblChukanShinkokuKikan.Location = New System.Drawing.Point(512, 1502)
        Me.lblChukanShinkokuKikan.Name = "lblChukanShinkokuKikan"
        Me.lblChukanShinkokuKikan.Size = New System.Drawing.Size(190, 68)
        Me.lblChukanShinkokuKikan.TabIndex = 2045
        Me.lblChukanShinkokuKikan.Text = "この申告が中間申告の場合の計算期間"
        '
        'txtCalcKikanTo
        '
        Me.txtCalcKikanTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCalcKikanTo.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtCalcKikanTo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtCalcKikanTo.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtCalcKikanTo.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtCalcKikanTo.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtCalcKikanTo.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtCalcKikanTo.DropDownCalendar.UseHeaderFormat = True
        Me.txtCalcKikanTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCalcKikanTo.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtCalcKikanTo.Location = New System.Drawing.Point(712, 1539)
        Me.txtCalcKikanTo.Name = "txtCalcKikanTo"
        Me.txtCalcKikanTo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtCalcKikanTo.ReadOnly = True
        Me.txtCalcKikanTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtCalcKikanTo.Size = New System.Drawing.Size(108, 20)
        Me.txtCalcKikanTo.TabIndex = 77
        Me.txtCalcKikanTo.TabStop = False
        Me.txtCalcKikanTo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtCalcKikanTo.Value = Nothing
        '
        'txtCalcKikanFr
        '
        Me.txtCalcKikanFr.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCalcKikanFr.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtCalcKikanFr.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtCalcKikanFr.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtCalcKikanFr.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtCalcKikanFr.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtCalcKikanFr.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtCalcKikanFr.DropDownCalendar.UseHeaderFormat = True
        Me.txtCalcKikanFr.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCalcKikanFr.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtCalcKikanFr.Location = New System.Drawing.Point(712, 1510)
        Me.txtCalcKikanFr.Name = "txtCalcKikanFr"
        Me.txtCalcKikanFr.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtCalcKikanFr.ReadOnly = True
        Me.txtCalcKikanFr.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtCalcKikanFr.Size = New System.Drawing.Size(108, 20)
        Me.txtCalcKikanFr.TabIndex = 76
        Me.txtCalcKikanFr.TabStop = False
        Me.txtCalcKikanFr.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtCalcKikanFr.Value = Nothing
        '
        'lblHojinShinkokuShurui
        '
        UltraLabel_Appearance80.TextVAlignAsString = "Middle"
        Me.lblHojinShinkokuShurui.Appearance = UltraLabel_Appearance80
        Me.lblHojinShinkokuShurui.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinShinkokuShurui.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinShinkokuShurui.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinShinkokuShurui.JustifyFull = True
        Me.lblHojinShinkokuShurui.Location = New System.Drawing.Point(512, 1469)
        Me.lblHojinShinkokuShurui.Name = "lblHojinShinkokuShurui"
        Me.lblHojinShinkokuShurui.Size = New System.Drawing.Size(190, 34)
        Me.lblHojinShinkokuShurui.TabIndex = 2038
        Me.lblHojinShinkokuShurui.Text = "法人税の申告書の種類"
        '
        'JalnorexLine141
        '
        Me.JalnorexLine141.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine141.Location = New System.Drawing.Point(800, 1435)
        Me.JalnorexLine141.Name = "JalnorexLine141"
        Me.JalnorexLine141.Size = New System.Drawing.Size(1, 35)
        Me.JalnorexLine141.TabIndex = 2036
        Me.JalnorexLine141.TabStop = False
        '
        'JalnorexLine140
        '
        Me.JalnorexLine140.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine140.Location = New System.Drawing.Point(742, 1435)
        Me.JalnorexLine140.Name = "JalnorexLine140"
        Me.JalnorexLine140.Size = New System.Drawing.Size(1, 35)
        Me.JalnorexLine140.TabIndex = 2035
        Me.JalnorexLine140.TabStop = False
        '
        'lblEnchoUmu
        '
        UltraLabel_Appearance81.TextVAlignAsString = "Middle"
        Me.lblEnchoUmu.Appearance = UltraLabel_Appearance81
        Me.lblEnchoUmu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblEnchoUmu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEnchoUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEnchoUmu.JustifyFull = True
    End Sub

#End Region

End Class
End Namespace
