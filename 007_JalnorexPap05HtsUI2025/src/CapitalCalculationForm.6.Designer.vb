Option Explicit On


Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Jalnorex5
Imports Jalnorex.Pap05.Framework.Library.Attribute


Partial Public Class frmHtsC06x05x02x03
    Inherits frmHtsTreePageBase

    '''<summary>
    '''メソッド
    ''' コンポーネントに関連する Etc
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        Me.pnlShihonkin.Controls.Add(Me.lblTokHoujinCalc)
        Me.pnlShihonkin.Controls.Add(Me.lblTokuteiForeignJigyoKojoGaku3)
        Me.pnlShihonkin.Controls.Add(Me.lblTokuteiForeignJigyoKojoGaku2)
        Me.pnlShihonkin.Controls.Add(Me.lblNin1)
        Me.pnlShihonkin.Controls.Add(Me.lblHikazeiKimatsuJugyosha)
        Me.pnlShihonkin.Controls.Add(Me.lblHikazeiJigyoKimatsuJugyosha)
        Me.pnlShihonkin.Controls.Add(Me.lblTokuteiFukakachiRate2)
        Me.pnlShihonkin.Controls.Add(Me.lblTokuteiFukakachiRate)
        Me.pnlShihonkin.Controls.Add(Me.lblShunyuKimatsuJigyoshaTotal)
        Me.pnlShihonkin.Controls.Add(Me.lblShunyuOtherKimatsuJigyosha)
        Me.pnlShihonkin.Controls.Add(Me.lblKojoTotal2)
        Me.pnlShihonkin.Controls.Add(Me.lblHikazeiKojoGaku2)
        Me.pnlShihonkin.Controls.Add(Me.lblReSashihikiGaku2)
        Me.pnlShihonkin.Controls.Add(Me.lblSashihikiGaku2)
        Me.pnlShihonkin.Controls.Add(Me.lblTokuteiKogaishaKabushikiKojoGaku2)
        Me.pnlShihonkin.Controls.Add(Me.lblTokuteiAmbunShihonkin2)
        Me.pnlShihonkin.Controls.Add(Me.lblKojoTotal)
        Me.pnlShihonkin.Controls.Add(Me.lblKazeiStandardTokureiKojoGaku)
        Me.pnlShihonkin.Controls.Add(Me.lblHikazeiKojoGaku)
        Me.pnlShihonkin.Controls.Add(Me.lblReSashihikiGaku)
        Me.pnlShihonkin.Controls.Add(Me.lblTokuteiForeignJigyoKojoGaku)
        Me.pnlShihonkin.Controls.Add(Me.lblSashihikiGaku)
        Me.pnlShihonkin.Controls.Add(Me.lblTokuteiKogaishaKabushikiKojoGaku)
        Me.pnlShihonkin.Controls.Add(Me.lblTokuteiAmbunShihonkin)
        Me.pnlShihonkin.Controls.Add(Me.lblShunyuOtherShihon2)
        Me.pnlShihonkin.Controls.Add(Me.lblShunyuOtherShihon)
        Me.pnlShihonkin.Controls.Add(Me.lblShunyuShihonkin)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine28)
        Me.pnlShihonkin.Controls.Add(Me.txtHikazeiKimatsuJugyosha)
        Me.pnlShihonkin.Controls.Add(Me.txtHikazeiJigyoKimatsuJugyosha)
        Me.pnlShihonkin.Controls.Add(Me.txtTokuteiFukakachiRate)
        Me.pnlShihonkin.Controls.Add(Me.txtKojoTotal)
        Me.pnlShihonkin.Controls.Add(Me.txtKazeiStandardTokureiKojoGaku)
        Me.pnlShihonkin.Controls.Add(Me.txtHikazeiKojoGaku)
        Me.pnlShihonkin.Controls.Add(Me.txtReSashihikiGaku)
        Me.pnlShihonkin.Controls.Add(Me.txtTokuteiForeignJigyoKojoGaku)
        Me.pnlShihonkin.Controls.Add(Me.txtSashihikiGaku)
        Me.pnlShihonkin.Controls.Add(Me.txtTokuteiKogaishaKabushikiKojoGaku)
        Me.pnlShihonkin.Controls.Add(Me.txtTokuteiAmbunShihonkin)
        Me.pnlShihonkin.Controls.Add(Me.txtShunyuKimatsuJigyoshaTotal)
        Me.pnlShihonkin.Controls.Add(Me.txtShunyuOtherKimatsuJigyosha)
        Me.pnlShihonkin.Controls.Add(Me.txtShunyuOtherShihon)
        Me.pnlShihonkin.Controls.Add(Me.lblNaiHikazeiHoujin)
        Me.pnlShihonkin.Controls.Add(Me.lblNaiTokuteiHoujin)
        Me.pnlShihonkin.Controls.Add(Me.lblKigouPer)
        Me.pnlShihonkin.Controls.Add(Me.lblNaiTokuteiOrHikazeiHoujin)
        Me.pnlShihonkin.Controls.Add(Me.lblNaiSyunyukingakuHoujin)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine21)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine24)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine23)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine10)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine38)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine31)
        Me.pnlShihonkin.Controls.Add(Me.lblNaiHoujinCalc)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine34)
        Me.pnlShihonkin.Controls.Add(Me.lblForeignHikazeiJigyoKojoGakuKeisan4)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine57)
        Me.pnlShihonkin.Controls.Add(Me.lbl23Ban3)
        Me.pnlShihonkin.Controls.Add(Me.lblNaiSihon2)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine14)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine26)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine1)
        Me.pnlShihonkin.Location = New System.Drawing.Point(4, 31)
        Me.pnlShihonkin.Name = "pnlShihonkin"
        Me.pnlShihonkin.Size = New System.Drawing.Size(830, 472)
        Me.pnlShihonkin.TabIndex = 0
        Me.pnlShihonkin.TabStop = True
        '
        'pnlTokHoufusoku9jyou23GakuBefore
        '
        Me.pnlTokHoufusoku9jyou23GakuBefore.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlTokHoufusoku9jyou23GakuBefore.Controls.Add(Me.lblTokHoufusoku9jyou23Gaku4)
        Me.pnlTokHoufusoku9jyou23GakuBefore.Controls.Add(Me.lblTokHoufusoku9jyou23Gaku3)
        Me.pnlTokHoufusoku9jyou23GakuBefore.Controls.Add(Me.lblTokHoufusoku9jyou23Gaku2)
        Me.pnlTokHoufusoku9jyou23GakuBefore.Location = New System.Drawing.Point(590, 1071)
        Me.pnlTokHoufusoku9jyou23GakuBefore.Name = "pnlTokHoufusoku9jyou23GakuBefore"
        Me.pnlTokHoufusoku9jyou23GakuBefore.Size = New System.Drawing.Size(63, 19)
        Me.pnlTokHoufusoku9jyou23GakuBefore.TabIndex = 1921
        '
        'lblTokHoufusoku9jyou23Gaku4
        '
        Me.lblTokHoufusoku9jyou23Gaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHoufusoku9jyou23Gaku4.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokHoufusoku9jyou23Gaku4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokHoufusoku9jyou23Gaku4.IsEllipse = True
        Me.lblTokHoufusoku9jyou23Gaku4.Location = New System.Drawing.Point(45, 2)
        Me.lblTokHoufusoku9jyou23Gaku4.Name = "lblTokHoufusoku9jyou23Gaku4"
        Me.lblTokHoufusoku9jyou23Gaku4.Size = New System.Drawing.Size(15, 15)
        Me.lblTokHoufusoku9jyou23Gaku4.TabIndex = 724
        Me.lblTokHoufusoku9jyou23Gaku4.TabStop = False
        Me.lblTokHoufusoku9jyou23Gaku4.Text = "32"
        Me.lblTokHoufusoku9jyou23Gaku4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTokHoufusoku9jyou23Gaku3
        '
        Me.lblTokHoufusoku9jyou23Gaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHoufusoku9jyou23Gaku3.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokHoufusoku9jyou23Gaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokHoufusoku9jyou23Gaku3.Location = New System.Drawing.Point(30, 2)
        Me.lblTokHoufusoku9jyou23Gaku3.Name = "lblTokHoufusoku9jyou23Gaku3"
        Me.lblTokHoufusoku9jyou23Gaku3.Size = New System.Drawing.Size(15, 15)
        Me.lblTokHoufusoku9jyou23Gaku3.TabIndex = 725
        Me.lblTokHoufusoku9jyou23Gaku3.TabStop = False
        Me.lblTokHoufusoku9jyou23Gaku3.Text = "-"
        Me.lblTokHoufusoku9jyou23Gaku3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTokHoufusoku9jyou23Gaku2
        '
        Me.lblTokHoufusoku9jyou23Gaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHoufusoku9jyou23Gaku2.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokHoufusoku9jyou23Gaku2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokHoufusoku9jyou23Gaku2.IsEllipse = True
        Me.lblTokHoufusoku9jyou23Gaku2.Location = New System.Drawing.Point(17, 2)
        Me.lblTokHoufusoku9jyou23Gaku2.Name = "lblTokHoufusoku9jyou23Gaku2"
        Me.lblTokHoufusoku9jyou23Gaku2.Size = New System.Drawing.Size(15, 15)
        Me.lblTokHoufusoku9jyou23Gaku2.TabIndex = 723
        Me.lblTokHoufusoku9jyou23Gaku2.TabStop = False
        Me.lblTokHoufusoku9jyou23Gaku2.Text = "31"
        Me.lblTokHoufusoku9jyou23Gaku2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'pnlTokHoufusoku9jyou23GakuAfter
        '
        Me.pnlTokHoufusoku9jyou23GakuAfter.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlTokHoufusoku9jyou23GakuAfter.Controls.Add(Me.lblTokHoufusoku9jyou23Gaku25)
        Me.pnlTokHoufusoku9jyou23GakuAfter.Controls.Add(Me.lblTokHoufusoku9jyou23Gaku24)
        Me.pnlTokHoufusoku9jyou23GakuAfter.Controls.Add(Me.lblTokHoufusoku9jyou23Gaku23)
        Me.pnlTokHoufusoku9jyou23GakuAfter.Controls.Add(Me.lblTokHoufusoku9jyou23Gaku22)
        Me.pnlTokHoufusoku9jyou23GakuAfter.Controls.Add(Me.lblTokHoufusoku9jyou23Gaku21)
        Me.pnlTokHoufusoku9jyou23GakuAfter.Location = New System.Drawing.Point(428, 1071)
        Me.pnlTokHoufusoku9jyou23GakuAfter.Name = "pnlTokHoufusoku9jyou23GakuAfter"
        Me.pnlTokHoufusoku9jyou23GakuAfter.Size = New System.Drawing.Size(225, 19)
        Me.pnlTokHoufusoku9jyou23GakuAfter.TabIndex = 1920
        '
        'lblTokHoufusoku9jyou23Gaku25
        '
        Me.lblTokHoufusoku9jyou23Gaku25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHoufusoku9jyou23Gaku25.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokHoufusoku9jyou23Gaku25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokHoufusoku9jyou23Gaku25.IsEllipse = True
        Me.lblTokHoufusoku9jyou23Gaku25.Location = New System.Drawing.Point(167, 2)
        Me.lblTokHoufusoku9jyou23Gaku25.Name = "lblTokHoufusoku9jyou23Gaku25"
        Me.lblTokHoufusoku9jyou23Gaku25.Size = New System.Drawing.Size(15, 15)
        Me.lblTokHoufusoku9jyou23Gaku25.TabIndex = 727
        Me.lblTokHoufusoku9jyou23Gaku25.TabStop = False
        Me.lblTokHoufusoku9jyou23Gaku25.Text = "32"
        Me.lblTokHoufusoku9jyou23Gaku25.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTokHoufusoku9jyou23Gaku24
        '
        Me.lblTokHoufusoku9jyou23Gaku24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHoufusoku9jyou23Gaku24.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokHoufusoku9jyou23Gaku24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokHoufusoku9jyou23Gaku24.IsEllipse = True
        Me.lblTokHoufusoku9jyou23Gaku24.Location = New System.Drawing.Point(144, 2)
        Me.lblTokHoufusoku9jyou23Gaku24.Name = "lblTokHoufusoku9jyou23Gaku24"
        Me.lblTokHoufusoku9jyou23Gaku24.Size = New System.Drawing.Size(15, 15)
        Me.lblTokHoufusoku9jyou23Gaku24.TabIndex = 726
        Me.lblTokHoufusoku9jyou23Gaku24.TabStop = False
        Me.lblTokHoufusoku9jyou23Gaku24.Text = "31"
        Me.lblTokHoufusoku9jyou23Gaku24.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTokHoufusoku9jyou23Gaku23
        '
        Me.lblTokHoufusoku9jyou23Gaku23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHoufusoku9jyou23Gaku23.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokHoufusoku9jyou23Gaku23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokHoufusoku9jyou23Gaku23.IsEllipse = True
        Me.lblTokHoufusoku9jyou23Gaku23.Location = New System.Drawing.Point(92, 2)
        Me.lblTokHoufusoku9jyou23Gaku23.Name = "lblTokHoufusoku9jyou23Gaku23"
        Me.lblTokHoufusoku9jyou23Gaku23.Size = New System.Drawing.Size(15, 15)
        Me.lblTokHoufusoku9jyou23Gaku23.TabIndex = 725
        Me.lblTokHoufusoku9jyou23Gaku23.TabStop = False
        Me.lblTokHoufusoku9jyou23Gaku23.Text = "32"
        Me.lblTokHoufusoku9jyou23Gaku23.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTokHoufusoku9jyou23Gaku22
        '
        Me.lblTokHoufusoku9jyou23Gaku22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHoufusoku9jyou23Gaku22.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokHoufusoku9jyou23Gaku22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokHoufusoku9jyou23Gaku22.IsEllipse = True
        Me.lblTokHoufusoku9jyou23Gaku22.Location = New System.Drawing.Point(68, 2)
        Me.lblTokHoufusoku9jyou23Gaku22.Name = "lblTokHoufusoku9jyou23Gaku22"
        Me.lblTokHoufusoku9jyou23Gaku22.Size = New System.Drawing.Size(15, 15)
        Me.lblTokHoufusoku9jyou23Gaku22.TabIndex = 724
        Me.lblTokHoufusoku9jyou23Gaku22.TabStop = False
        Me.lblTokHoufusoku9jyou23Gaku22.Text = "31"
        Me.lblTokHoufusoku9jyou23Gaku22.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTokHoufusoku9jyou23Gaku21
        '
        Appearance100.TextHAlignAsString = "Right"
        Appearance100.TextVAlignAsString = "Middle"
        Me.lblTokHoufusoku9jyou23Gaku21.Appearance = Appearance100
        Me.lblTokHoufusoku9jyou23Gaku21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHoufusoku9jyou23Gaku21.Location = New System.Drawing.Point(4, 3)
        Me.lblTokHoufusoku9jyou23Gaku21.Name = "lblTokHoufusoku9jyou23Gaku21"
        Me.lblTokHoufusoku9jyou23Gaku21.Size = New System.Drawing.Size(220, 15)
        Me.lblTokHoufusoku9jyou23Gaku21.TabIndex = 723
        Me.lblTokHoufusoku9jyou23Gaku21.Text = "(    -    ) 又は (    -    ×1／2)"
        '
        'txtShunyuShihonkin
        '
        Me.txtShunyuShihonkin.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShunyuShihonkin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuShihonkin.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtShunyuShihonkin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShunyuShihonkin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShunyuShihonkin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuShihonkin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtShunyuShihonkin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShunyuShihonkin.Location = New System.Drawing.Point(290, 82)
        Me.txtShunyuShihonkin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShunyuShihonkin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShunyuShihonkin.Name = "txtShunyuShihonkin"
        Me.txtShunyuShihonkin.ReadOnly = True
        Me.txtShunyuShihonkin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextDefault, GrapeCity.Win.Input.KeyActions.PreviousDefault})
        Me.txtShunyuShihonkin.Size = New System.Drawing.Size(130, 21)
        Me.txtShunyuShihonkin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuShihonkin.TabIndex = 0
        Me.txtShunyuShihonkin.Value = Nothing
        '
        'lblNaiSihon4
        '
        Me.lblNaiSihon4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiSihon4.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiSihon4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNaiSihon4.IsEllipse = True
        Me.lblNaiSihon4.Location = New System.Drawing.Point(252, 89)
        Me.lblNaiSihon4.Name = "lblNaiSihon4"
        Me.lblNaiSihon4.Size = New System.Drawing.Size(14, 14)
        Me.lblNaiSihon4.TabIndex = 730
        Me.lblNaiSihon4.TabStop = False
        Me.lblNaiSihon4.Text = "33"
        Me.lblNaiSihon4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEn8
        '
        Me.lblEn8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEn8.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn8.Location = New System.Drawing.Point(791, 972)
        Me.lblEn8.Name = "lblEn8"
        Me.lblEn8.Size = New System.Drawing.Size(16, 12)
        Me.lblEn8.TabIndex = 729
        Me.lblEn8.Text = "円"
        '
        'txtSeifuShushikin
        '
        Me.txtSeifuShushikin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeifuShushikin.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSeifuShushikin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSeifuShushikin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSeifuShushikin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSeifuShushikin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSeifuShushikin.Location = New System.Drawing.Point(677, 1023)
        Me.txtSeifuShushikin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSeifuShushikin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSeifuShushikin.Name = "txtSeifuShushikin"
        Me.txtSeifuShushikin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextDefault, GrapeCity.Win.Input.KeyActions.PreviousDefault})
        Me.txtSeifuShushikin.Size = New System.Drawing.Size(133, 21)
        Me.txtSeifuShushikin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSeifuShushikin.TabIndex = 728
        Me.txtSeifuShushikin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSeifuShushikin.Value = Nothing
        '
        'txtTokHoufusoku9jyou23Gaku
        '
        Me.txtTokHoufusoku9jyou23Gaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokHoufusoku9jyou23Gaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokHoufusoku9jyou23Gaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtTokHoufusoku9jyou23Gaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokHoufusoku9jyou23Gaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokHoufusoku9jyou23Gaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokHoufusoku9jyou23Gaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokHoufusoku9jyou23Gaku.Location = New System.Drawing.Point(677, 1063)
        Me.txtTokHoufusoku9jyou23Gaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokHoufusoku9jyou23Gaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokHoufusoku9jyou23Gaku.Name = "txtTokHoufusoku9jyou23Gaku"
        Me.txtTokHoufusoku9jyou23Gaku.ReadOnly = True
        Me.txtTokHoufusoku9jyou23Gaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextDefault, GrapeCity.Win.Input.KeyActions.PreviousDefault})
        Me.txtTokHoufusoku9jyou23Gaku.Size = New System.Drawing.Size(133, 21)
        Me.txtTokHoufusoku9jyou23Gaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokHoufusoku9jyou23Gaku.TabIndex = 727
        Me.txtTokHoufusoku9jyou23Gaku.TabStop = False
        Me.txtTokHoufusoku9jyou23Gaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTokHoufusoku9jyou23Gaku.Value = Nothing
        '
        'txtTokHo9joShihonkinto
        '
        Me.txtTokHo9joShihonkinto.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokHo9joShihonkinto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokHo9joShihonkinto.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtTokHo9joShihonkinto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokHo9joShihonkinto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokHo9joShihonkinto.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokHo9joShihonkinto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokHo9joShihonkinto.Location = New System.Drawing.Point(677, 985)
        Me.txtTokHo9joShihonkinto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokHo9joShihonkinto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokHo9joShihonkinto.Name = "txtTokHo9joShihonkinto"
        Me.txtTokHo9joShihonkinto.ReadOnly = True
        Me.txtTokHo9joShihonkinto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextDefault, GrapeCity.Win.Input.KeyActions.PreviousDefault})
        Me.txtTokHo9joShihonkinto.Size = New System.Drawing.Size(133, 21)
        Me.txtTokHo9joShihonkinto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokHo9joShihonkinto.TabIndex = 726
        Me.txtTokHo9joShihonkinto.TabStop = False
        Me.txtTokHo9joShihonkinto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTokHo9joShihonkinto.Value = Nothing
        '
        'lblTokHoufusoku9jyou23Gaku1
        '
        Appearance120.TextHAlignAsString = "Left"
        Appearance120.TextVAlignAsString = "Middle"
        Me.lblTokHoufusoku9jyou23Gaku1.Appearance = Appearance120
        Me.lblTokHoufusoku9jyou23Gaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHoufusoku9jyou23Gaku1.Location = New System.Drawing.Point(427, 1054)
        Me.lblTokHoufusoku9jyou23Gaku1.Name = "lblTokHoufusoku9jyou23Gaku1"
        Me.lblTokHoufusoku9jyou23Gaku1.Size = New System.Drawing.Size(217, 15)
        Me.lblTokHoufusoku9jyou23Gaku1.TabIndex = 722
        Me.lblTokHoufusoku9jyou23Gaku1.Text = "法附則第９条第２３項に係る額"
        '
        'lblTokHoufusoku9jyou23GakuKoban
        '
        Me.lblTokHoufusoku9jyou23GakuKoban.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHoufusoku9jyou23GakuKoban.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokHoufusoku9jyou23GakuKoban.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokHoufusoku9jyou23GakuKoban.IsEllipse = True
        Me.lblTokHoufusoku9jyou23GakuKoban.Location = New System.Drawing.Point(657, 1063)
        Me.lblTokHoufusoku9jyou23GakuKoban.Name = "lblTokHoufusoku9jyou23GakuKoban"
        Me.lblTokHoufusoku9jyou23GakuKoban.Size = New System.Drawing.Size(15, 15)
        Me.lblTokHoufusoku9jyou23GakuKoban.TabIndex = 721
        Me.lblTokHoufusoku9jyou23GakuKoban.TabStop = False
        Me.lblTokHoufusoku9jyou23GakuKoban.Text = "33"
        Me.lblTokHoufusoku9jyou23GakuKoban.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblSeifuShushikinKoban
        '
        Me.lblSeifuShushikinKoban.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSeifuShushikinKoban.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeifuShushikinKoban.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSeifuShushikinKoban.IsEllipse = True
        Me.lblSeifuShushikinKoban.Location = New System.Drawing.Point(657, 1023)
        Me.lblSeifuShushikinKoban.Name = "lblSeifuShushikinKoban"
        Me.lblSeifuShushikinKoban.Size = New System.Drawing.Size(15, 15)
        Me.lblSeifuShushikinKoban.TabIndex = 720
        Me.lblSeifuShushikinKoban.TabStop = False
        Me.lblSeifuShushikinKoban.Text = "32"
        Me.lblSeifuShushikinKoban.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblSeifuShushikin
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblSeifuShushikin.Appearance = Appearance15
        Me.lblSeifuShushikin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSeifuShushikin.Location = New System.Drawing.Point(427, 1023)
        Me.lblSeifuShushikin.Name = "lblSeifuShushikin"
        Me.lblSeifuShushikin.Size = New System.Drawing.Size(217, 16)
        Me.lblSeifuShushikin.TabIndex = 719
        Me.lblSeifuShushikin.Text = "政府の出資の金額"
        '
        'lblTokHo9joShihonkintoKoban
        '
        Me.lblTokHo9joShihonkintoKoban.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHo9joShihonkintoKoban.Enabled = False
        Me.lblTokHo9joShihonkintoKoban.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokHo9joShihonkintoKoban.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokHo9joShihonkintoKoban.IsEllipse = True
        Me.lblTokHo9joShihonkintoKoban.Location = New System.Drawing.Point(657, 985)
        Me.lblTokHo9joShihonkintoKoban.Name = "lblTokHo9joShihonkintoKoban"
        Me.lblTokHo9joShihonkintoKoban.Size = New System.Drawing.Size(15, 15)
        Me.lblTokHo9joShihonkintoKoban.TabIndex = 718
        Me.lblTokHo9joShihonkintoKoban.TabStop = False
        Me.lblTokHo9joShihonkintoKoban.Text = "31"
        Me.lblTokHo9joShihonkintoKoban.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTokHo9joShihonkinto3
        '
        Me.lblTokHo9joShihonkinto3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHo9joShihonkinto3.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokHo9joShihonkinto3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokHo9joShihonkinto3.IsEllipse = True
        Me.lblTokHo9joShihonkinto3.Location = New System.Drawing.Point(596, 990)
        Me.lblTokHo9joShihonkinto3.Name = "lblTokHo9joShihonkinto3"
        Me.lblTokHo9joShihonkinto3.Size = New System.Drawing.Size(15, 15)
        Me.lblTokHo9joShihonkinto3.TabIndex = 717
        Me.lblTokHo9joShihonkinto3.TabStop = False
        Me.lblTokHo9joShihonkinto3.Text = "29"
        Me.lblTokHo9joShihonkinto3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTokHo9joShihonkinto4
        '
        Me.lblTokHo9joShihonkinto4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHo9joShihonkinto4.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokHo9joShihonkinto4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokHo9joShihonkinto4.IsEllipse = True
        Me.lblTokHo9joShihonkinto4.Location = New System.Drawing.Point(635, 990)
        Me.lblTokHo9joShihonkinto4.Name = "lblTokHo9joShihonkinto4"
        Me.lblTokHo9joShihonkinto4.Size = New System.Drawing.Size(15, 15)
        Me.lblTokHo9joShihonkinto4.TabIndex = 716
        Me.lblTokHo9joShihonkinto4.TabStop = False
        Me.lblTokHo9joShihonkinto4.Text = "23"
        Me.lblTokHo9joShihonkinto4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTokHo9joShihonkinto2
        '
        Me.lblTokHo9joShihonkinto2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHo9joShihonkinto2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokHo9joShihonkinto2.Location = New System.Drawing.Point(516, 992)
        Me.lblTokHo9joShihonkinto2.Name = "lblTokHo9joShihonkinto2"
        Me.lblTokHo9joShihonkinto2.Size = New System.Drawing.Size(136, 14)
        Me.lblTokHo9joShihonkinto2.TabIndex = 715
        Me.lblTokHo9joShihonkinto2.Text = "別表5の2下表3    又は"
        '
        'lblTokHo9joShihonkinto1
        '
        Me.lblTokHo9joShihonkinto1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHo9joShihonkinto1.Location = New System.Drawing.Point(427, 975)
        Me.lblTokHo9joShihonkinto1.Name = "lblTokHo9joShihonkinto1"
        Me.lblTokHo9joShihonkinto1.Size = New System.Drawing.Size(104, 16)
        Me.lblTokHo9joShihonkinto1.TabIndex = 714
        Me.lblTokHo9joShihonkinto1.Text = "資本金等の額"
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DottedLine
        Me.JalnorexLine36.Location = New System.Drawing.Point(426, 1009)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(386, 1)
        Me.JalnorexLine36.TabIndex = 708
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DottedLine
        Me.JalnorexLine30.Location = New System.Drawing.Point(426, 1049)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(386, 1)
        Me.JalnorexLine30.TabIndex = 709
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine75.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalDottedLine
        Me.JalnorexLine75.Location = New System.Drawing.Point(654, 969)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(20, 122)
        Me.JalnorexLine75.TabIndex = 712
        Me.JalnorexLine75.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DottedLine
        Me.JalnorexLine52.Location = New System.Drawing.Point(4, 928)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine52.TabIndex = 711
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalSingleLine
        Me.JalnorexLine51.Location = New System.Drawing.Point(5, 928)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(415, 162)
        Me.JalnorexLine51.TabIndex = 710
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DottedLine
        Me.JalnorexLine49.Location = New System.Drawing.Point(426, 969)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(386, 1)
        Me.JalnorexLine49.TabIndex = 707
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine50.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DottedLine
        Me.JalnorexLine50.Location = New System.Drawing.Point(426, 928)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(386, 1)
        Me.JalnorexLine50.TabIndex = 706
        Me.JalnorexLine50.TabStop = False
        '
        'lblTokHoufusoku9jyou23
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblTokHoufusoku9jyou23.Appearance = Appearance10
        Me.lblTokHoufusoku9jyou23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHoufusoku9jyou23.JustifyFull = True
        Me.lblTokHoufusoku9jyou23.Location = New System.Drawing.Point(514, 942)
        Me.lblTokHoufusoku9jyou23.Name = "lblTokHoufusoku9jyou23"
        Me.lblTokHoufusoku9jyou23.Size = New System.Drawing.Size(220, 15)
        Me.lblTokHoufusoku9jyou23.TabIndex = 705
        Me.lblTokHoufusoku9jyou23.Text = "法附則第９条第２３項関係"
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    End Sub

End Class
