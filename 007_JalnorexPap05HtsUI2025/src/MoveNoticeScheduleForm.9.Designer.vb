Option Strict Off
Option Explicit On

Partial Public Class frmHtsY06x04x03
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsShinkokushoYoteiInputTreePageBase


    '  メモ： 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.TabStop = False
        '
        'txtJimushoKasho06
        '
        Me.txtJimushoKasho06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho06.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtJimushoKasho06.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoKasho06.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho06.Location = New System.Drawing.Point(228, 385)
        Me.txtJimushoKasho06.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtJimushoKasho06.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho06.Name = "txtJimushoKasho06"
        Me.txtJimushoKasho06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {
            "Ctrl+Add",
            "Ctrl+Subtract",
            "Ctrl+Multiply",
            "Ctrl+Divide",
            "Enter",
            "Shift+Enter"
        }, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimushoKasho06.Size = New System.Drawing.Size(22, 15)
        Me.txtJimushoKasho06.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho06.TabIndex = 31
        Me.txtJimushoKasho06.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJimushoKasho06.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJimushoKasho06.Value = Nothing
        '
        'lblSotoKasho6
        '
        Appearance.TextHAlignAsString = "Center"
        Appearance.TextVAlignAsString = "Middle"
        Me.lblSotoKasho6.Appearance = Appearance
        Me.lblSotoKasho6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSotoKasho6.Location = New System.Drawing.Point(200, 387)
        Me.lblSotoKasho6.Name = "lblSotoKasho6"
        Me.lblSotoKasho6.Size = New System.Drawing.Size(91, 15)
        Me.lblSotoKasho6.TabIndex = 190
        Me.lblSotoKasho6.Text = "（外　　箇所）"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine19.Location = New System.Drawing.Point(4, 363)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine19.TabIndex = 18
        Me.JalnorexLine19.TabStop = False
        '
        'txtJimushoKasho05
        '
        Me.txtJimushoKasho05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho05.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtJimushoKasho05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoKasho05.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho05.Location = New System.Drawing.Point(228, 347)
        Me.txtJimushoKasho05.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtJimushoKasho05.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho05.Name = "txtJimushoKasho05"
        Me.txtJimushoKasho05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {
            "Ctrl+Add",
            "Ctrl+Subtract",
            "Ctrl+Multiply",
            "Ctrl+Divide",
            "Enter",
            "Shift+Enter"
        }, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimushoKasho05.Size = New System.Drawing.Size(22, 15)
        Me.txtJimushoKasho05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho05.TabIndex = 27
        Me.txtJimushoKasho05.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJimushoKasho05.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJimushoKasho05.Value = Nothing
        '
        'lblSotoKasho5
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblSotoKasho5.Appearance = Appearance2
        Me.lblSotoKasho5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSotoKasho5.Location = New System.Drawing.Point(200, 349)
        Me.lblSotoKasho5.Name = "lblSotoKasho5"
        Me.lblSotoKasho5.Size = New System.Drawing.Size(91, 15)
        Me.lblSotoKasho5.TabIndex = 188
        Me.lblSotoKasho5.Text = "（外　　箇所）"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine18.Location = New System.Drawing.Point(4, 325)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine18.TabIndex = 17
        Me.JalnorexLine18.TabStop = False
        '
        'txtJimushoKasho04
        '
        Me.txtJimushoKasho04.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho04.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtJimushoKasho04.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho04.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoKasho04.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho04.Location = New System.Drawing.Point(228, 309)
        Me.txtJimushoKasho04.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtJimushoKasho04.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho04.Name = "txtJimushoKasho04"
        Me.txtJimushoKasho04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {
            "Ctrl+Add",
            "Ctrl+Subtract",
            "Ctrl+Multiply",
            "Ctrl+Divide",
            "Enter",
            "Shift+Enter"
        }, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimushoKasho04.Size = New System.Drawing.Size(22, 15)
        Me.txtJimushoKasho04.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho04.TabIndex = 23
        Me.txtJimushoKasho04.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJimushoKasho04.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJimushoKasho04.Value = Nothing
        '
        'lblSotoKasho4
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblSotoKasho4.Appearance = Appearance3
        Me.lblSotoKasho4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSotoKasho4.Location = New System.Drawing.Point(200, 311)
        Me.lblSotoKasho4.Name = "lblSotoKasho4"
        Me.lblSotoKasho4.Size = New System.Drawing.Size(91, 15)
        Me.lblSotoKasho4.TabIndex = 186
        Me.lblSotoKasho4.Text = "（外　　箇所）"
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(4, 287)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine17.TabIndex = 16
        Me.JalnorexLine17.TabStop = False
        '
        'txtJimushoKasho03
        '
        Me.txtJimushoKasho03.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho03.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtJimushoKasho03.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho03.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoKasho03.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho03.Location = New System.Drawing.Point(228, 271)
        Me.txtJimushoKasho03.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtJimushoKasho03.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho03.Name = "txtJimushoKasho03"
        Me.txtJimushoKasho03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {
            "Ctrl+Add",
            "Ctrl+Subtract",
            "Ctrl+Multiply",
            "Ctrl+Divide",
            "Enter",
            "Shift+Enter"
        }, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimushoKasho03.Size = New System.Drawing.Size(22, 15)
        Me.txtJimushoKasho03.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho03.TabIndex = 19
        Me.txtJimushoKasho03.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJimushoKasho03.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJimushoKasho03.Value = Nothing
        '
        'lblSotoKasho3
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblSotoKasho3.Appearance = Appearance4
        Me.lblSotoKasho3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSotoKasho3.Location = New System.Drawing.Point(200, 273)
        Me.lblSotoKasho3.Name = "lblSotoKasho3"
        Me.lblSotoKasho3.Size = New System.Drawing.Size(91, 15)
        Me.lblSotoKasho3.TabIndex = 184
        Me.lblSotoKasho3.Text = "（外　　箇所）"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(4, 173)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine14.TabIndex = 13
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(4, 249)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine16.TabIndex = 15
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine2.Location = New System.Drawing.Point(398, 3)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 1077)
        Me.JalnorexLine2.TabIndex = 1
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine15.Location = New System.Drawing.Point(4, 211)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine15.TabIndex = 14
        Me.JalnorexLine15.TabStop = False
        '
        'txtJimushoKasho02
        '
        Me.txtJimushoKasho02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho02.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtJimushoKasho02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoKasho02.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho02.Location = New System.Drawing.Point(228, 233)
        Me.txtJimushoKasho02.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtJimushoKasho02.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho02.Name = "txtJimushoKasho02"
        Me.txtJimushoKasho02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {
            "Ctrl+Add",
            "Ctrl+Subtract",
            "Ctrl+Multiply",
            "Ctrl+Divide",
            "Enter",
            "Shift+Enter"
        }, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimushoKasho02.Size = New System.Drawing.Size(22, 15)
        Me.txtJimushoKasho02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho02.TabIndex = 15
        Me.txtJimushoKasho02.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJimushoKasho02.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJimushoKasho02.Value = Nothing
        '
        'lblSotoKasho2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblSotoKasho2.Appearance = Appearance5
        Me.lblSotoKasho2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSotoKasho2.Location = New System.Drawing.Point(200, 235)
        Me.lblSotoKasho2.Name = "lblSotoKasho2"
        Me.lblSotoKasho2.Size = New System.Drawing.Size(91, 15)
        Me.lblSotoKasho2.TabIndex = 182
        Me.lblSotoKasho2.Text = "（外　　箇所）"
        '
        'txtJimushoKasho01
        '
        Me.txtJimushoKasho01.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho01.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtJimushoKasho01.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho01.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoKasho01.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho01.Location = New System.Drawing.Point(228, 195)
        Me.txtJimushoKasho01.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtJimushoKasho01.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho01.Name = "txtJimushoKasho01"
        Me.txtJimushoKasho01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {
            "Ctrl+Add",
            "Ctrl+Subtract",
            "Ctrl+Multiply",
            "Ctrl+Divide",
            "Enter",
            "Shift+Enter"
        }, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimushoKasho01.Size = New System.Drawing.Size(22, 15)
        Me.txtJimushoKasho01.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho01.TabIndex = 11
        Me.txtJimushoKasho01.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJimushoKasho01.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJimushoKasho01.Value = Nothing
        '
        'lblSotoKasho1
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblSotoKasho1.Appearance = Appearance6
        Me.lblSotoKasho1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSotoKasho1.Location = New System.Drawing.Point(200, 197)
        Me.lblSotoKasho1.Name = "lblSotoKasho1"
        Me.lblSotoKasho1.Size = New System.Drawing.Size(91, 15)
        Me.lblSotoKasho1.TabIndex = 180
        Me.lblSotoKasho1.Text = "（外　　箇所）"
        '
        'lblJugyoshaSumTotal
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblJugyoshaSumTotal.Appearance = Appearance7
        Me.lblJugyoshaSumTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJugyoshaSumTotal.Location = New System.Drawing.Point(28, 1051)
        Me.lblJugyoshaSumTotal.Name = "lblJugyoshaSumTotal"
        Me.lblJugyoshaSumTotal.Size = New System.Drawing.Size(280, 24)
        Me.lblJugyoshaSumTotal.TabIndex = 177
        Me.lblJugyoshaSumTotal.Text = "合　　　　　　　　　計　　　　　　　　　　　　　　　　　（主たる事務所等の従業者数の合計数を含む。）"
        '
        'txtJugyoshaTotal23
        '
        Me.txtJugyoshaTotal23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal23.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtJugyoshaTotal23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshaTotal23.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal23.Location = New System.Drawing.Point(333, 1017)
        Me.txtJugyoshaTotal23.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoshaTotal23.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal23.Name = "txtJugyoshaTotal23"
        Me.txtJugyoshaTotal23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {
            "Ctrl+Add",
            "Ctrl+Subtract",
            "Ctrl+Multiply",
            "Ctrl+Divide",
            "Enter",
            "Shift+Enter"
        }, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJugyoshaTotal23.Size = New System.Drawing.Size(63, 24)
        Me.txtJugyoshaTotal23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal23.TabIndex = 101
        Me.txtJugyoshaTotal23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJugyoshaTotal23.Value = Nothing
        '
        'txtTsuki23
        '
        Me.txtTsuki23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki23.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtTsuki23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtTsuki23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuki23.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtTsuki23.Location = New System.Drawing.Point(303, 1017)
        Me.txtTsuki23.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTsuki23.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki23.Name = "txtTsuki23"
        Me.txtTsuki23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {
            "Ctrl+Add",
            "Ctrl+Subtract",
            "Ctrl+Multiply",
            "Ctrl+Divide",
            "Enter",
            "Shift+Enter"
        }, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTsuki23.Size = New System.Drawing.Size(24, 24)
        Me.txtTsuki23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki23.TabIndex = 100
        Me.txtTsuki23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTsuki23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTsuki23.Value = Nothing
        '
        'txtJimushoName23
        '
        Me.txtJimushoName23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName23.HighlightText = True
        Me.txtJimushoName23.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName23.Location = New System.Drawing.Point(99, 1011)
        Me.txtJimushoName23.MaxLength = 24
        Me.txtJimushoName23.Name = "txtJimushoName23"
        Me.txtJimushoName23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {
            "Enter",
            "Shift+Enter"
        }, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimushoName23.Size = New System.Drawing.Size(198, 19)
        Me.txtJimushoName23.TabIndex = 98
        Me.txtJimushoName23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtJugyoshaTotal22
        '
        Me.txtJugyoshaTotal22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal22.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtJugyoshaTotal22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshaTotal22.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal22.Location = New System.Drawing.Point(333, 979)
        Me.txtJugyoshaTotal22.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoshaTotal22.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal22.Name = "txtJugyoshaTotal22"
        Me.txtJugyoshaTotal22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {
            "Ctrl+Add",
            "Ctrl+Subtract",
            "Ctrl+Multiply",
            "Ctrl+Divide",
            "Enter",
            "Shift+Enter"
        }, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJugyoshaTotal22.Size = New System.Drawing.Size(63, 24)
        Me.txtJugyoshaTotal22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal22.TabIndex = 97
        Me.txtJugyoshaTotal22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJugyoshaTotal22.Value = Nothing
        '
        'txtJimushoName22
        '
        Me.txtJimushoName22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName22.HighlightText = True
        Me.txtJimushoName22.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName22.Location = New System.Drawing.Point(99, 973)
        Me.txtJimushoName22.MaxLength = 24
        Me.txtJimushoName22.Name = "txtJimushoName22"
        Me.txtJimushoName22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {
            "Enter",
            "Shift+Enter"
        }, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimushoName22.Size = New System.Drawing.Size(198, 19)
        Me.txtJimushoName22.TabIndex = 94
        Me.txtJimushoName22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtTsuki22
        '
        Me.txtTsuki22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki22.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtTsuki22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtTsuki22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuki22.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtTsuki22.Location = New System.Drawing.Point(303, 979)
        Me.txtTsuki22.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTsuki22.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki22.Name = "txtTsuki22"
        Me.txtTsuki22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {
            "Ctrl+Add",
            "Ctrl+Subtract",
            "Ctrl+Multiply",
            "Ctrl+Divide",
            "Enter",
            "Shift+Enter"
        }, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTsuki22.Size = New System.Drawing.Size(24, 24)
        Me.txtTsuki22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki22.TabIndex = 96
        Me.txtTsuki22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTsuki22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTsuki22.Value = Nothing
        '
        'txtJugyoshaTotal21
        '
        Me.txtJugyoshaTotal21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal21.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtJugyoshaTotal21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshaTotal21.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal21.Location = New System.Drawing.Point(333, 941)
        Me.txtJugyoshaTotal21.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoshaTotal21.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal21.Name = "txtJugyoshaTotal21"
        Me.txtJugyoshaTotal21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {
            "Ctrl+Add",
            "Ctrl+Subtract",
            "Ctrl+Multiply",
            "Ctrl+Divide",
            "Enter",
            "Shift+Enter"
        }, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NumericCalc, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJugyoshaTotal21.Size = New System.Drawing.Size(63, 24)
        Me.txtJugyoshaTotal21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal21.TabIndex = 93
        Me.txtJugyoshaTotal21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJugyoshaTotal21.Value = Nothing
        '
        'txtJimushoName21
        '
        Me.txtJimushoName21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName21.HighlightText = True
        Me.txtJimushoName21.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName21.Location = New System.Drawing.Point(99, 935)
        Me.txtJimushoName21.MaxLength = 24
        Me.txtJimushoName21.Name = "txtJimushoName21"
    End Sub

End Class
