Partial Class frmHtsYoteiDofukenSono2Jiyo
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Me.JalnorexLine179.Size = New System.Drawing.Size(114, 34)
        Me.JalnorexLine179.TabIndex = 2143
        Me.JalnorexLine179.TabStop = False
        'JalnorexLine121
        Me.JalnorexLine121.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine121.Location = New System.Drawing.Point(299, 128)
        Me.JalnorexLine121.Name = "JalnorexLine121"
        Me.JalnorexLine121.Size = New System.Drawing.Size(92, 34)
        Me.JalnorexLine121.TabIndex = 2518
        Me.JalnorexLine121.TabStop = False
        'JalnorexLine205
        Me.JalnorexLine205.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine205.Location = New System.Drawing.Point(299, 163)
        Me.JalnorexLine205.Name = "JalnorexLine205"
        Me.JalnorexLine205.Size = New System.Drawing.Size(92, 34)
        Me.JalnorexLine205.TabIndex = 2314
        Me.JalnorexLine205.TabStop = False
        'JalnorexLine97
        Me.JalnorexLine97.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine97.Location = New System.Drawing.Point(390, 163)
        Me.JalnorexLine97.Name = "JalnorexLine97"
        Me.JalnorexLine97.Size = New System.Drawing.Size(114, 34)
        Me.JalnorexLine97.TabIndex = 2375
        Me.JalnorexLine97.TabStop = False
        'JalnorexLine91
        Me.JalnorexLine91.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine91.Location = New System.Drawing.Point(183, 338)
        Me.JalnorexLine91.Name = "JalnorexLine91"
        Me.JalnorexLine91.Size = New System.Drawing.Size(117, 34)
        Me.JalnorexLine91.TabIndex = 2756
        Me.JalnorexLine91.TabStop = False
        'JalnorexLine176
        Me.JalnorexLine176.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine176.Location = New System.Drawing.Point(299, 338)
        Me.JalnorexLine176.Name = "JalnorexLine176"
        Me.JalnorexLine176.Size = New System.Drawing.Size(92, 34)
        Me.JalnorexLine176.TabIndex = 2315
        Me.JalnorexLine176.TabStop = False
        'JalnorexLine99
        Me.JalnorexLine99.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine99.Location = New System.Drawing.Point(390, 338)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(114, 34)
        Me.JalnorexLine99.TabIndex = 2377
        Me.JalnorexLine99.TabStop = False
        'JalnorexLine92
        Me.JalnorexLine92.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine92.Location = New System.Drawing.Point(183, 373)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(117, 34)
        Me.JalnorexLine92.TabIndex = 2757
        Me.JalnorexLine92.TabStop = False
        'JalnorexLine103
        Me.JalnorexLine103.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine103.Location = New System.Drawing.Point(390, 373)
        Me.JalnorexLine103.Name = "JalnorexLine103"
        Me.JalnorexLine103.Size = New System.Drawing.Size(114, 34)
        Me.JalnorexLine103.TabIndex = 2764
        Me.JalnorexLine103.TabStop = False
        'JalnorexLine29
        Me.JalnorexLine29.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine29.Location = New System.Drawing.Point(299, 443)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(92, 34)
        Me.JalnorexLine29.TabIndex = 2668
        Me.JalnorexLine29.TabStop = False
        'JalnorexLine30
        Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine30.Location = New System.Drawing.Point(390, 443)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(114, 34)
        Me.JalnorexLine30.TabIndex = 2670
        Me.JalnorexLine30.TabStop = False
        'JalnorexLine31
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine31.Location = New System.Drawing.Point(299, 513)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(92, 34)
        Me.JalnorexLine31.TabIndex = 2673
        Me.JalnorexLine31.TabStop = False
        'JalnorexLine33
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine33.Location = New System.Drawing.Point(390, 513)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(114, 34)
        Me.JalnorexLine33.TabIndex = 2674
        Me.JalnorexLine33.TabStop = False
        'JalnorexLine32
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine32.Location = New System.Drawing.Point(299, 583)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(92, 34)
        Me.JalnorexLine32.TabIndex = 2669
        Me.JalnorexLine32.TabStop = False
        'JalnorexLine34
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine34.Location = New System.Drawing.Point(390, 583)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(114, 34)
        Me.JalnorexLine34.TabIndex = 2675
        Me.JalnorexLine34.TabStop = False
        'JalnorexLine51
        Me.JalnorexLine51.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine51.Location = New System.Drawing.Point(390, 653)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(114, 34)
        Me.JalnorexLine51.TabIndex = 2693
        Me.JalnorexLine51.TabStop = False
        'JalnorexLine110
        Me.JalnorexLine110.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine110.Location = New System.Drawing.Point(389, 924)
        Me.JalnorexLine110.Name = "JalnorexLine110"
        Me.JalnorexLine110.Size = New System.Drawing.Size(115, 26)
        Me.JalnorexLine110.TabIndex = 2770
        Me.JalnorexLine110.TabStop = False
        'JalnorexLine112
        Me.JalnorexLine112.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine112.Location = New System.Drawing.Point(187, 1099)
        Me.JalnorexLine112.Name = "JalnorexLine112"
        Me.JalnorexLine112.Size = New System.Drawing.Size(114, 36)
        Me.JalnorexLine112.TabIndex = 2772
        Me.JalnorexLine112.TabStop = False
        'JalnorexLine113
        Me.JalnorexLine113.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine113.Location = New System.Drawing.Point(390, 1099)
        Me.JalnorexLine113.Name = "JalnorexLine113"
        Me.JalnorexLine113.Size = New System.Drawing.Size(114, 36)
        Me.JalnorexLine113.TabIndex = 2773
        Me.JalnorexLine113.TabStop = False
        'JalnorexLine175
        Me.JalnorexLine175.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine175.Location = New System.Drawing.Point(299, 233)
        Me.JalnorexLine175.Name = "JalnorexLine175"
        Me.JalnorexLine175.Size = New System.Drawing.Size(92, 34)
        Me.JalnorexLine175.TabIndex = 2139
        Me.JalnorexLine175.TabStop = False
        'JalnorexLine98
        Me.JalnorexLine98.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine98.Location = New System.Drawing.Point(390, 233)
        Me.JalnorexLine98.Name = "JalnorexLine98"
        Me.JalnorexLine98.Size = New System.Drawing.Size(114, 34)
        Me.JalnorexLine98.TabIndex = 2376
        Me.JalnorexLine98.TabStop = False

        'frmHtsYoteiDofukenSono2Jiyo
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlScroll)
        Me.Controls.Add(Me.ldlToDoFuKenSerect)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.cboToDoFuKen)
        Me.Controls.Add(Me.lblFormTitle)
        Me.Name = "frmHtsYoteiDofukenSono2Jiyo"
        Me.ReportClassName = New String() {"HtsYoteiDofukenSono2JiyoEdit"}
        Me.Controls.SetChildIndex(Me.lblFormTitle, 0)
        Me.Controls.SetChildIndex(Me.cboToDoFuKen, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.ldlToDoFuKenSerect, 0)
        Me.Controls.SetChildIndex(Me.pnlScroll, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        CType(Me.cboToDoFuKen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlScroll.ResumeLayout(False)
        Me.pnlHtsYoteiDofukenSono2Jiyo.ResumeLayout(False)
        CType(Me.txtD1NofuJigyoZeiFukakachiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1NofuJigyoZeiShihonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3NofuJigyoZeiFukakachiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3NofuJigyoZeiShihonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ZennenFukakachiwariZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ZennenShihonwariZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ZennenFukakachiwariZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ZennenShihonwariZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ZennenFukakachiwariZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ZennenShihonwariZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ZennenFukakachiwariZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ZennenShihonwariZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ZennenShihonwariTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ZennenFukakachiwariTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ZennenShihonwariKazei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ZennenFukakachiwariKazei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ZennenShihonwariTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ZennenShihonwariKazei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ZennenFukakachiwariTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ZennenFukakachiwariKazei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ZennenShunyuwariZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ZennenShotokuwariShotokuZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ZennenShotokuwariZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShotokuwariZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShotokuwariZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShotokuwariKazei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3NofuJigyoZeiShunyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3NofuJigyoZeiShotokuwariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ZennenShunyuwariZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ZennenShunyuwariKazei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ZennenShunyuwariTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ZennenShotokuwariShotokuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ZennenShotokuwariTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZennenMeisaiNoufuHojinzei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZennenMeisaiTodofukenKifuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZennenJigyoTokuteiKifuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ZennenShotokuwariShotokuZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuChihoHojin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSozeiKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasokeiriKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalChihoHojin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShotokuwariZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShotokuwariZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShotokuwariKazei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZennenSozeiJoyaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZennenKasouKeiri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZennenMeisaiSozeiJoyaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZennenMeisaiForeignShotokuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZennenMeisaiKasouKeiri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZennenMeisaiGaikokuHojinKojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZennenMeisaiHojinzeiWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZennenMeisaiHojinzeiKobetu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZennenMeisaiHojinzeiKobetuKakko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ZennenShotokuwariShotokuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ZennenShotokuwariTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZennenMeisaiSashihikiHojinzeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZennenNofuJigyozei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZennenTotalJigyozei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZennenMeisaiTokubetsuTorimodoshiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1NofuJigyoZeiShotokuwariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
