Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework.UI

Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsC06
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart19()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKingaku45CalcSig02
        '
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblKingaku45CalcSig02.Appearance = Appearance55
        Me.lblKingaku45CalcSig02.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku45CalcSig02.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku45CalcSig02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku45CalcSig02.Location = New System.Drawing.Point(140, 791)
        Me.lblKingaku45CalcSig02.Name = "lblKingaku45CalcSig02"
        Me.lblKingaku45CalcSig02.Size = New System.Drawing.Size(12, 18)
        Me.lblKingaku45CalcSig02.TabIndex = 1826
        Me.lblKingaku45CalcSig02.Text = "＋"
        '
        'lblKingaku45CalcSig01
        '
        Appearance56.TextHAlignAsString = "Center"
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblKingaku45CalcSig01.Appearance = Appearance56
        Me.lblKingaku45CalcSig01.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku45CalcSig01.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku45CalcSig01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku45CalcSig01.Location = New System.Drawing.Point(108, 791)
        Me.lblKingaku45CalcSig01.Name = "lblKingaku45CalcSig01"
        Me.lblKingaku45CalcSig01.Size = New System.Drawing.Size(12, 18)
        Me.lblKingaku45CalcSig01.TabIndex = 1825
        Me.lblKingaku45CalcSig01.Text = "＋"
        '
        'lblKingaku45Calc40a
        '
        Me.lblKingaku45Calc40a.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku45Calc40a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku45Calc40a.IsEllipse = True
        Me.lblKingaku45Calc40a.Location = New System.Drawing.Point(120, 791)
        Me.lblKingaku45Calc40a.Name = "lblKingaku45Calc40a"
        Me.lblKingaku45Calc40a.Size = New System.Drawing.Size(20, 20)
        Me.lblKingaku45Calc40a.TabIndex = 1824
        Me.lblKingaku45Calc40a.TabStop = False
        Me.lblKingaku45Calc40a.Text = "35"
        Me.lblKingaku45Calc40a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku45Calc37a
        '
        Me.lblKingaku45Calc37a.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku45Calc37a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku45Calc37a.IsEllipse = True
        Me.lblKingaku45Calc37a.Location = New System.Drawing.Point(88, 791)
        Me.lblKingaku45Calc37a.Name = "lblKingaku45Calc37a"
        Me.lblKingaku45Calc37a.Size = New System.Drawing.Size(20, 20)
        Me.lblKingaku45Calc37a.TabIndex = 1823
        Me.lblKingaku45Calc37a.TabStop = False
        Me.lblKingaku45Calc37a.Text = "32"
        Me.lblKingaku45Calc37a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku45
        '
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblKingaku45.Appearance = Appearance57
        Me.lblKingaku45.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku45.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku45.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku45.Location = New System.Drawing.Point(4, 789)
        Me.lblKingaku45.Name = "lblKingaku45"
        Me.lblKingaku45.Size = New System.Drawing.Size(84, 26)
        Me.lblKingaku45.TabIndex = 1822
        Me.lblKingaku45.Text = "合計事業税額"
        '
        'lblNo13
        '
        Me.lblNo13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo13.IsEllipse = True
        Me.lblNo13.Location = New System.Drawing.Point(684, 823)
        Me.lblNo13.Name = "lblNo13"
        Me.lblNo13.Size = New System.Drawing.Size(20, 20)
        Me.lblNo13.TabIndex = 1821
        Me.lblNo13.TabStop = False
        Me.lblNo13.Text = "14"
        Me.lblNo13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo12
        '
        Me.lblNo12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo12.IsEllipse = True
        Me.lblNo12.Location = New System.Drawing.Point(684, 791)
        Me.lblNo12.Name = "lblNo12"
        Me.lblNo12.Size = New System.Drawing.Size(20, 20)
        Me.lblNo12.TabIndex = 1820
        Me.lblNo12.TabStop = False
        Me.lblNo12.Text = "13"
        Me.lblNo12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo10
        '
        Me.lblNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo10.IsEllipse = True
        Me.lblNo10.Location = New System.Drawing.Point(684, 759)
        Me.lblNo10.Name = "lblNo10"
        Me.lblNo10.Size = New System.Drawing.Size(20, 20)
        Me.lblNo10.TabIndex = 1819
        Me.lblNo10.TabStop = False
        Me.lblNo10.Text = "12"
        Me.lblNo10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo09
        '
        Me.lblNo09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo09.IsEllipse = True
        Me.lblNo09.Location = New System.Drawing.Point(684, 727)
        Me.lblNo09.Name = "lblNo09"
        Me.lblNo09.Size = New System.Drawing.Size(20, 20)
        Me.lblNo09.TabIndex = 1818
        Me.lblNo09.TabStop = False
        Me.lblNo09.Text = "11"
        Me.lblNo09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo08
        '
        Me.lblNo08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo08.IsEllipse = True
        Me.lblNo08.Location = New System.Drawing.Point(684, 631)
        Me.lblNo08.Name = "lblNo08"
        Me.lblNo08.Size = New System.Drawing.Size(20, 20)
        Me.lblNo08.TabIndex = 1817
        Me.lblNo08.TabStop = False
        Me.lblNo08.Text = "8"
        Me.lblNo08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo07
        '
        Me.lblNo07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo07.IsEllipse = True
        Me.lblNo07.Location = New System.Drawing.Point(684, 599)
        Me.lblNo07.Name = "lblNo07"
        Me.lblNo07.Size = New System.Drawing.Size(20, 20)
        Me.lblNo07.TabIndex = 1816
        Me.lblNo07.TabStop = False
        Me.lblNo07.Text = "7"
        Me.lblNo07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo06
        '
        Me.lblNo06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo06.IsEllipse = True
        Me.lblNo06.Location = New System.Drawing.Point(684, 567)
        Me.lblNo06.Name = "lblNo06"
        Me.lblNo06.Size = New System.Drawing.Size(20, 20)
        Me.lblNo06.TabIndex = 1815
        Me.lblNo06.TabStop = False
        Me.lblNo06.Text = "6"
        Me.lblNo06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo05
        '
        Me.lblNo05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo05.IsEllipse = True
        Me.lblNo05.Location = New System.Drawing.Point(684, 535)
        Me.lblNo05.Name = "lblNo05"
        Me.lblNo05.Size = New System.Drawing.Size(20, 20)
        Me.lblNo05.TabIndex = 1814
        Me.lblNo05.TabStop = False
        Me.lblNo05.Text = "5"
        Me.lblNo05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo04
        '
        Me.lblNo04.BackColor = System.Drawing.SystemColors.GrayText
        Me.lblNo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo04.ForeColor = System.Drawing.SystemColors.GrayText
        Me.lblNo04.IsEllipse = True
        Me.lblNo04.Location = New System.Drawing.Point(684, 503)
        Me.lblNo04.Name = "lblNo04"
        Me.lblNo04.Size = New System.Drawing.Size(20, 20)
        Me.lblNo04.TabIndex = 1813
        Me.lblNo04.TabStop = False
        Me.lblNo04.Text = "4"
        Me.lblNo04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo03
        '
        Me.lblNo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo03.IsEllipse = True
        Me.lblNo03.Location = New System.Drawing.Point(684, 471)
        Me.lblNo03.Name = "lblNo03"
        Me.lblNo03.Size = New System.Drawing.Size(20, 20)
        Me.lblNo03.TabIndex = 1812
        Me.lblNo03.TabStop = False
        Me.lblNo03.Text = "3"
        Me.lblNo03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo02
        '
        Me.lblNo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo02.IsEllipse = True
        Me.lblNo02.Location = New System.Drawing.Point(684, 439)
        Me.lblNo02.Name = "lblNo02"
        Me.lblNo02.Size = New System.Drawing.Size(20, 20)
        Me.lblNo02.TabIndex = 1811
        Me.lblNo02.TabStop = False
        Me.lblNo02.Text = "2"
        Me.lblNo02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtHonjinZei08
        '
        Me.txtHonjinZei08.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtHonjinZei08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHonjinZei08.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMemberValue
        Me.txtHonjinZei08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "", "", "", "")
        Me.txtHonjinZei08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOuter, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHonjinZei08.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHonjinZei08.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "", "", "", "")
        Me.txtHonjinZei08.Location = New System.Drawing.Point(580, 604)
        Me.txtHonjinZei08.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtHonjinZei08.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHonjinZei08.Name = "txtHonjinZei08"
        Me.txtHonjinZei08.ReadOnly = True
        Me.txtHonjinZei08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHonjinZei08.Size = New System.Drawing.Size(56, 20)
        Me.txtHonjinZei08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOuter, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHonjinZei08.TabIndex = 21
        Me.txtHonjinZei08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHonjinZei08.Value = Nothing
        '
        'lblKingaku08Calc
        '
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblKingaku08Calc.Appearance = Appearance58
        Me.lblKingaku08Calc.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku08Calc.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku08Calc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku08Calc.Location = New System.Drawing.Point(512, 606)
        Me.lblKingaku08Calc.Name = "lblKingaku08Calc"
        Me.lblKingaku08Calc.Size = New System.Drawing.Size(164, 18)
        Me.lblKingaku08Calc.TabIndex = 1808
        Me.lblKingaku08Calc.Text = "(⑤又は⑥×　　　 　/100)"
        '
        'lblKingaku12
        '
        Appearance59.TextVAlignAsString = "Middle"
        Me.lblKingaku12.Appearance = Appearance59
        Me.lblKingaku12.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku12.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku12.Location = New System.Drawing.Point(512, 788)
        Me.lblKingaku12.Name = "lblKingaku12"
        Me.lblKingaku12.Size = New System.Drawing.Size(168, 26)
        Me.lblKingaku12.TabIndex = 1807
        Me.lblKingaku12.Text = "差引法人税割額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　⑦－⑧＋⑨－⑩－⑪－⑫"
        '
        'lblKingaku10
        '
        Appearance60.TextVAlignAsString = "Middle"
        Me.lblKingaku10.Appearance = Appearance60
        Me.lblKingaku10.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku10.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku10.Location = New System.Drawing.Point(512, 757)
        Me.lblKingaku10.Name = "lblKingaku10"
        Me.lblKingaku10.Size = New System.Drawing.Size(164, 26)
        Me.lblKingaku10.TabIndex = 1805
        Me.lblKingaku10.Text = "仮装経理に基づく法人税割額の控除額"
        '
        'lblKingaku09
        '
        Appearance61.TextVAlignAsString = "Middle"
        Me.lblKingaku09.Appearance = Appearance61
        Me.lblKingaku09.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku09.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku09.Location = New System.Drawing.Point(512, 725)
        Me.lblKingaku09.Name = "lblKingaku09"
        Me.lblKingaku09.Size = New System.Drawing.Size(164, 26)
        Me.lblKingaku09.TabIndex = 1804
        Me.lblKingaku09.Text = "外国の法人税等の額の控除額"
        '
        'lblKingaku08
        '
        Appearance62.TextVAlignAsString = "Middle"
        Me.lblKingaku08.Appearance = Appearance62
        Me.lblKingaku08.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku08.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku08.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku08.Location = New System.Drawing.Point(512, 596)
        Me.lblKingaku08.Name = "lblKingaku08"
        Me.lblKingaku08.Size = New System.Drawing.Size(56, 10)
        Me.lblKingaku08.TabIndex = 1803
        Me.lblKingaku08.Text = "法人税割額"
        '
        'lblKingaku07
        '
        Appearance63.TextVAlignAsString = "Middle"
        Me.lblKingaku07.Appearance = Appearance63
        Me.lblKingaku07.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku07.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku07.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKingaku07.Location = New System.Drawing.Point(512, 563)
        Me.lblKingaku07.Name = "lblKingaku07"
        Me.lblKingaku07.Size = New System.Drawing.Size(164, 30)
        Me.lblKingaku07.TabIndex = 1802
        Me.lblKingaku07.Text = "2以上の道府県に事務所又は事業所を有する法人における課税標準となる法人税額"
        '
        'lblKingaku06
        '
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblKingaku06.Appearance = Appearance64
        Me.lblKingaku06.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku06.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku06.Location = New System.Drawing.Point(512, 531)
        Me.lblKingaku06.Name = "lblKingaku06"
        Me.lblKingaku06.Size = New System.Drawing.Size(164, 18)
        Me.lblKingaku06.TabIndex = 1801
        Me.lblKingaku06.Text = "課税標準となる法人税額"
        '
        'lblKingaku05
        '
        Appearance65.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance65.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblKingaku05.Appearance = Appearance65
        Me.lblKingaku05.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku05.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku05.Location = New System.Drawing.Point(512, 501)
        Me.lblKingaku05.Name = "lblKingaku05"
        Me.lblKingaku05.Size = New System.Drawing.Size(164, 26)
        Me.lblKingaku05.TabIndex = 1800
        Me.lblKingaku05.Text = "退職年金等積立金に係る法人税額"
        '
        'lblKingaku04
        '
        Appearance66.TextVAlignAsString = "Middle"
        Me.lblKingaku04.Appearance = Appearance66
        Me.lblKingaku04.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku04.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku04.Location = New System.Drawing.Point(512, 469)
        Me.lblKingaku04.Name = "lblKingaku04"
        Me.lblKingaku04.Size = New System.Drawing.Size(164, 26)
        Me.lblKingaku04.TabIndex = 1799
        Me.lblKingaku04.Text = "還付法人税額等の控除額"
        '
        'Percent44Label
        '
        Appearance67.TextHAlignAsString = "Center"
        Appearance67.TextVAlignAsString = "Middle"
        Me.Percent44Label.Appearance = Appearance67
        Me.Percent44Label.BackColorInternal = System.Drawing.Color.Transparent
        Me.Percent44Label.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.Percent44Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Percent44Label.Location = New System.Drawing.Point(360, 761)
        Me.Percent44Label.Name = "Percent44Label"
        Me.Percent44Label.Size = New System.Drawing.Size(28, 18)
        Me.Percent44Label.TabIndex = 1785
        Me.Percent44Label.Text = "/100"
        '
        'Percent42Label
        '
        Appearance68.TextHAlignAsString = "Center"
        Appearance68.TextVAlignAsString = "Middle"
        Me.Percent42Label.Appearance = Appearance68
        Me.Percent42Label.BackColorInternal = System.Drawing.Color.Transparent
        Me.Percent42Label.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.Percent42Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Percent42Label.Location = New System.Drawing.Point(360, 697)
        Me.Percent42Label.Name = "Percent42Label"
        Me.Percent42Label.Size = New System.Drawing.Size(28, 18)
        Me.Percent42Label.TabIndex = 1784
        Me.Percent42Label.Text = "/100"
        '
        'Percent40Label
        '
        Appearance69.TextHAlignAsString = "Center"
        Appearance69.TextVAlignAsString = "Middle"
        Me.Percent40Label.Appearance = Appearance69
        Me.Percent40Label.BackColorInternal = System.Drawing.Color.Transparent
        Me.Percent40Label.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.Percent40Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Percent40Label.Location = New System.Drawing.Point(360, 633)
        Me.Percent40Label.Name = "Percent40Label"
        Me.Percent40Label.Size = New System.Drawing.Size(28, 18)
        Me.Percent40Label.TabIndex = 1783
        Me.Percent40Label.Text = "/100"
        '
        'Percent38Label
        '
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Middle"
        Me.Percent38Label.Appearance = Appearance70
        Me.Percent38Label.BackColorInternal = System.Drawing.Color.Transparent
        Me.Percent38Label.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.Percent38Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Percent38Label.Location = New System.Drawing.Point(360, 569)
        Me.Percent38Label.Name = "Percent38Label"
        Me.Percent38Label.Size = New System.Drawing.Size(28, 18)
        Me.Percent38Label.TabIndex = 1782
        Me.Percent38Label.Text = "/100"
        '
        'Percent36Label
        '
        Appearance71.TextHAlignAsString = "Center"
        Appearance71.TextVAlignAsString = "Middle"
        Me.Percent36Label.Appearance = Appearance71
        Me.Percent36Label.BackColorInternal = System.Drawing.Color.Transparent
        Me.Percent36Label.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.Percent36Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Percent36Label.Location = New System.Drawing.Point(360, 505)
        Me.Percent36Label.Name = "Percent36Label"
        Me.Percent36Label.Size = New System.Drawing.Size(28, 18)
        Me.Percent36Label.TabIndex = 1781
        Me.Percent36Label.Text = "/100"
        '
        'Percent35Label
        '
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.Percent35Label.Appearance = Appearance72
        Me.Percent35Label.BackColorInternal = System.Drawing.Color.Transparent
        Me.Percent35Label.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.Percent35Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Percent35Label.Location = New System.Drawing.Point(360, 473)
        Me.Percent35Label.Name = "Percent35Label"
        Me.Percent35Label.Size = New System.Drawing.Size(28, 18)
        Me.Percent35Label.TabIndex = 1780
        Me.Percent35Label.Text = "/100"
        '
        'lblNo44
        '
        Me.lblNo44.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo44.IsEllipse = True
        Me.lblNo44.Location = New System.Drawing.Point(160, 759)
        Me.lblNo44.Name = "lblNo44"
        Me.lblNo44.Size = New System.Drawing.Size(20, 20)
        Me.lblNo44.TabIndex = 1779
        Me.lblNo44.TabStop = False
        Me.lblNo44.Text = "39"
        Me.lblNo44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo43
        '
        Me.lblNo43.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo43.IsEllipse = True
        Me.lblNo43.Location = New System.Drawing.Point(160, 727)
        Me.lblNo43.Name = "lblNo43"
        Me.lblNo43.Size = New System.Drawing.Size(20, 20)
        Me.lblNo43.TabIndex = 1778
        Me.lblNo43.TabStop = False
        Me.lblNo43.Text = "38"
        Me.lblNo43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo42
        '
        Me.lblNo42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo42.IsEllipse = True
        Me.lblNo42.Location = New System.Drawing.Point(160, 695)
        Me.lblNo42.Name = "lblNo42"
        Me.lblNo42.Size = New System.Drawing.Size(20, 20)
        Me.lblNo42.TabIndex = 1777
        Me.lblNo42.TabStop = False
        Me.lblNo42.Text = "37"
        Me.lblNo42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo41
        '
        Me.lblNo41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo41.IsEllipse = True
        Me.lblNo41.Location = New System.Drawing.Point(160, 663)
        Me.lblNo41.Name = "lblNo41"
        Me.lblNo41.Size = New System.Drawing.Size(20, 20)
        Me.lblNo41.TabIndex = 1776
        Me.lblNo41.TabStop = False
        Me.lblNo41.Text = "36"
        Me.lblNo41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo40
        '
        Me.lblNo40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo40.IsEllipse = True
        Me.lblNo40.Location = New System.Drawing.Point(160, 631)
        Me.lblNo40.Name = "lblNo40"
        Me.lblNo40.Size = New System.Drawing.Size(20, 20)
        Me.lblNo40.TabIndex = 1775
        Me.lblNo40.TabStop = False
        Me.lblNo40.Text = "35"
        Me.lblNo40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo39
        '
        Me.lblNo39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo39.IsEllipse = True
        Me.lblNo39.Location = New System.Drawing.Point(160, 599)
        Me.lblNo39.Name = "lblNo39"
        Me.lblNo39.Size = New System.Drawing.Size(20, 20)
        Me.lblNo39.TabIndex = 1774
        Me.lblNo39.TabStop = False
        Me.lblNo39.Text = "34"
        Me.lblNo39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo38
        '
        Me.lblNo38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo38.IsEllipse = True
        Me.lblNo38.Location = New System.Drawing.Point(160, 567)
        Me.lblNo38.Name = "lblNo38"
        Me.lblNo38.Size = New System.Drawing.Size(20, 20)
        Me.lblNo38.TabIndex = 1773
        Me.lblNo38.TabStop = False
        Me.lblNo38.Text = "33"
        Me.lblNo38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo37
        '
        Me.lblNo37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo37.IsEllipse = True
        Me.lblNo37.Location = New System.Drawing.Point(160, 535)
        Me.lblNo37.Name = "lblNo37"
        Me.lblNo37.Size = New System.Drawing.Size(20, 20)
        Me.lblNo37.TabIndex = 1772
        Me.lblNo37.TabStop = False
        Me.lblNo37.Text = "32"
        Me.lblNo37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo36
        '
        Me.lblNo36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo36.IsEllipse = True
        Me.lblNo36.Location = New System.Drawing.Point(160, 503)
        Me.lblNo36.Name = "lblNo36"
        Me.lblNo36.Size = New System.Drawing.Size(20, 20)
        Me.lblNo36.TabIndex = 1771
        Me.lblNo36.TabStop = False
        Me.lblNo36.Text = "31"
        Me.lblNo36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo35
        '
        Me.lblNo35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo35.IsEllipse = True
        Me.lblNo35.Location = New System.Drawing.Point(160, 471)
        Me.lblNo35.Name = "lblNo35"
        Me.lblNo35.Size = New System.Drawing.Size(20, 20)
        Me.lblNo35.TabIndex = 1770
        Me.lblNo35.TabStop = False
        Me.lblNo35.Text = "30"
        Me.lblNo35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShunyuWari
        '
        Appearance73.TextHAlignAsString = "Center"
        Appearance73.TextVAlignAsString = "Middle"
        Me.lblShunyuWari.Appearance = Appearance73
        Me.lblShunyuWari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShunyuWari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShunyuWari.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuWari.Location = New System.Drawing.Point(3, 725)
        Me.lblShunyuWari.Name = "lblShunyuWari"
        Me.lblShunyuWari.Size = New System.Drawing.Size(16, 58)
        Me.lblShunyuWari.TabIndex = 1769
        Me.lblShunyuWari.Text = "収入割"
        '
        'lblShihonWari
        '
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblShihonWari.Appearance = Appearance74
        Me.lblShihonWari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShihonWari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShihonWari.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonWari.Location = New System.Drawing.Point(3, 661)
        Me.lblShihonWari.Name = "lblShihonWari"
        Me.lblShihonWari.Size = New System.Drawing.Size(16, 58)
        Me.lblShihonWari.TabIndex = 1768
        Me.lblShihonWari.Text = "資本割"
        '
        'lblFukaKachiWari
        '
        Appearance75.TextHAlignAsString = "Center"
        Appearance75.TextVAlignAsString = "Middle"
        Me.lblFukaKachiWari.Appearance = Appearance75
        Me.lblFukaKachiWari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFukaKachiWari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFukaKachiWari.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukaKachiWari.Location = New System.Drawing.Point(3, 597)
        Me.lblFukaKachiWari.Name = "lblFukaKachiWari"
        Me.lblFukaKachiWari.Size = New System.Drawing.Size(16, 58)
        Me.lblFukaKachiWari.TabIndex = 1767
        Me.lblFukaKachiWari.Text = "付加価値割"
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine61.Location = New System.Drawing.Point(1, 785)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine61.TabIndex = 1766
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine60.Location = New System.Drawing.Point(20, 753)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(805, 1)
    End Sub

End Class
End Namespace
