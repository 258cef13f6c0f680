Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsIryoHojinShotoku
    Inherits frmHtsTreePageBase

#Region "Windows Form Designer generated code"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtShakaiHokenKokkaKomuinKyosaiKumiai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShakaiHokenKokkaKomuinKyosaiKumiai.Size = New System.Drawing.Size(126, 20)
        Me.txtShakaiHokenKokkaKomuinKyosaiKumiai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtShakaiHokenKokkaKomuinKyosaiKumiai.TabIndex = 15
        Me.txtShakaiHokenKokkaKomuinKyosaiKumiai.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShakaiHokenKokkaKomuinKyosaiKumiai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShakaiHokenKokkaKomuinKyosaiKumiai.Value = Nothing
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine40.Location = New System.Drawing.Point(25, 142)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine40.TabIndex = 2489
        Me.JalnorexLine40.TabStop = False
        '
        'lblShakaiHokenSeninHoken
        '
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenSeninHoken.Appearance = Appearance51
        Me.lblShakaiHokenSeninHoken.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenSeninHoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenSeninHoken.JustifyFull = True
        Me.lblShakaiHokenSeninHoken.Location = New System.Drawing.Point(29, 117)
        Me.lblShakaiHokenSeninHoken.Name = "lblShakaiHokenSeninHoken"
        Me.lblShakaiHokenSeninHoken.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenSeninHoken.TabIndex = 2488
        Me.lblShakaiHokenSeninHoken.Text = "船員保険法"
        '
        'txtShakaiHokenSeninHoken
        '
        Me.txtShakaiHokenSeninHoken.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShakaiHokenSeninHoken.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtShakaiHokenSeninHoken.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenSeninHoken.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtShakaiHokenSeninHoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShakaiHokenSeninHoken.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenSeninHoken.Location = New System.Drawing.Point(277, 115)
        Me.txtShakaiHokenSeninHoken.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShakaiHokenSeninHoken.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShakaiHokenSeninHoken.Name = "txtShakaiHokenSeninHoken"
        Me.txtShakaiHokenSeninHoken.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShakaiHokenSeninHoken.Size = New System.Drawing.Size(126, 20)
        Me.txtShakaiHokenSeninHoken.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtShakaiHokenSeninHoken.TabIndex = 14
        Me.txtShakaiHokenSeninHoken.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShakaiHokenSeninHoken.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShakaiHokenSeninHoken.Value = Nothing
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine41.Location = New System.Drawing.Point(25, 107)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine41.TabIndex = 2486
        Me.JalnorexLine41.TabStop = False
        '
        'lblShakaiHokenKoreishaIryoKakuho1
        '
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenKoreishaIryoKakuho1.Appearance = Appearance52
        Me.lblShakaiHokenKoreishaIryoKakuho1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenKoreishaIryoKakuho1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenKoreishaIryoKakuho1.JustifyFull = True
        Me.lblShakaiHokenKoreishaIryoKakuho1.Location = New System.Drawing.Point(29, 75)
        Me.lblShakaiHokenKoreishaIryoKakuho1.Name = "lblShakaiHokenKoreishaIryoKakuho1"
        Me.lblShakaiHokenKoreishaIryoKakuho1.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenKoreishaIryoKakuho1.TabIndex = 2485
        Me.lblShakaiHokenKoreishaIryoKakuho1.Text = "高齢者の医療の"
        '
        'txtShakaiHokenKoreishaIryoKakuho
        '
        Me.txtShakaiHokenKoreishaIryoKakuho.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShakaiHokenKoreishaIryoKakuho.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtShakaiHokenKoreishaIryoKakuho.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenKoreishaIryoKakuho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtShakaiHokenKoreishaIryoKakuho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShakaiHokenKoreishaIryoKakuho.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenKoreishaIryoKakuho.Location = New System.Drawing.Point(277, 80)
        Me.txtShakaiHokenKoreishaIryoKakuho.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShakaiHokenKoreishaIryoKakuho.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShakaiHokenKoreishaIryoKakuho.Name = "txtShakaiHokenKoreishaIryoKakuho"
        Me.txtShakaiHokenKoreishaIryoKakuho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShakaiHokenKoreishaIryoKakuho.Size = New System.Drawing.Size(126, 20)
        Me.txtShakaiHokenKoreishaIryoKakuho.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtShakaiHokenKoreishaIryoKakuho.TabIndex = 13
        Me.txtShakaiHokenKoreishaIryoKakuho.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShakaiHokenKoreishaIryoKakuho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShakaiHokenKoreishaIryoKakuho.Value = Nothing
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine42.Location = New System.Drawing.Point(25, 37)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine42.TabIndex = 2483
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine43.Location = New System.Drawing.Point(25, 72)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine43.TabIndex = 2482
        Me.JalnorexLine43.TabStop = False
        '
        'lblShakaiHokenKokuminKenkoHoken
        '
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenKokuminKenkoHoken.Appearance = Appearance53
        Me.lblShakaiHokenKokuminKenkoHoken.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenKokuminKenkoHoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenKokuminKenkoHoken.JustifyFull = True
        Me.lblShakaiHokenKokuminKenkoHoken.Location = New System.Drawing.Point(29, 47)
        Me.lblShakaiHokenKokuminKenkoHoken.Name = "lblShakaiHokenKokuminKenkoHoken"
        Me.lblShakaiHokenKokuminKenkoHoken.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenKokuminKenkoHoken.TabIndex = 2481
        Me.lblShakaiHokenKokuminKenkoHoken.Text = "国民健康保険法"
        '
        'lblShakaiHokenKenkoHoken
        '
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblShakaiHokenKenkoHoken.Appearance = Appearance54
        Me.lblShakaiHokenKenkoHoken.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaiHokenKenkoHoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaiHokenKenkoHoken.JustifyFull = True
        Me.lblShakaiHokenKenkoHoken.Location = New System.Drawing.Point(29, 12)
        Me.lblShakaiHokenKenkoHoken.Name = "lblShakaiHokenKenkoHoken"
        Me.lblShakaiHokenKenkoHoken.Size = New System.Drawing.Size(238, 16)
        Me.lblShakaiHokenKenkoHoken.TabIndex = 2480
        Me.lblShakaiHokenKenkoHoken.Text = "健康保険法"
        '
        'txtShakaiHokenKokuminKenkoHoken
        '
        Me.txtShakaiHokenKokuminKenkoHoken.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShakaiHokenKokuminKenkoHoken.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtShakaiHokenKokuminKenkoHoken.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenKokuminKenkoHoken.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtShakaiHokenKokuminKenkoHoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShakaiHokenKokuminKenkoHoken.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenKokuminKenkoHoken.Location = New System.Drawing.Point(277, 45)
        Me.txtShakaiHokenKokuminKenkoHoken.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShakaiHokenKokuminKenkoHoken.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShakaiHokenKokuminKenkoHoken.Name = "txtShakaiHokenKokuminKenkoHoken"
        Me.txtShakaiHokenKokuminKenkoHoken.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShakaiHokenKokuminKenkoHoken.Size = New System.Drawing.Size(126, 20)
        Me.txtShakaiHokenKokuminKenkoHoken.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtShakaiHokenKokuminKenkoHoken.TabIndex = 12
        Me.txtShakaiHokenKokuminKenkoHoken.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShakaiHokenKokuminKenkoHoken.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShakaiHokenKokuminKenkoHoken.Value = Nothing
        '
        'txtShakaiHokenKenkoHoken
        '
        Me.txtShakaiHokenKenkoHoken.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShakaiHokenKenkoHoken.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtShakaiHokenKenkoHoken.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenKenkoHoken.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtShakaiHokenKenkoHoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShakaiHokenKenkoHoken.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaiHokenKenkoHoken.Location = New System.Drawing.Point(277, 15)
        Me.txtShakaiHokenKenkoHoken.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShakaiHokenKenkoHoken.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShakaiHokenKenkoHoken.Name = "txtShakaiHokenKenkoHoken"
        Me.txtShakaiHokenKenkoHoken.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShakaiHokenKenkoHoken.Size = New System.Drawing.Size(126, 20)
        Me.txtShakaiHokenKenkoHoken.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtShakaiHokenKenkoHoken.TabIndex = 11
        Me.txtShakaiHokenKenkoHoken.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShakaiHokenKenkoHoken.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShakaiHokenKenkoHoken.Value = Nothing
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine44.Location = New System.Drawing.Point(270, 1)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 808)
        Me.JalnorexLine44.TabIndex = 2477
        Me.JalnorexLine44.TabStop = False
        '
        'lblIryoShunyuKingaku
        '
        Me.lblIryoShunyuKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIryoShunyuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIryoShunyuKingaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIryoShunyuKingaku.IsVertical = True
        Me.lblIryoShunyuKingaku.Location = New System.Drawing.Point(4, 4)
        Me.lblIryoShunyuKingaku.Name = "lblIryoShunyuKingaku"
        Me.lblIryoShunyuKingaku.Size = New System.Drawing.Size(20, 801)
        Me.lblIryoShunyuKingaku.TabIndex = 2453
        Me.lblIryoShunyuKingaku.TabStop = False
        Me.lblIryoShunyuKingaku.Text = "社　会　保　険　分　の　医　療　収　入　金　額"
        Me.lblIryoShunyuKingaku.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine45.LineWidth = 2
        Me.JalnorexLine45.Location = New System.Drawing.Point(2, 807)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(407, 2)
        Me.JalnorexLine45.TabIndex = 2445
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine46.LineWidth = 2
        Me.JalnorexLine46.Location = New System.Drawing.Point(409, 2)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(2, 807)
        Me.JalnorexLine46.TabIndex = 2444
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine47.LineWidth = 2
        Me.JalnorexLine47.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(2, 807)
        Me.JalnorexLine47.TabIndex = 2443
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine48.LineWidth = 2
        Me.JalnorexLine48.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(411, 2)
        Me.JalnorexLine48.TabIndex = 2442
        Me.JalnorexLine48.TabStop = False
        '
        'lblTani1
        '
        Me.lblTani1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblTani1.Appearance = Appearance55
        Me.lblTani1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani1.Location = New System.Drawing.Point(394, 2)
        Me.lblTani1.Name = "lblTani1"
        Me.lblTani1.Size = New System.Drawing.Size(15, 15)
        Me.lblTani1.TabIndex = 2438
        Me.lblTani1.Text = "円"
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine56.Location = New System.Drawing.Point(25, 0)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(1, 808)
        Me.JalnorexLine56.TabIndex = 2263
        Me.JalnorexLine56.TabStop = False
        '
        'pnlRight
        '
        Me.pnlRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlRight.Controls.Add(Me.lblSonotaDenwaShiyoryo2)
        Me.pnlRight.Controls.Add(Me.JalnorexLine54)
        Me.pnlRight.Controls.Add(Me.lblSonotaZigyoBuppinShisanKashitsuke2)
        Me.pnlRight.Controls.Add(Me.txtSoshunyuKingaku)
        Me.pnlRight.Controls.Add(Me.txtSonotaKei)
        Me.pnlRight.Controls.Add(Me.lblSonotaZigyoKei2)
        Me.pnlRight.Controls.Add(Me.lblSonotaZigyoKei1)
        Me.pnlRight.Controls.Add(Me.txtSonotaZigyoKomokumei)
        Me.pnlRight.Controls.Add(Me.lblSonotaZigyoBuppinShisanKashitsuke1)
        Me.pnlRight.Controls.Add(Me.lblSonotaZigyoBuppinShisanKashitsuke3)
        Me.pnlRight.Controls.Add(Me.lblSonotaJigyoShunyuKingaku7)
        Me.pnlRight.Controls.Add(Me.lblSonotaJigyoShunyuKingaku6)
        Me.pnlRight.Controls.Add(Me.lblSonotaJigyoShunyuKingaku5)
        Me.pnlRight.Controls.Add(Me.lblSonotaJigyoShunyuKingaku4)
        Me.pnlRight.Controls.Add(Me.lblSonotaJigyoShunyuKingaku3)
        Me.pnlRight.Controls.Add(Me.JalnorexLine76)
        Me.pnlRight.Controls.Add(Me.JalnorexLine77)
        Me.pnlRight.Controls.Add(Me.JalnorexLine78)
        Me.pnlRight.Controls.Add(Me.JalnorexLine79)
        Me.pnlRight.Controls.Add(Me.JalnorexLine80)
        Me.pnlRight.Controls.Add(Me.JalnorexLine81)
        Me.pnlRight.Controls.Add(Me.lblSonotaJigyoShunyuKingaku2)
        Me.pnlRight.Controls.Add(Me.lblSonotaJigyoShunyuKingaku1)
        Me.pnlRight.Controls.Add(Me.JalnorexLine75)
        Me.pnlRight.Controls.Add(Me.lblSonotaZigyoShohinHanbai)
        Me.pnlRight.Controls.Add(Me.lblSoshunyuKingaku3)
        Me.pnlRight.Controls.Add(Me.lblSoshunyuKingaku2)
        Me.pnlRight.Controls.Add(Me.lblSoshunyuKingaku1)
        Me.pnlRight.Controls.Add(Me.JalnorexLine65)
        Me.pnlRight.Controls.Add(Me.txtSonotaZigyoKei)
        Me.pnlRight.Controls.Add(Me.lblSonotaKei2)
        Me.pnlRight.Controls.Add(Me.txtSonotaKomokumei2)
        Me.pnlRight.Controls.Add(Me.txtSonotaKomokumei1)
        Me.pnlRight.Controls.Add(Me.lblSonotaKenkoShindanJutakuIryo2)
        Me.pnlRight.Controls.Add(Me.JalnorexLine71)
        Me.pnlRight.Controls.Add(Me.txtSonotaZigyoKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine72)
        Me.pnlRight.Controls.Add(Me.txtSonotaZigyoBuppinShisanKashitsuke)
        Me.pnlRight.Controls.Add(Me.JalnorexLine73)
        Me.pnlRight.Controls.Add(Me.txtSonotaZigyoShohinHanbai)
        Me.pnlRight.Controls.Add(Me.JalnorexLine74)
        Me.pnlRight.Controls.Add(Me.lblSonotaKei1)
        Me.pnlRight.Controls.Add(Me.JalnorexLine66)
        Me.pnlRight.Controls.Add(Me.lblSonotaFuzuiShunyu)
        Me.pnlRight.Controls.Add(Me.txtSonotaFuzuiShunyu)
        Me.pnlRight.Controls.Add(Me.JalnorexLine67)
        Me.pnlRight.Controls.Add(Me.txtSonotaKingaku2)
        Me.pnlRight.Controls.Add(Me.JalnorexLine68)
        Me.pnlRight.Controls.Add(Me.txtSonotaKingaku1)
        Me.pnlRight.Controls.Add(Me.JalnorexLine69)
        Me.pnlRight.Controls.Add(Me.lblSonotaSeisanhinHanbai)
        Me.pnlRight.Controls.Add(Me.txtSonotaSeisanhinHanbai)
        Me.pnlRight.Controls.Add(Me.lblSonotaDenwaShiyoryo1)
        Me.pnlRight.Controls.Add(Me.txtSonotaDenwaShiyoryo)
        Me.pnlRight.Controls.Add(Me.JalnorexLine58)
        Me.pnlRight.Controls.Add(Me.lblSonotaRishi)
        Me.pnlRight.Controls.Add(Me.txtSonotaRishi)
        Me.pnlRight.Controls.Add(Me.JalnorexLine61)
        Me.pnlRight.Controls.Add(Me.lblSonotaShokutaku)
        Me.pnlRight.Controls.Add(Me.txtSonotaShokutaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine64)
        Me.pnlRight.Controls.Add(Me.lblSonotaJutakuGiko)
        Me.pnlRight.Controls.Add(Me.txtSonotaJutakuGiko)
        Me.pnlRight.Controls.Add(Me.JalnorexLine60)
        Me.pnlRight.Controls.Add(Me.lblSonotaKenkoShindanShomei)
        Me.pnlRight.Controls.Add(Me.txtSonotaKenkoShindanShomei)
        Me.pnlRight.Controls.Add(Me.JalnorexLine62)
        Me.pnlRight.Controls.Add(Me.lblSonotaKanjaShokujidai)
        Me.pnlRight.Controls.Add(Me.txtSonotaKanjaShokujidai)
        Me.pnlRight.Controls.Add(Me.JalnorexLine57)
        Me.pnlRight.Controls.Add(Me.lblSonotaJimuToriatsukaiTesuryo)
        Me.pnlRight.Controls.Add(Me.txtSonotaJimuToriatsukaiTesuryo)
        Me.pnlRight.Controls.Add(Me.JalnorexLine59)
        Me.pnlRight.Controls.Add(Me.lblSonotaSonotaIryo)
        Me.pnlRight.Controls.Add(Me.txtSonotaSonotaIryo)
        Me.pnlRight.Controls.Add(Me.JalnorexLine52)
        Me.pnlRight.Controls.Add(Me.lblSonotaKenkoShindanJutakuIryo1)
        Me.pnlRight.Controls.Add(Me.txtSonotaKenkoShindanJutakuIryo)
        Me.pnlRight.Controls.Add(Me.JalnorexLine55)
        Me.pnlRight.Controls.Add(Me.lblSonotaNyuinryoSagaku)
        Me.pnlRight.Controls.Add(Me.txtSonotaNyuinryoSagaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine53)
        Me.pnlRight.Controls.Add(Me.lblSonotaJihiShinryo)
        Me.pnlRight.Controls.Add(Me.txtSonotaJihiShinryo)
        Me.pnlRight.Controls.Add(Me.JalnorexLine50)
        Me.pnlRight.Controls.Add(Me.JalnorexLine51)
        Me.pnlRight.Controls.Add(Me.lblSonotaKaigoHoken)
        Me.pnlRight.Controls.Add(Me.lblSonotaRodoshaSaigaiHoshoHoken)
        Me.pnlRight.Controls.Add(Me.txtSonotaKaigoHoken)
        Me.pnlRight.Controls.Add(Me.txtSonotaRodoshaSaigaiHoshoHoken)
        Me.pnlRight.Controls.Add(Me.JalnorexLine49)
        Me.pnlRight.Controls.Add(Me.lblSonotaShunyuKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine28)
        Me.pnlRight.Controls.Add(Me.JalnorexLine29)
        Me.pnlRight.Controls.Add(Me.JalnorexLine30)
        Me.pnlRight.Controls.Add(Me.JalnorexLine31)
        Me.pnlRight.Controls.Add(Me.lblTani2)
        Me.pnlRight.Controls.Add(Me.JalnorexLine35)
        Me.pnlRight.Location = New System.Drawing.Point(409, 380)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(411, 809)
        Me.pnlRight.TabIndex = 3
        '
        'lblSonotaDenwaShiyoryo2
        '
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblSonotaDenwaShiyoryo2.Appearance = Appearance56
        Me.lblSonotaDenwaShiyoryo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaDenwaShiyoryo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaDenwaShiyoryo2.JustifyFull = True
        Me.lblSonotaDenwaShiyoryo2.Location = New System.Drawing.Point(29, 440)
        Me.lblSonotaDenwaShiyoryo2.Name = "lblSonotaDenwaShiyoryo2"
        Me.lblSonotaDenwaShiyoryo2.Size = New System.Drawing.Size(238, 16)
        Me.lblSonotaDenwaShiyoryo2.TabIndex = 2548
        Me.lblSonotaDenwaShiyoryo2.Text = "寝具等使用料収入"
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine54.Location = New System.Drawing.Point(25, 456)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine54.TabIndex = 2520
        Me.JalnorexLine54.TabStop = False
        '
        'lblSonotaZigyoBuppinShisanKashitsuke2
        '
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblSonotaZigyoBuppinShisanKashitsuke2.Appearance = Appearance57
        Me.lblSonotaZigyoBuppinShisanKashitsuke2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaZigyoBuppinShisanKashitsuke2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaZigyoBuppinShisanKashitsuke2.JustifyFull = True
        Me.lblSonotaZigyoBuppinShisanKashitsuke2.Location = New System.Drawing.Point(171, 685)
        Me.lblSonotaZigyoBuppinShisanKashitsuke2.Name = "lblSonotaZigyoBuppinShisanKashitsuke2"
        Me.lblSonotaZigyoBuppinShisanKashitsuke2.Size = New System.Drawing.Size(39, 16)
        Me.lblSonotaZigyoBuppinShisanKashitsuke2.TabIndex = 2591
        Me.lblSonotaZigyoBuppinShisanKashitsuke2.Text = "資産"
        '
        'txtSoshunyuKingaku
        '
        Me.txtSoshunyuKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSoshunyuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSoshunyuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtSoshunyuKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSoshunyuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSoshunyuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtSoshunyuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSoshunyuKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSoshunyuKingaku.Location = New System.Drawing.Point(277, 780)
        Me.txtSoshunyuKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSoshunyuKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSoshunyuKingaku.Name = "txtSoshunyuKingaku"
        Me.txtSoshunyuKingaku.ReadOnly = True
        Me.txtSoshunyuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSoshunyuKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtSoshunyuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtSoshunyuKingaku.TabIndex = 60
        Me.txtSoshunyuKingaku.TabStop = False
        Me.txtSoshunyuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSoshunyuKingaku.Value = Nothing
        '
        'txtSonotaKei
        '
        Me.txtSonotaKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaKei.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtSonotaKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSonotaKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtSonotaKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSonotaKei.Location = New System.Drawing.Point(277, 605)
        Me.txtSonotaKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonotaKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonotaKei.Name = "txtSonotaKei"
        Me.txtSonotaKei.ReadOnly = True
        Me.txtSonotaKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaKei.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtSonotaKei.TabIndex = 54
        Me.txtSonotaKei.TabStop = False
        Me.txtSonotaKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSonotaKei.Value = Nothing
    End Sub

#End Region

End Class
