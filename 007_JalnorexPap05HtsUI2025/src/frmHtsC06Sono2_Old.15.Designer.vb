Partial Public Class frmHtsC06Sono2_Old
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ItemNumberLabel11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel11.IsEllipse = True
        Me.ItemNumberLabel11.Location = New System.Drawing.Point(684, 759)
        Me.ItemNumberLabel11.Name = "lblNo11"
        Me.ItemNumberLabel11.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel11.TabIndex = 1820
        Me.ItemNumberLabel11.TabStop = False
        Me.ItemNumberLabel11.Text = "12"
        Me.ItemNumberLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'ItemNumberLabel12
        Me.ItemNumberLabel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel12.IsEllipse = True
        Me.ItemNumberLabel12.Location = New System.Drawing.Point(684, 791)
        Me.ItemNumberLabel12.Name = "lblNo12"
        Me.ItemNumberLabel12.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel12.TabIndex = 1821
        Me.ItemNumberLabel12.TabStop = False
        Me.ItemNumberLabel12.Text = "13"
        Me.ItemNumberLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'JalnorexLine73
        Me.JalnorexLine73.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine73.Location = New System.Drawing.Point(504, 911)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(322, 1)
        Me.JalnorexLine73.TabIndex = 1830
        Me.JalnorexLine73.TabStop = False
        'JalnorexLine75
        Me.JalnorexLine75.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine75.Location = New System.Drawing.Point(509, 849)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(315, 1)
        Me.JalnorexLine75.TabIndex = 1845
        Me.JalnorexLine75.TabStop = False
        'JalnorexLine85
        Me.JalnorexLine85.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine85.Location = New System.Drawing.Point(508, 1039)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(317, 1)
        Me.JalnorexLine85.TabIndex = 1881
        Me.JalnorexLine85.TabStop = False
        'JalnorexLine88
        Me.JalnorexLine88.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine88.Location = New System.Drawing.Point(0, 1071)
        Me.JalnorexLine88.Name = "JalnorexLine88"
        Me.JalnorexLine88.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine88.TabIndex = 1889
        Me.JalnorexLine88.TabStop = False
        'JalnorexLine87
        Me.JalnorexLine87.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine87.Location = New System.Drawing.Point(2, 1103)
        Me.JalnorexLine87.Name = "JalnorexLine87"
        Me.JalnorexLine87.Size = New System.Drawing.Size(503, 1)
        Me.JalnorexLine87.TabIndex = 1895
        Me.JalnorexLine87.TabStop = False
        'lblSozeiHojinZeiwariKojoGaku
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblSozeiHojinZeiwariKojoGaku.Appearance = Appearance1
        Me.lblSozeiHojinZeiwariKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSozeiHojinZeiwariKojoGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSozeiHojinZeiwariKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSozeiHojinZeiwariKojoGaku.Location = New System.Drawing.Point(512, 851)
        Me.lblSozeiHojinZeiwariKojoGaku.Name = "lblSozeiHojinZeiwariKojoGaku"
        Me.lblSozeiHojinZeiwariKojoGaku.Size = New System.Drawing.Size(164, 26)
        Me.lblSozeiHojinZeiwariKojoGaku.TabIndex = 1927
        Me.lblSozeiHojinZeiwariKojoGaku.Text = "租税条約の実施に係る法人税割額の控除額"
        'lblNofuHojinZeiwariGaku
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblNofuHojinZeiwariGaku.Appearance = Appearance2
        Me.lblNofuHojinZeiwariGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofuHojinZeiwariGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofuHojinZeiwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuHojinZeiwariGaku.Location = New System.Drawing.Point(512, 883)
        Me.lblNofuHojinZeiwariGaku.Name = "lblNofuHojinZeiwariGaku"
        Me.lblNofuHojinZeiwariGaku.Size = New System.Drawing.Size(168, 26)
        Me.lblNofuHojinZeiwariGaku.TabIndex = 1931
        Me.lblNofuHojinZeiwariGaku.Text = "この申告により納付すべき法人税割額　　　　⑬－⑭－⑮"
        'ItemNumberLabel13
        Me.ItemNumberLabel13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel13.IsEllipse = True
        Me.ItemNumberLabel13.Location = New System.Drawing.Point(684, 823)
        Me.ItemNumberLabel13.Name = "lblNo13"
        Me.ItemNumberLabel13.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel13.TabIndex = 1934
        Me.ItemNumberLabel13.TabStop = False
        Me.ItemNumberLabel13.Text = "14"
        Me.ItemNumberLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'ItemNumberLabel14
        Me.ItemNumberLabel14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel14.IsEllipse = True
        Me.ItemNumberLabel14.Location = New System.Drawing.Point(684, 855)
        Me.ItemNumberLabel14.Name = "lblNo14"
        Me.ItemNumberLabel14.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel14.TabIndex = 1935
        Me.ItemNumberLabel14.TabStop = False
        Me.ItemNumberLabel14.Text = "15"
        Me.ItemNumberLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'ItemNumberLabel15
        Me.ItemNumberLabel15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel15.IsEllipse = True
        Me.ItemNumberLabel15.Location = New System.Drawing.Point(684, 887)
        Me.ItemNumberLabel15.Name = "lblNo15"
        Me.ItemNumberLabel15.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel15.TabIndex = 1936
        Me.ItemNumberLabel15.TabStop = False
        Me.ItemNumberLabel15.Text = "16"
        Me.ItemNumberLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'ItemNumberLabel16
        Me.ItemNumberLabel16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel16.IsEllipse = True
        Me.ItemNumberLabel16.Location = New System.Drawing.Point(684, 918)
        Me.ItemNumberLabel16.Name = "lblNo16"
        Me.ItemNumberLabel16.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel16.TabIndex = 1937
        Me.ItemNumberLabel16.TabStop = False
        Me.ItemNumberLabel16.Text = "17"
        Me.ItemNumberLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblKintoWari
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKintoWari.Appearance = Appearance3
        Me.lblKintoWari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoWari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoWari.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoWari.Location = New System.Drawing.Point(510, 915)
        Me.lblKintoWari.Name = "lblKintoWari"
        Me.lblKintoWari.Size = New System.Drawing.Size(16, 122)
        Me.lblKintoWari.TabIndex = 1938
        Me.lblKintoWari.Text = "均" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "割" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
        'JalnorexLine104
        Me.JalnorexLine104.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine104.Location = New System.Drawing.Point(526, 911)
        Me.JalnorexLine104.Name = "JalnorexLine104"
        Me.JalnorexLine104.Size = New System.Drawing.Size(1, 129)
        Me.JalnorexLine104.TabIndex = 1939
        Me.JalnorexLine104.TabStop = False
        'lblKintowariJimushoTsuki
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKintowariJimushoTsuki.Appearance = Appearance4
        Me.lblKintowariJimushoTsuki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintowariJimushoTsuki.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintowariJimushoTsuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintowariJimushoTsuki.Location = New System.Drawing.Point(529, 915)
        Me.lblKintowariJimushoTsuki.Name = "lblKintowariJimushoTsuki"
        Me.lblKintowariJimushoTsuki.Size = New System.Drawing.Size(148, 26)
        Me.lblKintowariJimushoTsuki.TabIndex = 1940
        Me.lblKintowariJimushoTsuki.Text = "算定期間中において事務所等を有していた月数"
        'JalnorexLine105
        Me.JalnorexLine105.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine105.Location = New System.Drawing.Point(527, 943)
        Me.JalnorexLine105.Name = "JalnorexLine105"
        Me.JalnorexLine105.Size = New System.Drawing.Size(299, 1)
        Me.JalnorexLine105.TabIndex = 1941
        Me.JalnorexLine105.TabStop = False
        'lblKintowariNenKintowariGaku
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKintowariNenKintowariGaku.Appearance = Appearance5
        Me.lblKintowariNenKintowariGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintowariNenKintowariGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintowariNenKintowariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintowariNenKintowariGaku.Location = New System.Drawing.Point(611, 947)
        Me.lblKintowariNenKintowariGaku.Name = "lblKintowariNenKintowariGaku"
        Me.lblKintowariNenKintowariGaku.Size = New System.Drawing.Size(69, 26)
        Me.lblKintowariNenKintowariGaku.TabIndex = 44
        Me.lblKintowariNenKintowariGaku.Text = "円×⑰/12"
        'txtKintowariNenGaku
        Me.txtKintowariNenGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKintowariNenGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintowariNenGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKintowariNenGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKintowariNenGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKintowariNenGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKintowariNenGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKintowariNenGaku.Location = New System.Drawing.Point(529, 950)
        Me.txtKintowariNenGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKintowariNenGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKintowariNenGaku.Name = "txtKintowariNenGaku"
        Me.txtKintowariNenGaku.ReadOnly = True
        Me.txtKintowariNenGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKintowariNenGaku.Size = New System.Drawing.Size(90, 20)
        Me.txtKintowariNenGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKintowariNenGaku.TabIndex = 28
        Me.txtKintowariNenGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKintowariNenGaku.Value = Nothing
        'JalnorexLine106
        Me.JalnorexLine106.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine106.Location = New System.Drawing.Point(527, 975)
        Me.JalnorexLine106.Name = "JalnorexLine106"
        Me.JalnorexLine106.Size = New System.Drawing.Size(298, 1)
        Me.JalnorexLine106.TabIndex = 1944
        Me.JalnorexLine106.TabStop = False
        'JalnorexLine107
        Me.JalnorexLine107.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine107.Location = New System.Drawing.Point(527, 1007)
        Me.JalnorexLine107.Name = "JalnorexLine107"
        Me.JalnorexLine107.Size = New System.Drawing.Size(298, 1)
        Me.JalnorexLine107.TabIndex = 1946
        Me.JalnorexLine107.TabStop = False
        'lblKintowariNofuKintowariGaku
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKintowariNofuKintowariGaku.Appearance = Appearance6
        Me.lblKintowariNofuKintowariGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintowariNofuKintowariGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintowariNofuKintowariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintowariNofuKintowariGaku.Location = New System.Drawing.Point(529, 1011)
        Me.lblKintowariNofuKintowariGaku.Name = "lblKintowariNofuKintowariGaku"
        Me.lblKintowariNofuKintowariGaku.Size = New System.Drawing.Size(148, 26)
        Me.lblKintowariNofuKintowariGaku.TabIndex = 1947
        Me.lblKintowariNofuKintowariGaku.Text = "この申告により納付すべき均等割額　　　⑱－⑲"
        'ItemNumberLabel17
        Me.ItemNumberLabel17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel17.IsEllipse = True
        Me.ItemNumberLabel17.Location = New System.Drawing.Point(684, 950)
        Me.ItemNumberLabel17.Name = "lblNo17"
        Me.ItemNumberLabel17.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel17.TabIndex = 1949
        Me.ItemNumberLabel17.TabStop = False
        Me.ItemNumberLabel17.Text = "18"
        Me.ItemNumberLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'ItemNumberLabel18
        Me.ItemNumberLabel18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel18.IsEllipse = True
        Me.ItemNumberLabel18.Location = New System.Drawing.Point(684, 982)
        Me.ItemNumberLabel18.Name = "lblNo18"
        Me.ItemNumberLabel18.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel18.TabIndex = 1950
        Me.ItemNumberLabel18.TabStop = False
        Me.ItemNumberLabel18.Text = "19"
        Me.ItemNumberLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'ItemNumberLabel19
        Me.ItemNumberLabel19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel19.IsEllipse = True
        Me.ItemNumberLabel19.Location = New System.Drawing.Point(684, 1014)
        Me.ItemNumberLabel19.Name = "lblNo19"
        Me.ItemNumberLabel19.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel19.TabIndex = 1951
        Me.ItemNumberLabel19.TabStop = False
        Me.ItemNumberLabel19.Text = "20"
        Me.ItemNumberLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'ItemNumberLabel20
        Me.ItemNumberLabel20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel20.IsEllipse = True
        Me.ItemNumberLabel20.Location = New System.Drawing.Point(684, 1046)
        Me.ItemNumberLabel20.Name = "lblNo20"
        Me.ItemNumberLabel20.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel20.TabIndex = 1952
        Me.ItemNumberLabel20.TabStop = False
        Me.ItemNumberLabel20.Text = "21"
        Me.ItemNumberLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'JalnorexLine109
        Me.JalnorexLine109.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine109.Location = New System.Drawing.Point(803, 912)
        Me.JalnorexLine109.Name = "JalnorexLine109"
        Me.JalnorexLine109.Size = New System.Drawing.Size(1, 32)
        Me.JalnorexLine109.TabIndex = 1953
        Me.JalnorexLine109.TabStop = False
        'lblTsuki
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblTsuki.Appearance = Appearance7
        Me.lblTsuki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTsuki.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTsuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuki.Location = New System.Drawing.Point(804, 911)
        Me.lblTsuki.Name = "lblTsuki"
        Me.lblTsuki.Size = New System.Drawing.Size(16, 30)
        Me.lblTsuki.TabIndex = 1954
        Me.lblTsuki.Text = "月"
        'JalnorexLine110
        Me.JalnorexLine110.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine110.Location = New System.Drawing.Point(768, 911)
        Me.JalnorexLine110.Name = "JalnorexLine110"
        Me.JalnorexLine110.Size = New System.Drawing.Size(1, 33)
        Me.JalnorexLine110.TabIndex = 1955
        Me.JalnorexLine110.TabStop = False
        'txtKintowariJimushoTsuki
        Me.txtKintowariJimushoTsuki.BackColor = System.Drawing.Color.White
        Me.txtKintowariJimushoTsuki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintowariJimushoTsuki.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKintowariJimushoTsuki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKintowariJimushoTsuki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKintowariJimushoTsuki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtKintowariJimushoTsuki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKintowariJimushoTsuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKintowariJimushoTsuki.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtKintowariJimushoTsuki.Location = New System.Drawing.Point(773, 918)
        Me.txtKintowariJimushoTsuki.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtKintowariJimushoTsuki.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintowariJimushoTsuki.Name = "txtKintowariJimushoTsuki"
        Me.txtKintowariJimushoTsuki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKintowariJimushoTsuki.Size = New System.Drawing.Size(25, 20)
        Me.txtKintowariJimushoTsuki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKintowariJimushoTsuki.TabIndex = 27
        Me.txtKintowariJimushoTsuki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKintowariJimushoTsuki.Value = Nothing
        'lblNofuDofukenminZei
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblNofuDofukenminZei.Appearance = Appearance8
        Me.lblNofuDofukenminZei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofuDofukenminZei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofuDofukenminZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuDofukenminZei.Location = New System.Drawing.Point(512, 1042)
        Me.lblNofuDofukenminZei.Name = "lblNofuDofukenminZei"
        Me.lblNofuDofukenminZei.Size = New System.Drawing.Size(168, 26)
        Me.lblNofuDofukenminZei.TabIndex = 1957
        Me.lblNofuDofukenminZei.Text = "この申告により納付すべき道府県民税額　　　　　⑯＋⑳"
        'lblMikomiNofuZei2
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblMikomiNofuZei2.Appearance = Appearance9
        Me.lblMikomiNofuZei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblMikomiNofuZei2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMikomiNofuZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMikomiNofuZei2.Location = New System.Drawing.Point(535, 1074)
        Me.lblMikomiNofuZei2.Name = "lblMikomiNofuZei2"
        Me.lblMikomiNofuZei2.Size = New System.Drawing.Size(144, 26)
        Me.lblMikomiNofuZei2.TabIndex = 1959
        Me.lblMikomiNofuZei2.Text = "のうち見込納付額"
        'ItemNumberLabel21
        Me.ItemNumberLabel21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel21.IsEllipse = True
        Me.ItemNumberLabel21.Location = New System.Drawing.Point(684, 1078)
        Me.ItemNumberLabel21.Name = "lblNo21"
        Me.ItemNumberLabel21.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel21.TabIndex = 1960
        Me.ItemNumberLabel21.TabStop = False
        Me.ItemNumberLabel21.Text = "22"
        Me.ItemNumberLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblMikomiNofuZei1
        Me.lblMikomiNofuZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMikomiNofuZei1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMikomiNofuZei1.IsEllipse = True
        Me.lblMikomiNofuZei1.Location = New System.Drawing.Point(511, 1078)
        Me.lblMikomiNofuZei1.Name = "lblMikomiNofuZei1"
        Me.lblMikomiNofuZei1.Size = New System.Drawing.Size(20, 20)
        Me.lblMikomiNofuZei1.TabIndex = 1961
        Me.lblMikomiNofuZei1.TabStop = False
        Me.lblMikomiNofuZei1.Text = "21"
        Me.lblMikomiNofuZei1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblSashihikiDofukenminZei
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblSashihikiDofukenminZei.Appearance = Appearance10
        Me.lblSashihikiDofukenminZei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiDofukenminZei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiDofukenminZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiDofukenminZei.Location = New System.Drawing.Point(512, 1107)
        Me.lblSashihikiDofukenminZei.Name = "lblSashihikiDofukenminZei"
        Me.lblSashihikiDofukenminZei.Size = New System.Drawing.Size(68, 26)
        Me.lblSashihikiDofukenminZei.TabIndex = 1963
        Me.lblSashihikiDofukenminZei.Text = "差　　　引"
        'lblKingaku22Calc20
        Me.lblKingaku22Calc20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku22Calc20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku22Calc20.IsEllipse = True
        Me.lblKingaku22Calc20.Location = New System.Drawing.Point(600, 1110)
        Me.lblKingaku22Calc20.Name = "lblKingaku22Calc20"
        Me.lblKingaku22Calc20.Size = New System.Drawing.Size(20, 20)
        Me.lblKingaku22Calc20.TabIndex = 1964
        Me.lblKingaku22Calc20.TabStop = False
        Me.lblKingaku22Calc20.Text = "21"
        Me.lblKingaku22Calc20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblKingaku23CalcSig
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKingaku23CalcSig.Appearance = Appearance11
        Me.lblKingaku23CalcSig.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku23CalcSig.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku23CalcSig.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku23CalcSig.Location = New System.Drawing.Point(626, 1112)
        Me.lblKingaku23CalcSig.Name = "lblKingaku23CalcSig"
        Me.lblKingaku23CalcSig.Size = New System.Drawing.Size(12, 18)
        Me.lblKingaku23CalcSig.TabIndex = 1965
        Me.lblKingaku23CalcSig.Text = "－"
        'lblKingaku22Calc21
        Me.lblKingaku22Calc21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku22Calc21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku22Calc21.IsEllipse = True
        Me.lblKingaku22Calc21.Location = New System.Drawing.Point(644, 1110)
        Me.lblKingaku22Calc21.Name = "lblKingaku22Calc21"
        Me.lblKingaku22Calc21.Size = New System.Drawing.Size(20, 20)
        Me.lblKingaku22Calc21.TabIndex = 1966
        Me.lblKingaku22Calc21.TabStop = False
        Me.lblKingaku22Calc21.Text = "22"
        Me.lblKingaku22Calc21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'JalnorexLine113
        Me.JalnorexLine113.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalDouble
        Me.JalnorexLine113.Location = New System.Drawing.Point(508, 1135)
        Me.JalnorexLine113.Name = "JalnorexLine113"
        Me.JalnorexLine113.Size = New System.Drawing.Size(317, 3)
        Me.JalnorexLine113.TabIndex = 1967
        Me.JalnorexLine113.TabStop = False
        'ItemNumberLabel22
        Me.ItemNumberLabel22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel22.IsEllipse = True
        Me.ItemNumberLabel22.Location = New System.Drawing.Point(684, 1110)
        Me.ItemNumberLabel22.Name = "lblNo22"
        Me.ItemNumberLabel22.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel22.TabIndex = 1968
        Me.ItemNumberLabel22.TabStop = False
        Me.ItemNumberLabel22.Text = "23"
        Me.ItemNumberLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'ItemNumberLabel23
        Me.ItemNumberLabel23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel23.IsEllipse = True
        Me.ItemNumberLabel23.Location = New System.Drawing.Point(684, 1144)
        Me.ItemNumberLabel23.Name = "lblNo23"
        Me.ItemNumberLabel23.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel23.TabIndex = 1969
        Me.ItemNumberLabel23.TabStop = False
        Me.ItemNumberLabel23.Text = "24"
        Me.ItemNumberLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'JalnorexLine115
        Me.JalnorexLine115.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine115.Location = New System.Drawing.Point(20, 1136)
        Me.JalnorexLine115.Name = "JalnorexLine115"
        Me.JalnorexLine115.Size = New System.Drawing.Size(1, 163)
        Me.JalnorexLine115.TabIndex = 1972
        Me.JalnorexLine115.TabStop = False
        'JalnorexLine118
        Me.JalnorexLine118.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine118.Location = New System.Drawing.Point(20, 1235)
        Me.JalnorexLine118.Name = "JalnorexLine118"
        Me.JalnorexLine118.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine118.TabIndex = 1976
        Me.JalnorexLine118.TabStop = False
        'JalnorexLine120
        Me.JalnorexLine120.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine120.Location = New System.Drawing.Point(21, 1267)
        Me.JalnorexLine120.Name = "JalnorexLine120"
        Me.JalnorexLine120.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine120.TabIndex = 1980
        Me.JalnorexLine120.TabStop = False
        'JalnorexLine121
        Me.JalnorexLine121.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine121.Location = New System.Drawing.Point(-1, 1299)
        Me.JalnorexLine121.Name = "JalnorexLine121"
        Me.JalnorexLine121.Size = New System.Drawing.Size(507, 1)
        Me.JalnorexLine121.TabIndex = 1982
        Me.JalnorexLine121.TabStop = False
        'JalnorexLine122
        Me.JalnorexLine122.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine122.Location = New System.Drawing.Point(1, 1331)
        Me.JalnorexLine122.Name = "JalnorexLine122"
        Me.JalnorexLine122.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine122.TabIndex = 1984
        Me.JalnorexLine122.TabStop = False
        'JalnorexLine123
        Me.JalnorexLine123.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine123.Location = New System.Drawing.Point(20, 1185)
        Me.JalnorexLine123.Name = "JalnorexLine123"
        Me.JalnorexLine123.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine123.TabIndex = 1986
        Me.JalnorexLine123.TabStop = False
        'JalnorexLine124
        Me.JalnorexLine124.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine124.Location = New System.Drawing.Point(20, 1381)
        Me.JalnorexLine124.Name = "JalnorexLine124"
        Me.JalnorexLine124.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine124.TabIndex = 1989
        Me.JalnorexLine124.TabStop = False
        'JalnorexLine150
        Me.JalnorexLine150.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine150.Location = New System.Drawing.Point(528, 1137)
        Me.JalnorexLine150.Name = "JalnorexLine150"
        Me.JalnorexLine150.Size = New System.Drawing.Size(1, 133)
        Me.JalnorexLine150.TabIndex = 2056
        Me.JalnorexLine150.TabStop = False
        'lblCaseTokyo1
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblCaseTokyo1.Appearance = Appearance12
        Me.lblCaseTokyo1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblCaseTokyo1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblCaseTokyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaseTokyo1.Location = New System.Drawing.Point(509, 1161)
        Me.lblCaseTokyo1.Name = "lblCaseTokyo1"
        Me.lblCaseTokyo1.Size = New System.Drawing.Size(11, 82)
        Me.lblCaseTokyo1.TabIndex = 2057
        Me.lblCaseTokyo1.Text = "東京都に申告する"
        'lblTokyoSpecialKazeiGaku
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblTokyoSpecialKazeiGaku.Appearance = Appearance13
        Me.lblTokyoSpecialKazeiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokyoSpecialKazeiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokyoSpecialKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokyoSpecialKazeiGaku.Location = New System.Drawing.Point(530, 1139)
        Me.lblTokyoSpecialKazeiGaku.Name = "lblTokyoSpecialKazeiGaku"
        Me.lblTokyoSpecialKazeiGaku.Size = New System.Drawing.Size(148, 26)
        Me.lblTokyoSpecialKazeiGaku.TabIndex = 2059
        Me.lblTokyoSpecialKazeiGaku.Text = "特別区分の課税標準額"
        'JalnorexLine151
        Me.JalnorexLine151.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
    End Sub

End Class
