Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsYoteiDofuken

    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsShinkokushoYoteiInputTreePageBase

    '''-----------------------------------------------------------------------------
    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        Me.txtChihohouzinZenzigyouneTsuki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChihohouzinZenzigyouneTsuki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtChihohouzinZenzigyouneTsuki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "")
        Me.txtChihohouzinZenzigyouneTsuki.DropDown = New Global.GrapeCity.Win.Input.DropDown(CType(0, Global.GrapeCity.Win.Input.ButtonPosition), False, CType(0, Global.GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChihohouzinZenzigyouneTsuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihohouzinZenzigyouneTsuki.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "0", "")
        Me.txtChihohouzinZenzigyouneTsuki.Location = New System.Drawing.Point(316, 528)
        Me.txtChihohouzinZenzigyouneTsuki.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtChihohouzinZenzigyouneTsuki.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihohouzinZenzigyouneTsuki.Name = "txtChihohouzinZenzigyouneTsuki"
        Me.txtChihohouzinZenzigyouneTsuki.ReadOnly = True
        Me.txtChihohouzinZenzigyouneTsuki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihohouzinZenzigyouneTsuki.Size = New System.Drawing.Size(24, 20)
        Me.txtChihohouzinZenzigyouneTsuki.Spin = New Global.GrapeCity.Win.Input.Spin(CType(0, Global.GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, Global.GrapeCity.Win.Input.ButtonPosition), False, CType(0, Global.GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChihohouzinZenzigyouneTsuki.TabIndex = 33
        Me.txtChihohouzinZenzigyouneTsuki.TabStop = False
        Me.txtChihohouzinZenzigyouneTsuki.TextVAlign = CType(2, Global.GrapeCity.Win.Input.AlignVertical)
        Me.txtChihohouzinZenzigyouneTsuki.Value = Nothing
        '
        'JalnorexLine120
        '
        Me.JalnorexLine120.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine120.Location = New System.Drawing.Point(33, 496)
        Me.JalnorexLine120.Name = "JalnorexLine120"
        Me.JalnorexLine120.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine120.TabIndex = 2507
        Me.JalnorexLine120.TabStop = False
        '
        'JalnorexLine187
        '
        Me.JalnorexLine187.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine187.Location = New System.Drawing.Point(352, 356)
        Me.JalnorexLine187.Name = "JalnorexLine187"
        Me.JalnorexLine187.Size = New System.Drawing.Size(1, 281)
        Me.JalnorexLine187.TabIndex = 2243
        Me.JalnorexLine187.TabStop = False
        '
        'JalnorexLine119
        '
        Me.JalnorexLine119.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine119.Location = New System.Drawing.Point(0, 552)
        Me.JalnorexLine119.Name = "JalnorexLine119"
        Me.JalnorexLine119.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine119.TabIndex = 2506
        Me.JalnorexLine119.TabStop = False
        '
        'JalnorexLine113
        '
        Me.JalnorexLine113.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine113.Location = New System.Drawing.Point(0, 580)
        Me.JalnorexLine113.Name = "JalnorexLine113"
        Me.JalnorexLine113.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine113.TabIndex = 2505
        Me.JalnorexLine113.TabStop = False
        '
        'lblZenJigyoNendoChihoHouzinCalc
        '
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblZenJigyoNendoChihoHouzinCalc.Appearance = Appearance29
        Me.lblZenJigyoNendoChihoHouzinCalc.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZenJigyoNendoChihoHouzinCalc.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZenJigyoNendoChihoHouzinCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenJigyoNendoChihoHouzinCalc.Location = New System.Drawing.Point(133, 528)
        Me.lblZenJigyoNendoChihoHouzinCalc.Name = "lblZenJigyoNendoChihoHouzinCalc"
        Me.lblZenJigyoNendoChihoHouzinCalc.Size = New System.Drawing.Size(222, 22)
        Me.lblZenJigyoNendoChihoHouzinCalc.TabIndex = 2504
        Me.lblZenJigyoNendoChihoHouzinCalc.Text = "(　 　× 6 / 前事業年度の月数　　 )"
        '
        'lblZenJigyoNendoChihoHouzin
        '
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblZenJigyoNendoChihoHouzin.Appearance = Appearance30
        Me.lblZenJigyoNendoChihoHouzin.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZenJigyoNendoChihoHouzin.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZenJigyoNendoChihoHouzin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenJigyoNendoChihoHouzin.JustifyFull = True
        Me.lblZenJigyoNendoChihoHouzin.Location = New System.Drawing.Point(37, 500)
        Me.lblZenJigyoNendoChihoHouzin.Name = "lblZenJigyoNendoChihoHouzin"
        Me.lblZenJigyoNendoChihoHouzin.Size = New System.Drawing.Size(280, 22)
        Me.lblZenJigyoNendoChihoHouzin.TabIndex = 2502
        Me.lblZenJigyoNendoChihoHouzin.Text = "前事業年度の特別法人事業税額"
        '
        'txtHeadZeiJimusho
        '
        Me.txtHeadZeiJimusho.DropDown = New Global.GrapeCity.Win.Input.DropDown(CType(0, Global.GrapeCity.Win.Input.ButtonPosition), False, CType(0, Global.GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZeiJimusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadZeiJimusho.HighlightText = True
        Me.txtHeadZeiJimusho.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadZeiJimusho.Location = New System.Drawing.Point(16, 50)
        Me.txtHeadZeiJimusho.MaxLength = 30
        Me.txtHeadZeiJimusho.Name = "txtHeadZeiJimusho"
        Me.txtHeadZeiJimusho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHeadZeiJimusho.Size = New System.Drawing.Size(228, 20)
        Me.txtHeadZeiJimusho.TabIndex = 1
        Me.txtHeadZeiJimusho.TextVAlign = CType(2, Global.GrapeCity.Win.Input.AlignVertical)
        '
        'lblKingaku21
        '
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblKingaku21.Appearance = Appearance31
        Me.lblKingaku21.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku21.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku21.JustifyFull = True
        Me.lblKingaku21.Location = New System.Drawing.Point(8, 472)
        Me.lblKingaku21.Name = "lblKingaku21"
        Me.lblKingaku21.Size = New System.Drawing.Size(128, 22)
        Me.lblKingaku21.TabIndex = 2259
        Me.lblKingaku21.Text = "収入割額"
        '
        'lblKingaku20
        '
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblKingaku20.Appearance = Appearance32
        Me.lblKingaku20.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku20.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku20.JustifyFull = True
        Me.lblKingaku20.Location = New System.Drawing.Point(8, 444)
        Me.lblKingaku20.Name = "lblKingaku20"
        Me.lblKingaku20.Size = New System.Drawing.Size(128, 22)
        Me.lblKingaku20.TabIndex = 2258
        Me.lblKingaku20.Text = "資本割額"
        '
        'lblKingaku19
        '
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblKingaku19.Appearance = Appearance33
        Me.lblKingaku19.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku19.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku19.JustifyFull = True
        Me.lblKingaku19.Location = New System.Drawing.Point(8, 416)
        Me.lblKingaku19.Name = "lblKingaku19"
        Me.lblKingaku19.Size = New System.Drawing.Size(128, 22)
        Me.lblKingaku19.TabIndex = 2256
        Me.lblKingaku19.Text = "付加価値割額"
        '
        'lblKingaku18
        '
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblKingaku18.Appearance = Appearance34
        Me.lblKingaku18.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku18.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku18.JustifyFull = True
        Me.lblKingaku18.Location = New System.Drawing.Point(8, 388)
        Me.lblKingaku18.Name = "lblKingaku18"
        Me.lblKingaku18.Size = New System.Drawing.Size(128, 22)
        Me.lblKingaku18.TabIndex = 2246
        Me.lblKingaku18.Text = "所得割額"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(663, 1)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 44)
        Me.JalnorexLine9.TabIndex = 1634
        Me.JalnorexLine9.TabStop = False
        '
        'lblHeadJimusho
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblHeadJimusho.Appearance = Appearance35
        Me.lblHeadJimusho.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadJimusho.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadJimusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadJimusho.Location = New System.Drawing.Point(621, 6)
        Me.lblHeadJimusho.Name = "lblHeadJimusho"
        Me.lblHeadJimusho.Size = New System.Drawing.Size(40, 13)
        Me.lblHeadJimusho.TabIndex = 2500
        Me.lblHeadJimusho.Text = "事務所"
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(619, 1)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 44)
        Me.JalnorexLine8.TabIndex = 1633
        Me.JalnorexLine8.TabStop = False
        '
        'pnlKoban34New
        '
        Me.pnlKoban34New.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKoban34New.Controls.Add(Me.lblKingaku34New)
        Me.pnlKoban34New.Location = New System.Drawing.Point(28, 838)
        Me.pnlKoban34New.Name = "pnlKoban34New"
        Me.pnlKoban34New.Size = New System.Drawing.Size(124, 22)
        Me.pnlKoban34New.TabIndex = 978
        '
        'lblKingaku34New
        '
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblKingaku34New.Appearance = Appearance36
        Me.lblKingaku34New.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku34New.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku34New.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku34New.JustifyFull = True
        Me.lblKingaku34New.Location = New System.Drawing.Point(0, 0)
        Me.lblKingaku34New.Name = "lblKingaku34New"
        Me.lblKingaku34New.Size = New System.Drawing.Size(124, 22)
        Me.lblKingaku34New.TabIndex = 1758
        Me.lblKingaku34New.Text = "資本金等の額"
        '
        'pnlKoban33New
        '
        Me.pnlKoban33New.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKoban33New.Controls.Add(Me.lblKingaku33New)
        Me.pnlKoban33New.Location = New System.Drawing.Point(28, 810)
        Me.pnlKoban33New.Name = "pnlKoban33New"
        Me.pnlKoban33New.Size = New System.Drawing.Size(124, 22)
        Me.pnlKoban33New.TabIndex = 978
        '
        'lblKingaku33New
        '
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblKingaku33New.Appearance = Appearance37
        Me.lblKingaku33New.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku33New.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku33New.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku33New.JustifyFull = True
        Me.lblKingaku33New.Location = New System.Drawing.Point(0, 0)
        Me.lblKingaku33New.Name = "lblKingaku33New"
        Me.lblKingaku33New.Size = New System.Drawing.Size(124, 22)
        Me.lblKingaku33New.TabIndex = 1757
        Me.lblKingaku33New.Text = "資本金等の額総額"
        '
        'pnlKoban33Old
        '
        Me.pnlKoban33Old.Controls.Add(Me.lblKingaku33)
        Me.pnlKoban33Old.Location = New System.Drawing.Point(28, 810)
        Me.pnlKoban33Old.Name = "pnlKoban33Old"
        Me.pnlKoban33Old.Size = New System.Drawing.Size(124, 22)
        Me.pnlKoban33Old.TabIndex = 977
        '
        'lblKingaku33
        '
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblKingaku33.Appearance = Appearance38
        Me.lblKingaku33.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku33.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku33.JustifyFull = True
        Me.lblKingaku33.Location = New System.Drawing.Point(0, 0)
        Me.lblKingaku33.Name = "lblKingaku33"
        Me.lblKingaku33.Size = New System.Drawing.Size(124, 22)
        Me.lblKingaku33.TabIndex = 1757
        Me.lblKingaku33.Text = "資本等の金額総額"
        '
        'pnlHeadOld
        '
        Me.pnlHeadOld.Controls.Add(Me.JalnorexLine112)
        Me.pnlHeadOld.Controls.Add(Me.JalnorexLine111)
        Me.pnlHeadOld.Controls.Add(Me.JalnorexLine108)
        Me.pnlHeadOld.Controls.Add(Me.JalnorexLine103)
        Me.pnlHeadOld.Controls.Add(Me.JalnorexLine102)
        Me.pnlHeadOld.Controls.Add(Me.JalnorexLine25)
        Me.pnlHeadOld.Controls.Add(Me.JalnorexLine24)
        Me.pnlHeadOld.Controls.Add(Me.lblHeadShihon1)
        Me.pnlHeadOld.Controls.Add(Me.lblHeadShihon2)
        Me.pnlHeadOld.Controls.Add(Me.lblHeadShihonKingaku)
        Me.pnlHeadOld.Controls.Add(Me.lblHeadShihonKingaku2)
        Me.pnlHeadOld.Controls.Add(Me.lblHeadTsumitateKingaku)
        Me.pnlHeadOld.Controls.Add(Me.lblHeadShihonTotal)
        Me.pnlHeadOld.Controls.Add(Me.txtHeadShihonKingaku1)
        Me.pnlHeadOld.Controls.Add(Me.txtHeadShihonKingaku2)
        Me.pnlHeadOld.Controls.Add(Me.txtHeadTsumitateKingaku)
        Me.pnlHeadOld.Controls.Add(Me.txtHeadShihonTotal)
        Me.pnlHeadOld.Location = New System.Drawing.Point(500, 124)
        Me.pnlHeadOld.Name = "pnlHeadOld"
        Me.pnlHeadOld.Size = New System.Drawing.Size(324, 114)
        Me.pnlHeadOld.TabIndex = 113
        '
        'JalnorexLine112
        '
        Me.JalnorexLine112.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine112.Location = New System.Drawing.Point(40, 84)
        Me.JalnorexLine112.Name = "JalnorexLine112"
        Me.JalnorexLine112.Size = New System.Drawing.Size(284, 1)
        Me.JalnorexLine112.TabIndex = 1688
        Me.JalnorexLine112.TabStop = False
        '
        'JalnorexLine111
        '
        Me.JalnorexLine111.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine111.Location = New System.Drawing.Point(40, 52)
        Me.JalnorexLine111.Name = "JalnorexLine111"
        Me.JalnorexLine111.Size = New System.Drawing.Size(284, 1)
        Me.JalnorexLine111.TabIndex = 1687
        Me.JalnorexLine111.TabStop = False
        '
        'JalnorexLine108
        '
        Me.JalnorexLine108.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine108.Location = New System.Drawing.Point(0, 114)
        Me.JalnorexLine108.Name = "JalnorexLine108"
        Me.JalnorexLine108.Size = New System.Drawing.Size(324, 1)
        Me.JalnorexLine108.TabIndex = 1686
        Me.JalnorexLine108.TabStop = False
        '
        'JalnorexLine103
        '
        Me.JalnorexLine103.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine103.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine103.Name = "JalnorexLine103"
        Me.JalnorexLine103.Size = New System.Drawing.Size(324, 1)
        Me.JalnorexLine103.TabIndex = 1685
        Me.JalnorexLine103.TabStop = False
        '
        'JalnorexLine102
        '
        Me.JalnorexLine102.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine102.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine102.Name = "JalnorexLine102"
        Me.JalnorexLine102.Size = New System.Drawing.Size(1, 114)
        Me.JalnorexLine102.TabIndex = 1684
        Me.JalnorexLine102.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine25.Location = New System.Drawing.Point(180, 0)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1, 114)
        Me.JalnorexLine25.TabIndex = 1683
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine24.Location = New System.Drawing.Point(40, 0)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(1, 114)
        Me.JalnorexLine24.TabIndex = 1682
        Me.JalnorexLine24.TabStop = False
        '
        'lblHeadShihon1
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblHeadShihon1.Appearance = Appearance39
        Me.lblHeadShihon1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadShihon1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadShihon1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadShihon1.Location = New System.Drawing.Point(6, -4)
        Me.lblHeadShihon1.Name = "lblHeadShihon1"
        Me.lblHeadShihon1.Size = New System.Drawing.Size(12, 108)
        Me.lblHeadShihon1.TabIndex = 1673
        Me.lblHeadShihon1.Text = "前期" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "末" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "在" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の"
        '
        'lblHeadShihon2
        '
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblHeadShihon2.Appearance = Appearance40
        Me.lblHeadShihon2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadShihon2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadShihon2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadShihon2.Location = New System.Drawing.Point(22, -3)
        Me.lblHeadShihon2.Name = "lblHeadShihon2"
        Me.lblHeadShihon2.Size = New System.Drawing.Size(12, 108)
        Me.lblHeadShihon2.TabIndex = 1676
        Me.lblHeadShihon2.Text = "資" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "本" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "金" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
        '
        'lblHeadShihonKingaku
        '
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblHeadShihonKingaku.Appearance = Appearance41
        Me.lblHeadShihonKingaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadShihonKingaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadShihonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadShihonKingaku.JustifyFull = True
        Me.lblHeadShihonKingaku.Location = New System.Drawing.Point(44, 6)
        Me.lblHeadShihonKingaku.Name = "lblHeadShihonKingaku"
        Me.lblHeadShihonKingaku.Size = New System.Drawing.Size(128, 18)
        Me.lblHeadShihonKingaku.TabIndex = 1674
        Me.lblHeadShihonKingaku.Text = "資本の金額"
        '
        'lblHeadShihonKingaku2
        '
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblHeadShihonKingaku2.Appearance = Appearance42
        Me.lblHeadShihonKingaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadShihonKingaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadShihonKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadShihonKingaku2.JustifyFull = True
        Me.lblHeadShihonKingaku2.Location = New System.Drawing.Point(44, 32)
        Me.lblHeadShihonKingaku2.Name = "lblHeadShihonKingaku2"
        Me.lblHeadShihonKingaku2.Size = New System.Drawing.Size(128, 18)
        Me.lblHeadShihonKingaku2.TabIndex = 2237
        Me.lblHeadShihonKingaku2.Text = "又は出資金額"
        '
        'lblHeadTsumitateKingaku
        '
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblHeadTsumitateKingaku.Appearance = Appearance43
        Me.lblHeadTsumitateKingaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadTsumitateKingaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadTsumitateKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadTsumitateKingaku.Location = New System.Drawing.Point(44, 56)
        Me.lblHeadTsumitateKingaku.Name = "lblHeadTsumitateKingaku"
        Me.lblHeadTsumitateKingaku.Size = New System.Drawing.Size(120, 26)
        Me.lblHeadTsumitateKingaku.TabIndex = 1675
        Me.lblHeadTsumitateKingaku.Text = "資本積立金額又は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連結個別資本積立金額"
        '
        'lblHeadShihonTotal
        '
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblHeadShihonTotal.Appearance = Appearance44
        Me.lblHeadShihonTotal.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadShihonTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadShihonTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadShihonTotal.JustifyFull = True
        Me.lblHeadShihonTotal.Location = New System.Drawing.Point(44, 86)
        Me.lblHeadShihonTotal.Name = "lblHeadShihonTotal"
        Me.lblHeadShihonTotal.Size = New System.Drawing.Size(128, 26)
        Me.lblHeadShihonTotal.TabIndex = 1677
        Me.lblHeadShihonTotal.Text = "合計額"
        '
        'txtHeadShihonKingaku1
        '
        Me.txtHeadShihonKingaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtHeadShihonKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadShihonKingaku1.ClearAction = CType(1, Global.GrapeCity.Win.Input.ClearAction)
        Me.txtHeadShihonKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadShihonKingaku1.DropDown = New Global.GrapeCity.Win.Input.DropDown(CType(0, Global.GrapeCity.Win.Input.ButtonPosition), False, CType(0, Global.GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadShihonKingaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadShihonKingaku1.Location = New System.Drawing.Point(184, 6)
        Me.txtHeadShihonKingaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadShihonKingaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadShihonKingaku1.Name = "txtHeadShihonKingaku1"
        Me.txtHeadShihonKingaku1.ReadOnly = True
        Me.txtHeadShihonKingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHeadShihonKingaku1.Size = New System.Drawing.Size(132, 20)
        Me.txtHeadShihonKingaku1.Spin = New Global.GrapeCity.Win.Input.Spin(CType(0, Global.GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, Global.GrapeCity.Win.Input.ButtonPosition), False, CType(0, Global.GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadShihonKingaku1.TabIndex = 1
        Me.txtHeadShihonKingaku1.TextVAlign = CType(2, Global.GrapeCity.Win.Input.AlignVertical)
        Me.txtHeadShihonKingaku1.Value = Nothing
        '
        'txtHeadShihonKingaku2
        '
        Me.txtHeadShihonKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadShihonKingaku2.ClearAction = CType(1, Global.GrapeCity.Win.Input.ClearAction)
        Me.txtHeadShihonKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadShihonKingaku2.DropDown = New Global.GrapeCity.Win.Input.DropDown(CType(0, Global.GrapeCity.Win.Input.ButtonPosition), False, CType(0, Global.GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadShihonKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadShihonKingaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadShihonKingaku2.Location = New System.Drawing.Point(184, 30)
        Me.txtHeadShihonKingaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadShihonKingaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadShihonKingaku2.Name = "txtHeadShihonKingaku2"
        Me.txtHeadShihonKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHeadShihonKingaku2.Size = New System.Drawing.Size(132, 20)
        Me.txtHeadShihonKingaku2.Spin = New Global.GrapeCity.Win.Input.Spin(CType(0, Global.GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, Global.GrapeCity.Win.Input.ButtonPosition), False, CType(0, Global.GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadShihonKingaku2.TabIndex = 2
        Me.txtHeadShihonKingaku2.TextVAlign = CType(2, Global.GrapeCity.Win.Input.AlignVertical)
        Me.txtHeadShihonKingaku2.Value = Nothing
        '
        'txtHeadTsumitateKingaku
        '
        Me.txtHeadTsumitateKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadTsumitateKingaku.ClearAction = CType(1, Global.GrapeCity.Win.Input.ClearAction)
        Me.txtHeadTsumitateKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadTsumitateKingaku.DropDown = New Global.GrapeCity.Win.Input.DropDown(CType(0, Global.GrapeCity.Win.Input.ButtonPosition), False, CType(0, Global.GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadTsumitateKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadTsumitateKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadTsumitateKingaku.Location = New System.Drawing.Point(184, 58)
        Me.txtHeadTsumitateKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadTsumitateKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadTsumitateKingaku.Name = "txtHeadTsumitateKingaku"
        Me.txtHeadTsumitateKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHeadTsumitateKingaku.Size = New System.Drawing.Size(132, 20)
        Me.txtHeadTsumitateKingaku.Spin = New Global.GrapeCity.Win.Input.Spin(CType(0, Global.GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, Global.GrapeCity.Win.Input.ButtonPosition), False, CType(0, Global.GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadTsumitateKingaku.TabIndex = 3
        Me.txtHeadTsumitateKingaku.TextVAlign = CType(2, Global.GrapeCity.Win.Input.AlignVertical)
        Me.txtHeadTsumitateKingaku.Value = Nothing
        '
        'txtHeadShihonTotal
        '
        Me.txtHeadShihonTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadShihonTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadShihonTotal.ClearAction = CType(1, Global.GrapeCity.Win.Input.ClearAction)
        Me.txtHeadShihonTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeadShihonTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadShihonTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHeadShihonTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHeadShihonTotal.DropDown = New Global.GrapeCity.Win.Input.DropDown(CType(0, Global.GrapeCity.Win.Input.ButtonPosition), False, CType(0, Global.GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadShihonTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadShihonTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHeadShihonTotal.Location = New System.Drawing.Point(184, 89)
        Me.txtHeadShihonTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadShihonTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadShihonTotal.Name = "txtHeadShihonTotal"
        Me.txtHeadShihonTotal.ReadOnly = True
        Me.txtHeadShihonTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHeadShihonTotal.Size = New System.Drawing.Size(132, 20)
        Me.txtHeadShihonTotal.Spin = New Global.GrapeCity.Win.Input.Spin(CType(0, Global.GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, Global.GrapeCity.Win.Input.ButtonPosition), False, CType(0, Global.GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadShihonTotal.TabIndex = 18
        Me.txtHeadShihonTotal.TabStop = False
        Me.txtHeadShihonTotal.TextVAlign = CType(2, Global.GrapeCity.Win.Input.AlignVertical)
        Me.txtHeadShihonTotal.Value = Nothing
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine26.Location = New System.Drawing.Point(395, 12)
        Me.JalnorexLine26.Name = "JalnorexLine26"
    End Sub

End Class
