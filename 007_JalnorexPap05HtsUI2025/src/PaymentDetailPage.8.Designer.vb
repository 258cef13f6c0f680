Partial Public Class frmHtsC06x05x05
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''コンポーネント デザイナーのサポートに必要なメソッドです。このメソッドの内容を
    '''コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtUkeYoto03
        '
        Me.txtUkeYoto03.HighlightText = True
        Me.txtUkeYoto03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUkeYoto03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Conversation
        Me.txtUkeYoto03.IsScaleChanging = False
        Me.txtUkeYoto03.Location = New System.Drawing.Point(12, 979)
        Me.txtUkeYoto03.MaxLength = 20
        Me.txtUkeYoto03.Name = "txtUkeYoto03"
        Me.txtUkeYoto03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUkeYoto03.Size = New System.Drawing.Size(172, 20)
        Me.txtUkeYoto03.TabIndex = 98
        Me.txtUkeYoto03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtUketoriKin03
        '
        Me.txtUketoriKin03.BackColor = System.Drawing.Color.White
        Me.txtUketoriKin03.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUketoriKin03.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtUketoriKin03.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUketoriKin03.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtUketoriKin03.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUketoriKin03.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUketoriKin03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUketoriKin03.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUketoriKin03.Location = New System.Drawing.Point(564, 1000)
        Me.txtUketoriKin03.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUketoriKin03.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUketoriKin03.Name = "txtUketoriKin03"
        Me.txtUketoriKin03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUketoriKin03.Size = New System.Drawing.Size(128, 20)
        Me.txtUketoriKin03.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUketoriKin03.TabIndex = 104
        Me.txtUketoriKin03.Value = Nothing
        '
        'txtUkeYotoAdr03
        '
        Me.txtUkeYotoAdr03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeYotoAdr03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUkeYotoAdr03.HighlightText = True
        Me.txtUkeYotoAdr03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUkeYotoAdr03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Conversation
        Me.txtUkeYotoAdr03.IsScaleChanging = False
        Me.txtUkeYotoAdr03.Location = New System.Drawing.Point(12, 1004)
        Me.txtUkeYotoAdr03.MaxLength = 20
        Me.txtUkeYotoAdr03.MaxRow = 2
        Me.txtUkeYotoAdr03.Name = "txtUkeYotoAdr03"
        Me.txtUkeYotoAdr03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUkeYotoAdr03.Size = New System.Drawing.Size(172, 36)
        Me.txtUkeYotoAdr03.TabIndex = 99
        Me.txtUkeYotoAdr03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtUketoriBiko03
        '
        Me.txtUketoriBiko03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUketoriBiko03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUketoriBiko03.HighlightText = True
        Me.txtUketoriBiko03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUketoriBiko03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Conversation
        Me.txtUketoriBiko03.IsScaleChanging = False
        Me.txtUketoriBiko03.Location = New System.Drawing.Point(708, 992)
        Me.txtUketoriBiko03.MaxLength = 12
        Me.txtUketoriBiko03.MaxRow = 2
        Me.txtUketoriBiko03.Name = "txtUketoriBiko03"
        Me.txtUketoriBiko03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUketoriBiko03.Size = New System.Drawing.Size(108, 36)
        Me.txtUketoriBiko03.TabIndex = 105
        Me.txtUketoriBiko03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKariAdr03
        '
        Me.txtKariAdr03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariAdr03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariAdr03.HighlightText = True
        Me.txtKariAdr03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariAdr03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Conversation
        Me.txtKariAdr03.IsScaleChanging = False
        Me.txtKariAdr03.Location = New System.Drawing.Point(201, 1004)
        Me.txtKariAdr03.MaxLength = 20
        Me.txtKariAdr03.MaxRow = 2
        Me.txtKariAdr03.Name = "txtKariAdr03"
        Me.txtKariAdr03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariAdr03.Size = New System.Drawing.Size(172, 36)
        Me.txtKariAdr03.TabIndex = 101
        Me.txtKariAdr03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RIGHT_LEG_1
        Me.JalnorexLine36.Location = New System.Drawing.Point(0, 935)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine36.TabIndex = 2290
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RIGHT_LEG_1
        Me.JalnorexLine37.Location = New System.Drawing.Point(0, 976)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine37.TabIndex = 2289
        Me.JalnorexLine37.TabStop = False
        '
        'txtKariName02
        '
        Me.txtKariName02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariName02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariName02.HighlightText = True
        Me.txtKariName02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariName02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Conversation
        Me.txtKariName02.IsScaleChanging = False
        Me.txtKariName02.Location = New System.Drawing.Point(201, 913)
        Me.txtKariName02.MaxLength = 20
        Me.txtKariName02.Name = "txtKariName02"
        Me.txtKariName02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariName02.Size = New System.Drawing.Size(172, 20)
        Me.txtKariName02.TabIndex = 92
        Me.txtKariName02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtUkeYoto02
        '
        Me.txtUkeYoto02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeYoto02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUkeYoto02.HighlightText = True
        Me.txtUkeYoto02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUkeYoto02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Conversation
        Me.txtUkeYoto02.IsScaleChanging = False
        Me.txtUkeYoto02.Location = New System.Drawing.Point(12, 913)
        Me.txtUkeYoto02.MaxLength = 20
        Me.txtUkeYoto02.Name = "txtUkeYoto02"
        Me.txtUkeYoto02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUkeYoto02.Size = New System.Drawing.Size(172, 20)
        Me.txtUkeYoto02.TabIndex = 90
        Me.txtUkeYoto02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtUketoriKin02
        '
        Me.txtUketoriKin02.BackColor = System.Drawing.Color.White
        Me.txtUketoriKin02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUketoriKin02.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtUketoriKin02.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUketoriKin02.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtUketoriKin02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUketoriKin02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUketoriKin02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUketoriKin02.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUketoriKin02.Location = New System.Drawing.Point(564, 934)
        Me.txtUketoriKin02.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUketoriKin02.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUketoriKin02.Name = "txtUketoriKin02"
        Me.txtUketoriKin02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUketoriKin02.Size = New System.Drawing.Size(128, 20)
        Me.txtUketoriKin02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUketoriKin02.TabIndex = 96
        Me.txtUketoriKin02.Value = Nothing
        '
        'txtUkeYotoAdr02
        '
        Me.txtUkeYotoAdr02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeYotoAdr02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUkeYotoAdr02.HighlightText = True
        Me.txtUkeYotoAdr02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUkeYotoAdr02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Conversation
        Me.txtUkeYotoAdr02.IsScaleChanging = False
        Me.txtUkeYotoAdr02.Location = New System.Drawing.Point(12, 938)
        Me.txtUkeYotoAdr02.MaxLength = 20
        Me.txtUkeYotoAdr02.MaxRow = 2
        Me.txtUkeYotoAdr02.Name = "txtUkeYotoAdr02"
        Me.txtUkeYotoAdr02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUkeYotoAdr02.Size = New System.Drawing.Size(172, 36)
        Me.txtUkeYotoAdr02.TabIndex = 91
        Me.txtUkeYotoAdr02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtUketoriBiko02
        '
        Me.txtUketoriBiko02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUketoriBiko02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUketoriBiko02.HighlightText = True
        Me.txtUketoriBiko02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUketoriBiko02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Conversation
        Me.txtUketoriBiko02.IsScaleChanging = False
        Me.txtUketoriBiko02.Location = New System.Drawing.Point(708, 926)
        Me.txtUketoriBiko02.MaxLength = 12
        Me.txtUketoriBiko02.MaxRow = 2
        Me.txtUketoriBiko02.Name = "txtUketoriBiko02"
        Me.txtUketoriBiko02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUketoriBiko02.Size = New System.Drawing.Size(108, 36)
        Me.txtUketoriBiko02.TabIndex = 97
        Me.txtUketoriBiko02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKariAdr02
        '
        Me.txtKariAdr02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariAdr02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariAdr02.HighlightText = True
        Me.txtKariAdr02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariAdr02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Conversation
        Me.txtKariAdr02.IsScaleChanging = False
        Me.txtKariAdr02.Location = New System.Drawing.Point(201, 938)
        Me.txtKariAdr02.MaxLength = 20
        Me.txtKariAdr02.MaxRow = 2
        Me.txtKariAdr02.Name = "txtKariAdr02"
        Me.txtKariAdr02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariAdr02.Size = New System.Drawing.Size(172, 36)
        Me.txtKariAdr02.TabIndex = 93
        Me.txtKariAdr02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'lblKariName
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKariName.Appearance = Appearance12
        Me.lblKariName.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKariName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKariName.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariName.JustifyFull = True
        Me.lblKariName.Location = New System.Drawing.Point(196, 800)
        Me.lblKariName.Name = "lblKariName"
        Me.lblKariName.Size = New System.Drawing.Size(180, 18)
        Me.lblKariName.TabIndex = 2280
        Me.lblKariName.Text = "借主の氏名又は名称"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RIGHT_LEG_1
        Me.JalnorexLine38.Location = New System.Drawing.Point(0, 869)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine38.TabIndex = 2279
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RIGHT_LEG_1
        Me.JalnorexLine39.Location = New System.Drawing.Point(0, 910)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine39.TabIndex = 2278
        Me.JalnorexLine39.TabStop = False
        '
        'txtKariName01
        '
        Me.txtKariName01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariName01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariName01.HighlightText = True
        Me.txtKariName01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariName01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Conversation
        Me.txtKariName01.IsScaleChanging = False
        Me.txtKariName01.Location = New System.Drawing.Point(201, 847)
        Me.txtKariName01.MaxLength = 20
        Me.txtKariName01.Name = "txtKariName01"
        Me.txtKariName01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariName01.Size = New System.Drawing.Size(172, 20)
        Me.txtKariName01.TabIndex = 84
        Me.txtKariName01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtUkeYoto01
        '
        Me.txtUkeYoto01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeYoto01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUkeYoto01.HighlightText = True
        Me.txtUkeYoto01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUkeYoto01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Conversation
        Me.txtUkeYoto01.IsScaleChanging = False
        Me.txtUkeYoto01.Location = New System.Drawing.Point(12, 847)
        Me.txtUkeYoto01.MaxLength = 20
        Me.txtUkeYoto01.Name = "txtUkeYoto01"
        Me.txtUkeYoto01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUkeYoto01.Size = New System.Drawing.Size(172, 20)
        Me.txtUkeYoto01.TabIndex = 82
        Me.txtUkeYoto01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtUketoriKin01
        '
        Me.txtUketoriKin01.BackColor = System.Drawing.Color.White
        Me.txtUketoriKin01.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUketoriKin01.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtUketoriKin01.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUketoriKin01.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtUketoriKin01.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUketoriKin01.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUketoriKin01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUketoriKin01.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUketoriKin01.Location = New System.Drawing.Point(564, 868)
        Me.txtUketoriKin01.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUketoriKin01.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUketoriKin01.Name = "txtUketoriKin01"
        Me.txtUketoriKin01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUketoriKin01.Size = New System.Drawing.Size(128, 20)
        Me.txtUketoriKin01.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUketoriKin01.TabIndex = 88
        Me.txtUketoriKin01.Value = Nothing
        '
        'txtUkeYotoAdr01
        '
        Me.txtUkeYotoAdr01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeYotoAdr01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUkeYotoAdr01.HighlightText = True
        Me.txtUkeYotoAdr01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUkeYotoAdr01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Conversation
        Me.txtUkeYotoAdr01.IsScaleChanging = False
        Me.txtUkeYotoAdr01.Location = New System.Drawing.Point(12, 872)
        Me.txtUkeYotoAdr01.MaxLength = 20
        Me.txtUkeYotoAdr01.MaxRow = 2
        Me.txtUkeYotoAdr01.Name = "txtUkeYotoAdr01"
        Me.txtUkeYotoAdr01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUkeYotoAdr01.Size = New System.Drawing.Size(172, 36)
        Me.txtUkeYotoAdr01.TabIndex = 83
        Me.txtUkeYotoAdr01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtUketoriBiko01
        '
        Me.txtUketoriBiko01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUketoriBiko01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUketoriBiko01.HighlightText = True
        Me.txtUketoriBiko01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUketoriBiko01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Conversation
        Me.txtUketoriBiko01.IsScaleChanging = False
        Me.txtUketoriBiko01.Location = New System.Drawing.Point(708, 859)
        Me.txtUketoriBiko01.MaxLength = 12
        Me.txtUketoriBiko01.MaxRow = 2
        Me.txtUketoriBiko01.Name = "txtUketoriBiko01"
        Me.txtUketoriBiko01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtUketoriBiko01.Size = New System.Drawing.Size(108, 36)
        Me.txtUketoriBiko01.TabIndex = 89
        Me.txtUketoriBiko01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKariAdr01
        '
        Me.txtKariAdr01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariAdr01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariAdr01.HighlightText = True
        Me.txtKariAdr01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariAdr01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Conversation
        Me.txtKariAdr01.IsScaleChanging = False
        Me.txtKariAdr01.Location = New System.Drawing.Point(201, 872)
        Me.txtKariAdr01.MaxLength = 20
        Me.txtKariAdr01.MaxRow = 2
        Me.txtKariAdr01.Name = "txtKariAdr01"
        Me.txtKariAdr01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariAdr01.Size = New System.Drawing.Size(172, 36)
        Me.txtKariAdr01.TabIndex = 85
        Me.txtKariAdr01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RIGHT_LEG_1
        Me.JalnorexLine44.Location = New System.Drawing.Point(0, 844)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine44.TabIndex = 2265
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RIGHT_LEG_1
        Me.JalnorexLine46.Location = New System.Drawing.Point(0, 820)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine46.TabIndex = 2264
        Me.JalnorexLine46.TabStop = False
        '
        'lblUketoriBiko
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblUketoriBiko.Appearance = Appearance13
        Me.lblUketoriBiko.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblUketoriBiko.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUketoriBiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUketoriBiko.JustifyFull = True
        Me.lblUketoriBiko.Location = New System.Drawing.Point(708, 800)
        Me.lblUketoriBiko.Name = "lblUketoriBiko"
        Me.lblUketoriBiko.Size = New System.Drawing.Size(112, 42)
        Me.lblUketoriBiko.TabIndex = 2263
        Me.lblUketoriBiko.Text = "備考"
        '
        'lblUketoriKin
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblUketoriKin.Appearance = Appearance14
        Me.lblUketoriKin.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblUketoriKin.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUketoriKin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUketoriKin.JustifyFull = True
        Me.lblUketoriKin.Location = New System.Drawing.Point(564, 800)
        Me.lblUketoriKin.Name = "lblUketoriKin"
        Me.lblUketoriKin.Size = New System.Drawing.Size(132, 42)
        Me.lblUketoriKin.TabIndex = 2262
        Me.lblUketoriKin.Text = "期中の受取賃借料"
        '
        'lblUkeKikan
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblUkeKikan.Appearance = Appearance15
        Me.lblUkeKikan.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblUkeKikan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUkeKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUkeKikan.JustifyFull = True
        Me.lblUkeKikan.Location = New System.Drawing.Point(388, 800)
        Me.lblUkeKikan.Name = "lblUkeKikan"
        Me.lblUkeKikan.Size = New System.Drawing.Size(164, 42)
        Me.lblUkeKikan.TabIndex = 2261
        Me.lblUkeKikan.Text = "契約期間"
        '
        'lblKariAdr
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKariAdr.Appearance = Appearance16
        Me.lblKariAdr.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKariAdr.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKariAdr.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariAdr.JustifyFull = True
        Me.lblKariAdr.Location = New System.Drawing.Point(200, 824)
        Me.lblKariAdr.Name = "lblKariAdr"
        Me.lblKariAdr.Size = New System.Drawing.Size(176, 18)
        Me.lblKariAdr.TabIndex = 2260
        Me.lblKariAdr.Text = "住所又は所在地"
        '
        'ReceiptPurposeAddressLabel
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.ReceiptPurposeAddressLabel.Appearance = Appearance17
        Me.ReceiptPurposeAddressLabel.BackColorInternal = System.Drawing.Color.Transparent
        Me.ReceiptPurposeAddressLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ReceiptPurposeAddressLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ReceiptPurposeAddressLabel.JustifyFull = True
        Me.ReceiptPurposeAddressLabel.Location = New System.Drawing.Point(8, 824)
        Me.ReceiptPurposeAddressLabel.Name = "ReceiptPurposeAddressLabel"
        Me.ReceiptPurposeAddressLabel.Size = New System.Drawing.Size(180, 18)
        Me.ReceiptPurposeAddressLabel.TabIndex = 2259
        Me.ReceiptPurposeAddressLabel.Text = "所在地"
        '
        'ReceiptPurposeLabel
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.ReceiptPurposeLabel.Appearance = Appearance18
        Me.ReceiptPurposeLabel.BackColorInternal = System.Drawing.Color.Transparent
        Me.ReceiptPurposeLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ReceiptPurposeLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ReceiptPurposeLabel.Location = New System.Drawing.Point(8, 798)
        Me.ReceiptPurposeLabel.Name = "ReceiptPurposeLabel"
        Me.ReceiptPurposeLabel.Size = New System.Drawing.Size(180, 22)
        Me.ReceiptPurposeLabel.TabIndex = 2258
        Me.ReceiptPurposeLabel.Text = "土地の用途又は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "家屋の用途若しくは名称"
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RIGHT_LEG_1
        Me.JalnorexLine47.Location = New System.Drawing.Point(0, 794)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine47.TabIndex = 2257
        Me.JalnorexLine47.TabStop = False
        '
        'lblUketori
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblUketori.Appearance = Appearance19
        Me.lblUketori.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblUketori.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUketori.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUketori.Location = New System.Drawing.Point(12, 772)
        Me.lblUketori.Name = "lblUketori"
        Me.lblUketori.Size = New System.Drawing.Size(796, 22)
        Me.lblUketori.TabIndex = 2256
        Me.lblUketori.Text = "　受　　取　　賃　　借　　料　"
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RIGHT_LEG_1
        Me.JalnorexLine31.Location = New System.Drawing.Point(1, 768)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine31.TabIndex = 2255
        Me.JalnorexLine31.TabStop = False
        '
        'NumberLabel01
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.NumberLabel01.Appearance = Appearance20
        Me.NumberLabel01.BackColorInternal = System.Drawing.Color.Transparent
        Me.NumberLabel01.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.NumberLabel01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel01.Location = New System.Drawing.Point(532, 740)
        Me.NumberLabel01.Name = "NumberLabel01"
        Me.NumberLabel01.Size = New System.Drawing.Size(20, 26)
        Me.NumberLabel01.TabIndex = 2254
        Me.NumberLabel01.Text = "①"
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TOP_LEG_2
        Me.JalnorexLine30.Location = New System.Drawing.Point(701, 737)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(123, 32)
        Me.JalnorexLine30.TabIndex = 2253
        Me.JalnorexLine30.TabStop = False
        '
        'txtShiharaiChinshakuTotal
        '
        Me.txtShiharaiChinshakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiharaiChinshakuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiharaiChinshakuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShiharaiChinshakuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiharaiChinshakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShiharaiChinshakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShiharaiChinshakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiChinshakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiChinshakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShiharaiChinshakuTotal.Location = New System.Drawing.Point(564, 742)
        Me.txtShiharaiChinshakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShiharaiChinshakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShiharaiChinshakuTotal.Name = "txtShiharaiChinshakuTotal"
        Me.txtShiharaiChinshakuTotal.ReadOnly = True
    End Sub

End Class
