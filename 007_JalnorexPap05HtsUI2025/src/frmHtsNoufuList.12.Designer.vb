Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsNoufuList
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsNoufuListTreePageBase

    '''<summary>
    '''コンポーネント デザイナーに必要なメソッドです。
    '''このメソッドの内容は
    '''コード エディターを使用して変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKakuteiShinkokuNofuKigen
        '
        Me.txtKakuteiShinkokuNofuKigen.EraNumber = 5
        Me.txtKakuteiShinkokuNofuKigen.EraRangeDate = New Date(CType(0, Long))
        Me.txtKakuteiShinkokuNofuKigen.EraSetting = True
        Me.txtKakuteiShinkokuNofuKigen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuteiShinkokuNofuKigen.Location = New System.Drawing.Point(195, 27)
        Me.txtKakuteiShinkokuNofuKigen.Month = 0
        Me.txtKakuteiShinkokuNofuKigen.Name = "txtKakuteiShinkokuNofuKigen"
        Me.txtKakuteiShinkokuNofuKigen.Size = New System.Drawing.Size(190, 20)
        Me.txtKakuteiShinkokuNofuKigen.TabIndex = 15
        Me.txtKakuteiShinkokuNofuKigen.Value = New Date(CType(0, Long))
        Me.txtKakuteiShinkokuNofuKigen.Year = 0
        '
        'txtNofuKaisu2
        '
        Me.txtNofuKaisu2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuKaisu2.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtNofuKaisu2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNofuKaisu2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuKaisu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuKaisu2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofuKaisu2.Location = New System.Drawing.Point(614, 97)
        Me.txtNofuKaisu2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofuKaisu2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofuKaisu2.Name = "txtNofuKaisu2"
        Me.txtNofuKaisu2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNofuKaisu2.Size = New System.Drawing.Size(137, 21)
        Me.txtNofuKaisu2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuKaisu2.TabIndex = 20
        Me.txtNofuKaisu2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNofuKaisu2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNofuKaisu2.Value = Nothing
        '
        'txtNofuKaisu4
        '
        Me.txtNofuKaisu4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuKaisu4.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtNofuKaisu4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNofuKaisu4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuKaisu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuKaisu4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofuKaisu4.Location = New System.Drawing.Point(614, 73)
        Me.txtNofuKaisu4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofuKaisu4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofuKaisu4.Name = "txtNofuKaisu4"
        Me.txtNofuKaisu4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNofuKaisu4.Size = New System.Drawing.Size(137, 21)
        Me.txtNofuKaisu4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuKaisu4.TabIndex = 19
        Me.txtNofuKaisu4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNofuKaisu4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNofuKaisu4.Value = Nothing
        '
        'txtNofuKaisu12
        '
        Me.txtNofuKaisu12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuKaisu12.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtNofuKaisu12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNofuKaisu12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuKaisu12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuKaisu12.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofuKaisu12.Location = New System.Drawing.Point(614, 49)
        Me.txtNofuKaisu12.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofuKaisu12.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofuKaisu12.Name = "txtNofuKaisu12"
        Me.txtNofuKaisu12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNofuKaisu12.Size = New System.Drawing.Size(137, 21)
        Me.txtNofuKaisu12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuKaisu12.TabIndex = 18
        Me.txtNofuKaisu12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNofuKaisu12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNofuKaisu12.Value = Nothing
        '
        'txtRangai
        '
        Me.txtRangai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRangai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangai.HighlightText = True
        Me.txtRangai.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangai.Location = New System.Drawing.Point(519, 2)
        Me.txtRangai.MaxLength = 40
        Me.txtRangai.Name = "txtRangai"
        Me.txtRangai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRangai.Size = New System.Drawing.Size(324, 19)
        Me.txtRangai.TabIndex = 14
        Me.txtRangai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'lblNofuKaisu2
        '
        Appearance115.TextVAlignAsString = "Middle"
        Me.lblNofuKaisu2.Appearance = Appearance115
        Me.lblNofuKaisu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuKaisu2.JustifyPaddingLeft = 5
        Me.lblNofuKaisu2.JustifyPaddingRight = 5
        Me.lblNofuKaisu2.Location = New System.Drawing.Point(454, 99)
        Me.lblNofuKaisu2.Name = "lblNofuKaisu2"
        Me.lblNofuKaisu2.Size = New System.Drawing.Size(362, 17)
        Me.lblNofuKaisu2.TabIndex = 2015
        Me.lblNofuKaisu2.Text = " 2回：年税額(国税)が                   円超"
        '
        'lblNofuKaisu4
        '
        Appearance120.TextVAlignAsString = "Middle"
        Me.lblNofuKaisu4.Appearance = Appearance120
        Me.lblNofuKaisu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuKaisu4.JustifyPaddingLeft = 5
        Me.lblNofuKaisu4.JustifyPaddingRight = 5
        Me.lblNofuKaisu4.Location = New System.Drawing.Point(454, 75)
        Me.lblNofuKaisu4.Name = "lblNofuKaisu4"
        Me.lblNofuKaisu4.Size = New System.Drawing.Size(362, 17)
        Me.lblNofuKaisu4.TabIndex = 2013
        Me.lblNofuKaisu4.Text = " 4回：年税額(国税)が　　　　　 　　　  円超"
        '
        'lblNofuKaisu12
        '
        Appearance116.TextVAlignAsString = "Middle"
        Me.lblNofuKaisu12.Appearance = Appearance116
        Me.lblNofuKaisu12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuKaisu12.JustifyPaddingLeft = 5
        Me.lblNofuKaisu12.JustifyPaddingRight = 5
        Me.lblNofuKaisu12.Location = New System.Drawing.Point(454, 51)
        Me.lblNofuKaisu12.Name = "lblNofuKaisu12"
        Me.lblNofuKaisu12.Size = New System.Drawing.Size(362, 17)
        Me.lblNofuKaisu12.TabIndex = 2011
        Me.lblNofuKaisu12.Text = "12回：年税額(国税)が　　　　　　　　　 円超"
        '
        'lblShohizeiNofuKaisuSettei
        '
        Appearance119.TextVAlignAsString = "Middle"
        Me.lblShohizeiNofuKaisuSettei.Appearance = Appearance119
        Me.lblShohizeiNofuKaisuSettei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizeiNofuKaisuSettei.JustifyPaddingLeft = 5
        Me.lblShohizeiNofuKaisuSettei.JustifyPaddingRight = 5
        Me.lblShohizeiNofuKaisuSettei.Location = New System.Drawing.Point(424, 28)
        Me.lblShohizeiNofuKaisuSettei.Name = "lblShohizeiNofuKaisuSettei"
        Me.lblShohizeiNofuKaisuSettei.Size = New System.Drawing.Size(191, 17)
        Me.lblShohizeiNofuKaisuSettei.TabIndex = 2010
        Me.lblShohizeiNofuKaisuSettei.Text = "※消費税の納付回数の設定"
        '
        'lblShohizeiKigen
        '
        Appearance117.TextVAlignAsString = "Middle"
        Me.lblShohizeiKigen.Appearance = Appearance117
        Me.lblShohizeiKigen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizeiKigen.JustifyPaddingLeft = 5
        Me.lblShohizeiKigen.JustifyPaddingRight = 5
        Me.lblShohizeiKigen.Location = New System.Drawing.Point(19, 70)
        Me.lblShohizeiKigen.Name = "lblShohizeiKigen"
        Me.lblShohizeiKigen.Size = New System.Drawing.Size(183, 17)
        Me.lblShohizeiKigen.TabIndex = 2006
        Me.lblShohizeiKigen.Text = "　　(消費税)　　 　　："
        '
        'lblRaikiYoteiShinkokuNofuKigen
        '
        Appearance118.TextVAlignAsString = "Middle"
        Me.lblRaikiYoteiShinkokuNofuKigen.Appearance = Appearance118
        Me.lblRaikiYoteiShinkokuNofuKigen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRaikiYoteiShinkokuNofuKigen.JustifyPaddingLeft = 5
        Me.lblRaikiYoteiShinkokuNofuKigen.JustifyPaddingRight = 5
        Me.lblRaikiYoteiShinkokuNofuKigen.Location = New System.Drawing.Point(19, 48)
        Me.lblRaikiYoteiShinkokuNofuKigen.Name = "lblRaikiYoteiShinkokuNofuKigen"
        Me.lblRaikiYoteiShinkokuNofuKigen.Size = New System.Drawing.Size(183, 17)
        Me.lblRaikiYoteiShinkokuNofuKigen.TabIndex = 2005
        Me.lblRaikiYoteiShinkokuNofuKigen.Text = "来期予定申告納付期限 ："
        '
        'lblKakuteiShinkokuNofuKigen
        '
        Appearance102.TextVAlignAsString = "Middle"
        Me.lblKakuteiShinkokuNofuKigen.Appearance = Appearance102
        Me.lblKakuteiShinkokuNofuKigen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuteiShinkokuNofuKigen.JustifyPaddingLeft = 5
        Me.lblKakuteiShinkokuNofuKigen.JustifyPaddingRight = 5
        Me.lblKakuteiShinkokuNofuKigen.Location = New System.Drawing.Point(19, 28)
        Me.lblKakuteiShinkokuNofuKigen.Name = "lblKakuteiShinkokuNofuKigen"
        Me.lblKakuteiShinkokuNofuKigen.Size = New System.Drawing.Size(183, 17)
        Me.lblKakuteiShinkokuNofuKigen.TabIndex = 2004
        Me.lblKakuteiShinkokuNofuKigen.Text = "確定申告納付期限 　　："
        '
        'frmHtsNoufuList
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlNofuZeigakuItiran1)
        Me.Controls.Add(Me.pnlNofuZeigakuItiran4)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.pnlNofuZeigakuItiran3)
        Me.Controls.Add(Me.pnlNofuZeigakuItiran2)
        Me.Name = "frmHtsNoufuList"
        Me.Controls.SetChildIndex(Me.pnlNofuZeigakuItiran2, 0)
        Me.Controls.SetChildIndex(Me.pnlNofuZeigakuItiran3, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlNofuZeigakuItiran4, 0)
        Me.Controls.SetChildIndex(Me.pnlNofuZeigakuItiran1, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlNofuZeigakuItiran2.ResumeLayout(False)
        Me.pnlNofuZeigakuItiran2.PerformLayout()
        CType(Me.txtShohizeiTou4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTihoShohizei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzeiKei3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoHojinZei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoHojinZei5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoHojinZei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoHojinZeiKojo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoHojinZei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoHojinZei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoHojinZei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoHojinZeiKojo5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoHojinZeiKojo5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoHojinZeiKojo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoHojinZeiKojo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzeiKei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzeiKei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzeiKei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzeiKei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzeiKei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzeiKei5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzeiKei5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTihoShohizei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihohojintokubetsuzei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihohojintokubetsuzei5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihohojintokubetsuzei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihohojintokubetsuzei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihohojintokubetsuzei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihohojintokubetsuzei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiDofukenminzeiKei5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpaceKingaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpaceKingaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpaceKingaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpaceKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTihoShohizei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpaceKingaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpaceKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizeiTou6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizeiTou5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizeiTou3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizeiTou2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizeiTou1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTihoShohizei5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizei5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTihoShohizei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShokei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShokei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShokei3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShokei3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShokei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShokei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShokei5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShokei5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonminzei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonminzei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonminzei3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonminzei3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonminzei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonminzei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonminzei5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonminzei5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonKintoWarigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonHojinzeiWarigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonKintoWarigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonKintoWarigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonKintoWarigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonHojinzeiWarigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonHojinzeiWarigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonHojinzeiWarigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiDofukenminzeiKei6_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiDofukenminzeiKei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiDofukenminzeiKei3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiDofukenminzeiKei3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiDofukenminzeiKei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiDofukenminzeiKei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiDofukenminzeiKei5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenminzeiKei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenminzeiKei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenminzeiKei3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenminzeiKei3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenminzeiKei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenminzeiKei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenminzeiKei5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenminzeiKei5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenKintoWarigaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenHojinzeiWarigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenKintoWarigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenKintoWarigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenKintoWarigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenHojinzeiWarigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenHojinzeiWarigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenHojinzeiWarigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozei5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoShotokuzei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoShotokuzei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoShotokuzei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoShotokuzei5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoShotokuzei5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzei5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTihoShohizei2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNofuZeigakuItiran3.ResumeLayout(False)
        CType(Me.txtGokei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNofuZeigakuItiran1.ResumeLayout(False)
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.pnlNofuZeigakuItiran4.ResumeLayout(False)
        CType(Me.txtNofuKaisu2Optional, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNofuKaisu2OptionalKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuKaisu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuKaisu4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuKaisu12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
