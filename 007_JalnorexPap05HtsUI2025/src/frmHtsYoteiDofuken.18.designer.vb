Partial Public Class frmHtsYoteiDofuken
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    'メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKingaku41
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKingaku41.Appearance = Appearance7
        Me.lblKingaku41.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku41.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku41.JustifyFull = True
        Me.lblKingaku41.Location = New System.Drawing.Point(28, 1063)
        Me.lblKingaku41.Name = "lblKingaku41"
        Me.lblKingaku41.Size = New System.Drawing.Size(88, 22)
        Me.lblKingaku41.TabIndex = 1870
        Me.lblKingaku41.Text = "所得割"
        '
        'JalnorexLine84
        '
        Me.JalnorexLine84.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine84.Location = New System.Drawing.Point(0, 1059)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine84.TabIndex = 1868
        Me.JalnorexLine84.TabStop = False
        '
        'lblKingaku42
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKingaku42.Appearance = Appearance8
        Me.lblKingaku42.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku42.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku42.JustifyFull = True
        Me.lblKingaku42.Location = New System.Drawing.Point(272, 1063)
        Me.lblKingaku42.Name = "lblKingaku42"
        Me.lblKingaku42.Size = New System.Drawing.Size(84, 22)
        Me.lblKingaku42.TabIndex = 1865
        Me.lblKingaku42.Text = "付加価値割"
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine83.Location = New System.Drawing.Point(263, 1059)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine83.TabIndex = 1864
        Me.JalnorexLine83.TabStop = False
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine82.Location = New System.Drawing.Point(154, 1149)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(1, 63)
        Me.JalnorexLine82.TabIndex = 1863
        Me.JalnorexLine82.TabStop = False
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine81.Location = New System.Drawing.Point(182, 1118)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(1, 95)
        Me.JalnorexLine81.TabIndex = 1862
        Me.JalnorexLine81.TabStop = False
        '
        'JalnorexLine79
        '
        Me.JalnorexLine79.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine79.Location = New System.Drawing.Point(20, 1059)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine79.TabIndex = 1860
        Me.JalnorexLine79.TabStop = False
        '
        'lbl40Calc39
        '
        Me.lbl40Calc39.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl40Calc39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl40Calc39.IsEllipse = True
        Me.lbl40Calc39.Location = New System.Drawing.Point(328, 1036)
        Me.lbl40Calc39.Name = "lbl40Calc39"
        Me.lbl40Calc39.Size = New System.Drawing.Size(20, 20)
        Me.lbl40Calc39.TabIndex = 1854
        Me.lbl40Calc39.TabStop = False
        Me.lbl40Calc39.Text = "40"
        Me.lbl40Calc39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku49CalcSig02
        '
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblKingaku49CalcSig02.Appearance = Appearance49
        Me.lblKingaku49CalcSig02.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku49CalcSig02.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku49CalcSig02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku49CalcSig02.Location = New System.Drawing.Point(316, 1039)
        Me.lblKingaku49CalcSig02.Name = "lblKingaku49CalcSig02"
        Me.lblKingaku49CalcSig02.Size = New System.Drawing.Size(12, 16)
        Me.lblKingaku49CalcSig02.TabIndex = 1852
        Me.lblKingaku49CalcSig02.Text = "－"
        '
        'lblKingaku49CalcSig01
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblKingaku49CalcSig01.Appearance = Appearance34
        Me.lblKingaku49CalcSig01.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku49CalcSig01.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku49CalcSig01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku49CalcSig01.Location = New System.Drawing.Point(284, 1039)
        Me.lblKingaku49CalcSig01.Name = "lblKingaku49CalcSig01"
        Me.lblKingaku49CalcSig01.Size = New System.Drawing.Size(12, 16)
        Me.lblKingaku49CalcSig01.TabIndex = 1851
        Me.lblKingaku49CalcSig01.Text = "－"
        '
        'lbl40Calc38
        '
        Me.lbl40Calc38.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl40Calc38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl40Calc38.IsEllipse = True
        Me.lbl40Calc38.Location = New System.Drawing.Point(296, 1036)
        Me.lbl40Calc38.Name = "lbl40Calc38"
        Me.lbl40Calc38.Size = New System.Drawing.Size(20, 20)
        Me.lbl40Calc38.TabIndex = 1850
        Me.lbl40Calc38.TabStop = False
        Me.lbl40Calc38.Text = "39"
        Me.lbl40Calc38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl40Calc37
        '
        Me.lbl40Calc37.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl40Calc37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl40Calc37.IsEllipse = True
        Me.lbl40Calc37.Location = New System.Drawing.Point(264, 1036)
        Me.lbl40Calc37.Name = "lbl40Calc37"
        Me.lbl40Calc37.Size = New System.Drawing.Size(20, 20)
        Me.lbl40Calc37.TabIndex = 1849
        Me.lbl40Calc37.TabStop = False
        Me.lbl40Calc37.Text = "38"
        Me.lbl40Calc37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine75.Location = New System.Drawing.Point(508, 1196)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine75.TabIndex = 1845
        Me.JalnorexLine75.TabStop = False
        '
        'lblKingaku40
        '
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblKingaku40.Appearance = Appearance38
        Me.lblKingaku40.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku40.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku40.JustifyFull = True
        Me.lblKingaku40.Location = New System.Drawing.Point(8, 1034)
        Me.lblKingaku40.Name = "lblKingaku40"
        Me.lblKingaku40.Size = New System.Drawing.Size(212, 22)
        Me.lblKingaku40.TabIndex = 1844
        Me.lblKingaku40.Text = "納付すべき事業税額"
        '
        'lblKingaku39
        '
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKingaku39.Appearance = Appearance30
        Me.lblKingaku39.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku39.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku39.JustifyFull = True
        Me.lblKingaku39.Location = New System.Drawing.Point(8, 1006)
        Me.lblKingaku39.Name = "lblKingaku39"
        Me.lblKingaku39.Size = New System.Drawing.Size(348, 22)
        Me.lblKingaku39.TabIndex = 1843
        Me.lblKingaku39.Text = "租税条約の実施に係る事業税額の控除額"
        '
        'lblKingaku38
        '
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblKingaku38.Appearance = Appearance33
        Me.lblKingaku38.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku38.JustifyFull = True
        Me.lblKingaku38.Location = New System.Drawing.Point(8, 978)
        Me.lblKingaku38.Name = "lblKingaku38"
        Me.lblKingaku38.Size = New System.Drawing.Size(348, 22)
        Me.lblKingaku38.TabIndex = 1841
        Me.lblKingaku38.Text = "仮装経理に基づく事業税額の控除額"
        '
        'lblNo45
        '
        Me.lblNo45.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo45.IsEllipse = True
        Me.lblNo45.Location = New System.Drawing.Point(684, 1123)
        Me.lblNo45.Name = "lblNo45"
        Me.lblNo45.Size = New System.Drawing.Size(20, 20)
        Me.lblNo45.TabIndex = 1840
        Me.lblNo45.TabStop = False
        Me.lblNo45.Text = "52"
        Me.lblNo45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine74.Location = New System.Drawing.Point(360, 918)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(1, 198)
        Me.JalnorexLine74.TabIndex = 1839
        Me.JalnorexLine74.TabStop = False
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine73.Location = New System.Drawing.Point(0, 1033)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine73.TabIndex = 1830
        Me.JalnorexLine73.TabStop = False
        '
        'lbl37Calc36a
        '
        Me.lbl37Calc36a.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl37Calc36a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl37Calc36a.IsEllipse = True
        Me.lbl37Calc36a.Location = New System.Drawing.Point(336, 922)
        Me.lbl37Calc36a.Name = "lbl37Calc36a"
        Me.lbl37Calc36a.Size = New System.Drawing.Size(20, 20)
        Me.lbl37Calc36a.TabIndex = 1829
        Me.lbl37Calc36a.TabStop = False
        Me.lbl37Calc36a.Text = "36"
        Me.lbl37Calc36a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37Calc34a
        '
        Me.lbl37Calc34a.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl37Calc34a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl37Calc34a.IsEllipse = True
        Me.lbl37Calc34a.Location = New System.Drawing.Point(304, 922)
        Me.lbl37Calc34a.Name = "lbl37Calc34a"
        Me.lbl37Calc34a.Size = New System.Drawing.Size(20, 20)
        Me.lbl37Calc34a.TabIndex = 1828
        Me.lbl37Calc34a.TabStop = False
        Me.lbl37Calc34a.Text = "34"
        Me.lbl37Calc34a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37CalcSig03
        '
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Middle"
        Me.lbl37CalcSig03.Appearance = Appearance70
        Me.lbl37CalcSig03.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl37CalcSig03.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl37CalcSig03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl37CalcSig03.Location = New System.Drawing.Point(324, 922)
        Me.lbl37CalcSig03.Name = "lbl37CalcSig03"
        Me.lbl37CalcSig03.Size = New System.Drawing.Size(12, 18)
        Me.lbl37CalcSig03.TabIndex = 1827
        Me.lbl37CalcSig03.Text = "＋"
        '
        'lbl37CalcSig02
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lbl37CalcSig02.Appearance = Appearance36
        Me.lbl37CalcSig02.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl37CalcSig02.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl37CalcSig02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl37CalcSig02.Location = New System.Drawing.Point(292, 922)
        Me.lbl37CalcSig02.Name = "lbl37CalcSig02"
        Me.lbl37CalcSig02.Size = New System.Drawing.Size(12, 18)
        Me.lbl37CalcSig02.TabIndex = 1826
        Me.lbl37CalcSig02.Text = "＋"
        '
        'lbl37CalcSig01
        '
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lbl37CalcSig01.Appearance = Appearance37
        Me.lbl37CalcSig01.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl37CalcSig01.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl37CalcSig01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl37CalcSig01.Location = New System.Drawing.Point(260, 922)
        Me.lbl37CalcSig01.Name = "lbl37CalcSig01"
        Me.lbl37CalcSig01.Size = New System.Drawing.Size(12, 18)
        Me.lbl37CalcSig01.TabIndex = 1825
        Me.lbl37CalcSig01.Text = "＋"
        '
        'lbl37Calc32a
        '
        Me.lbl37Calc32a.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl37Calc32a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl37Calc32a.IsEllipse = True
        Me.lbl37Calc32a.Location = New System.Drawing.Point(272, 922)
        Me.lbl37Calc32a.Name = "lbl37Calc32a"
        Me.lbl37Calc32a.Size = New System.Drawing.Size(20, 20)
        Me.lbl37Calc32a.TabIndex = 1824
        Me.lbl37Calc32a.TabStop = False
        Me.lbl37Calc32a.Text = "32"
        Me.lbl37Calc32a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37Calc29a
        '
        Me.lbl37Calc29a.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl37Calc29a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl37Calc29a.IsEllipse = True
        Me.lbl37Calc29a.Location = New System.Drawing.Point(240, 922)
        Me.lbl37Calc29a.Name = "lbl37Calc29a"
        Me.lbl37Calc29a.Size = New System.Drawing.Size(20, 20)
        Me.lbl37Calc29a.TabIndex = 1823
        Me.lbl37Calc29a.TabStop = False
        Me.lbl37Calc29a.Text = "30"
        Me.lbl37Calc29a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo12
        '
        Me.lblNo12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo12.IsEllipse = True
        Me.lblNo12.Location = New System.Drawing.Point(684, 974)
        Me.lblNo12.Name = "lblNo12"
        Me.lblNo12.Size = New System.Drawing.Size(20, 20)
        Me.lblNo12.TabIndex = 1821
        Me.lblNo12.TabStop = False
        Me.lblNo12.Text = "14"
        Me.lblNo12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo11
        '
        Me.lblNo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo11.IsEllipse = True
        Me.lblNo11.Location = New System.Drawing.Point(684, 946)
        Me.lblNo11.Name = "lblNo11"
        Me.lblNo11.Size = New System.Drawing.Size(20, 20)
        Me.lblNo11.TabIndex = 1820
        Me.lblNo11.TabStop = False
        Me.lblNo11.Text = "13"
        Me.lblNo11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo10
        '
        Me.lblNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo10.IsEllipse = True
        Me.lblNo10.Location = New System.Drawing.Point(684, 917)
        Me.lblNo10.Name = "lblNo10"
        Me.lblNo10.Size = New System.Drawing.Size(20, 20)
        Me.lblNo10.TabIndex = 1819
        Me.lblNo10.TabStop = False
        Me.lblNo10.Text = "12"
        Me.lblNo10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo09
        '
        Me.lblNo09.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo09.IsEllipse = True
        Me.lblNo09.Location = New System.Drawing.Point(684, 837)
        Me.lblNo09.Name = "lblNo09"
        Me.lblNo09.Size = New System.Drawing.Size(20, 20)
        Me.lblNo09.TabIndex = 1818
        Me.lblNo09.TabStop = False
        Me.lblNo09.Text = "9"
        Me.lblNo09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo08
        '
        Me.lblNo08.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo08.IsEllipse = True
        Me.lblNo08.Location = New System.Drawing.Point(684, 796)
        Me.lblNo08.Name = "lblNo08"
        Me.lblNo08.Size = New System.Drawing.Size(20, 20)
        Me.lblNo08.TabIndex = 1817
        Me.lblNo08.TabStop = False
        Me.lblNo08.Text = "8"
        Me.lblNo08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo07
        '
        Me.lblNo07.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo07.IsEllipse = True
        Me.lblNo07.Location = New System.Drawing.Point(684, 710)
        Me.lblNo07.Name = "lblNo07"
        Me.lblNo07.Size = New System.Drawing.Size(20, 20)
        Me.lblNo07.TabIndex = 1816
        Me.lblNo07.TabStop = False
        Me.lblNo07.Text = "7"
        Me.lblNo07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo06
        '
        Me.lblNo06.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo06.IsEllipse = True
        Me.lblNo06.Location = New System.Drawing.Point(684, 654)
        Me.lblNo06.Name = "lblNo06"
        Me.lblNo06.Size = New System.Drawing.Size(20, 20)
        Me.lblNo06.TabIndex = 1815
        Me.lblNo06.TabStop = False
        Me.lblNo06.Text = "6"
        Me.lblNo06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo05
        '
        Me.lblNo05.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo05.IsEllipse = True
        Me.lblNo05.Location = New System.Drawing.Point(684, 598)
        Me.lblNo05.Name = "lblNo05"
        Me.lblNo05.Size = New System.Drawing.Size(20, 20)
        Me.lblNo05.TabIndex = 1814
        Me.lblNo05.TabStop = False
        Me.lblNo05.Text = "5"
        Me.lblNo05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo04
        '
        Me.lblNo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo04.IsEllipse = True
        Me.lblNo04.Location = New System.Drawing.Point(684, 542)
        Me.lblNo04.Name = "lblNo04"
        Me.lblNo04.Size = New System.Drawing.Size(20, 20)
        Me.lblNo04.TabIndex = 1813
        Me.lblNo04.TabStop = False
        Me.lblNo04.Text = "4"
        Me.lblNo04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo03
        '
        Me.lblNo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo03.IsEllipse = True
        Me.lblNo03.Location = New System.Drawing.Point(684, 486)
        Me.lblNo03.Name = "lblNo03"
        Me.lblNo03.Size = New System.Drawing.Size(20, 20)
        Me.lblNo03.TabIndex = 1812
        Me.lblNo03.TabStop = False
        Me.lblNo03.Text = "3"
        Me.lblNo03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo02
        '
        Me.lblNo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo02.IsEllipse = True
        Me.lblNo02.Location = New System.Drawing.Point(684, 430)
        Me.lblNo02.Name = "lblNo02"
        Me.lblNo02.Size = New System.Drawing.Size(20, 20)
        Me.lblNo02.TabIndex = 1811
        Me.lblNo02.TabStop = False
        Me.lblNo02.Text = "2"
        Me.lblNo02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku15
        '
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblKingaku15.Appearance = Appearance31
        Me.lblKingaku15.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku15.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku15.Location = New System.Drawing.Point(514, 1062)
        Me.lblKingaku15.Name = "lblKingaku15"
        Me.lblKingaku15.Size = New System.Drawing.Size(166, 29)
        Me.lblKingaku15.TabIndex = 1806
        Me.lblKingaku15.Text = "⑯のうち特別控除取戻税額等に係る法人税割額"
        '
        'lblKingaku11
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKingaku11.Appearance = Appearance9
        Me.lblKingaku11.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku11.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku11.Location = New System.Drawing.Point(514, 971)
        Me.lblKingaku11.Name = "lblKingaku11"
        Me.lblKingaku11.Size = New System.Drawing.Size(166, 26)
        Me.lblKingaku11.TabIndex = 1805
        Me.lblKingaku11.Text = "仮装経理に基づく法人税割額の控除額"
        '
        'lblKingaku09
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKingaku09.Appearance = Appearance10
        Me.lblKingaku09.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku09.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku09.JustifyFull = True
        Me.lblKingaku09.Location = New System.Drawing.Point(514, 836)
        Me.lblKingaku09.Name = "lblKingaku09"
        Me.lblKingaku09.Size = New System.Drawing.Size(166, 22)
        Me.lblKingaku09.TabIndex = 1804
        Me.lblKingaku09.Text = "法人税割額"
        '
        'lblKingaku08
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKingaku08.Appearance = Appearance11
        Me.lblKingaku08.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku08.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku08.Location = New System.Drawing.Point(514, 779)
        Me.lblKingaku08.Name = "lblKingaku08"
        Me.lblKingaku08.Size = New System.Drawing.Size(162, 56)
        Me.lblKingaku08.TabIndex = 1800
        Me.lblKingaku08.Text = "（特別控除取戻税額等）課税標準となる法人税額"
        '
        'lblKingaku04
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKingaku04.Appearance = Appearance12
        Me.lblKingaku04.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku04.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku04.Location = New System.Drawing.Point(516, 528)
        Me.lblKingaku04.Name = "lblKingaku04"
        Me.lblKingaku04.Size = New System.Drawing.Size(160, 28)
        Me.lblKingaku04.TabIndex = 1799
        Me.lblKingaku04.Text = "この申告により納付すべき法人税割額"
        '
        'lblKingaku03
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKingaku03.Appearance = Appearance13
        Me.lblKingaku03.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku03.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku03.Location = New System.Drawing.Point(516, 472)
        Me.lblKingaku03.Name = "lblKingaku03"
        Me.lblKingaku03.Size = New System.Drawing.Size(160, 50)
        Me.lblKingaku03.TabIndex = 1798
        Me.lblKingaku03.Text = "この申告が修正申告である場合は既に納付の確定した当期分の法人税割額"
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine72.Location = New System.Drawing.Point(508, 1147)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine72.TabIndex = 1796
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine70.Location = New System.Drawing.Point(508, 1058)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine70.TabIndex = 1794
        Me.JalnorexLine70.TabStop = False
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine69.Location = New System.Drawing.Point(508, 1028)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine69.TabIndex = 1793
        Me.JalnorexLine69.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine66.Location = New System.Drawing.Point(508, 943)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine66.TabIndex = 1790
        Me.JalnorexLine66.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine65.Location = New System.Drawing.Point(508, 859)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine65.TabIndex = 1789
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine63.Location = New System.Drawing.Point(508, 524)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine63.TabIndex = 1787
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine62.Location = New System.Drawing.Point(508, 468)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine62.TabIndex = 1786
        Me.JalnorexLine62.TabStop = False
        '
        'lblPct36
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblPct36.Appearance = Appearance35
        Me.lblPct36.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPct36.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPct36.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPct36.Location = New System.Drawing.Point(360, 896)
        Me.lblPct36.Name = "lblPct36"
        Me.lblPct36.Size = New System.Drawing.Size(28, 18)
        Me.lblPct36.TabIndex = 1785
        Me.lblPct36.Text = "/100"
        '
        'lblPct34
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblPct34.Appearance = Appearance32
        Me.lblPct34.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPct34.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPct34.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPct34.Location = New System.Drawing.Point(360, 842)
        Me.lblPct34.Name = "lblPct34"
        Me.lblPct34.Size = New System.Drawing.Size(28, 18)
        Me.lblPct34.TabIndex = 1784
        Me.lblPct34.Text = "/100"
        '
        'lblPct32
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblPct32.Appearance = Appearance1
        Me.lblPct32.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPct32.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPct32.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPct32.Location = New System.Drawing.Point(360, 784)
        Me.lblPct32.Name = "lblPct32"
        Me.lblPct32.Size = New System.Drawing.Size(28, 18)
        Me.lblPct32.TabIndex = 1783
        Me.lblPct32.Text = "/100"
        '
        'lblNo44
        '
        Me.lblNo44.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo44.IsEllipse = True
        Me.lblNo44.Location = New System.Drawing.Point(364, 1091)
        Me.lblNo44.Name = "lblNo44"
        Me.lblNo44.Size = New System.Drawing.Size(20, 20)
        Me.lblNo44.TabIndex = 1779
        Me.lblNo44.TabStop = False
        Me.lblNo44.Text = "45"
        Me.lblNo44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo43
        '
        Me.lblNo43.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo43.IsEllipse = True
        Me.lblNo43.Location = New System.Drawing.Point(124, 1092)
        Me.lblNo43.Name = "lblNo43"
        Me.lblNo43.Size = New System.Drawing.Size(20, 20)
    End Sub
End Class
