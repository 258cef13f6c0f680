Option Strict Off
Option Explicit On

Partial Public Class frmHtsB05x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '* 注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    '* Windows フォーム デザイナーを使用して変更できます。  
    '* コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(2, 69)
        Me.JalnorexLine69.TabIndex = 927
        Me.JalnorexLine69.TabStop = False
        '
        'JalnorexLine122
        '
        Me.JalnorexLine122.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine122.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine122.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine122.Location = New System.Drawing.Point(600, 23)
        Me.JalnorexLine122.Name = "JalnorexLine122"
        Me.JalnorexLine122.Size = New System.Drawing.Size(1, 47)
        Me.JalnorexLine122.TabIndex = 876
        Me.JalnorexLine122.TabStop = False
        '
        'JalnorexLine124
        '
        Me.JalnorexLine124.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine124.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine124.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine124.Location = New System.Drawing.Point(489, 23)
        Me.JalnorexLine124.Name = "JalnorexLine124"
        Me.JalnorexLine124.Size = New System.Drawing.Size(1, 47)
        Me.JalnorexLine124.TabIndex = 875
        Me.JalnorexLine124.TabStop = False
        '
        'JalnorexLine125
        '
        Me.JalnorexLine125.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine125.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine125.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine125.Location = New System.Drawing.Point(378, 2)
        Me.JalnorexLine125.Name = "JalnorexLine125"
        Me.JalnorexLine125.Size = New System.Drawing.Size(1, 67)
        Me.JalnorexLine125.TabIndex = 874
        Me.JalnorexLine125.TabStop = False
        '
        'JalnorexLine126
        '
        Me.JalnorexLine126.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine126.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine126.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine126.Location = New System.Drawing.Point(379, 22)
        Me.JalnorexLine126.Name = "JalnorexLine126"
        Me.JalnorexLine126.Size = New System.Drawing.Size(332, 1)
        Me.JalnorexLine126.TabIndex = 869
        Me.JalnorexLine126.TabStop = False
        '
        'JalnorexLine127
        '
        Me.JalnorexLine127.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine127.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine127.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine127.LineWidth = 2
        Me.JalnorexLine127.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine127.Name = "JalnorexLine127"
        Me.JalnorexLine127.Size = New System.Drawing.Size(822, 2)
        Me.JalnorexLine127.TabIndex = 868
        Me.JalnorexLine127.TabStop = False
        '
        'JalnorexLine133
        '
        Me.JalnorexLine133.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine133.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine133.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine133.Location = New System.Drawing.Point(156, 2)
        Me.JalnorexLine133.Name = "JalnorexLine133"
        Me.JalnorexLine133.Size = New System.Drawing.Size(1, 67)
        Me.JalnorexLine133.TabIndex = 870
        Me.JalnorexLine133.TabStop = False
        '
        'JalnorexLine134
        '
        Me.JalnorexLine134.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine134.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine134.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine134.Location = New System.Drawing.Point(156, 52)
        Me.JalnorexLine134.Name = "JalnorexLine134"
        Me.JalnorexLine134.Size = New System.Drawing.Size(668, 1)
        Me.JalnorexLine134.TabIndex = 871
        Me.JalnorexLine134.TabStop = False
        '
        'JalnorexLine135
        '
        Me.JalnorexLine135.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine135.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine135.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine135.Location = New System.Drawing.Point(3, 68)
        Me.JalnorexLine135.Name = "JalnorexLine135"
        Me.JalnorexLine135.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine135.TabIndex = 872
        Me.JalnorexLine135.TabStop = False
        '
        'JalnorexLine137
        '
        Me.JalnorexLine137.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine137.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine137.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine137.Location = New System.Drawing.Point(267, 2)
        Me.JalnorexLine137.Name = "JalnorexLine137"
        Me.JalnorexLine137.Size = New System.Drawing.Size(1, 67)
        Me.JalnorexLine137.TabIndex = 873
        Me.JalnorexLine137.TabStop = False
        '
        'JalnorexLine141
        '
        Me.JalnorexLine141.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine141.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine141.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine141.LineWidth = 2
        Me.JalnorexLine141.Location = New System.Drawing.Point(1, 66)
        Me.JalnorexLine141.Name = "JalnorexLine141"
        Me.JalnorexLine141.Size = New System.Drawing.Size(822, 2)
        Me.JalnorexLine141.TabIndex = 926
        Me.JalnorexLine141.TabStop = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine137)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine135)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine65)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine69)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine121)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine122)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine124)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine125)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine126)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine133)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine134)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine141)
        Me.JalnorexPanel1.Controls.Add(Me.lblKishuMinozei1)
        Me.JalnorexPanel1.Controls.Add(Me.lblKishuMinozei2)
        Me.JalnorexPanel1.Controls.Add(Me.lblNofu1)
        Me.JalnorexPanel1.Controls.Add(Me.lblTokiHasseizei)
        Me.JalnorexPanel1.Controls.Add(Me.lblNofu2)
        Me.JalnorexPanel1.Controls.Add(Me.lblToukiNofuzei)
        Me.JalnorexPanel1.Controls.Add(Me.lblJyutoukinTorikuzusiNofu1)
        Me.JalnorexPanel1.Controls.Add(Me.lblJyutoukinTorikuzusiNofu2)
        Me.JalnorexPanel1.Controls.Add(Me.lblNofu3)
        Me.JalnorexPanel1.Controls.Add(Me.lblKaribaraiKeiriNofu1)
        Me.JalnorexPanel1.Controls.Add(Me.lblKaribaraiKeiriNofu2)
        Me.JalnorexPanel1.Controls.Add(Me.lblNofu4)
        Me.JalnorexPanel1.Controls.Add(Me.lblSonkinKeiriNofu1)
        Me.JalnorexPanel1.Controls.Add(Me.lblSonkinKeiriNofu2)
        Me.JalnorexPanel1.Controls.Add(Me.lblNofu5)
        Me.JalnorexPanel1.Controls.Add(Me.lblKimatsuMinofuzei1)
        Me.JalnorexPanel1.Controls.Add(Me.lblKimatsuMinofuzei2)
        Me.JalnorexPanel1.Controls.Add(Me.lblKimatsuMinofuzei3)
        Me.JalnorexPanel1.Controls.Add(Me.lblNofu6)
        Me.JalnorexPanel1.Controls.Add(Me.lblKamokuJigyoNendo)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine127)
        Me.JalnorexPanel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexPanel1.Location = New System.Drawing.Point(4, 60)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.Size = New System.Drawing.Size(825, 68)
        Me.JalnorexPanel1.TabIndex = 167
        '
        'JalnorexLine121
        '
        Me.JalnorexLine121.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine121.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine121.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine121.Location = New System.Drawing.Point(711, 2)
        Me.JalnorexLine121.Name = "JalnorexLine121"
        Me.JalnorexLine121.Size = New System.Drawing.Size(1, 67)
        Me.JalnorexLine121.TabIndex = 877
        Me.JalnorexLine121.TabStop = False
        '
        'btnReCalc
        '
        Me.btnReCalc.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnReCalc.ExecuteEnterClick = False
        Me.btnReCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReCalc.Location = New System.Drawing.Point(679, 32)
        Me.btnReCalc.MoveShiftEnter = True
        Me.btnReCalc.Name = "btnReCalc"
        Me.btnReCalc.Size = New System.Drawing.Size(150, 26)
        Me.btnReCalc.TabIndex = 0
        Me.btnReCalc.TabStop = False
        Me.btnReCalc.Text = "再計算・再表示"
        Me.btnReCalc.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'frmHtsB05x02
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.btnReCalc)
        Me.Controls.Add(Me.JalnorexLine5)
        Me.Controls.Add(Me.pnlHtsHojinSozeiKoka)
        Me.Controls.Add(Me.JalnorexPanel1)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.lblTitle)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsB05x02"
        Me.ReportClassName = New String() {"HtsB05x02Edit"}
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
        Me.Controls.SetChildIndex(Me.pnlHtsHojinSozeiKoka, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine5, 0)
        Me.Controls.SetChildIndex(Me.btnReCalc, 0)
        Me.pnlHtsHojinSozeiKoka.ResumeLayout(False)
        CType(Me.txtHojinKakuteiToukiHasseiZeiKampu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinTyukan2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinKakuteiKimatsuMinouZeiKampu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinKakutei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzeigakutou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinKakutei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonNendo1_2Kin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonNendo1_1Kin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNendo1_2Kin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiNendo2Kin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiNendo1Kin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonekiFusannyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonekiSannyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoChukanToukiHasseiZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonKakuteiToukiHasseiNoufuZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonKakuteiToukiHasseiKampuZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonChukanToukiHasseiZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenKakuteiToukiHasseiNoufuZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenKakuteiToukiHasseiKampuZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenChukanToukiHasseiZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuNozeiJyutokin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaribaraiZeikinKeshiin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace6Kin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace5Kin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSannyuNozeiJyutokin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiSihonShutsushi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpaceName6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpaceName5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace4Kin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace4Kin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace4Kin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace4Kin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace4Kin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace4Kin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace3Kin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace3Kin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace3Kin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace3Kin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace3Kin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace3Kin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKataizei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKataizei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKataizei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKataizei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKataizei5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKataizei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntaiKin2_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntaiKin2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntaiKin2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntaiKin2_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntaiKin2_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntaiKin2_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntaizei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntaizei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntaizei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntaizei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntaizei5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntaizei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasan6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasan2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasan1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasan4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasan5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasan3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace2Kin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace1Kin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntaiKin1_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRishizei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace2Kin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace2Kin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace2Kin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace2Kin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace2Kin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace1Kin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace1Kin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace1Kin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace1Kin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpace1Kin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntaiKin1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntaiKin1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntaiKin1_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntaiKin1_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntaiKin1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRishizei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRishizei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRishizei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRishizei5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRishizei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpaceName4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpaceName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpaceName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpaceName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiKei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiKei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiKei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiKei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiKei5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiKei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiToukiTyukan6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiToukiTyukan4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiToukiTyukan5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiToukiTyukan3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiNendo2Kin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiNendo2Kin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiNendo2Kin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiNendo2Kin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiNendo2Kin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiNendo1Kin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiNendo1Kin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiNendo1Kin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiNendo1Kin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozeiNendo1Kin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonKei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonKei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonKei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonKei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonKei5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonKei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonKakutei2_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonKakutei1_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonTyukan6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonTyukan4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonTyukan5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonTyukan3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonNendo2_2Kin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonNendo2_2Kin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonNendo2_2Kin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonNendo2_2Kin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonNendo2_2Kin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonNendo2_1Kin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonNendo2_1Kin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonNendo2_1Kin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonNendo2_1Kin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonNendo2_1Kin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonNendo1_2Kin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonNendo1_2Kin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonNendo1_2Kin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonNendo1_2Kin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonNendo1_1Kin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonNendo1_1Kin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonNendo1_1Kin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShityosonNendo1_1Kin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenKei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenKei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenKei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenKei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenKei5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenKei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenKakutei2_, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenKakutei1_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenTyukan6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenTyukan4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenTyukan5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenTyukan3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenNendo2_2Kin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenNendo2_2Kin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenNendo2_2Kin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenNendo2_2Kin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenNendo2_2Kin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenNendo2_1Kin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenNendo2_1Kin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenNendo2_1Kin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenNendo2_1Kin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenNendo2_1Kin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenNendo1_2Kin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenNendo1_2Kin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenNendo1_2Kin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenNendo1_2Kin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenNendo1_2Kin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenNendo1_1Kin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenNendo1_1Kin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenNendo1_1Kin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenNendo1_1Kin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenNendo1_1Kin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinKei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinKei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinKei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinKei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinKei5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinKei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinTyukan6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinTyukan3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinTyukan4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinTyukan5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNendo2_2Kin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNendo2_2Kin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNendo2_2Kin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNendo2_2Kin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNendo2_2Kin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNendo2_1Kin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNendo2_1Kin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNendo2_1Kin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNendo2_1Kin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNendo2_1Kin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNendo1_2Kin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNendo1_2Kin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNendo1_2Kin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNendo1_2Kin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNendo1_1Kin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNendo1_1Kin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNendo1_1Kin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNendo1_1Kin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNendo1_1Kin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
