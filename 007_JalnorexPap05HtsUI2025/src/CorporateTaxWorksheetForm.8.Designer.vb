Option Strict Off
Option Explicit On

Partial Public Class frmHtsB03x01
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblHojinzeiTotal1
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblHojinzeiTotal1.Appearance = Appearance2
        Me.lblHojinzeiTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzeiTotal1.JustifyFull = True
        Me.lblHojinzeiTotal1.JustifyPaddingLeft = 5
        Me.lblHojinzeiTotal1.JustifyPaddingRight = 5
        Me.lblHojinzeiTotal1.Location = New System.Drawing.Point(25, 716)
        Me.lblHojinzeiTotal1.Name = "lblHojinzeiTotal1"
        Me.lblHojinzeiTotal1.Size = New System.Drawing.Size(199, 26)
        Me.lblHojinzeiTotal1.TabIndex = 836
        Me.lblHojinzeiTotal1.Text = "法人税額等の合計額"
        '
        'lblHojinzeiTotal4
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblHojinzeiTotal4.Appearance = Appearance3
        Me.lblHojinzeiTotal4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinzeiTotal4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzeiTotal4.Location = New System.Drawing.Point(225, 735)
        Me.lblHojinzeiTotal4.Name = "lblHojinzeiTotal4"
        Me.lblHojinzeiTotal4.Size = New System.Drawing.Size(18, 20)
        Me.lblHojinzeiTotal4.TabIndex = 835
        Me.lblHojinzeiTotal4.Text = "15"
        '
        'txtForeignShotokuZeiGaku
        '
        Me.txtForeignShotokuZeiGaku.CalculateValue = 0
        Me.txtForeignShotokuZeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtForeignShotokuZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignShotokuZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignShotokuZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignShotokuZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignShotokuZeiGaku.Location = New System.Drawing.Point(250, 675)
        Me.txtForeignShotokuZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignShotokuZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignShotokuZeiGaku.Name = "txtForeignShotokuZeiGaku"
        Me.txtForeignShotokuZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DeleteBackward, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DeleteBackward, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DeleteBackward, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DeleteBackward, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextItem, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousItem, GrapeCity.Win.Input.KeyActions)})
        Me.txtForeignShotokuZeiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtForeignShotokuZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignShotokuZeiGaku.TabIndex = 19
        Me.txtForeignShotokuZeiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtForeignShotokuZeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtForeignShotokuZeiGaku.Value = Nothing
        '
        'lblForeignShotokuZeiGaku2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Top"
        Me.lblForeignShotokuZeiGaku2.Appearance = Appearance4
        Me.lblForeignShotokuZeiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignShotokuZeiGaku2.Location = New System.Drawing.Point(25, 697)
        Me.lblForeignShotokuZeiGaku2.Name = "lblForeignShotokuZeiGaku2"
        Me.lblForeignShotokuZeiGaku2.Size = New System.Drawing.Size(199, 20)
        Me.lblForeignShotokuZeiGaku2.TabIndex = 834
        Me.lblForeignShotokuZeiGaku2.Text = "(別表十七(三の六)｢1｣)"
        '
        'lblForeignShotokuZeiGaku1
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblForeignShotokuZeiGaku1.Appearance = Appearance5
        Me.lblForeignShotokuZeiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignShotokuZeiGaku1.JustifyPaddingLeft = 5
        Me.lblForeignShotokuZeiGaku1.JustifyPaddingRight = 5
        Me.lblForeignShotokuZeiGaku1.Location = New System.Drawing.Point(30, 662)
        Me.lblForeignShotokuZeiGaku1.Name = "lblForeignShotokuZeiGaku1"
        Me.lblForeignShotokuZeiGaku1.Size = New System.Drawing.Size(194, 36)
        Me.lblForeignShotokuZeiGaku1.TabIndex = 833
        Me.lblForeignShotokuZeiGaku1.Text = "外国関係会社等に係る控除対象所得税額等相当額"
        '
        'lblForeignShotokuZeiGaku3
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblForeignShotokuZeiGaku3.Appearance = Appearance6
        Me.lblForeignShotokuZeiGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignShotokuZeiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignShotokuZeiGaku3.Location = New System.Drawing.Point(225, 675)
        Me.lblForeignShotokuZeiGaku3.Name = "lblForeignShotokuZeiGaku3"
        Me.lblForeignShotokuZeiGaku3.Size = New System.Drawing.Size(18, 20)
        Me.lblForeignShotokuZeiGaku3.TabIndex = 832
        Me.lblForeignShotokuZeiGaku3.Text = "14"
        '
        'CorporateTaxWorksheetForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.pnlHtsB03x01)
        Me.Controls.Add(Me.lblTitle)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsB03x01"
        Me.ReportClassName = New String() {"HtsB03x01Edit"}
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlHtsB03x01, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        CType(Me.txtKazeiRyuhoZei3000UnderRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiRyuhoZeiOkuUnderRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiRyuhoZeiOkuOverRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiRyuhoKin3000UnderGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiRyuhoKinOkuUnderGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiRyuhoKinOkuOverGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiRyuhoKinTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiRyuhoZei3000UnderPercentGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiRyuhoZeiOkuUnderPercentGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiRyuhoZeiOkuOverPercentGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiRyuhoZeiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiRyuhoKin3000UnderGakuTuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiRyuhoKinOkuUnderGakuTuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToukiRyuhoKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiRyuhoZenkiHaito, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiRyuhoTokiHaito, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToukiRyuhoShotokuKinUchi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToukiHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiTokiJuminzei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHtsB03x01.ResumeLayout(False)
        Me.pnlHtsB03x01.PerformLayout()
        CType(Me.txtToukiRyuhoShotokuKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherHojinChoboGenzangaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToukiJuminZeiRate2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiTokiJuminzei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJuminzeiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiChihoZeiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiKifukinKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoKigyoTokiBasicHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToukiBasicHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToukiJuminZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToukiJuminZeiRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRyuhoKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiRyuhoKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzeiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignShotokuZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
