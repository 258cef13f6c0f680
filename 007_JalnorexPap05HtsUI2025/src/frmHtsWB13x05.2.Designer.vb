Option Strict Off
Option Explicit On

Partial Public Class frmHtsWB13x05
    Inherits frmHtsTreePageBase3

#Region " Windows フォーム デザイナで生成されたコード "

    '* Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsWB13x05))
        'os注意:ZOrder設定
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No04, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No01, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No04, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No12, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No14, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No12, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No14, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No12, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No14, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No12, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No14, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No31, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No31, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No31, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No31, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM5_No31, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo29_Kbn, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo35_Kbn, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo41_Kbn, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No13, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No13, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No13, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No13, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No02, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No02, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No02, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No02, 0)
        '
        'picReportImage
        '
        Me.picReportImage.Image = resources.GetObject("picReportImage.Image")
        'os手動調整:帳票イメージのサイズの調整
        Me.picReportImage.Size = New System.Drawing.Size(801, 1128)
        'os手動調整:帳票イメージのサイズの調整 end
        '
        'txtKomonsakiName
        '
        'os手動調整:帳票イメージの事業所名の位置を調整
        Me.txtKomonsakiName.Location = New System.Drawing.Point(500, 72)
        Me.txtKomonsakiName.Size = New System.Drawing.Size(230, 18)
        'os手動調整:帳票イメージの事業所名の位置を調整 end
        '
        'txtJigyoNendoTo
        '
        'os手動調整:帳票イメージの事業年度（to）の位置を調整
        Me.txtJigyoNendoTo.Location = New System.Drawing.Point(378, 82)
        'os手動調整:帳票イメージの事業年度（to）の位置を調整 end
        '
        'txtJigyoNendoFrom
        '
        'os手動調整:帳票イメージの事業年度（from）の位置を調整
        Me.txtJigyoNendoFrom.Location = New System.Drawing.Point(378, 61)
        'os手動調整:帳票イメージの事業年度（from）の位置を調整 end
        '
        'os手動調整:実績額16(上段)の位置を調整
        'txtM1_No05
        '
        Me.txtM1_No05.BackColor = System.Drawing.Color.White
        Me.txtM1_No05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No05.ClearAction = GrapeCity.Win.Input.ClearAction.ClearTextAndResetValue
        Me.txtM1_No05.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM1_No05.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM1_No05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No05.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No05.Location = New System.Drawing.Point(283, 230)
        Me.txtM1_No05.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 131072})
        Me.txtM1_No05.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147352576})
        Me.txtM1_No05.Name = "txtM1_No05"
        Me.txtM1_No05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No05.Size = New System.Drawing.Size(88, 14)
        Me.txtM1_No05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No05.TabIndex = 6
        Me.txtM1_No05.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM1_No05.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM1_No05.Value = Nothing
        '
        'txtM2_No05
        '
        Me.txtM2_No05.BackColor = System.Drawing.Color.White
        Me.txtM2_No05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No05.ClearAction = GrapeCity.Win.Input.ClearAction.ClearTextAndResetValue
        Me.txtM2_No05.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM2_No05.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM2_No05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No05.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No05.Location = New System.Drawing.Point(374, 230)
        Me.txtM2_No05.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 131072})
        Me.txtM2_No05.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147352576})
        Me.txtM2_No05.Name = "txtM2_No05"
        Me.txtM2_No05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No05.Size = New System.Drawing.Size(88, 14)
        Me.txtM2_No05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No05.TabIndex = 38
        Me.txtM2_No05.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM2_No05.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM2_No05.Value = Nothing
        '
        'txtM3_No05
        '
        Me.txtM3_No05.BackColor = System.Drawing.Color.White
        Me.txtM3_No05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No05.ClearAction = GrapeCity.Win.Input.ClearAction.ClearTextAndResetValue
        Me.txtM3_No05.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM3_No05.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM3_No05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No05.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No05.Location = New System.Drawing.Point(465, 230)
        Me.txtM3_No05.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 131072})
        Me.txtM3_No05.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147352576})
        Me.txtM3_No05.Name = "txtM3_No05"
        Me.txtM3_No05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No05.Size = New System.Drawing.Size(88, 14)
        Me.txtM3_No05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No05.TabIndex = 69
        Me.txtM3_No05.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM3_No05.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM3_No05.Value = Nothing
        '
        'txtM4_No05
        '
        Me.txtM4_No05.BackColor = System.Drawing.Color.White
        Me.txtM4_No05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No05.ClearAction = GrapeCity.Win.Input.ClearAction.ClearTextAndResetValue
        Me.txtM4_No05.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM4_No05.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM4_No05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM4_No05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No05.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM4_No05.Location = New System.Drawing.Point(556, 230)
        Me.txtM4_No05.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 131072})
        Me.txtM4_No05.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147352576})
        Me.txtM4_No05.Name = "txtM4_No05"
        Me.txtM4_No05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No05.Size = New System.Drawing.Size(88, 14)
        Me.txtM4_No05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No05.TabIndex = 100
        Me.txtM4_No05.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM4_No05.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM4_No05.Value = Nothing
        '
        'txtM5_No05
        '
        Me.txtM5_No05.BackColor = System.Drawing.Color.White
        Me.txtM5_No05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No05.ClearAction = GrapeCity.Win.Input.ClearAction.ClearTextAndResetValue
        Me.txtM5_No05.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM5_No05.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM5_No05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM5_No05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No05.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM5_No05.Location = New System.Drawing.Point(648, 230)
        Me.txtM5_No05.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 131072})
        Me.txtM5_No05.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147352576})
        Me.txtM5_No05.Name = "txtM5_No05"
        Me.txtM5_No05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM5_No05.Size = New System.Drawing.Size(88, 14)
        Me.txtM5_No05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No05.TabIndex = 129
        Me.txtM5_No05.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM5_No05.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM5_No05.Value = Nothing
        'os手動調整:実績額16(上段)の位置を調整 end
        '
        'txtM1_No07
        '
        Me.txtM1_No07.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No07.ClearAction = GrapeCity.Win.Input.ClearAction.ClearTextAndResetValue
        'os手動調整:実績単位(実績表)の位置を調整 
        Me.txtM1_No07.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        'os手動調整:実績単位(実績表)の位置を調整 end
        Me.txtM1_No07.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        'os手動調整:実績単位(実績表)の文字の大きさを調整
        Me.txtM1_No07.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        'os手動調整:実績単位(実績表)の文字の大きさを調整 end
        Me.txtM1_No07.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtM1_No07.Location = New System.Drawing.Point(286, 269)
        Me.txtM1_No07.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No07.MenuRightEnabled = True
        Me.txtM1_No07.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No07.Name = "txtM1_No07"
        Me.txtM1_No07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No07.Size = New System.Drawing.Size(80, 15)
        Me.txtM1_No07.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No07.TabIndex = 8
        Me.txtM1_No07.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM1_No07.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM1_No07.Value = Nothing
        '
        'txtM2_No07
        '
        Me.txtM2_No07.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No07.ClearAction = GrapeCity.Win.Input.ClearAction.ClearTextAndResetValue
        'os手動調整:実績単位(実績表)の位置を調整 
        Me.txtM2_No07.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        'os手動調整:実績単位(実績表)の位置を調整 end
        Me.txtM2_No07.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        'os手動調整:実績単位(実績表)の文字の大きさを調整
        Me.txtM2_No07.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        'os手動調整:実績単位(実績表)の文字の大きさを調整 end
        Me.txtM2_No07.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtM2_No07.Location = New System.Drawing.Point(377, 269)
        Me.txtM2_No07.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No07.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No07.Name = "txtM2_No07"
        Me.txtM2_No07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No07.Size = New System.Drawing.Size(80, 15)
        Me.txtM2_No07.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No07.TabIndex = 40
        Me.txtM2_No07.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM2_No07.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM2_No07.Value = Nothing
        '
        'txtM3_No07
        '
        Me.txtM3_No07.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No07.ClearAction = GrapeCity.Win.Input.ClearAction.ClearTextAndResetValue
        'os手動調整:実績単位(実績表)の位置を調整 
        Me.txtM3_No07.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        'os手動調整:実績単位(実績表)の位置を調整 end
        Me.txtM3_No07.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        'os手動調整:実績単位(実績表)の文字の大きさを調整
        Me.txtM3_No07.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        'os手動調整:実績単位(実績表)の文字の大きさを調整 end
        Me.txtM3_No07.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtM3_No07.Location = New System.Drawing.Point(469, 269)
        Me.txtM3_No07.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No07.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No07.Name = "txtM3_No07"
        Me.txtM3_No07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No07.Size = New System.Drawing.Size(80, 15)
        Me.txtM3_No07.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No07.TabIndex = 71
        Me.txtM3_No07.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM3_No07.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM3_No07.Value = Nothing
        '
        'txtM4_No07
        '
        Me.txtM4_No07.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No07.ClearAction = GrapeCity.Win.Input.ClearAction.ClearTextAndResetValue
        'os手動調整:実績単位(実績表)の位置を調整 
        Me.txtM4_No07.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        'os手動調整:実績単位(実績表)の位置を調整 end
        Me.txtM4_No07.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        'os手動調整:実績単位(実績表)の文字の大きさを調整
        Me.txtM4_No07.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        'os手動調整:実績単位(実績表)の文字の大きさを調整 end
        Me.txtM4_No07.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtM4_No07.Location = New System.Drawing.Point(560, 269)
        Me.txtM4_No07.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No07.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No07.Name = "txtM4_No07"
        Me.txtM4_No07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No07.Size = New System.Drawing.Size(80, 15)
        Me.txtM4_No07.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No07.TabIndex = 102
        Me.txtM4_No07.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM4_No07.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM4_No07.Value = Nothing
        '
        'txtM5_No07
        '
        Me.txtM5_No07.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No07.ClearAction = GrapeCity.Win.Input.ClearAction.ClearTextAndResetValue
        'os手動調整:実績単位(実績表)の位置を調整 
        Me.txtM5_No07.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        'os手動調整:実績単位(実績表)の位置を調整 end
        Me.txtM5_No07.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        'os手動調整:実績単位(実績表)の文字の大きさを調整
        Me.txtM5_No07.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        'os手動調整:実績単位(実績表)の文字の大きさを調整 end
        Me.txtM5_No07.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtM5_No07.Location = New System.Drawing.Point(651, 269)
        Me.txtM5_No07.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM5_No07.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM5_No07.Name = "txtM5_No07"
        Me.txtM5_No07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM5_No07.Size = New System.Drawing.Size(80, 15)
        Me.txtM5_No07.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No07.TabIndex = 130
        Me.txtM5_No07.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM5_No07.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM5_No07.Value = Nothing
        '
        'txtM5_No08
        '
        Me.txtM5_No08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No08.ClearAction = GrapeCity.Win.Input.ClearAction.ClearTextAndResetValue
        'os手動調整:実績単位(実績表)の位置を調整 
        Me.txtM5_No08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        'os手動調整:実績単位(実績表)の位置を調整 end
        Me.txtM5_No08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        'os手動調整:実績単位(実績表)の文字の大きさを調整
        Me.txtM5_No08.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        'os手動調整:実績単位(実績表)の文字の大きさを調整 end
        Me.txtM5_No08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtM5_No08.Location = New System.Drawing.Point(651, 287)
        Me.txtM5_No08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM5_No08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM5_No08.Name = "txtM5_No08"
        Me.txtM5_No08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM5_No08.Size = New System.Drawing.Size(80, 15)
        Me.txtM5_No08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No08.TabIndex = 131
        Me.txtM5_No08.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM5_No08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM5_No08.Value = Nothing
        '
        'txtM4_No08
        '
        Me.txtM4_No08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No08.ClearAction = GrapeCity.Win.Input.ClearAction.ClearTextAndResetValue
        'os手動調整:実績単位(実績表)の位置を調整 
        Me.txtM4_No08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        'os手動調整:実績単位(実績表)の位置を調整 end
        Me.txtM4_No08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        'os手動調整:実績単位(実績表)の文字の大きさを調整
        Me.txtM4_No08.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        'os手動調整:実績単位(実績表)の文字の大きさを調整 end
        Me.txtM4_No08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtM4_No08.Location = New System.Drawing.Point(560, 287)
        Me.txtM4_No08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No08.Name = "txtM4_No08"
        Me.txtM4_No08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No08.Size = New System.Drawing.Size(80, 15)
        Me.txtM4_No08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No08.TabIndex = 103
        Me.txtM4_No08.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM4_No08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM4_No08.Value = Nothing
        '
        'txtM3_No08
        '
        Me.txtM3_No08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No08.ClearAction = GrapeCity.Win.Input.ClearAction.ClearTextAndResetValue
        'os手動調整:実績単位(実績表)の位置を調整 
        Me.txtM3_No08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        'os手動調整:実績単位(実績表)の位置を調整 end
        Me.txtM3_No08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        'os手動調整:実績単位(実績表)の文字の大きさを調整
        Me.txtM3_No08.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        'os手動調整:実績単位(実績表)の文字の大きさを調整 end
        Me.txtM3_No08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtM3_No08.Location = New System.Drawing.Point(469, 287)
        Me.txtM3_No08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No08.Name = "txtM3_No08"
        Me.txtM3_No08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No08.Size = New System.Drawing.Size(80, 15)
        Me.txtM3_No08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No08.TabIndex = 72
        Me.txtM3_No08.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM3_No08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM3_No08.Value = Nothing
        '
        'txtM2_No08
        '
        Me.txtM2_No08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No08.ClearAction = GrapeCity.Win.Input.ClearAction.ClearTextAndResetValue
        'os手動調整:実績単位(実績表)の位置を調整 
        Me.txtM2_No08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        'os手動調整:実績単位(実績表)の位置を調整 end
        Me.txtM2_No08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        'os手動調整:実績単位(実績表)の文字の大きさを調整
        Me.txtM2_No08.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        'os手動調整:実績単位(実績表)の文字の大きさを調整 end
        Me.txtM2_No08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtM2_No08.Location = New System.Drawing.Point(377, 287)
        Me.txtM2_No08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No08.Name = "txtM2_No08"
        Me.txtM2_No08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No08.Size = New System.Drawing.Size(80, 15)
        Me.txtM2_No08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No08.TabIndex = 41
        Me.txtM2_No08.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM2_No08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM2_No08.Value = Nothing
        '
        'txtM1_No08
        '
        Me.txtM1_No08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No08.ClearAction = GrapeCity.Win.Input.ClearAction.ClearTextAndResetValue
        'os手動調整:実績単位(実績表)の位置を調整 
        Me.txtM1_No08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        'os手動調整:実績単位(実績表)の位置を調整 end
        Me.txtM1_No08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        'os手動調整:実績単位(実績表)の文字の大きさを調整
        Me.txtM1_No08.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        'os手動調整:実績単位(実績表)の文字の大きさを調整 end
        Me.txtM1_No08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtM1_No08.Location = New System.Drawing.Point(286, 287)
    End Sub

#End Region

End Class
