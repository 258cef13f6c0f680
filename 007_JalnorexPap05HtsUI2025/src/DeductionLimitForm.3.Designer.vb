Partial Class frmHtsB06x03
    Inherits frmHtsTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlHtsB06x03.Controls.Add(Me.lblNo9)
        Me.pnlHtsB06x03.Controls.Add(Me.lblNo8)
        Me.pnlHtsB06x03.Controls.Add(Me.lblNo7)
        Me.pnlHtsB06x03.Controls.Add(Me.lblNo6)
        Me.pnlHtsB06x03.Controls.Add(Me.lblNo5)
        Me.pnlHtsB06x03.Controls.Add(Me.lblNo4)
        Me.pnlHtsB06x03.Controls.Add(Me.lblNo3)
        Me.pnlHtsB06x03.Controls.Add(Me.lblNo2)
        Me.pnlHtsB06x03.Controls.Add(Me.lblNo1)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKojoGendogakuShichosonZei)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKojoGendogakuDofukenZei)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKojoGendogakuOver)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKojoYoyuGaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKojoYoyuGakuShichosonZei)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKojoYoyuGakuDofukenZei)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKojoForeignHojinZeigaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKojoGendogakuTotal)
        Me.pnlHtsB06x03.Controls.Add(Me.lblTokiTotal)
        Me.pnlHtsB06x03.Controls.Add(Me.lblTotal)
        Me.pnlHtsB06x03.Controls.Add(Me.lblTokiShiyogakuCalc)
        Me.pnlHtsB06x03.Controls.Add(Me.lblTokiNo33_2)
        Me.pnlHtsB06x03.Controls.Add(Me.lblTokiNo33_5)
        Me.pnlHtsB06x03.Controls.Add(Me.lblTokiNo11)
        Me.pnlHtsB06x03.Controls.Add(Me.lblTokiNo10)
        Me.pnlHtsB06x03.Controls.Add(Me.lblTokiNo9)
        Me.pnlHtsB06x03.Controls.Add(Me.lblTokiNo8)
        Me.pnlHtsB06x03.Controls.Add(Me.lblTokiNo7)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTokiKojoGendogakuOverTokishiyogaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTokiKojoGendogakuOverZenkikurikoshigaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTokiKojoGendogakuOverTokishiyogakuSoto)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTokiSubYoyugakuYokukiKurikoshigaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTokiSubYoyugakuTokiShiyogaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTokiSubYoyugakuZenkikurikoshigaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTokiShichosonYoyugakuTokiShiyogaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTokiShichosonYoyugakuZenkikurikoshigaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTokiDofukenYoyugakuTokiShiyogaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTokiDofukenYoyugakuZenkikurikoshigaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTokiKokuzeiYoyugakuTokiShiyogaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku)
        Me.pnlHtsB06x03.Controls.Add(Me.lblTokiSubTotal2)
        Me.pnlHtsB06x03.Controls.Add(Me.lblTokiSubTotal1)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine57)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku)
        Me.pnlHtsB06x03.Controls.Add(Me.lblSoto10)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku)
        Me.pnlHtsB06x03.Controls.Add(Me.lblShichoson8)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine58)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine60)
        Me.pnlHtsB06x03.Controls.Add(Me.lblDofuken8)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKokuzei8)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTotalYoyugakuTokiShiyogaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTotalYoyugakuZenkikurikoshigaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTotalYoyugakuTokiShiyogakuSoto)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTotalSubYoyugakuYokukiKurikoshigaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTotalSubYoyugakuTokiShiyogaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTotalSubYoyugakuZenkikurikoshigaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTotalShichosonYoyugakuTokiShiyogaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTotalShichosonYoyugakuZenkikurikoshigaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTotalDofukenYoyugakuTokiShiyogaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTotalDofukenYoyugakuZenkikurikoshigaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTotalKokuzeiYoyugakuTokiShiyogaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine21)
        Me.pnlHtsB06x03.Controls.Add(Me.lblSubTotal2)
        Me.pnlHtsB06x03.Controls.Add(Me.lblSubTotal1)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine55)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine56)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTotalYoyugakuYokukiKurikoshigaku)
        Me.pnlHtsB06x03.Controls.Add(Me.lblSoto9)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku)
        Me.pnlHtsB06x03.Controls.Add(Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku)
        Me.pnlHtsB06x03.Controls.Add(Me.lblShichoson7)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine53)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine54)
        Me.pnlHtsB06x03.Controls.Add(Me.lblDofuken7)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKokuzei7)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKojoGendogakuOverYokukiKurikoshigaku6)
        Me.pnlHtsB06x03.Controls.Add(Me.lblSoto8)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKojoGendogakuOverZenkikurikoshigaku6)
        Me.pnlHtsB06x03.Controls.Add(Me.txtShichosonYoyugakuYokukiKurikoshigaku6)
        Me.pnlHtsB06x03.Controls.Add(Me.txtDofukenYoyugakuYokukiKurikoshigaku6)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6)
        Me.pnlHtsB06x03.Controls.Add(Me.txtShichosonYoyugakuZenkikurikoshigaku6)
        Me.pnlHtsB06x03.Controls.Add(Me.txtDofukenYoyugakuZenkikurikoshigaku6)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKokuzeiYoyugakuZenkikurikoshigaku6)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine46)
        Me.pnlHtsB06x03.Controls.Add(Me.lblShichoson6)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine47)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine48)
        Me.pnlHtsB06x03.Controls.Add(Me.lblDofuken6)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKokuzei6)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKojoGendogakuOverYokukiKurikoshigaku5)
        Me.pnlHtsB06x03.Controls.Add(Me.lblSoto7)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKojoGendogakuOverZenkikurikoshigaku5)
        Me.pnlHtsB06x03.Controls.Add(Me.txtShichosonYoyugakuYokukiKurikoshigaku5)
        Me.pnlHtsB06x03.Controls.Add(Me.txtDofukenYoyugakuYokukiKurikoshigaku5)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5)
        Me.pnlHtsB06x03.Controls.Add(Me.txtShichosonYoyugakuZenkikurikoshigaku5)
        Me.pnlHtsB06x03.Controls.Add(Me.txtDofukenYoyugakuZenkikurikoshigaku5)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKokuzeiYoyugakuZenkikurikoshigaku5)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine49)
        Me.pnlHtsB06x03.Controls.Add(Me.lblShichoson5)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine50)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine51)
        Me.pnlHtsB06x03.Controls.Add(Me.lblDofuken5)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKokuzei5)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKojoGendogakuOverYokukiKurikoshigaku4)
        Me.pnlHtsB06x03.Controls.Add(Me.lblSoto6)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKojoGendogakuOverZenkikurikoshigaku4)
        Me.pnlHtsB06x03.Controls.Add(Me.txtShichosonYoyugakuYokukiKurikoshigaku4)
        Me.pnlHtsB06x03.Controls.Add(Me.txtDofukenYoyugakuYokukiKurikoshigaku4)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4)
        Me.pnlHtsB06x03.Controls.Add(Me.txtShichosonYoyugakuZenkikurikoshigaku4)
        Me.pnlHtsB06x03.Controls.Add(Me.txtDofukenYoyugakuZenkikurikoshigaku4)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKokuzeiYoyugakuZenkikurikoshigaku4)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine30)
        Me.pnlHtsB06x03.Controls.Add(Me.lblShichoson4)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine44)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine45)
        Me.pnlHtsB06x03.Controls.Add(Me.lblDofuken4)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKokuzei4)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKojoGendogakuOverYokukiKurikoshigaku3)
        Me.pnlHtsB06x03.Controls.Add(Me.lblSoto5)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKojoGendogakuOverZenkikurikoshigaku3)
        Me.pnlHtsB06x03.Controls.Add(Me.txtShichosonYoyugakuYokukiKurikoshigaku3)
        Me.pnlHtsB06x03.Controls.Add(Me.txtDofukenYoyugakuYokukiKurikoshigaku3)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3)
        Me.pnlHtsB06x03.Controls.Add(Me.txtShichosonYoyugakuZenkikurikoshigaku3)
        Me.pnlHtsB06x03.Controls.Add(Me.txtDofukenYoyugakuZenkikurikoshigaku3)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKokuzeiYoyugakuZenkikurikoshigaku3)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine26)
        Me.pnlHtsB06x03.Controls.Add(Me.lblShichoson3)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine27)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine29)
        Me.pnlHtsB06x03.Controls.Add(Me.lblDofuken3)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKokuzei3)
        Me.pnlHtsB06x03.Controls.Add(Me.lblYen8)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKojoGendogakuOverYokukiKurikoshigaku2)
        Me.pnlHtsB06x03.Controls.Add(Me.lblSoto4)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKojoGendogakuOverZenkikurikoshigaku2)
        Me.pnlHtsB06x03.Controls.Add(Me.txtShichosonYoyugakuYokukiKurikoshigaku2)
        Me.pnlHtsB06x03.Controls.Add(Me.txtDofukenYoyugakuYokukiKurikoshigaku2)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2)
        Me.pnlHtsB06x03.Controls.Add(Me.lblYen7)
        Me.pnlHtsB06x03.Controls.Add(Me.txtShichosonYoyugakuZenkikurikoshigaku2)
        Me.pnlHtsB06x03.Controls.Add(Me.txtDofukenYoyugakuZenkikurikoshigaku2)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKokuzeiYoyugakuZenkikurikoshigaku2)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine22)
        Me.pnlHtsB06x03.Controls.Add(Me.lblShichoson2)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine23)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine24)
        Me.pnlHtsB06x03.Controls.Add(Me.lblDofuken2)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKokuzei2)
        Me.pnlHtsB06x03.Controls.Add(Me.lblYen6)
        Me.pnlHtsB06x03.Controls.Add(Me.lblSoto3)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKojoGendogakuOverZenkikurikoshigaku1)
        Me.pnlHtsB06x03.Controls.Add(Me.lblYen5)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine37)
        Me.pnlHtsB06x03.Controls.Add(Me.txtShichosonYoyugakuZenkikurikoshigaku1)
        Me.pnlHtsB06x03.Controls.Add(Me.lblShichoson1)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine19)
        Me.pnlHtsB06x03.Controls.Add(Me.txtDofukenYoyugakuZenkikurikoshigaku1)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine18)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine5)
        Me.pnlHtsB06x03.Controls.Add(Me.lblYen4)
        Me.pnlHtsB06x03.Controls.Add(Me.lblYen3)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine7)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine4)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine3)
        Me.pnlHtsB06x03.Controls.Add(Me.lblCol6)
        Me.pnlHtsB06x03.Controls.Add(Me.lblCol5)
        Me.pnlHtsB06x03.Controls.Add(Me.lblCol4)
        Me.pnlHtsB06x03.Controls.Add(Me.lblCol3)
        Me.pnlHtsB06x03.Controls.Add(Me.lblCol2)
        Me.pnlHtsB06x03.Controls.Add(Me.lblCol1)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine17)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoGendoOverYokukiKurikoshigaku2)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoGendoOverYokukiKurikoshigaku1)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoGendoOverTokiShiyogaku)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoGendoOverZenkikurikoshigaku2)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoGendoOverZenkikurikoshigaku1)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoYoyugakuYokukiKurikoshigaku2)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoYoyugakuYokukiKurikoshigaku1)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoYoyugakuTokiShiyogaku)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoGendoOver)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoGendogakuOver2)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoGendogakuOver1)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoForeignHojinZeigaku3)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoForeignHojinZeigaku1)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine69)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoYoyuGaku2)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoYoyuGakuShichosonZei2)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoYoyuGakuDofukenZei2)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine67)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine66)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine65)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoGendogakuTotal2)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine16)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoGendogakuTotal1)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoGendogakuShichosonZei1)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoGendogakuDofukenZei1)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine31)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoGendogakuChihoHojinzei1)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine42)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine41)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine36)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine35)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine32)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine28)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoGendogakuHojinzei1)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoYoyuGakuKokuzei2)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine14)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine15)
        Me.pnlHtsB06x03.Controls.Add(Me.lblYen2)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKojoYoyuGakuKokuzei)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine11)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine13)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoYoyuGakuKokuzei1)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine10)
        Me.pnlHtsB06x03.Controls.Add(Me.lblSubTitle1)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine9)
        Me.pnlHtsB06x03.Controls.Add(Me.txtKokuzeiYoyugakuZenkikurikoshigaku1)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine8)
        Me.pnlHtsB06x03.Controls.Add(Me.lblDofuken1)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoYoyugakuZenkiKurikoshigaku2)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoYoyugakuZenkiKurikoshigaku1)
        Me.pnlHtsB06x03.Controls.Add(Me.lblZen3YearKojoYoyugaku)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine6)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine2)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKokuzei1)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKubun)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine1)
        Me.pnlHtsB06x03.Controls.Add(Me.lblJigyoNendo1)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine39)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine59)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine34)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine33)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine12)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine40)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoYoyuGakuShichosonZei1)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoYoyuGakuDofukenZei1)
        Me.pnlHtsB06x03.Controls.Add(Me.lblKojoYoyuGaku1)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine20)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine25)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine38)
        Me.pnlHtsB06x03.Controls.Add(Me.JalnorexLine43)
        Me.pnlHtsB06x03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlHtsB06x03.Location = New System.Drawing.Point(5, 29)
        Me.pnlHtsB06x03.Name = "pnlHtsB06x03"
        Me.pnlHtsB06x03.Size = New System.Drawing.Size(841, 486)
        Me.pnlHtsB06x03.TabIndex = 114
        '
        'txtKojoGendogakuShichosonZeiritsu
        '
        Me.txtKojoGendogakuShichosonZeiritsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuShichosonZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuShichosonZeiritsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoGendogakuShichosonZeiritsu.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKojoGendogakuShichosonZeiritsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuShichosonZeiritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuShichosonZeiritsu.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuShichosonZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.0", "", "", "-", "", "", "")
        Me.txtKojoGendogakuShichosonZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuShichosonZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtKojoGendogakuShichosonZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("0.0", "", "", "-", "", "", "")
        Me.txtKojoGendogakuShichosonZeiritsu.Location = New System.Drawing.Point(74, 207)
        Me.txtKojoGendogakuShichosonZeiritsu.MaxValue = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.txtKojoGendogakuShichosonZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuShichosonZeiritsu.Name = "txtKojoGendogakuShichosonZeiritsu"
        Me.txtKojoGendogakuShichosonZeiritsu.ReadOnly = True
        Me.txtKojoGendogakuShichosonZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuShichosonZeiritsu.Size = New System.Drawing.Size(32, 15)
        Me.txtKojoGendogakuShichosonZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuShichosonZeiritsu.TabIndex = 1282
        Me.txtKojoGendogakuShichosonZeiritsu.TabStop = False
        Me.txtKojoGendogakuShichosonZeiritsu.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuShichosonZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuShichosonZeiritsu.Value = Nothing

        '
        'lblKojoGendogakuShichosonZei4
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblKojoGendogakuShichosonZei4.Appearance = appearance1
        Me.lblKojoGendogakuShichosonZei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKojoGendogakuShichosonZei4.JustifyPaddingLeft = 1
        Me.lblKojoGendogakuShichosonZei4.JustifyPaddingRight = 1
        Me.lblKojoGendogakuShichosonZei4.Location = New System.Drawing.Point(30, 224)
        Me.lblKojoGendogakuShichosonZei4.Name = "lblKojoGendogakuShichosonZei4"
        Me.lblKojoGendogakuShichosonZei4.Size = New System.Drawing.Size(120, 14)
        Me.lblKojoGendogakuShichosonZei4.TabIndex = 1281
        Me.lblKojoGendogakuShichosonZei4.Text = "付表一「28の⑤」)"
        '
        'lblKojoGendogakuShichosonZei3
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.lblKojoGendogakuShichosonZei3.Appearance = appearance2
        Me.lblKojoGendogakuShichosonZei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKojoGendogakuShichosonZei3.JustifyPaddingLeft = 1
        Me.lblKojoGendogakuShichosonZei3.JustifyPaddingRight = 1
        Me.lblKojoGendogakuShichosonZei3.Location = New System.Drawing.Point(109, 208)
        Me.lblKojoGendogakuShichosonZei3.Name = "lblKojoGendogakuShichosonZei3"
        Me.lblKojoGendogakuShichosonZei3.Size = New System.Drawing.Size(114, 15)
        Me.lblKojoGendogakuShichosonZei3.TabIndex = 1280
        Me.lblKojoGendogakuShichosonZei3.Text = "%)又は(別表六(三)"

        '
        'lblKojoGendogakuShichosonZei2
        '
        appearance3.TextVAlignAsString = "Middle"
        Me.lblKojoGendogakuShichosonZei2.Appearance = appearance3
        Me.lblKojoGendogakuShichosonZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKojoGendogakuShichosonZei2.JustifyPaddingLeft = 1
        Me.lblKojoGendogakuShichosonZei2.JustifyPaddingRight = 1
        Me.lblKojoGendogakuShichosonZei2.Location = New System.Drawing.Point(27, 208)
        Me.lblKojoGendogakuShichosonZei2.Name = "lblKojoGendogakuShichosonZei2"
        Me.lblKojoGendogakuShichosonZei2.Size = New System.Drawing.Size(50, 15)
        Me.lblKojoGendogakuShichosonZei2.TabIndex = 1279
        Me.lblKojoGendogakuShichosonZei2.Text = "((1)×"
        '
        'lblKojoGendogakuDofukenZei4
        '
        appearance4.TextVAlignAsString = "Middle"
        Me.lblKojoGendogakuDofukenZei4.Appearance = appearance4
        Me.lblKojoGendogakuDofukenZei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKojoGendogakuDofukenZei4.JustifyPaddingLeft = 1
        Me.lblKojoGendogakuDofukenZei4.JustifyPaddingRight = 1
        Me.lblKojoGendogakuDofukenZei4.Location = New System.Drawing.Point(30, 173)
        Me.lblKojoGendogakuDofukenZei4.Name = "lblKojoGendogakuDofukenZei4"
        Me.lblKojoGendogakuDofukenZei4.Size = New System.Drawing.Size(120, 14)
        Me.lblKojoGendogakuDofukenZei4.TabIndex = 1278
        Me.lblKojoGendogakuDofukenZei4.Text = "付表一「28の④」)"

        '
        'lblKojoGendogakuDofukenZei3
        '
        appearance5.TextVAlignAsString = "Middle"
        Me.lblKojoGendogakuDofukenZei3.Appearance = appearance5
        Me.lblKojoGendogakuDofukenZei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKojoGendogakuDofukenZei3.JustifyPaddingLeft = 1
        Me.lblKojoGendogakuDofukenZei3.JustifyPaddingRight = 1
        Me.lblKojoGendogakuDofukenZei3.Location = New System.Drawing.Point(109, 157)
        Me.lblKojoGendogakuDofukenZei3.Name = "lblKojoGendogakuDofukenZei3"
        Me.lblKojoGendogakuDofukenZei3.Size = New System.Drawing.Size(114, 15)
        Me.lblKojoGendogakuDofukenZei3.TabIndex = 1277
        Me.lblKojoGendogakuDofukenZei3.Text = "%)又は(別表六(三)"
        '
        'txtKojoGendogakuDofukenZeiritsu
        '
        Me.txtKojoGendogakuDofukenZeiritsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuDofukenZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuDofukenZeiritsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoGendogakuDofukenZeiritsu.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKojoGendogakuDofukenZeiritsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuDofukenZeiritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuDofukenZeiritsu.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuDofukenZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.0", "", "", "-", "", "", "")
        Me.txtKojoGendogakuDofukenZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuDofukenZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtKojoGendogakuDofukenZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("0.0", "", "", "-", "", "", "")
        Me.txtKojoGendogakuDofukenZeiritsu.Location = New System.Drawing.Point(74, 156)
        Me.txtKojoGendogakuDofukenZeiritsu.MaxValue = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.txtKojoGendogakuDofukenZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuDofukenZeiritsu.Name = "txtKojoGendogakuDofukenZeiritsu"
        Me.txtKojoGendogakuDofukenZeiritsu.ReadOnly = True
        Me.txtKojoGendogakuDofukenZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuDofukenZeiritsu.Size = New System.Drawing.Size(32, 15)
        Me.txtKojoGendogakuDofukenZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuDofukenZeiritsu.TabIndex = 1276
        Me.txtKojoGendogakuDofukenZeiritsu.TabStop = False
        Me.txtKojoGendogakuDofukenZeiritsu.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuDofukenZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuDofukenZeiritsu.Value = Nothing

        '
        'lblKojoGendogakuDofukenZei2
        '
        appearance6.TextVAlignAsString = "Middle"
        Me.lblKojoGendogakuDofukenZei2.Appearance = appearance6
        Me.lblKojoGendogakuDofukenZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKojoGendogakuDofukenZei2.JustifyPaddingLeft = 1
        Me.lblKojoGendogakuDofukenZei2.JustifyPaddingRight = 1
        Me.lblKojoGendogakuDofukenZei2.Location = New System.Drawing.Point(27, 157)
        Me.lblKojoGendogakuDofukenZei2.Name = "lblKojoGendogakuDofukenZei2"
        Me.lblKojoGendogakuDofukenZei2.Size = New System.Drawing.Size(50, 15)
        Me.lblKojoGendogakuDofukenZei2.TabIndex = 1275
        Me.lblKojoGendogakuDofukenZei2.Text = "((1)×"
        '
        'txtKojoGendogakuChihoHojinzei
        '
        Me.txtKojoGendogakuChihoHojinzei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKojoGendogakuChihoHojinzei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuChihoHojinzei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoGendogakuChihoHojinzei.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKojoGendogakuChihoHojinzei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuChihoHojinzei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuChihoHojinzei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuChihoHojinzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuChihoHojinzei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuChihoHojinzei.Location = New System.Drawing.Point(263, 102)
        Me.txtKojoGendogakuChihoHojinzei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuChihoHojinzei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuChihoHojinzei.Name = "txtKojoGendogakuChihoHojinzei"
        Me.txtKojoGendogakuChihoHojinzei.ReadOnly = True
        Me.txtKojoGendogakuChihoHojinzei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuChihoHojinzei.Size = New System.Drawing.Size(124, 20)
        Me.txtKojoGendogakuChihoHojinzei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuChihoHojinzei.TabIndex = 1
        Me.txtKojoGendogakuChihoHojinzei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuChihoHojinzei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuChihoHojinzei.Value = Nothing
        '
        'txtKojoGendogakuHojinzei
        '
        Me.txtKojoGendogakuHojinzei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKojoGendogakuHojinzei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuHojinzei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoGendogakuHojinzei.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKojoGendogakuHojinzei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuHojinzei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuHojinzei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuHojinzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuHojinzei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuHojinzei.Location = New System.Drawing.Point(263, 52)

    End Sub

#End Region

End Class
