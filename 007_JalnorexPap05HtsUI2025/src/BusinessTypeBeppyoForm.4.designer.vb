Partial Public Class frmHtsC06x05x03x02
    Inherits frmHtsTreePageBase

    '''<summary>
    '''    デザイナーサポートに必要なメソッドです。
    '''    このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'pnlTitleBase
        '
        Me.pnlTitleBase.Controls.Add(Me.JalnorexLine1)
        Me.pnlTitleBase.Location = New System.Drawing.Point(4, 32)
        Me.pnlTitleBase.Name = "pnlTitleBase"
        Me.pnlTitleBase.Size = New System.Drawing.Size(830, 460)
        Me.pnlTitleBase.TabIndex = 0
        Me.pnlTitleBase.TabStop = True
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        Me.JalnorexLine43.Location = New System.Drawing.Point(4, 1211)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine43.TabIndex = 1141
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine101
        '
        Me.JalnorexLine101.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine101.Location = New System.Drawing.Point(578, 661)
        Me.JalnorexLine101.Name = "JalnorexLine101"
        Me.JalnorexLine101.Size = New System.Drawing.Size(1, 600)
        Me.JalnorexLine101.TabIndex = 1124
        Me.JalnorexLine101.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.corner3
        Me.JalnorexLine55.Location = New System.Drawing.Point(577, 1211)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(234, 50)
        Me.JalnorexLine55.TabIndex = 1219
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine8.Location = New System.Drawing.Point(465, 36)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 600)
        Me.JalnorexLine8.TabIndex = 16
        Me.JalnorexLine8.TabStop = False
        '
        'txtHakensakiAddress10
        '
        Me.txtHakensakiAddress10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiAddress10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakensakiAddress10.HighlightText = True
        Me.txtHakensakiAddress10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakensakiAddress10.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtHakensakiAddress10.IsScaleChanging = False
        Me.txtHakensakiAddress10.Location = New System.Drawing.Point(146, 1166)
        Me.txtHakensakiAddress10.MaxLength = 20
        Me.txtHakensakiAddress10.MaxRow = 2
        Me.txtHakensakiAddress10.Name = "txtHakensakiAddress10"
        Me.txtHakensakiAddress10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakensakiAddress10.Size = New System.Drawing.Size(165, 42)
        Me.txtHakensakiAddress10.TabIndex = 125
        Me.txtHakensakiAddress10.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakensakiAddress9
        '
        Me.txtHakensakiAddress9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiAddress9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakensakiAddress9.HighlightText = True
        Me.txtHakensakiAddress9.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakensakiAddress9.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtHakensakiAddress9.IsScaleChanging = False
        Me.txtHakensakiAddress9.Location = New System.Drawing.Point(146, 1116)
        Me.txtHakensakiAddress9.MaxLength = 20
        Me.txtHakensakiAddress9.MaxRow = 2
        Me.txtHakensakiAddress9.Name = "txtHakensakiAddress9"
        Me.txtHakensakiAddress9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakensakiAddress9.Size = New System.Drawing.Size(165, 42)
        Me.txtHakensakiAddress9.TabIndex = 118
        Me.txtHakensakiAddress9.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakensakiAddress8
        '
        Me.txtHakensakiAddress8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiAddress8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakensakiAddress8.HighlightText = True
        Me.txtHakensakiAddress8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakensakiAddress8.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtHakensakiAddress8.IsScaleChanging = False
        Me.txtHakensakiAddress8.Location = New System.Drawing.Point(146, 1066)
        Me.txtHakensakiAddress8.MaxLength = 20
        Me.txtHakensakiAddress8.MaxRow = 2
        Me.txtHakensakiAddress8.Name = "txtHakensakiAddress8"
        Me.txtHakensakiAddress8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakensakiAddress8.Size = New System.Drawing.Size(165, 42)
        Me.txtHakensakiAddress8.TabIndex = 111
        Me.txtHakensakiAddress8.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakensakiAddress7
        '
        Me.txtHakensakiAddress7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiAddress7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakensakiAddress7.HighlightText = True
        Me.txtHakensakiAddress7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakensakiAddress7.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtHakensakiAddress7.IsScaleChanging = False
        Me.txtHakensakiAddress7.Location = New System.Drawing.Point(146, 1016)
        Me.txtHakensakiAddress7.MaxLength = 20
        Me.txtHakensakiAddress7.MaxRow = 2
        Me.txtHakensakiAddress7.Name = "txtHakensakiAddress7"
        Me.txtHakensakiAddress7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakensakiAddress7.Size = New System.Drawing.Size(165, 42)
        Me.txtHakensakiAddress7.TabIndex = 104
        Me.txtHakensakiAddress7.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakensakiAddress6
        '
        Me.txtHakensakiAddress6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiAddress6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakensakiAddress6.HighlightText = True
        Me.txtHakensakiAddress6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakensakiAddress6.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtHakensakiAddress6.IsScaleChanging = False
        Me.txtHakensakiAddress6.Location = New System.Drawing.Point(146, 966)
        Me.txtHakensakiAddress6.MaxLength = 20
        Me.txtHakensakiAddress6.MaxRow = 2
        Me.txtHakensakiAddress6.Name = "txtHakensakiAddress6"
        Me.txtHakensakiAddress6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakensakiAddress6.Size = New System.Drawing.Size(165, 42)
        Me.txtHakensakiAddress6.TabIndex = 97
        Me.txtHakensakiAddress6.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakensakiAddress5
        '
        Me.txtHakensakiAddress5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiAddress5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakensakiAddress5.HighlightText = True
        Me.txtHakensakiAddress5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakensakiAddress5.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtHakensakiAddress5.IsScaleChanging = False
        Me.txtHakensakiAddress5.Location = New System.Drawing.Point(146, 916)
        Me.txtHakensakiAddress5.MaxLength = 20
        Me.txtHakensakiAddress5.MaxRow = 2
        Me.txtHakensakiAddress5.Name = "txtHakensakiAddress5"
        Me.txtHakensakiAddress5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakensakiAddress5.Size = New System.Drawing.Size(165, 42)
        Me.txtHakensakiAddress5.TabIndex = 90
        Me.txtHakensakiAddress5.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakensakiAddress4
        '
        Me.txtHakensakiAddress4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiAddress4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakensakiAddress4.HighlightText = True
        Me.txtHakensakiAddress4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakensakiAddress4.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtHakensakiAddress4.IsScaleChanging = False
        Me.txtHakensakiAddress4.Location = New System.Drawing.Point(146, 866)
        Me.txtHakensakiAddress4.MaxLength = 20
        Me.txtHakensakiAddress4.MaxRow = 2
        Me.txtHakensakiAddress4.Name = "txtHakensakiAddress4"
        Me.txtHakensakiAddress4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakensakiAddress4.Size = New System.Drawing.Size(165, 42)
        Me.txtHakensakiAddress4.TabIndex = 83
        Me.txtHakensakiAddress4.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakensakiAddress3
        '
        Me.txtHakensakiAddress3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiAddress3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakensakiAddress3.HighlightText = True
        Me.txtHakensakiAddress3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakensakiAddress3.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtHakensakiAddress3.IsScaleChanging = False
        Me.txtHakensakiAddress3.Location = New System.Drawing.Point(146, 816)
        Me.txtHakensakiAddress3.MaxLength = 20
        Me.txtHakensakiAddress3.MaxRow = 2
        Me.txtHakensakiAddress3.Name = "txtHakensakiAddress3"
        Me.txtHakensakiAddress3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakensakiAddress3.Size = New System.Drawing.Size(165, 42)
        Me.txtHakensakiAddress3.TabIndex = 76
        Me.txtHakensakiAddress3.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakensakiAddress2
        '
        Me.txtHakensakiAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiAddress2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakensakiAddress2.HighlightText = True
        Me.txtHakensakiAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakensakiAddress2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtHakensakiAddress2.IsScaleChanging = False
        Me.txtHakensakiAddress2.Location = New System.Drawing.Point(146, 766)
        Me.txtHakensakiAddress2.MaxLength = 20
        Me.txtHakensakiAddress2.MaxRow = 2
        Me.txtHakensakiAddress2.Name = "txtHakensakiAddress2"
        Me.txtHakensakiAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakensakiAddress2.Size = New System.Drawing.Size(165, 42)
        Me.txtHakensakiAddress2.TabIndex = 69
        Me.txtHakensakiAddress2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakensakiAddress1
        '
        Me.txtHakensakiAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiAddress1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakensakiAddress1.HighlightText = True
        Me.txtHakensakiAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakensakiAddress1.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtHakensakiAddress1.IsScaleChanging = False
        Me.txtHakensakiAddress1.Location = New System.Drawing.Point(146, 716)
        Me.txtHakensakiAddress1.MaxLength = 20
        Me.txtHakensakiAddress1.MaxRow = 2
        Me.txtHakensakiAddress1.Name = "txtHakensakiAddress1"
        Me.txtHakensakiAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakensakiAddress1.Size = New System.Drawing.Size(165, 42)
        Me.txtHakensakiAddress1.TabIndex = 62
        Me.txtHakensakiAddress1.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakensakiName10
        '
        Me.txtHakensakiName10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiName10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakensakiName10.HighlightText = True
        Me.txtHakensakiName10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakensakiName10.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtHakensakiName10.IsScaleChanging = False
        Me.txtHakensakiName10.Location = New System.Drawing.Point(7, 1166)
        Me.txtHakensakiName10.MaxLength = 16
        Me.txtHakensakiName10.MaxRow = 2
        Me.txtHakensakiName10.Name = "txtHakensakiName10"
        Me.txtHakensakiName10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakensakiName10.Size = New System.Drawing.Size(135, 42)
        Me.txtHakensakiName10.TabIndex = 124
        Me.txtHakensakiName10.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakensakiName9
        '
        Me.txtHakensakiName9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiName9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakensakiName9.HighlightText = True
        Me.txtHakensakiName9.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakensakiName9.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtHakensakiName9.IsScaleChanging = False
        Me.txtHakensakiName9.Location = New System.Drawing.Point(7, 1116)
        Me.txtHakensakiName9.MaxLength = 16
        Me.txtHakensakiName9.MaxRow = 2
        Me.txtHakensakiName9.Name = "txtHakensakiName9"
        Me.txtHakensakiName9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakensakiName9.Size = New System.Drawing.Size(135, 42)
        Me.txtHakensakiName9.TabIndex = 117
        Me.txtHakensakiName9.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakensakiName8
        '
        Me.txtHakensakiName8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiName8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakensakiName8.HighlightText = True
        Me.txtHakensakiName8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakensakiName8.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtHakensakiName8.IsScaleChanging = False
        Me.txtHakensakiName8.Location = New System.Drawing.Point(7, 1066)
        Me.txtHakensakiName8.MaxLength = 16
        Me.txtHakensakiName8.MaxRow = 2
        Me.txtHakensakiName8.Name = "txtHakensakiName8"
        Me.txtHakensakiName8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakensakiName8.Size = New System.Drawing.Size(135, 42)
        Me.txtHakensakiName8.TabIndex = 110
        Me.txtHakensakiName8.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakensakiName7
        '
        Me.txtHakensakiName7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiName7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakensakiName7.HighlightText = True
        Me.txtHakensakiName7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakensakiName7.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtHakensakiName7.IsScaleChanging = False
        Me.txtHakensakiName7.Location = New System.Drawing.Point(7, 1016)
        Me.txtHakensakiName7.MaxLength = 16
        Me.txtHakensakiName7.MaxRow = 2
        Me.txtHakensakiName7.Name = "txtHakensakiName7"
        Me.txtHakensakiName7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakensakiName7.Size = New System.Drawing.Size(135, 42)
        Me.txtHakensakiName7.TabIndex = 103
        Me.txtHakensakiName7.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakensakiName6
        '
        Me.txtHakensakiName6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiName6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakensakiName6.HighlightText = True
        Me.txtHakensakiName6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakensakiName6.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtHakensakiName6.IsScaleChanging = False
        Me.txtHakensakiName6.Location = New System.Drawing.Point(7, 966)
        Me.txtHakensakiName6.MaxLength = 16
        Me.txtHakensakiName6.MaxRow = 2
        Me.txtHakensakiName6.Name = "txtHakensakiName6"
        Me.txtHakensakiName6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakensakiName6.Size = New System.Drawing.Size(135, 42)
        Me.txtHakensakiName6.TabIndex = 96
        Me.txtHakensakiName6.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakensakiName4
        '
        Me.txtHakensakiName4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiName4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakensakiName4.HighlightText = True
        Me.txtHakensakiName4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakensakiName4.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtHakensakiName4.IsScaleChanging = False
        Me.txtHakensakiName4.Location = New System.Drawing.Point(7, 866)
        Me.txtHakensakiName4.MaxLength = 16
        Me.txtHakensakiName4.MaxRow = 2
        Me.txtHakensakiName4.Name = "txtHakensakiName4"
        Me.txtHakensakiName4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakensakiName4.Size = New System.Drawing.Size(135, 42)
        Me.txtHakensakiName4.TabIndex = 82
        Me.txtHakensakiName4.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakensakiName3
        '
        Me.txtHakensakiName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiName3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakensakiName3.HighlightText = True
        Me.txtHakensakiName3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakensakiName3.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtHakensakiName3.IsScaleChanging = False
        Me.txtHakensakiName3.Location = New System.Drawing.Point(7, 816)
        Me.txtHakensakiName3.MaxLength = 16
        Me.txtHakensakiName3.MaxRow = 2
        Me.txtHakensakiName3.Name = "txtHakensakiName3"
        Me.txtHakensakiName3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakensakiName3.Size = New System.Drawing.Size(135, 42)
        Me.txtHakensakiName3.TabIndex = 75
        Me.txtHakensakiName3.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakensakiName2
        '
        Me.txtHakensakiName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiName2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakensakiName2.HighlightText = True
        Me.txtHakensakiName2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakensakiName2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtHakensakiName2.IsScaleChanging = False
        Me.txtHakensakiName2.Location = New System.Drawing.Point(7, 766)
        Me.txtHakensakiName2.MaxLength = 16
        Me.txtHakensakiName2.MaxRow = 2
        Me.txtHakensakiName2.Name = "txtHakensakiName2"
        Me.txtHakensakiName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakensakiName2.Size = New System.Drawing.Size(135, 42)
        Me.txtHakensakiName2.TabIndex = 68
        Me.txtHakensakiName2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakensakiName5
        '
        Me.txtHakensakiName5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiName5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakensakiName5.HighlightText = True
        Me.txtHakensakiName5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakensakiName5.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtHakensakiName5.IsScaleChanging = False
        Me.txtHakensakiName5.Location = New System.Drawing.Point(7, 916)
        Me.txtHakensakiName5.MaxLength = 16
        Me.txtHakensakiName5.MaxRow = 2
        Me.txtHakensakiName5.Name = "txtHakensakiName5"
        Me.txtHakensakiName5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakensakiName5.Size = New System.Drawing.Size(135, 42)
        Me.txtHakensakiName5.TabIndex = 89
        Me.txtHakensakiName5.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakensakiName1
        '
        Me.txtHakensakiName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiName1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakensakiName1.HighlightText = True
        Me.txtHakensakiName1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakensakiName1.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtHakensakiName1.IsScaleChanging = False
        Me.txtHakensakiName1.Location = New System.Drawing.Point(7, 716)
        Me.txtHakensakiName1.MaxLength = 16
        Me.txtHakensakiName1.MaxRow = 2
        Me.txtHakensakiName1.Name = "txtHakensakiName1"
        Me.txtHakensakiName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakensakiName1.Size = New System.Drawing.Size(135, 42)
        Me.txtHakensakiName1.TabIndex = 61
        Me.txtHakensakiName1.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'lblNo3
        '
        Me.lblNo3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo3.Location = New System.Drawing.Point(446, 1216)
        Me.lblNo3.Name = "lblNo3"
        Me.lblNo3.Size = New System.Drawing.Size(24, 16)
        Me.lblNo3.TabIndex = 1268
        Me.lblNo3.Text = "③"
        '
        'lblNo2
        '
        Me.lblNo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo2.Location = New System.Drawing.Point(315, 1216)
        Me.lblNo2.Name = "lblNo2"
        Me.lblNo2.Size = New System.Drawing.Size(24, 16)
        Me.lblNo2.TabIndex = 1267
        Me.lblNo2.Text = "②"
        '
        'lblNo1
        '
        Me.lblNo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo1.Location = New System.Drawing.Point(288, 615)
        Me.lblNo1.Name = "lblNo1"
        Me.lblNo1.Size = New System.Drawing.Size(24, 16)
        Me.lblNo1.TabIndex = 1266
        Me.lblNo1.Text = "①"
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        Me.JalnorexLine40.Location = New System.Drawing.Point(580, 686)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(143, 1)
        Me.JalnorexLine40.TabIndex = 1225
        Me.JalnorexLine40.TabStop = False
        '
        'txtHakenmotoShiharaiTotal
        '
        Me.txtHakenmotoShiharaiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHakenmotoShiharaiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoShiharaiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtHakenmotoShiharaiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHakenmotoShiharaiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHakenmotoShiharaiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHakenmotoShiharaiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoShiharaiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoShiharaiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHakenmotoShiharaiTotal.Location = New System.Drawing.Point(336, 613)
        Me.txtHakenmotoShiharaiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakenmotoShiharaiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakenmotoShiharaiTotal.Name = "txtHakenmotoShiharaiTotal"
        Me.txtHakenmotoShiharaiTotal.ReadOnly = True
        Me.txtHakenmotoShiharaiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakenmotoShiharaiTotal.Size = New System.Drawing.Size(128, 21)
        Me.txtHakenmotoShiharaiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoShiharaiTotal.TabIndex = 0
        Me.txtHakenmotoShiharaiTotal.TabStop = False
        Me.txtHakenmotoShiharaiTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoShiharaiTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoShiharaiTotal.Value = Nothing
        '
        'txtHakensakiRodoHoshuKyuyoTotal
        '
        Me.txtHakensakiRodoHoshuKyuyoTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHakensakiRodoHoshuKyuyoTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoHoshuKyuyoTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtHakensakiRodoHoshuKyuyoTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHakensakiRodoHoshuKyuyoTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHakensakiRodoHoshuKyuyoTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHakensakiRodoHoshuKyuyoTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoHoshuKyuyoTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoHoshuKyuyoTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHakensakiRodoHoshuKyuyoTotal.Location = New System.Drawing.Point(315, 1238)
        Me.txtHakensakiRodoHoshuKyuyoTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakensakiRodoHoshuKyuyoTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakensakiRodoHoshuKyuyoTotal.Name = "txtHakensakiRodoHoshuKyuyoTotal"
        Me.txtHakensakiRodoHoshuKyuyoTotal.ReadOnly = True
        Me.txtHakensakiRodoHoshuKyuyoTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiRodoHoshuKyuyoTotal.Size = New System.Drawing.Size(128, 21)
        Me.txtHakensakiRodoHoshuKyuyoTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoHoshuKyuyoTotal.TabIndex = 0
        Me.txtHakensakiRodoHoshuKyuyoTotal.TabStop = False
        Me.txtHakensakiRodoHoshuKyuyoTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoHoshuKyuyoTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiRodoHoshuKyuyoTotal.Value = Nothing
        '
        'txtHakensakiShiharaiGakuTotal
        '
        Me.txtHakensakiShiharaiGakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHakensakiShiharaiGakuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiShiharaiGakuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtHakensakiShiharaiGakuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHakensakiShiharaiGakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHakensakiShiharaiGakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtHakensakiShiharaiGakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiShiharaiGakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiShiharaiGakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtHakensakiShiharaiGakuTotal.Location = New System.Drawing.Point(448, 1238)
        Me.txtHakensakiShiharaiGakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakensakiShiharaiGakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakensakiShiharaiGakuTotal.Name = "txtHakensakiShiharaiGakuTotal"
        Me.txtHakensakiShiharaiGakuTotal.ReadOnly = True
        Me.txtHakensakiShiharaiGakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHakensakiShiharaiGakuTotal.Size = New System.Drawing.Size(128, 21)
        Me.txtHakensakiShiharaiGakuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiShiharaiGakuTotal.TabIndex = 0
        Me.txtHakensakiShiharaiGakuTotal.TabStop = False
        Me.txtHakensakiShiharaiGakuTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiShiharaiGakuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiShiharaiGakuTotal.Value = Nothing
        '
        'lblHakensakiShiharaiEn
        '
        Appearance11.TextHAlignAsString = "Right"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblHakensakiShiharaiEn.Appearance = Appearance11
        Me.lblHakensakiShiharaiEn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    End Sub

End Class
