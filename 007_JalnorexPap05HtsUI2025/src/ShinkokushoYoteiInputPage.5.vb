Option Strict On
Option Explicit On

Partial Public Class frmHtsY20x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim lblNofuHimods As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKajiwariToshi3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblNofuZeigakuKojoPmnMd As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblNofuZeigakuKojoPmnMoD As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblNofutokubetsutokubestu As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblnofuzeigakustd As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKabushikiSoto As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblNofuZeigakuKojo4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblNofuZeigakuKojo3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblNofuZeigakuKojo2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblNofuZeigakuKojo1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblNofuNo4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblYoteiShinkokuZeigaku2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblNofuZeigakuKojo As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        Me.txtJimushoMeisho2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimushoMeisho2.Size = New System.Drawing.Size(184, 21)
        Me.txtJimushoMeisho2.TabIndex = 27
        Me.txtJimushoMeisho2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtJimushoShozaichi1
        '
        Me.txtJimushoShozaichi1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoShozaichi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoShozaichi1.HighlightText = True
        Me.txtJimushoShozaichi1.Location = New System.Drawing.Point(232, 397)
        Me.txtJimushoShozaichi1.MaxLength = 80
        Me.txtJimushoShozaichi1.Name = "txtJimushoShozaichi1"
        Me.txtJimushoShozaichi1.ReadOnly = True
        Me.txtJimushoShozaichi1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimushoShozaichi1.Size = New System.Drawing.Size(416, 21)
        Me.txtJimushoShozaichi1.TabIndex = 26
        Me.txtJimushoShozaichi1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtJimushoMeisho1
        '
        Me.txtJimushoMeisho1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoMeisho1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoMeisho1.HighlightText = True
        Me.txtJimushoMeisho1.Location = New System.Drawing.Point(16, 397)
        Me.txtJimushoMeisho1.MaxLength = 80
        Me.txtJimushoMeisho1.Name = "txtJimushoMeisho1"
        Me.txtJimushoMeisho1.ReadOnly = True
        Me.txtJimushoMeisho1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimushoMeisho1.Size = New System.Drawing.Size(184, 21)
        Me.txtJimushoMeisho1.TabIndex = 25
        Me.txtJimushoMeisho1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalBold
        Me.JalnorexLine75.Location = New System.Drawing.Point(0, 484)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine75.TabIndex = 1839
        Me.JalnorexLine75.TabStop = False
        '
        'lblKintoWarigaku
        '
        lblNofuHimods.TextHAlignAsString = "Center"
        lblNofuHimods.TextVAlignAsString = "Middle"
        Me.lblKintoWarigaku.Appearance = lblNofuHimods
        Me.lblKintoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoWarigaku.Location = New System.Drawing.Point(8, 213)
        Me.lblKintoWarigaku.Name = "lblKintoWarigaku"
        Me.lblKintoWarigaku.Size = New System.Drawing.Size(27, 87)
        Me.lblKintoWarigaku.TabIndex = 1806
        Me.lblKintoWarigaku.Text = "均等割額"
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalBold
        Me.JalnorexLine67.Location = New System.Drawing.Point(0, 482)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine67.TabIndex = 1807
        Me.JalnorexLine67.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalBold
        Me.JalnorexLine65.Location = New System.Drawing.Point(1, 422)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine65.TabIndex = 1803
        Me.JalnorexLine65.TabStop = False
        '
        'txtKintoWarigaku
        '
        Me.txtKintoWarigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKintoWarigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintoWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKintoWarigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKintoWarigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKintoWarigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKintoWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKintoWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKintoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKintoWarigaku.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKintoWarigaku.Location = New System.Drawing.Point(632, 268)
        Me.txtKintoWarigaku.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtKintoWarigaku.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtKintoWarigaku.Name = "txtKintoWarigaku"
        Me.txtKintoWarigaku.ReadOnly = True
        Me.txtKintoWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKintoWarigaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKintoWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKintoWarigaku.TabIndex = 2012
        Me.txtKintoWarigaku.TabStop = False
        Me.txtKintoWarigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKintoWarigaku.Value = Nothing
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalBold
        Me.JalnorexLine64.Location = New System.Drawing.Point(0, 454)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine64.TabIndex = 1796
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalBold
        Me.JalnorexLine61.Location = New System.Drawing.Point(0, 392)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine61.TabIndex = 1790
        Me.JalnorexLine61.TabStop = False
        '
        'txtNofuHojinZeiWarigaku
        '
        Me.txtNofuHojinZeiWarigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuHojinZeiWarigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuHojinZeiWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNofuHojinZeiWarigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNofuHojinZeiWarigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuHojinZeiWarigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNofuHojinZeiWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofuHojinZeiWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuHojinZeiWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuHojinZeiWarigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofuHojinZeiWarigaku.Location = New System.Drawing.Point(632, 180)
        Me.txtNofuHojinZeiWarigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofuHojinZeiWarigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofuHojinZeiWarigaku.Name = "txtNofuHojinZeiWarigaku"
        Me.txtNofuHojinZeiWarigaku.ReadOnly = True
        Me.txtNofuHojinZeiWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofuHojinZeiWarigaku.Size = New System.Drawing.Size(137, 21)
        Me.txtNofuHojinZeiWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuHojinZeiWarigaku.TabIndex = 2013
        Me.txtNofuHojinZeiWarigaku.TabStop = False
        Me.txtNofuHojinZeiWarigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofuHojinZeiWarigaku.Value = Nothing
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalBold
        Me.JalnorexLine58.Location = New System.Drawing.Point(0, 368)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(664, 1)
        Me.JalnorexLine58.TabIndex = 1783
        Me.JalnorexLine58.TabStop = False
        '
        'txtHojinzeiWarigaku1
        '
        Me.txtHojinzeiWarigaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiWarigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzeiWarigaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtHojinzeiWarigaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinzeiWarigaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiWarigaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinzeiWarigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzeiWarigaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiWarigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinzeiWarigaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzeiWarigaku1.Location = New System.Drawing.Point(632, 48)
        Me.txtHojinzeiWarigaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzeiWarigaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzeiWarigaku1.Name = "txtHojinzeiWarigaku1"
        Me.txtHojinzeiWarigaku1.ReadOnly = True
        Me.txtHojinzeiWarigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinzeiWarigaku1.Size = New System.Drawing.Size(137, 21)
        Me.txtHojinzeiWarigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiWarigaku1.TabIndex = 2014
        Me.txtHojinzeiWarigaku1.TabStop = False
        Me.txtHojinzeiWarigaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinzeiWarigaku1.Value = Nothing
        '
        'lblNofuShichosonZei
        '
        lblKajiwariToshi3.TextVAlignAsString = "Middle"
        Me.lblNofuShichosonZei.Appearance = lblKajiwariToshi3
        Me.lblNofuShichosonZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuShichosonZei.JustifyPaddingLeft = 10
        Me.lblNofuShichosonZei.JustifyPaddingRight = 160
        Me.lblNofuShichosonZei.Location = New System.Drawing.Point(16, 308)
        Me.lblNofuShichosonZei.Name = "lblNofuShichosonZei"
        Me.lblNofuShichosonZei.Size = New System.Drawing.Size(365, 30)
        Me.lblNofuShichosonZei.TabIndex = 1770
        Me.lblNofuShichosonZei.Text = "この申告により納付すべき市町村民税額　④＋⑥"
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalBold
        Me.JalnorexLine52.LineWidth = 2
        Me.JalnorexLine52.Location = New System.Drawing.Point(0, 344)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(824, 2)
        Me.JalnorexLine52.TabIndex = 1769
        Me.JalnorexLine52.TabStop = False
        '
        'txtTokiHojinZeiWarigaku
        '
        Me.txtTokiHojinZeiWarigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiHojinZeiWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtTokiHojinZeiWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiHojinZeiWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiHojinZeiWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiHojinZeiWarigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiHojinZeiWarigaku.Location = New System.Drawing.Point(632, 136)
        Me.txtTokiHojinZeiWarigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiHojinZeiWarigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiHojinZeiWarigaku.Name = "txtTokiHojinZeiWarigaku"
        Me.txtTokiHojinZeiWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiHojinZeiWarigaku.Size = New System.Drawing.Size(137, 21)
        Me.txtTokiHojinZeiWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiHojinZeiWarigaku.TabIndex = 22
        Me.txtTokiHojinZeiWarigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTokiHojinZeiWarigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiHojinZeiWarigaku.Value = Nothing
        '
        'lblNo7
        '
        lblNofuZeigakuKojoPmnMd.TextHAlignAsString = "Center"
        lblNofuZeigakuKojoPmnMd.TextVAlignAsString = "Middle"
        Me.lblNo7.Appearance = lblNofuZeigakuKojoPmnMd
        Me.lblNo7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo7.Location = New System.Drawing.Point(576, 302)
        Me.lblNo7.Name = "lblNo7"
        Me.lblNo7.Size = New System.Drawing.Size(18, 43)
        Me.lblNo7.TabIndex = 1701
        Me.lblNo7.Text = "⑦"
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalBold
        Me.JalnorexLine44.Location = New System.Drawing.Point(0, 300)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine44.TabIndex = 1703
        Me.JalnorexLine44.TabStop = False
        '
        'lblNo6
        '
        lblNofuZeigakuKojoPmnMoD.TextHAlignAsString = "Center"
        lblNofuZeigakuKojoPmnMoD.TextVAlignAsString = "Middle"
        Me.lblNo6.Appearance = lblNofuZeigakuKojoPmnMoD
        Me.lblNo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo6.Location = New System.Drawing.Point(576, 257)
        Me.lblNo6.Name = "lblNo6"
        Me.lblNo6.Size = New System.Drawing.Size(18, 43)
        Me.lblNo6.TabIndex = 1695
        Me.lblNo6.Text = "⑥"
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalBold
        Me.JalnorexLine46.Location = New System.Drawing.Point(40, 256)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(784, 1)
        Me.JalnorexLine46.TabIndex = 1697
        Me.JalnorexLine46.TabStop = False
        '
        'lblNofuHojinZeiWarigaku
        '
        lblNofutokubetsutokubestu.TextVAlignAsString = "Middle"
        Me.lblNofuHojinZeiWarigaku.Appearance = lblNofutokubetsutokubestu
        Me.lblNofuHojinZeiWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuHojinZeiWarigaku.JustifyPaddingLeft = 10
        Me.lblNofuHojinZeiWarigaku.JustifyPaddingRight = 180
        Me.lblNofuHojinZeiWarigaku.Location = New System.Drawing.Point(16, 176)
        Me.lblNofuHojinZeiWarigaku.Name = "lblNofuHojinZeiWarigaku"
        Me.lblNofuHojinZeiWarigaku.Size = New System.Drawing.Size(349, 30)
        Me.lblNofuHojinZeiWarigaku.TabIndex = 1692
        Me.lblNofuHojinZeiWarigaku.Text = "この申告により納付すべき法人税割額　②－③"
        '
        'lblNo5
        '
        lblnofuzeigakustd.TextHAlignAsString = "Center"
        lblnofuzeigakustd.TextVAlignAsString = "Middle"
        Me.lblNo5.Appearance = lblnofuzeigakustd
        Me.lblNo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo5.Location = New System.Drawing.Point(576, 213)
        Me.lblNo5.Name = "lblNo5"
        Me.lblNo5.Size = New System.Drawing.Size(18, 43)
        Me.lblNo5.TabIndex = 1689
        Me.lblNo5.Text = "⑤"
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalBold
        Me.JalnorexLine43.Location = New System.Drawing.Point(0, 212)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine43.TabIndex = 1691
        Me.JalnorexLine43.TabStop = False
        '
        'lblTokiHojinZeiWarigaku
        '
        lblKabushikiSoto.TextVAlignAsString = "Middle"
        Me.lblTokiHojinZeiWarigaku.Appearance = lblKabushikiSoto
        Me.lblTokiHojinZeiWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiHojinZeiWarigaku.JustifyPaddingLeft = 10
        Me.lblTokiHojinZeiWarigaku.JustifyPaddingRight = 245
        Me.lblTokiHojinZeiWarigaku.Location = New System.Drawing.Point(16, 125)
        Me.lblTokiHojinZeiWarigaku.Name = "lblTokiHojinZeiWarigaku"
        Me.lblTokiHojinZeiWarigaku.Size = New System.Drawing.Size(525, 43)
        Me.lblTokiHojinZeiWarigaku.TabIndex = 1686
        Me.lblTokiHojinZeiWarigaku.Text = "この申告が修正申告である場合は既に納付の確定した当期分の法人税割額"
        '
        'lblNo4
        '
        lblNofuZeigakuKojo4.TextHAlignAsString = "Center"
        lblNofuZeigakuKojo4.TextVAlignAsString = "Middle"
        Me.lblNo4.Appearance = lblNofuZeigakuKojo4
        Me.lblNo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo4.Location = New System.Drawing.Point(576, 170)
        Me.lblNo4.Name = "lblNo4"
        Me.lblNo4.Size = New System.Drawing.Size(18, 43)
        Me.lblNo4.TabIndex = 1683
        Me.lblNo4.Text = "④"
        '
        'lblYoteiShinkokuZeigaku
        '
        lblNofuZeigakuKojo3.TextVAlignAsString = "Middle"
        Me.lblYoteiShinkokuZeigaku.Appearance = lblNofuZeigakuKojo3
        Me.lblYoteiShinkokuZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoteiShinkokuZeigaku.JustifyPaddingLeft = 10
        Me.lblYoteiShinkokuZeigaku.JustifyPaddingRight = 180
        Me.lblYoteiShinkokuZeigaku.Location = New System.Drawing.Point(16, 88)
        Me.lblYoteiShinkokuZeigaku.Name = "lblYoteiShinkokuZeigaku"
        Me.lblYoteiShinkokuZeigaku.Size = New System.Drawing.Size(104, 30)
        Me.lblYoteiShinkokuZeigaku.TabIndex = 1680
        Me.lblYoteiShinkokuZeigaku.Text = "予定申告税額"
        '
        'lblNo3
        '
        lblNofuZeigakuKojo2.TextHAlignAsString = "Center"
        lblNofuZeigakuKojo2.TextVAlignAsString = "Middle"
        Me.lblNo3.Appearance = lblNofuZeigakuKojo2
        Me.lblNo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo3.Location = New System.Drawing.Point(576, 125)
        Me.lblNo3.Name = "lblNo3"
        Me.lblNo3.Size = New System.Drawing.Size(18, 43)
        Me.lblNo3.TabIndex = 1677
        Me.lblNo3.Text = "③"
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalBold
        Me.JalnorexLine37.Location = New System.Drawing.Point(0, 168)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine37.TabIndex = 1679
        Me.JalnorexLine37.TabStop = False
        '
        'lblNo2
        '
        lblNofuZeigakuKojo1.TextHAlignAsString = "Center"
        lblNofuZeigakuKojo1.TextVAlignAsString = "Middle"
        Me.lblNo2.Appearance = lblNofuZeigakuKojo1
        Me.lblNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo2.Location = New System.Drawing.Point(576, 81)
        Me.lblNo2.Name = "lblNo2"
        Me.lblNo2.Size = New System.Drawing.Size(18, 43)
        Me.lblNo2.TabIndex = 1671
        Me.lblNo2.Text = "②"
        '
        'lblNo1
        '
        lblNofuNo4.TextHAlignAsString = "Center"
        lblNofuNo4.TextVAlignAsString = "Middle"
        Me.lblNo1.Appearance = lblNofuNo4
        Me.lblNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo1.Location = New System.Drawing.Point(576, 37)
        Me.lblNo1.Name = "lblNo1"
        Me.lblNo1.Size = New System.Drawing.Size(18, 43)
        Me.lblNo1.TabIndex = 1652
        Me.lblNo1.Text = "①"
        '
        'lblTEkiyo
        '
        lblYoteiShinkokuZeigaku2.TextHAlignAsString = "Center"
        lblYoteiShinkokuZeigaku2.TextVAlignAsString = "Middle"
        Me.lblTEkiyo.Appearance = lblYoteiShinkokuZeigaku2
        Me.lblTEkiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTEkiyo.JustifyPaddingLeft = 150
        Me.lblTEkiyo.JustifyPaddingRight = 150
        Me.lblTEkiyo.Location = New System.Drawing.Point(3, 3)
        Me.lblTEkiyo.Name = "lblTEkiyo"
        Me.lblTEkiyo.Size = New System.Drawing.Size(565, 33)
        Me.lblTEkiyo.TabIndex = 1645
        Me.lblTEkiyo.Text = "摘　　　　　　要"
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalBold
        Me.JalnorexLine26.Location = New System.Drawing.Point(1, 36)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine26.TabIndex = 1654
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine24.Location = New System.Drawing.Point(568, -46)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(1, 390)
        Me.JalnorexLine24.TabIndex = 1651
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine21.LineWidth = 2
        Me.JalnorexLine21.Location = New System.Drawing.Point(824, 0)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(2, 1001)
        Me.JalnorexLine21.TabIndex = 2016
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalBold
        Me.JalnorexLine23.LineWidth = 2
        Me.JalnorexLine23.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(823, 2)
        Me.JalnorexLine23.TabIndex = 4
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalBold
        Me.JalnorexLine31.Location = New System.Drawing.Point(0, 124)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine31.TabIndex = 1673
        Me.JalnorexLine31.TabStop = False
        '
        'lblJimushoTsukisu
        '
        lblNofuZeigakuKojo.TextVAlignAsString = "Middle"
        Me.lblJimushoTsukisu.Appearance = lblNofuZeigakuKojo
        Me.lblJimushoTsukisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJimushoTsukisu.JustifyPaddingLeft = 10
        Me.lblJimushoTsukisu.Location = New System.Drawing.Point(56, 213)
        Me.lblJimushoTsukisu.Name = "lblJimushoTsukisu"
        Me.lblJimushoTsukisu.Size = New System.Drawing.Size(336, 43)
        Me.lblJimushoTsukisu.TabIndex = 1698
        Me.lblJimushoTsukisu.Text = "算定期間中において事務所等を有していた月数"
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine66.Location = New System.Drawing.Point(216, 368)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(1, 86)
        Me.JalnorexLine66.TabIndex = 1805
        Me.JalnorexLine66.TabStop = False
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine80.Location = New System.Drawing.Point(552, 484)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(1, 149)
        Me.JalnorexLine80.TabIndex = 1855
        Me.JalnorexLine80.TabStop = False
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine83.Location = New System.Drawing.Point(384, 484)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(1, 517)
        Me.JalnorexLine83.TabIndex = 1862
        Me.JalnorexLine83.TabStop = False
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalBold
        Me.JalnorexLine78.Location = New System.Drawing.Point(0, 528)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine78.TabIndex = 1851
        Me.JalnorexLine78.TabStop = False
        '
        'lblShiteiToshiCalc1
        '
        Me.lblShiteiToshiCalc1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiteiToshiCalc1.Location = New System.Drawing.Point(387, 722)
        Me.lblShiteiToshiCalc1.Name = "lblShiteiToshiCalc1"
        Me.lblShiteiToshiCalc1.Size = New System.Drawing.Size(16, 224)
        Me.lblShiteiToshiCalc1.TabIndex = 1940
        Me.lblShiteiToshiCalc1.Text = "指" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "都" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "市" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "申" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "告" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "す" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "る"
        '
        'lblKakko1
        '
        Me.lblKakko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakko1.Location = New System.Drawing.Point(130, 90)
        Me.lblKakko1.Name = "lblKakko1"
        Me.lblKakko1.Size = New System.Drawing.Size(24, 24)
        Me.lblKakko1.TabIndex = 2008
        Me.lblKakko1.Text = "("
        '
        'lblKakko2
        '
        Me.lblKakko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakko2.Location = New System.Drawing.Point(404, 90)
        Me.lblKakko2.Name = "lblKakko2"
        Me.lblKakko2.Size = New System.Drawing.Size(24, 24)
        Me.lblKakko2.TabIndex = 2504
        Me.lblKakko2.Text = "）"
        '
        'lblZennenMeisaiForeignShotokuKojoGaku2
        '
        Me.lblZennenMeisaiForeignShotokuKojoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenMeisaiForeignShotokuKojoGaku2.Location = New System.Drawing.Point(4, 756)
        Me.lblZennenMeisaiForeignShotokuKojoGaku2.Name = "lblZennenMeisaiForeignShotokuKojoGaku2"
        Me.lblZennenMeisaiForeignShotokuKojoGaku2.Size = New System.Drawing.Size(197, 16)
        Me.lblZennenMeisaiForeignShotokuKojoGaku2.TabIndex = 2513
        Me.lblZennenMeisaiForeignShotokuKojoGaku2.Text = "象所得税額等相当額の控除額"
        '
        'lblZennenMeisaiForeignShotokuKojoGaku1
        '
        Me.lblZennenMeisaiForeignShotokuKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenMeisaiForeignShotokuKojoGaku1.Location = New System.Drawing.Point(4, 739)
        Me.lblZennenMeisaiForeignShotokuKojoGaku1.Name = "lblZennenMeisaiForeignShotokuKojoGaku1"
        Me.lblZennenMeisaiForeignShotokuKojoGaku1.Size = New System.Drawing.Size(197, 16)
        Me.lblZennenMeisaiForeignShotokuKojoGaku1.TabIndex = 2512
        Me.lblZennenMeisaiForeignShotokuKojoGaku1.Text = "外国関係会社等に係る控除対"
        '
        'lblNoZeigakuKoujoKasangaku
        '
        Me.lblNoZeigakuKoujoKasangaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNoZeigakuKoujoKasangaku.Location = New System.Drawing.Point(206, 709)
        Me.lblNoZeigakuKoujoKasangaku.Name = "lblNoZeigakuKoujoKasangaku"
        Me.lblNoZeigakuKoujoKasangaku.Size = New System.Drawing.Size(24, 16)
        Me.lblNoZeigakuKoujoKasangaku.TabIndex = 2520
        Me.lblNoZeigakuKoujoKasangaku.Text = "⑫"
        '
        'lblNo11
        '
        Me.lblNo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo11.Location = New System.Drawing.Point(206, 787)
        Me.lblNo11.Name = "lblNo11"
    End Sub
End Class
