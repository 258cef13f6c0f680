Partial Class frmHtsC06x05x03x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''デザイナ サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.Location = New System.Drawing.Point(466, 61)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(151, 1)
        Me.JalnorexLine10.TabIndex = 980
        Me.JalnorexLine10.TabStop = False
        '
        'lblHakenmotoRodoNin
        '
        Appearance63.TextHAlignAsString = "Center"
        Appearance63.TextVAlignAsString = "Middle"
        Me.lblHakenmotoRodoNin.Appearance = Appearance63
        Me.lblHakenmotoRodoNin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakenmotoRodoNin.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakenmotoRodoNin.Location = New System.Drawing.Point(466, 38)
        Me.lblHakenmotoRodoNin.Name = "lblHakenmotoRodoNin"
        Me.lblHakenmotoRodoNin.Size = New System.Drawing.Size(151, 25)
        Me.lblHakenmotoRodoNin.TabIndex = 979
        Me.lblHakenmotoRodoNin.Text = "派 遣 人 数"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(617, 37)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 550)
        Me.JalnorexLine9.TabIndex = 978
        Me.JalnorexLine9.TabStop = False
        '
        'txtHakenmotoShiharaiGaku1
        '
        Me.txtHakenmotoShiharaiGaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoShiharaiGaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefault
        Me.txtHakenmotoShiharaiGaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakenmotoShiharaiGaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoShiharaiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoShiharaiGaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakenmotoShiharaiGaku1.Location = New System.Drawing.Point(335, 113)
        Me.txtHakenmotoShiharaiGaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakenmotoShiharaiGaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakenmotoShiharaiGaku1.Name = "txtHakenmotoShiharaiGaku1"
        Me.txtHakenmotoShiharaiGaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtHakenmotoShiharaiGaku1.Size = New System.Drawing.Size(128, 21)
        Me.txtHakenmotoShiharaiGaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoShiharaiGaku1.TabIndex = 3
        Me.txtHakenmotoShiharaiGaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoShiharaiGaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtHakenmotoShiharaiGaku1.Value = Nothing
        '
        'lblHakenmotoShiharaiGaku
        '
        Appearance64.TextHAlignAsString = "Center"
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblHakenmotoShiharaiGaku.Appearance = Appearance64
        Me.lblHakenmotoShiharaiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakenmotoShiharaiGaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakenmotoShiharaiGaku.Location = New System.Drawing.Point(313, 37)
        Me.lblHakenmotoShiharaiGaku.Name = "lblHakenmotoShiharaiGaku"
        Me.lblHakenmotoShiharaiGaku.Size = New System.Drawing.Size(155, 49)
        Me.lblHakenmotoShiharaiGaku.TabIndex = 15
        Me.lblHakenmotoShiharaiGaku.Text = "派遣元に支払う金額"
        '
        'txtHakenmotoName1
        '
        Me.txtHakenmotoName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoName1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoName1.HighlightText = True
        Me.txtHakenmotoName1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoName1.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NoControl
        Me.txtHakenmotoName1.IsScaleChanging = False
        Me.txtHakenmotoName1.Location = New System.Drawing.Point(7, 91)
        Me.txtHakenmotoName1.MaxLength = 16
        Me.txtHakenmotoName1.MaxRow = 2
        Me.txtHakenmotoName1.Name = "txtHakenmotoName1"
        Me.txtHakenmotoName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoName1.Size = New System.Drawing.Size(135, 42)
        Me.txtHakenmotoName1.TabIndex = 1
        Me.txtHakenmotoName1.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Info, 5000, False)
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine7.Location = New System.Drawing.Point(4, 136)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine7.TabIndex = 12
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(312, 36)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 600)
        Me.JalnorexLine5.TabIndex = 11
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.Location = New System.Drawing.Point(144, 61)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 525)
        Me.JalnorexLine6.TabIndex = 10
        Me.JalnorexLine6.TabStop = False
        '
        'lblHakenmotoAddress
        '
        Appearance65.TextHAlignAsString = "Center"
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblHakenmotoAddress.Appearance = Appearance65
        Me.lblHakenmotoAddress.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakenmotoAddress.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakenmotoAddress.Location = New System.Drawing.Point(145, 62)
        Me.lblHakenmotoAddress.Name = "lblHakenmotoAddress"
        Me.lblHakenmotoAddress.Size = New System.Drawing.Size(165, 24)
        Me.lblHakenmotoAddress.TabIndex = 8
        Me.lblHakenmotoAddress.Text = "住所又は所在地"
        '
        'lblHakenmotoName
        '
        Appearance66.TextHAlignAsString = "Center"
        Appearance66.TextVAlignAsString = "Middle"
        Me.lblHakenmotoName.Appearance = Appearance66
        Me.lblHakenmotoName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakenmotoName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakenmotoName.Location = New System.Drawing.Point(6, 62)
        Me.lblHakenmotoName.Name = "lblHakenmotoName"
        Me.lblHakenmotoName.Size = New System.Drawing.Size(140, 24)
        Me.lblHakenmotoName.TabIndex = 7
        Me.lblHakenmotoName.Text = "氏名又は名称"
        '
        'lblHakenmoto
        '
        Appearance67.TextHAlignAsString = "Center"
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblHakenmoto.Appearance = Appearance67
        Me.lblHakenmoto.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHakenmoto.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHakenmoto.Location = New System.Drawing.Point(6, 37)
        Me.lblHakenmoto.Name = "lblHakenmoto"
        Me.lblHakenmoto.Size = New System.Drawing.Size(306, 24)
        Me.lblHakenmoto.TabIndex = 6
        Me.lblHakenmoto.Text = "派遣をした者（派遣元）"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.Location = New System.Drawing.Point(4, 86)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine3.TabIndex = 5
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine4.Location = New System.Drawing.Point(4, 61)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(309, 1)
        Me.JalnorexLine4.TabIndex = 4
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.Location = New System.Drawing.Point(4, 36)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine2.TabIndex = 2
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.None
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(3, 3)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(810, 1260)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(420, 21)
        Me.lblTitle.TabIndex = 981
        Me.lblTitle.Text = "第六号様式別表五の三の二　労働者派遣等に関する明細書"
        '
        'lblJigyoYoshikiKbn
        '
        Appearance68.TextHAlignAsString = "Left"
        Appearance68.TextVAlignAsString = "Middle"
        Me.lblJigyoYoshikiKbn.Appearance = Appearance68
        Me.lblJigyoYoshikiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblJigyoYoshikiKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoYoshikiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblJigyoYoshikiKbn.Location = New System.Drawing.Point(430, 8)
        Me.lblJigyoYoshikiKbn.Name = "lblJigyoYoshikiKbn"
        Me.lblJigyoYoshikiKbn.Size = New System.Drawing.Size(68, 20)
        Me.lblJigyoYoshikiKbn.TabIndex = 1718
        Me.lblJigyoYoshikiKbn.Text = "事業区分"
        '
        'BusinessTypeCombo
        '
        Me.BusinessTypeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BusinessTypeCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTypeCombo.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "所得等課税事業(第1号)", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "電気供給業(第3号)", "", "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.BusinessTypeCombo.Location = New System.Drawing.Point(504, 8)
        Me.BusinessTypeCombo.MaxDropDownItems = 15
        Me.BusinessTypeCombo.Name = "cboJigyoYoshikiKbn"
        Me.BusinessTypeCombo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.BusinessTypeCombo.Size = New System.Drawing.Size(154, 20)
        Me.BusinessTypeCombo.TabIndex = 0
        Me.BusinessTypeCombo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.BusinessTypeCombo.Value = ""
        '
        'BusinessTypeBeppyoForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.lblJigyoYoshikiKbn)
        Me.Controls.Add(Me.BusinessTypeCombo)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.pnlTitleBase)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsC06x05x03x02"
        Me.ReportClassName = New String() {"HtsC06x05x03x02Edit"}
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlTitleBase, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.BusinessTypeCombo, 0)
        Me.Controls.SetChildIndex(Me.lblJigyoYoshikiKbn, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlTitleBase.ResumeLayout(False)
        CType(Me.txtHakenmotoShiharaiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoHoshuKyuyoTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiShiharaiGakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoNin10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoTime10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoNin9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoTime9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoNin8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoTime8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoNin7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoTime7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoNin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoTime6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoNin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoTime5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoNin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoTime4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoNin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoTime3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoNin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoTime2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiShiharaiGaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiShiharaiGaku9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiShiharaiGaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiShiharaiGaku7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiShiharaiGaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiShiharaiGaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiShiharaiGaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiShiharaiGaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiShiharaiGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoHoshuKyuyoGaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoHoshuKyuyoGaku9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoHoshuKyuyoGaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoHoshuKyuyoGaku7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoHoshuKyuyoGaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoHoshuKyuyoGaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoHoshuKyuyoGaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoHoshuKyuyoGaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoHoshuKyuyoGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoNin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoTime1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiShiharaiGaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakensakiRodoHoshuKyuyoGaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoShiharaiGaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoRodoTime10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoRodoNin10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoRodoNin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoShiharaiGaku9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoRodoTime9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoRodoNin9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoRodoTime8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoShiharaiGaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoRodoNin8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoRodoTime7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoShiharaiGaku7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoRodoNin7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoRodoNin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoRodoTime6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoShiharaiGaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoRodoNin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoRodoTime5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoShiharaiGaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoRodoNin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoRodoTime4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoShiharaiGaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoRodoTime3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoShiharaiGaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoRodoNin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoRodoTime2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoShiharaiGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoRodoNin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoRodoTime1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHakenmotoShiharaiGaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTypeCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
