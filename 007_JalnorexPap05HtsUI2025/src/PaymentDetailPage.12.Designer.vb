Option Strict Off
Option Explicit On

Partial Class frmHtsC06x05x05
    Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナーで生成されたコード"

    '注意: 次のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(428, 2)
        Me.JalnorexLine69.TabIndex = 2394
        Me.JalnorexLine69.TabStop = False
        '
        'txtChinshakuCalc
        '
        Me.txtChinshakuCalc.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChinshakuCalc.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChinshakuCalc.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChinshakuCalc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChinshakuCalc.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtChinshakuCalc.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChinshakuCalc.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChinshakuCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChinshakuCalc.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChinshakuCalc.Location = New System.Drawing.Point(296, 6)
        Me.txtChinshakuCalc.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChinshakuCalc.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChinshakuCalc.Name = "txtChinshakuCalc"
        Me.txtChinshakuCalc.ReadOnly = True
        Me.txtChinshakuCalc.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChinshakuCalc.Size = New System.Drawing.Size(128, 20)
        Me.txtChinshakuCalc.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChinshakuCalc.TabIndex = 0
        Me.txtChinshakuCalc.TabStop = False
        Me.txtChinshakuCalc.Value = Nothing
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ULine_SLine
        Me.JalnorexLine63.LineWidth = CType(2, Short)
        Me.JalnorexLine63.Location = New System.Drawing.Point(428, 2)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(2, 34)
        Me.JalnorexLine63.TabIndex = 2306
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Line_Gray
        Me.JalnorexLine33.LineWidth = CType(2, Short)
        Me.JalnorexLine33.Location = New System.Drawing.Point(0, 32)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(428, 2)
        Me.JalnorexLine33.TabIndex = 2307
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine71.LineColor = System.Drawing.Color.Transparent
        Me.JalnorexLine71.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Line2Double_LeftBlack_Under
        Me.JalnorexLine71.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(432, 34)
        Me.JalnorexLine71.TabIndex = 977
        Me.JalnorexLine71.TabStop = False
        '
        'BusinessTypeLabel
        '
        appearance10.TextHAlignAsString = "Left"
        appearance10.TextVAlignAsString = "Middle"
        Me.BusinessTypeLabel.Appearance = appearance10
        Me.BusinessTypeLabel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.BusinessTypeLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.BusinessTypeLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.BusinessTypeLabel.Location = New System.Drawing.Point(400, 8)
        Me.BusinessTypeLabel.Name = "BusinessTypeLabel"
        Me.BusinessTypeLabel.Size = New System.Drawing.Size(68, 20)
        Me.BusinessTypeLabel.TabIndex = 1722
        Me.BusinessTypeLabel.Text = "事業区分"
        '
        'BusinessTypeCombo
        '
        Me.BusinessTypeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BusinessTypeCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTypeCombo.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, "所得等課税事業(第1号)", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, "電気供給業(第3号)", "", "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.BusinessTypeCombo.Location = New System.Drawing.Point(472, 8)
        Me.BusinessTypeCombo.MaxDropDownItems = 15
        Me.BusinessTypeCombo.Name = "BusinessTypeCombo"
        Me.BusinessTypeCombo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.BusinessTypeCombo.Size = New System.Drawing.Size(154, 20)
        Me.BusinessTypeCombo.TabIndex = 0
        Me.BusinessTypeCombo.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.BusinessTypeCombo.Value = ""
        '
        'PaymentDetailPage
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.BusinessTypeLabel)
        Me.Controls.Add(Me.BusinessTypeCombo)
        Me.Controls.Add(Me.DetailPanel)
        Me.Controls.Add(Me.pnlChinshakuCalc)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Name = "frmHtsC06x05x05"
        Me.ReportClassName = New String() {"HtsC06x05x05Edit"}
        Me.Size = New System.Drawing.Size(856, 595)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblFrmTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlChinshakuCalc, 0)
        Me.Controls.SetChildIndex(Me.DetailPanel, 0)
        Me.Controls.SetChildIndex(Me.BusinessTypeCombo, 0)
        Me.Controls.SetChildIndex(Me.BusinessTypeLabel, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.DetailPanel.ResumeLayout(False)
        CType(Me.txtUketoriKinTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUketoriKin10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUketoriKin09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUketoriKin08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUketoriKin07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUketoriKin06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUketoriKin05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUketoriKin04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUketoriKin03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUketoriKin02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUketoriKin01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiChinshakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiChinshaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiChinshaku09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiChinshaku08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiChinshaku07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiChinshaku06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiChinshaku05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiChinshaku04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiChinshaku03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiChinshaku02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiChinshaku01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlChinshakuCalc.ResumeLayout(False)
        CType(Me.txtChinshakuCalc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTypeCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
