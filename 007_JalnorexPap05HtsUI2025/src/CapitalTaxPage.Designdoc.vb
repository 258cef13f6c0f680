Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsC06
    Inherits frmHtsTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim appearance630 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance631 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance632 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance633 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance625 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance626 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance627 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance628 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance629 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance634 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance635 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance636 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance637 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance638 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance639 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance640 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance641 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance642 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance643 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance644 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblKingaku25Calc
        '
        Me.lblKingaku25Calc.Name = "lblKingaku25Calc"
        Me.lblKingaku25Calc.Size = New System.Drawing.Size(148, 14)
        Me.lblKingaku25Calc.TabIndex = 2069
        Me.lblKingaku25Calc.Text = "×       /100"
        '
        'JalnorexLine153
        '
        Me.JalnorexLine153.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal_LT
        Me.JalnorexLine153.Location = New System.Drawing.Point(528, 1203)
        Me.JalnorexLine153.Name = "JalnorexLine153"
        Me.JalnorexLine153.Size = New System.Drawing.Size(297, 1)
        Me.JalnorexLine153.TabIndex = 2064
        Me.JalnorexLine153.TabStop = False
        '
        'lblKingaku26
        '
        appearance630.TextVAlignAsString = "Middle"
        Me.lblKingaku26.Appearance = appearance630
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
        Me.JalnorexLine152.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal_LT
        Me.JalnorexLine152.Location = New System.Drawing.Point(528, 1169)
        Me.JalnorexLine152.Name = "JalnorexLine152"
        Me.JalnorexLine152.Size = New System.Drawing.Size(297, 1)
        Me.JalnorexLine152.TabIndex = 2062
        Me.JalnorexLine152.TabStop = False
        '
        'lblKingaku25
        '
        appearance631.TextVAlignAsString = "Middle"
        Me.lblKingaku25.Appearance = appearance631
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
        appearance632.TextVAlignAsString = "Middle"
        Me.lblKingaku24.Appearance = appearance632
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
        appearance633.TextHAlignAsString = "Center"
        appearance633.TextVAlignAsString = "Middle"
        Me.lblCaseTokyo1.Appearance = appearance633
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
        Me.JalnorexLine150.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical_LT
        Me.JalnorexLine150.Location = New System.Drawing.Point(528, 1139)
        Me.JalnorexLine150.Name = "JalnorexLine150"
        Me.JalnorexLine150.Size = New System.Drawing.Size(1, 130)
        Me.JalnorexLine150.TabIndex = 2056
        Me.JalnorexLine150.TabStop = False
        '
        'lblKokugaiKanrensha
        '
        appearance625.TextHAlignAsString = "Center"
        appearance625.TextVAlignAsString = "Middle"
        Me.lblKokugaiKanrensha.Appearance = appearance625
        Me.lblKokugaiKanrensha.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKokugaiKanrensha.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKokugaiKanrensha.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokugaiKanrensha.JustifyFull = True
        Me.lblKokugaiKanrensha.Location = New System.Drawing.Point(687, 1575)
        Me.lblKokugaiKanrensha.Name = "lblKokugaiKanrensha"
        Me.lblKokugaiKanrensha.Size = New System.Drawing.Size(111, 24)
        Me.lblKokugaiKanrensha.TabIndex = 2052
        Me.lblKokugaiKanrensha.Text = "国外関連者の有無"
        '
        'lblHojinKingaku1
        '
        appearance626.TextVAlignAsString = "Middle"
        Me.lblHojinKingaku1.Appearance = appearance626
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
        appearance627.TextVAlignAsString = "Middle"
        Me.lblYokuChukanShinkoku.Appearance = appearance627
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
        appearance628.TextVAlignAsString = "Middle"
        Me.lblChukanShinkokuKikan.Appearance = appearance628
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
        Me.txtCalcKikanTo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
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
        Me.txtCalcKikanTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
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
        Me.txtCalcKikanFr.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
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
        Me.txtCalcKikanFr.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtCalcKikanFr.Size = New System.Drawing.Size(108, 20)
        Me.txtCalcKikanFr.TabIndex = 76
        Me.txtCalcKikanFr.TabStop = False
        Me.txtCalcKikanFr.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtCalcKikanFr.Value = Nothing
        '
        'lblHojinShinkokuShurui
        '
        appearance629.TextVAlignAsString = "Middle"
        Me.lblHojinShinkokuShurui.Appearance = appearance629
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
        Me.JalnorexLine141.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical_LT
        Me.JalnorexLine141.Location = New System.Drawing.Point(800, 1435)
        Me.JalnorexLine141.Name = "JalnorexLine141"
        Me.JalnorexLine141.Size = New System.Drawing.Size(1, 35)
        Me.JalnorexLine141.TabIndex = 2036
        Me.JalnorexLine141.TabStop = False
        '
        'JalnorexLine140
        '
        Me.JalnorexLine140.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical_LT
        Me.JalnorexLine140.Location = New System.Drawing.Point(742, 1435)
        Me.JalnorexLine140.Name = "JalnorexLine140"
        Me.JalnorexLine140.Size = New System.Drawing.Size(1, 35)
        Me.JalnorexLine140.TabIndex = 2035
        Me.JalnorexLine140.TabStop = False
        '
        'lblEnchoUmu
        '
        appearance634.TextVAlignAsString = "Middle"
        Me.lblEnchoUmu.Appearance = appearance634
        Me.lblEnchoUmu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblEnchoUmu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEnchoUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEnchoUmu.JustifyFull = True
        Me.lblEnchoUmu.Location = New System.Drawing.Point(512, 1437)
        Me.lblEnchoUmu.Name = "lblEnchoUmu"
        Me.lblEnchoUmu.Size = New System.Drawing.Size(190, 34)
        Me.lblEnchoUmu.TabIndex = 2028
        Me.lblEnchoUmu.Text = "申告期限の延長の処分(承認)の有無"
        '
        'lblChoshuYuyoZeiGaku
        '
        appearance635.TextVAlignAsString = "Middle"
        Me.lblChoshuYuyoZeiGaku.Appearance = appearance635
        Me.lblChoshuYuyoZeiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChoshuYuyoZeiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChoshuYuyoZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoshuYuyoZeiGaku.JustifyFull = True
        Me.lblChoshuYuyoZeiGaku.Location = New System.Drawing.Point(4, 1580)
        Me.lblChoshuYuyoZeiGaku.Name = "lblChoshuYuyoZeiGaku"
        Me.lblChoshuYuyoZeiGaku.Size = New System.Drawing.Size(352, 26)
        Me.lblChoshuYuyoZeiGaku.TabIndex = 2027
        Me.lblChoshuYuyoZeiGaku.Text = "法第15条の4の徴収猶予を受けようとする税額"
        '
        'lblChoshuYuyoZeiGakuNo
        '
        Me.lblChoshuYuyoZeiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoshuYuyoZeiGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChoshuYuyoZeiGakuNo.IsEllipse = True
        Me.lblChoshuYuyoZeiGakuNo.Location = New System.Drawing.Point(364, 1583)
        Me.lblChoshuYuyoZeiGakuNo.Name = "lblChoshuYuyoZeiGakuNo"
        Me.lblChoshuYuyoZeiGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblChoshuYuyoZeiGakuNo.TabIndex = 2026
        Me.lblChoshuYuyoZeiGakuNo.TabStop = False
        Me.lblChoshuYuyoZeiGakuNo.Text = "71"
        Me.lblChoshuYuyoZeiGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKessanKakuteiDate
        '
        appearance636.TextVAlignAsString = "Middle"
        Me.lblKessanKakuteiDate.Appearance = appearance636
        Me.lblKessanKakuteiDate.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKessanKakuteiDate.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKessanKakuteiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessanKakuteiDate.JustifyFull = True
        Me.lblKessanKakuteiDate.Location = New System.Drawing.Point(512, 1337)
        Me.lblKessanKakuteiDate.Name = "lblKessanKakuteiDate"
        Me.lblKessanKakuteiDate.Size = New System.Drawing.Size(190, 32)
        Me.lblKessanKakuteiDate.TabIndex = 2017
        Me.lblKessanKakuteiDate.Text = "決算確定の日"
        '
        'lblHojinShotokuGakuNo
        '
        Me.lblHojinShotokuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinShotokuGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHojinShotokuGakuNo.IsEllipse = True
        Me.lblHojinShotokuGakuNo.Location = New System.Drawing.Point(364, 1553)
        Me.lblHojinShotokuGakuNo.Name = "lblHojinShotokuGakuNo"
        Me.lblHojinShotokuGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblHojinShotokuGakuNo.TabIndex = 2016
        Me.lblHojinShotokuGakuNo.TabStop = False
        Me.lblHojinShotokuGakuNo.Text = "70"
        Me.lblHojinShotokuGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuSashihikiTotalNo
        '
        Me.lblShotokuSashihikiTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotalNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuSashihikiTotalNo.IsEllipse = True
        Me.lblShotokuSashihikiTotalNo.Location = New System.Drawing.Point(364, 1492)
        Me.lblShotokuSashihikiTotalNo.Name = "lblShotokuSashihikiTotalNo"
        Me.lblShotokuSashihikiTotalNo.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuSashihikiTotalNo.TabIndex = 2009
        Me.lblShotokuSashihikiTotalNo.TabStop = False
        Me.lblShotokuSashihikiTotalNo.Text = "68"
        Me.lblShotokuSashihikiTotalNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuToukiKojoGakuNo
        '
        Me.lblShotokuToukiKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuToukiKojoGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuToukiKojoGakuNo.IsEllipse = True
        Me.lblShotokuToukiKojoGakuNo.Location = New System.Drawing.Point(364, 1523)
        Me.lblShotokuToukiKojoGakuNo.Name = "lblShotokuToukiKojoGakuNo"
        Me.lblShotokuToukiKojoGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuToukiKojoGakuNo.TabIndex = 2008
        Me.lblShotokuToukiKojoGakuNo.TabStop = False
        Me.lblShotokuToukiKojoGakuNo.Text = "69"
        Me.lblShotokuToukiKojoGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuGaikokuHojinZeiNo
        '
        Me.lblShotokuGaikokuHojinZeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuGaikokuHojinZeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuGaikokuHojinZeiNo.IsEllipse = True
        Me.lblShotokuGaikokuHojinZeiNo.Location = New System.Drawing.Point(364, 1462)
        Me.lblShotokuGaikokuHojinZeiNo.Name = "lblShotokuGaikokuHojinZeiNo"
        Me.lblShotokuGaikokuHojinZeiNo.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuGaikokuHojinZeiNo.TabIndex = 2007
        Me.lblShotokuGaikokuHojinZeiNo.TabStop = False
        Me.lblShotokuGaikokuHojinZeiNo.Text = "67"
        Me.lblShotokuGaikokuHojinZeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuToshiModoshiGakuNo
        '
        Me.lblShotokuToshiModoshiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuToshiModoshiGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuToshiModoshiGakuNo.IsEllipse = True
        Me.lblShotokuToshiModoshiGakuNo.Location = New System.Drawing.Point(364, 1432)
        Me.lblShotokuToshiModoshiGakuNo.Name = "lblShotokuToshiModoshiGakuNo"
        Me.lblShotokuToshiModoshiGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuToshiModoshiGakuNo.TabIndex = 2006
        Me.lblShotokuToshiModoshiGakuNo.TabStop = False
        Me.lblShotokuToshiModoshiGakuNo.Text = "66"
        Me.lblShotokuToshiModoshiGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuToshiKuriireGakuNo
        '
        Me.lblShotokuToshiKuriireGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuToshiKuriireGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuToshiKuriireGakuNo.IsEllipse = True
        Me.lblShotokuToshiKuriireGakuNo.Location = New System.Drawing.Point(364, 1402)
        Me.lblShotokuToshiKuriireGakuNo.Name = "lblShotokuToshiKuriireGakuNo"
        Me.lblShotokuToshiKuriireGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuToshiKuriireGakuNo.TabIndex = 2005
        Me.lblShotokuToshiKuriireGakuNo.TabStop = False
        Me.lblShotokuToshiKuriireGakuNo.Text = "65"
        Me.lblShotokuToshiKuriireGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuKasanShotokuZeiNo
        '
        Me.lblShotokuKasanShotokuZeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKasanShotokuZeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuKasanShotokuZeiNo.IsEllipse = True
        Me.lblShotokuKasanShotokuZeiNo.Location = New System.Drawing.Point(364, 1372)
        Me.lblShotokuKasanShotokuZeiNo.Name = "lblShotokuKasanShotokuZeiNo"
        Me.lblShotokuKasanShotokuZeiNo.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuKasanShotokuZeiNo.TabIndex = 2004
        Me.lblShotokuKasanShotokuZeiNo.TabStop = False
        Me.lblShotokuKasanShotokuZeiNo.Text = "64"
        Me.lblShotokuKasanShotokuZeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuGakuNo
        '
        Me.lblShotokuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuGakuNo.IsEllipse = True
        Me.lblShotokuGakuNo.Location = New System.Drawing.Point(364, 1342)
        Me.lblShotokuGakuNo.Name = "lblShotokuGakuNo"
        Me.lblShotokuGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuGakuNo.TabIndex = 2003
        Me.lblShotokuGakuNo.TabStop = False
        Me.lblShotokuGakuNo.Text = "63"
        Me.lblShotokuGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuSashihikiTotalCalc9
        '
        Me.lblShotokuSashihikiTotalCalc9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotalCalc9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuSashihikiTotalCalc9.IsEllipse = True
        Me.lblShotokuSashihikiTotalCalc9.Location = New System.Drawing.Point(208, 1492)
        Me.lblShotokuSashihikiTotalCalc9.Name = "lblShotokuSashihikiTotalCalc9"
        Me.lblShotokuSashihikiTotalCalc9.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuSashihikiTotalCalc9.TabIndex = 2000
        Me.lblShotokuSashihikiTotalCalc9.TabStop = False
        Me.lblShotokuSashihikiTotalCalc9.Text = "67"
        Me.lblShotokuSashihikiTotalCalc9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuSashihikiTotalCalc8
        '
        appearance637.TextHAlignAsString = "Center"
        appearance637.TextVAlignAsString = "Middle"
        Me.lblShotokuSashihikiTotalCalc8.Appearance = appearance637
        Me.lblShotokuSashihikiTotalCalc8.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuSashihikiTotalCalc8.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuSashihikiTotalCalc8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotalCalc8.Location = New System.Drawing.Point(196, 1492)
        Me.lblShotokuSashihikiTotalCalc8.Name = "lblShotokuSashihikiTotalCalc8"
        Me.lblShotokuSashihikiTotalCalc8.Size = New System.Drawing.Size(12, 18)
        Me.lblShotokuSashihikiTotalCalc8.TabIndex = 1999
        Me.lblShotokuSashihikiTotalCalc8.Text = "－"
        '
        'lblShotokuSashihikiTotalCalc7
        '
        Me.lblShotokuSashihikiTotalCalc7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotalCalc7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuSashihikiTotalCalc7.IsEllipse = True
        Me.lblShotokuSashihikiTotalCalc7.Location = New System.Drawing.Point(176, 1492)
        Me.lblShotokuSashihikiTotalCalc7.Name = "lblShotokuSashihikiTotalCalc7"
        Me.lblShotokuSashihikiTotalCalc7.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuSashihikiTotalCalc7.TabIndex = 1998
        Me.lblShotokuSashihikiTotalCalc7.TabStop = False
        Me.lblShotokuSashihikiTotalCalc7.Text = "66"
        Me.lblShotokuSashihikiTotalCalc7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuSashihikiTotalCalc5
        '
        Me.lblShotokuSashihikiTotalCalc5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotalCalc5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuSashihikiTotalCalc5.IsEllipse = True
        Me.lblShotokuSashihikiTotalCalc5.Location = New System.Drawing.Point(144, 1492)
        Me.lblShotokuSashihikiTotalCalc5.Name = "lblShotokuSashihikiTotalCalc5"
        Me.lblShotokuSashihikiTotalCalc5.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuSashihikiTotalCalc5.TabIndex = 1997
        Me.lblShotokuSashihikiTotalCalc5.TabStop = False
        Me.lblShotokuSashihikiTotalCalc5.Text = "65"
        Me.lblShotokuSashihikiTotalCalc5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuSashihikiTotalCalc6
        '
        appearance638.TextHAlignAsString = "Center"
        appearance638.TextVAlignAsString = "Middle"
        Me.lblShotokuSashihikiTotalCalc6.Appearance = appearance638
        Me.lblShotokuSashihikiTotalCalc6.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuSashihikiTotalCalc6.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuSashihikiTotalCalc6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotalCalc6.Location = New System.Drawing.Point(164, 1492)
        Me.lblShotokuSashihikiTotalCalc6.Name = "lblShotokuSashihikiTotalCalc6"
        Me.lblShotokuSashihikiTotalCalc6.Size = New System.Drawing.Size(12, 18)
        Me.lblShotokuSashihikiTotalCalc6.TabIndex = 1996
        Me.lblShotokuSashihikiTotalCalc6.Text = "－"
        '
        'lblShotokuSashihikiTotalCalc4
        '
        appearance639.TextHAlignAsString = "Center"
        appearance639.TextVAlignAsString = "Middle"
        Me.lblShotokuSashihikiTotalCalc4.Appearance = appearance639
        Me.lblShotokuSashihikiTotalCalc4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuSashihikiTotalCalc4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuSashihikiTotalCalc4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotalCalc4.Location = New System.Drawing.Point(132, 1492)
        Me.lblShotokuSashihikiTotalCalc4.Name = "lblShotokuSashihikiTotalCalc4"
        Me.lblShotokuSashihikiTotalCalc4.Size = New System.Drawing.Size(12, 18)
        Me.lblShotokuSashihikiTotalCalc4.TabIndex = 1995
        Me.lblShotokuSashihikiTotalCalc4.Text = "＋"
        '
        'lblShotokuSashihikiTotalCalc2
        '
        appearance640.TextHAlignAsString = "Center"
        appearance640.TextVAlignAsString = "Middle"
        Me.lblShotokuSashihikiTotalCalc2.Appearance = appearance640
        Me.lblShotokuSashihikiTotalCalc2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuSashihikiTotalCalc2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuSashihikiTotalCalc2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotalCalc2.Location = New System.Drawing.Point(100, 1492)
        Me.lblShotokuSashihikiTotalCalc2.Name = "lblShotokuSashihikiTotalCalc2"
        Me.lblShotokuSashihikiTotalCalc2.Size = New System.Drawing.Size(12, 18)
        Me.lblShotokuSashihikiTotalCalc2.TabIndex = 1994
        Me.lblShotokuSashihikiTotalCalc2.Text = "＋"
        '
        'lblShotokuSashihikiTotalCalc3
        '
        Me.lblShotokuSashihikiTotalCalc3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotalCalc3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuSashihikiTotalCalc3.IsEllipse = True
        Me.lblShotokuSashihikiTotalCalc3.Location = New System.Drawing.Point(112, 1492)
        Me.lblShotokuSashihikiTotalCalc3.Name = "lblShotokuSashihikiTotalCalc3"
        Me.lblShotokuSashihikiTotalCalc3.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuSashihikiTotalCalc3.TabIndex = 1993
        Me.lblShotokuSashihikiTotalCalc3.TabStop = False
        Me.lblShotokuSashihikiTotalCalc3.Text = "64"
        Me.lblShotokuSashihikiTotalCalc3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuSashihikiTotalCalc1
        '
        Me.lblShotokuSashihikiTotalCalc1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotalCalc1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuSashihikiTotalCalc1.IsEllipse = True
        Me.lblShotokuSashihikiTotalCalc1.Location = New System.Drawing.Point(80, 1492)
        Me.lblShotokuSashihikiTotalCalc1.Name = "lblShotokuSashihikiTotalCalc1"
        Me.lblShotokuSashihikiTotalCalc1.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuSashihikiTotalCalc1.TabIndex = 1992
        Me.lblShotokuSashihikiTotalCalc1.TabStop = False
        Me.lblShotokuSashihikiTotalCalc1.Text = "63"
        Me.lblShotokuSashihikiTotalCalc1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuSashihikiTotal
        '
        appearance641.TextVAlignAsString = "Middle"
        Me.lblShotokuSashihikiTotal.Appearance = appearance641
        Me.lblShotokuSashihikiTotal.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuSashihikiTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuSashihikiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotal.JustifyFull = True
        Me.lblShotokuSashihikiTotal.Location = New System.Drawing.Point(24, 1490)
        Me.lblShotokuSashihikiTotal.Name = "lblShotokuSashihikiTotal"
        Me.lblShotokuSashihikiTotal.Size = New System.Drawing.Size(32, 24)
        Me.lblShotokuSashihikiTotal.TabIndex = 1990
        Me.lblShotokuSashihikiTotal.Text = "仮計"
        '
        'JalnorexLine124
        '
        Me.JalnorexLine124.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal_LT
        Me.JalnorexLine124.Location = New System.Drawing.Point(20, 1517)
        Me.JalnorexLine124.Name = "JalnorexLine124"
        Me.JalnorexLine124.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine124.TabIndex = 1989
        Me.JalnorexLine124.TabStop = False
        '
        'lblShotokuToukiKojoGaku
        '
        appearance642.TextVAlignAsString = "Middle"
        Me.lblShotokuToukiKojoGaku.Appearance = appearance642
        Me.lblShotokuToukiKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuToukiKojoGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuToukiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuToukiKojoGaku.Location = New System.Drawing.Point(24, 1520)
        Me.lblShotokuToukiKojoGaku.Name = "lblShotokuToukiKojoGaku"
        Me.lblShotokuToukiKojoGaku.Size = New System.Drawing.Size(332, 25)
        Me.lblShotokuToukiKojoGaku.TabIndex = 1988
        Me.lblShotokuToukiKojoGaku.Text = "繰越欠損金額等若しくは災害損失欠損金額又は債務免除　等があった場合の欠損金額等の当期控除額"
        '
        'lblGensan
        '
        appearance643.TextHAlignAsString = "Center"
        appearance643.TextVAlignAsString = "Middle"
        Me.lblGensan.Appearance = appearance643
        Me.lblGensan.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensan.Location = New System.Drawing.Point(23, 1430)
        Me.lblGensan.Name = "lblGensan"
        Me.lblGensan.Size = New System.Drawing.Size(16, 54)
        Me.lblGensan.TabIndex = 1987
        Me.lblGensan.Text = "減" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算"
        '
        'JalnorexLine123
        '
        Me.JalnorexLine123.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal_LT
        Me.JalnorexLine123.Location = New System.Drawing.Point(20, 1487)
        Me.JalnorexLine123.Name = "JalnorexLine123"
        Me.JalnorexLine123.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine123.TabIndex = 1986
        Me.JalnorexLine123.TabStop = False
        '
        'lblShotokuGaikokuHojinZei
        '
        appearance644.TextVAlignAsString = "Middle"
        Me.lblShotokuGaikokuHojinZei.Appearance = appearance644
        Me.lblShotokuGaikokuHojinZei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuGaikokuHojinZei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuGaikokuHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuGaikokuHojinZei.Location = New System.Drawing.Point(44, 1460)
        Me.lblShotokuGaikokuHojinZei.Name = "lblShotokuGaikokuHojinZei"
    End Sub

#End Region
End Class
