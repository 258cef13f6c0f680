Partial Public Class frmHtsJigyoList
    Inherits frmHtsNoufuListTreePageBase

    '''<summary>
    '''Windows フォーム デザイナーで必要です。
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblTodofuken
        '
        Me.lblTodofuken.Size = New System.Drawing.Size(92, 23)
        Me.lblTodofuken.TabIndex = 1918
        Me.lblTodofuken.Text = "都道府県"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine38.LineWidth = 2
        Me.JalnorexLine38.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(2, 25)
        Me.JalnorexLine38.TabIndex = 1978
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine39.LineWidth = 2
        Me.JalnorexLine39.Location = New System.Drawing.Point(824, 1)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(2, 25)
        Me.JalnorexLine39.TabIndex = 1939
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine40.Location = New System.Drawing.Point(707, 3)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 23)
        Me.JalnorexLine40.TabIndex = 1937
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine41.Location = New System.Drawing.Point(591, 3)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 23)
        Me.JalnorexLine41.TabIndex = 1935
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine42.Location = New System.Drawing.Point(475, 3)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1, 23)
        Me.JalnorexLine42.TabIndex = 1933
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine43.Location = New System.Drawing.Point(359, 3)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1, 23)
        Me.JalnorexLine43.TabIndex = 1931
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine44.Location = New System.Drawing.Point(243, 3)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 23)
        Me.JalnorexLine44.TabIndex = 1929
        Me.JalnorexLine44.TabStop = False
        '
        'lblNo
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblNo.Appearance = Appearance31
        Me.lblNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo.JustifyFull = True
        Me.lblNo.JustifyPaddingLeft = 5
        Me.lblNo.JustifyPaddingRight = 5
        Me.lblNo.Location = New System.Drawing.Point(2, 3)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.Size = New System.Drawing.Size(32, 23)
        Me.lblNo.TabIndex = 1917
        Me.lblNo.Text = "№"
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine45.Location = New System.Drawing.Point(127, 3)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1, 23)
        Me.JalnorexLine45.TabIndex = 1928
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine46.LineWidth = 2
        Me.JalnorexLine46.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(825, 2)
        Me.JalnorexLine46.TabIndex = 1977
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(34, 3)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(1, 23)
        Me.JalnorexLine47.TabIndex = 1979
        Me.JalnorexLine47.TabStop = False
        '
        'frmHtsJigyoList
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.pnlMeisaiNo)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.pnlJigyozeiTodofukenminzeiUtiwake2)
        Me.Controls.Add(Me.pnlGokei)
        Me.Controls.Add(Me.pnlJigyozeiTodofukenminzeiUtiwake1)
        Me.Name = "frmHtsJigyoList"
        Me.Controls.SetChildIndex(Me.pnlJigyozeiTodofukenminzeiUtiwake1, 0)
        Me.Controls.SetChildIndex(Me.pnlGokei, 0)
        Me.Controls.SetChildIndex(Me.pnlJigyozeiTodofukenminzeiUtiwake2, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlMeisaiNo, 0)
        Me.Controls.SetChildIndex(Me.pnlHeader, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlJigyozeiTodofukenminzeiUtiwake2.ResumeLayout(False)
        CType(Me.txtChihohojintokubetsuzei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihohojintokubetsuzei5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihohojintokubetsuzei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihohojintokubetsuzei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihohojintokubetsuzei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihohojintokubetsuzei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTodofukenMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKei5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKei5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKei3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKei3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTodofukenminzei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTodofukenminzei5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTodofukenminzei5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTodofukenminzei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTodofukenminzei3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTodofukenminzei3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTodofukenminzei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTodofukenminzei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintoWarigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintoWarigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintoWarigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintoWarigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzeiWarigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzeiWarigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzeiWarigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzeiWarigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyozei5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.pnlJigyozeiTodofukenminzeiUtiwake1.ResumeLayout(False)
        CType(Me.dgdJigyozeiTodofukenminzeiUtiwake, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMeisaiNo.ResumeLayout(False)
        CType(Me.txtMeisaiNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGokei.ResumeLayout(False)
        CType(Me.txtGokei5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
