Partial Class frmHtsYoteiDofukenSono2
    Inherits frmHtsShinkokushoYoteiInputTreePageBase
    
    '''<summary>
    '''Designer で必要です。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Private Sub InitializeComponentPart11()
        Dim appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblYoteiShinkokuZeigaku2
        '
        appearance31.TextVAlignAsString = "Middle"
        Me.lblYoteiShinkokuZeigaku2.Appearance = appearance31
        Me.lblYoteiShinkokuZeigaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYoteiShinkokuZeigaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYoteiShinkokuZeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoteiShinkokuZeigaku2.Location = New System.Drawing.Point(95, 754)
        Me.lblYoteiShinkokuZeigaku2.Name = "lblYoteiShinkokuZeigaku2"
        Me.lblYoteiShinkokuZeigaku2.Size = New System.Drawing.Size(260, 22)
        Me.lblYoteiShinkokuZeigaku2.TabIndex = 0
        Me.lblYoteiShinkokuZeigaku2.Text = "(　　　　　　　　　　　　　　　　　　　 )"
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine31.Location = New System.Drawing.Point(52, 97)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 186)
        Me.JalnorexLine31.TabIndex = 0
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopMiddle
        Me.JalnorexLine25.Location = New System.Drawing.Point(378, 525)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(126, 27)
        Me.JalnorexLine25.TabIndex = 0
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopMiddle
        Me.JalnorexLine74.Location = New System.Drawing.Point(1, 882)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(504, 18)
        Me.JalnorexLine74.TabIndex = 0
        Me.JalnorexLine74.TabStop = False
        '
        'btnShozichiTeisei
        '
        Me.btnShozichiTeisei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnShozichiTeisei.ExecuteEnterClick = False
        Me.btnShozichiTeisei.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnShozichiTeisei.Location = New System.Drawing.Point(3, 141)
        Me.btnShozichiTeisei.MoveShiftEnter = True
        Me.btnShozichiTeisei.Name = "btnShozichiTeisei"
        Me.btnShozichiTeisei.Size = New System.Drawing.Size(48, 32)
        Me.btnShozichiTeisei.TabIndex = 3216
        Me.btnShozichiTeisei.TabStop = False
        Me.btnShozichiTeisei.Text = "所在地訂正"
        Me.btnShozichiTeisei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblHeadAddress2
        '
        appearance32.TextHAlignAsString = "Center"
        appearance32.TextVAlignAsString = "Middle"
        Me.lblHeadAddress2.Appearance = appearance32
        Me.lblHeadAddress2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadAddress2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadAddress2.Location = New System.Drawing.Point(5, 122)
        Me.lblHeadAddress2.Name = "lblHeadAddress2"
        Me.lblHeadAddress2.Size = New System.Drawing.Size(44, 20)
        Me.lblHeadAddress2.TabIndex = 0
        Me.lblHeadAddress2.Text = "(本社)"
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        appearance33.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = appearance33
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 0
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'pnlScroll
        '
        Me.pnlScroll.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlScroll.AutoScroll = True
        Me.pnlScroll.Controls.Add(Me.pnlHtsYoteiDofukenSono2)
        Me.pnlScroll.Location = New System.Drawing.Point(4, 32)
        Me.pnlScroll.Name = "pnlScroll"
        Me.pnlScroll.Size = New System.Drawing.Size(844, 480)
        Me.pnlScroll.TabIndex = 1
        '
        'ZeimuJimushoGuide
        '
        Me.ZeimuJimushoGuide.GridNameWidth = 189
        Me.ZeimuJimushoGuide.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.TopLeft
        Me.ZeimuJimushoGuide.GuideSize = New System.Drawing.Size(300, 336)
        Me.ZeimuJimushoGuide.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.ZeimuJimushoGuide.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.ZeimuJimushoGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.ZeimuJimushoGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'lblFormTitle
        '
        Me.lblFormTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFormTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(504, 17)
        Me.lblFormTitle.TabIndex = 0
        Me.lblFormTitle.Text = "第六号の三様式(その２)　道府県民税・事業税等の予定申告書"
        '
        'cboToDoFuKen
        '
        Me.cboToDoFuKen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboToDoFuKen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboToDoFuKen.Location = New System.Drawing.Point(576, 5)
        Me.cboToDoFuKen.MaxDropDownItems = 15
        Me.cboToDoFuKen.Name = "cboToDoFuKen"
        Me.cboToDoFuKen.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboToDoFuKen.Size = New System.Drawing.Size(128, 20)
        Me.cboToDoFuKen.TabIndex = 0
        Me.cboToDoFuKen.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboToDoFuKen.Value = ""
        '
        'ldlToDoFuKenSerect
        '
        appearance49.TextVAlignAsString = "Middle"
        Me.ldlToDoFuKenSerect.Appearance = appearance49
        Me.ldlToDoFuKenSerect.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ldlToDoFuKenSerect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ldlToDoFuKenSerect.JustifyPaddingRight = 5
        Me.ldlToDoFuKenSerect.Location = New System.Drawing.Point(476, 6)
        Me.ldlToDoFuKenSerect.Name = "ldlToDoFuKenSerect"
        Me.ldlToDoFuKenSerect.Size = New System.Drawing.Size(100, 20)
        Me.ldlToDoFuKenSerect.TabIndex = 0
        Me.ldlToDoFuKenSerect.Text = "都道府県選択"
        '
        'frmHtsYoteiDofukenSono2
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.pnlScroll)
        Me.Controls.Add(Me.cboToDoFuKen)
        Me.Controls.Add(Me.ldlToDoFuKenSerect)
        Me.Controls.Add(Me.lblFormTitle)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Name = "frmHtsYoteiDofukenSono2"
        Me.ReportClassName = New String() {"HtsYoteiDofukenSono2Edit"}
        Me.Controls.SetChildIndex(Me.lblFormTitle, 0)
        Me.Controls.SetChildIndex(Me.ldlToDoFuKenSerect, 0)
        Me.Controls.SetChildIndex(Me.cboToDoFuKen, 0)
        Me.Controls.SetChildIndex(Me.pnlScroll, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.txtHeadZenKimatsuShihonGassan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadZenKimatsuShihonKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadZenKimatsuShihonKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoshuYuyoZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShotokuWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShunyuWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShunyuWarigakuZenTsukisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShotokuWarigakuZenTsukisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeiriSekininshaFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadZenkiShisanTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTominzeiYoteiShinkoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEltaxTeishutsusakiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokubetsuzeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShotokuWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenJigyonendoChihozeiTokubetsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokubetsuzeigakuZenTsukisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadZeiJimusho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuToDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuFromDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTominzeiKintowariCalc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenTsukisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShotokuWarigakuZenTsukisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTominzeiYoteiShinkokuBunbo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTominzeiKintowariTsukisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadHojin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTominzeiNoufuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTominzeiKintowariKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoufuJigyozeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTominzeiNoufuHojinzei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYoteiShinkokuZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTominzeiShuseiToukiHojinzei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeirishiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShuseiJigyozeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHtsYoteiDofukenSono2.ResumeLayout(False)
        CType(Me.txtD3ShihonWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3FukakachiWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShihonWarigakuZenTsukisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3FukakachiWarigakuZenTsukisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShihonWarigakuZenTsukisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1FukakachiWarigakuZenTsukisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShihonWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1FukakachiWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTominzeiZennenHojinwari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadKeiriName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadDaiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadDaiFuri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadHojinFuri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadShumoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadSeiri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadJimusho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadHojinNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadShinkokuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEltaxTeishutsusaki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlScroll.ResumeLayout(False)
        CType(Me.cboToDoFuKen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    
End Class
