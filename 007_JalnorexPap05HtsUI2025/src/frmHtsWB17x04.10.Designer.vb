Partial Public Class frmHtsWB17x04
    Inherits frmHtsTreePageBase3

    '''<summary>
    '''Designer によって必要とされます。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Me.txtM2_No21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No21.Size = New System.Drawing.Size(144, 17)
        Me.txtM2_No21.TabIndex = 98
        Me.txtM2_No21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No19.HighlightText = True
        Me.txtM2_No19.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No19.Location = New System.Drawing.Point(455, 660)
        Me.txtM2_No19.MaxLength = 20
        Me.txtM2_No19.Name = "txtM2_No19"
        Me.txtM2_No19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No19.Size = New System.Drawing.Size(144, 17)
        Me.txtM2_No19.TabIndex = 95
        Me.txtM2_No19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No25.HighlightText = True
        Me.txtM3_No25.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No25.Location = New System.Drawing.Point(604, 842)
        Me.txtM3_No25.MaxLength = 20
        Me.txtM3_No25.Name = "txtM3_No25"
        Me.txtM3_No25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No25.Size = New System.Drawing.Size(144, 17)
        Me.txtM3_No25.TabIndex = 161
        Me.txtM3_No25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No31.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No31.HighlightText = True
        Me.txtM3_No31.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No31.Location = New System.Drawing.Point(604, 1024)
        Me.txtM3_No31.MaxLength = 20
        Me.txtM3_No31.Name = "txtM3_No31"
        Me.txtM3_No31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No31.Size = New System.Drawing.Size(144, 17)
        Me.txtM3_No31.TabIndex = 170
        Me.txtM3_No31.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No29.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No29.HighlightText = True
        Me.txtM3_No29.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No29.Location = New System.Drawing.Point(604, 964)
        Me.txtM3_No29.MaxLength = 20
        Me.txtM3_No29.Name = "txtM3_No29"
        Me.txtM3_No29.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No29.Size = New System.Drawing.Size(144, 17)
        Me.txtM3_No29.TabIndex = 167
        Me.txtM3_No29.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No27.HighlightText = True
        Me.txtM3_No27.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No27.Location = New System.Drawing.Point(604, 903)
        Me.txtM3_No27.MaxLength = 20
        Me.txtM3_No27.Name = "txtM3_No27"
        Me.txtM3_No27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No27.Size = New System.Drawing.Size(144, 17)
        Me.txtM3_No27.TabIndex = 164
        Me.txtM3_No27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No23.HighlightText = True
        Me.txtM3_No23.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No23.Location = New System.Drawing.Point(604, 781)
        Me.txtM3_No23.MaxLength = 20
        Me.txtM3_No23.Name = "txtM3_No23"
        Me.txtM3_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No23.Size = New System.Drawing.Size(144, 17)
        Me.txtM3_No23.TabIndex = 158
        Me.txtM3_No23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No21.HighlightText = True
        Me.txtM3_No21.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No21.Location = New System.Drawing.Point(604, 721)
        Me.txtM3_No21.MaxLength = 20
        Me.txtM3_No21.Name = "txtM3_No21"
        Me.txtM3_No21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No21.Size = New System.Drawing.Size(144, 17)
        Me.txtM3_No21.TabIndex = 155
        Me.txtM3_No21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No19.HighlightText = True
        Me.txtM3_No19.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No19.Location = New System.Drawing.Point(604, 660)
        Me.txtM3_No19.MaxLength = 20
        Me.txtM3_No19.Name = "txtM3_No19"
        Me.txtM3_No19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No19.Size = New System.Drawing.Size(144, 17)
        Me.txtM3_No19.TabIndex = 152
        Me.txtM3_No19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.FirstActiveControlName = "txtM1_No01"
        Me.Name = "frmHtsWB17x04"
        Me.PageTypeDataSetID = "HtsWB17x04Data"
        Me.ReportClassName = "HtsWB17x04Edit"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No06_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No06_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No06_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No08_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No08_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No08_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No09_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No09_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No09_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No10_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No10_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No10_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No12_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No12_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No12_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No12_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No12_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No12_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No12_Under_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No12_Under_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No12_Under_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No13_Under_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No13_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No13_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No13_Under_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No13_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No13_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No13_Under_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No13_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No13_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No14_Under_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No14_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No14_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No14_Under_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No14_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No14_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No14_Under_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No14_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No14_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No15_Under_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No15_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No15_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No15_Under_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No15_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No15_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No15_Under_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No15_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No15_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No16_Under_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No16_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No16_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No16_Under_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No16_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No16_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No16_Under_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No16_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No16_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No17_Under_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No17_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No17_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No17_Under_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No17_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No17_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No17_Under_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No17_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No17_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No18_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No18_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No18_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No18_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No18_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No18_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No20_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No20_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No20_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No20_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No20_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No20_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No22_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No22_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No22_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No22_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No22_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No22_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No24_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No24_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No24_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No24_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No24_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No24_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No26_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No26_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No26_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No26_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No26_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No26_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No28_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No28_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No28_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No28_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No28_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No28_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No30_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No30_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No30_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No30_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No30_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No30_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block1Item32Yes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM1_No32_Nashi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM2_No32_Nashi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block2Item32Yes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM3_No32_Nashi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Block3Item32Yes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
