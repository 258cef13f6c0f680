Imports Jalnorex.Pap05.Framework.UI.Helper
Imports Jalnorex.Pap05.Hts.Common2.UI
Imports Jalnorex.Pap05.Framework.UI.Event
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Helper

Partial Public Class frmHtsY06x04x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region "Componenets Designer"

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()

        Dim appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.Location = New System.Drawing.Point(174, 124)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1, 205)
        Me.JalnorexLine43.TabIndex = 42
        Me.JalnorexLine43.TabStop = False
        '
        'lblYMD
        '
        appearance41.TextVAlignAsString = "Middle"
        Me.lblYMD.Appearance = appearance41
        Me.lblYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYMD.JustifyFull = True
        Me.lblYMD.Location = New System.Drawing.Point(92, 170)
        Me.lblYMD.Name = "lblYMD"
        Me.lblYMD.Size = New System.Drawing.Size(72, 13)
        Me.lblYMD.TabIndex = 296
        Me.lblYMD.Text = "年月日"
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine32.Location = New System.Drawing.Point(92, 3)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 89)
        Me.JalnorexLine32.TabIndex = 14
        Me.JalnorexLine32.TabStop = False
        '
        'lblKuikinaiJimusho3
        '
        Me.lblKuikinaiJimusho3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuikinaiJimusho3.JustifyFull = True
        Me.lblKuikinaiJimusho3.Location = New System.Drawing.Point(1, 59)
        Me.lblKuikinaiJimusho3.Name = "lblKuikinaiJimusho3"
        Me.lblKuikinaiJimusho3.Size = New System.Drawing.Size(92, 16)
        Me.lblKuikinaiJimusho3.TabIndex = 295
        Me.lblKuikinaiJimusho3.Text = "従たる事務所等"
        '
        'lblKuikinaiJimusho2
        '
        appearance40.TextVAlignAsString = "Middle"
        Me.lblKuikinaiJimusho2.Appearance = appearance40
        Me.lblKuikinaiJimusho2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuikinaiJimusho2.JustifyFull = True
        Me.lblKuikinaiJimusho2.Location = New System.Drawing.Point(1, 39)
        Me.lblKuikinaiJimusho2.Name = "lblKuikinaiJimusho2"
        Me.lblKuikinaiJimusho2.Size = New System.Drawing.Size(92, 16)
        Me.lblKuikinaiJimusho2.TabIndex = 294
        Me.lblKuikinaiJimusho2.Text = "区域内における"
        '
        'lblIdoAddress
        '
        appearance39.TextHAlignAsString = "Center"
        appearance39.TextVAlignAsString = "Middle"
        Me.lblIdoAddress.Appearance = appearance39
        Me.lblIdoAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIdoAddress.JustifyFull = True
        Me.lblIdoAddress.Location = New System.Drawing.Point(272, 139)
        Me.lblIdoAddress.Name = "lblIdoAddress"
        Me.lblIdoAddress.Size = New System.Drawing.Size(120, 15)
        Me.lblIdoAddress.TabIndex = 290
        Me.lblIdoAddress.Text = "所在地"
        '
        'lblIdoMeisho
        '
        appearance38.TextHAlignAsString = "Center"
        appearance38.TextVAlignAsString = "Middle"
        Me.lblIdoMeisho.Appearance = appearance38
        Me.lblIdoMeisho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIdoMeisho.JustifyFull = True
        Me.lblIdoMeisho.Location = New System.Drawing.Point(182, 139)
        Me.lblIdoMeisho.Name = "lblIdoMeisho"
        Me.lblIdoMeisho.Size = New System.Drawing.Size(74, 15)
        Me.lblIdoMeisho.TabIndex = 289
        Me.lblIdoMeisho.Text = "名称"
        '
        'lblIdoYMD
        '
        appearance34.TextHAlignAsString = "Center"
        appearance34.TextVAlignAsString = "Middle"
        Me.lblIdoYMD.Appearance = appearance34
        Me.lblIdoYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIdoYMD.JustifyFull = True
        Me.lblIdoYMD.Location = New System.Drawing.Point(58, 139)
        Me.lblIdoYMD.Name = "lblIdoYMD"
        Me.lblIdoYMD.Size = New System.Drawing.Size(109, 15)
        Me.lblIdoYMD.TabIndex = 288
        Me.lblIdoYMD.Text = "異動の年月日"
        '
        'lblBiko
        '
        appearance35.TextHAlignAsString = "Center"
        appearance35.TextVAlignAsString = "Middle"
        Me.lblBiko.Appearance = appearance35
        Me.lblBiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBiko.Location = New System.Drawing.Point(9, 1018)
        Me.lblBiko.Name = "lblBiko"
        Me.lblBiko.Size = New System.Drawing.Size(15, 46)
        Me.lblBiko.TabIndex = 287
        Me.lblBiko.Text = "備　考"
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine81.Location = New System.Drawing.Point(32, 1011)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(1, 70)
        Me.JalnorexLine81.TabIndex = 286
        Me.JalnorexLine81.TabStop = False
        '
        'lblKintowariGaku2
        '
        appearance44.TextHAlignAsString = "Center"
        appearance44.TextVAlignAsString = "Middle"
        Me.lblKintowariGaku2.Appearance = appearance44
        Me.lblKintowariGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintowariGaku2.JustifyFull = True
        Me.lblKintowariGaku2.Location = New System.Drawing.Point(26, 992)
        Me.lblKintowariGaku2.Name = "lblKintowariGaku2"
        Me.lblKintowariGaku2.Size = New System.Drawing.Size(248, 13)
        Me.lblKintowariGaku2.TabIndex = 285
        Me.lblKintowariGaku2.Text = "①＋②＋③＋④又は⑤＋⑥＋⑦　　　　⑧"
        '
        'lblKintowariGaku1
        '
        appearance43.TextHAlignAsString = "Center"
        appearance43.TextVAlignAsString = "Middle"
        Me.lblKintowariGaku1.Appearance = appearance43
        Me.lblKintowariGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintowariGaku1.JustifyFull = True
        Me.lblKintowariGaku1.Location = New System.Drawing.Point(84, 974)
        Me.lblKintowariGaku1.Name = "lblKintowariGaku1"
        Me.lblKintowariGaku1.Size = New System.Drawing.Size(136, 13)
        Me.lblKintowariGaku1.TabIndex = 284
        Me.lblKintowariGaku1.Text = "納付すべき均等割額"
        '
        'lblTokubesuShichosonBun
        '
        appearance37.TextHAlignAsString = "Center"
        appearance37.TextVAlignAsString = "Middle"
        Me.lblTokubesuShichosonBun.Appearance = appearance37
        Me.lblTokubesuShichosonBun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubesuShichosonBun.Location = New System.Drawing.Point(30, 816)
        Me.lblTokubesuShichosonBun.Name = "lblTokubesuShichosonBun"
        Me.lblTokubesuShichosonBun.Size = New System.Drawing.Size(15, 121)
        Me.lblTokubesuShichosonBun.TabIndex = 283
        Me.lblTokubesuShichosonBun.Text = "特別区∧市町村分∨"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine38.Location = New System.Drawing.Point(24, 395)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(1, 571)
        Me.JalnorexLine38.TabIndex = 37
        Me.JalnorexLine38.TabStop = False
        '
        'txtOtherSpecialUnderKuDown
        '
        Me.txtOtherSpecialUnderKuDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialUnderKuDown.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtOtherSpecialUnderKuDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialUnderKuDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialUnderKuDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSpecialUnderKuDown.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialUnderKuDown.Location = New System.Drawing.Point(268, 933)
        Me.txtOtherSpecialUnderKuDown.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtOtherSpecialUnderKuDown.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialUnderKuDown.Name = "txtOtherSpecialUnderKuDown"
        Me.txtOtherSpecialUnderKuDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtOtherSpecialUnderKuDown.Size = New System.Drawing.Size(24, 24)
        Me.txtOtherSpecialUnderKuDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialUnderKuDown.TabIndex = 57
        Me.txtOtherSpecialUnderKuDown.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtOtherSpecialUnderKuDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtOtherSpecialUnderKuDown.Value = Nothing
        '
        'txtOtherSpecialUnderKuUp
        '
        Me.txtOtherSpecialUnderKuUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialUnderKuUp.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtOtherSpecialUnderKuUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialUnderKuUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialUnderKuUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSpecialUnderKuUp.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialUnderKuUp.Location = New System.Drawing.Point(268, 889)
        Me.txtOtherSpecialUnderKuUp.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtOtherSpecialUnderKuUp.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialUnderKuUp.Name = "txtOtherSpecialUnderKuUp"
        Me.txtOtherSpecialUnderKuUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtOtherSpecialUnderKuUp.Size = New System.Drawing.Size(24, 24)
        Me.txtOtherSpecialUnderKuUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialUnderKuUp.TabIndex = 54
        Me.txtOtherSpecialUnderKuUp.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtOtherSpecialUnderKuUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtOtherSpecialUnderKuUp.Value = Nothing
        '
        'txtOtherSpecialOverKuDown
        '
        Me.txtOtherSpecialOverKuDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialOverKuDown.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtOtherSpecialOverKuDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialOverKuDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialOverKuDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSpecialOverKuDown.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialOverKuDown.Location = New System.Drawing.Point(268, 845)
        Me.txtOtherSpecialOverKuDown.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtOtherSpecialOverKuDown.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialOverKuDown.Name = "txtOtherSpecialOverKuDown"
        Me.txtOtherSpecialOverKuDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtOtherSpecialOverKuDown.Size = New System.Drawing.Size(24, 24)
        Me.txtOtherSpecialOverKuDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialOverKuDown.TabIndex = 50
        Me.txtOtherSpecialOverKuDown.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtOtherSpecialOverKuDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtOtherSpecialOverKuDown.Value = Nothing
        '
        'txtOtherSpecialOverKuUp
        '
        Me.txtOtherSpecialOverKuUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialOverKuUp.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtOtherSpecialOverKuUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialOverKuUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialOverKuUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSpecialOverKuUp.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialOverKuUp.Location = New System.Drawing.Point(268, 801)
        Me.txtOtherSpecialOverKuUp.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtOtherSpecialOverKuUp.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialOverKuUp.Name = "txtOtherSpecialOverKuUp"
        Me.txtOtherSpecialOverKuUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtOtherSpecialOverKuUp.Size = New System.Drawing.Size(24, 24)
        Me.txtOtherSpecialOverKuUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialOverKuUp.TabIndex = 47
        Me.txtOtherSpecialOverKuUp.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtOtherSpecialOverKuUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtOtherSpecialOverKuUp.Value = Nothing
        '
        'txtOtherSpecialUnderTsukiDown
        '
        Me.txtOtherSpecialUnderTsukiDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialUnderTsukiDown.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtOtherSpecialUnderTsukiDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialUnderTsukiDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialUnderTsukiDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSpecialUnderTsukiDown.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialUnderTsukiDown.Location = New System.Drawing.Point(235, 933)
        Me.txtOtherSpecialUnderTsukiDown.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtOtherSpecialUnderTsukiDown.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialUnderTsukiDown.Name = "txtOtherSpecialUnderTsukiDown"
        Me.txtOtherSpecialUnderTsukiDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtOtherSpecialUnderTsukiDown.Size = New System.Drawing.Size(24, 24)
        Me.txtOtherSpecialUnderTsukiDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialUnderTsukiDown.TabIndex = 56
        Me.txtOtherSpecialUnderTsukiDown.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtOtherSpecialUnderTsukiDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtOtherSpecialUnderTsukiDown.Value = Nothing
        '
        'txtOtherSpecialUnderTsukiUp
        '
        Me.txtOtherSpecialUnderTsukiUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialUnderTsukiUp.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtOtherSpecialUnderTsukiUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialUnderTsukiUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialUnderTsukiUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSpecialUnderTsukiUp.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialUnderTsukiUp.Location = New System.Drawing.Point(235, 889)
        Me.txtOtherSpecialUnderTsukiUp.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtOtherSpecialUnderTsukiUp.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialUnderTsukiUp.Name = "txtOtherSpecialUnderTsukiUp"
        Me.txtOtherSpecialUnderTsukiUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtOtherSpecialUnderTsukiUp.Size = New System.Drawing.Size(24, 24)
        Me.txtOtherSpecialUnderTsukiUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialUnderTsukiUp.TabIndex = 53
        Me.txtOtherSpecialUnderTsukiUp.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtOtherSpecialUnderTsukiUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtOtherSpecialUnderTsukiUp.Value = Nothing
        '
        'txtOtherSpecialOverTsukiDown
        '
        Me.txtOtherSpecialOverTsukiDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialOverTsukiDown.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtOtherSpecialOverTsukiDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialOverTsukiDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialOverTsukiDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSpecialOverTsukiDown.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialOverTsukiDown.Location = New System.Drawing.Point(235, 845)
        Me.txtOtherSpecialOverTsukiDown.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtOtherSpecialOverTsukiDown.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialOverTsukiDown.Name = "txtOtherSpecialOverTsukiDown"
        Me.txtOtherSpecialOverTsukiDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtOtherSpecialOverTsukiDown.Size = New System.Drawing.Size(24, 24)
        Me.txtOtherSpecialOverTsukiDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialOverTsukiDown.TabIndex = 49
        Me.txtOtherSpecialOverTsukiDown.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtOtherSpecialOverTsukiDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtOtherSpecialOverTsukiDown.Value = Nothing
        '
        'txtOtherSpecialOverTsukiUp
        '
        Me.txtOtherSpecialOverTsukiUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialOverTsukiUp.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtOtherSpecialOverTsukiUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialOverTsukiUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialOverTsukiUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSpecialOverTsukiUp.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtOtherSpecialOverTsukiUp.Location = New System.Drawing.Point(235, 801)
        Me.txtOtherSpecialOverTsukiUp.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtOtherSpecialOverTsukiUp.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialOverTsukiUp.Name = "txtOtherSpecialOverTsukiUp"
        Me.txtOtherSpecialOverTsukiUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtOtherSpecialOverTsukiUp.Size = New System.Drawing.Size(24, 24)
        Me.txtOtherSpecialOverTsukiUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialOverTsukiUp.TabIndex = 46
        Me.txtOtherSpecialOverTsukiUp.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtOtherSpecialOverTsukiUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtOtherSpecialOverTsukiUp.Value = Nothing
        '
        'txtOtherDofukenTsuki
        '
        Me.txtOtherDofukenTsuki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherDofukenTsuki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtOtherDofukenTsuki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtOtherDofukenTsuki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherDofukenTsuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherDofukenTsuki.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtOtherDofukenTsuki.Location = New System.Drawing.Point(235, 757)
        Me.txtOtherDofukenTsuki.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtOtherDofukenTsuki.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherDofukenTsuki.Name = "txtOtherDofukenTsuki"
        Me.txtOtherDofukenTsuki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtOtherDofukenTsuki.Size = New System.Drawing.Size(24, 24)
        Me.txtOtherDofukenTsuki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherDofukenTsuki.TabIndex = 43
        Me.txtOtherDofukenTsuki.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtOtherDofukenTsuki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtOtherDofukenTsuki.Value = Nothing
        '
        'lblOtherDofuken
        '
        appearance45.TextHAlignAsString = "Center"
        appearance45.TextVAlignAsString = "Middle"
        Me.lblOtherDofuken.Appearance = appearance45
        Me.lblOtherDofuken.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherDofuken.JustifyFull = True
        Me.lblOtherDofuken.Location = New System.Drawing.Point(32, 762)
        Me.lblOtherDofuken.Name = "lblOtherDofuken"
        Me.lblOtherDofuken.Size = New System.Drawing.Size(104, 14)
        Me.lblOtherDofuken.TabIndex = 264
        Me.lblOtherDofuken.Text = "道府県分⑤"
        '
        'lblOtherSpecialUnder
        '
        appearance36.TextVAlignAsString = "Middle"
        Me.lblOtherSpecialUnder.Appearance = appearance36
        Me.lblOtherSpecialUnder.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSpecialUnder.Location = New System.Drawing.Point(61, 896)
        Me.lblOtherSpecialUnder.Name = "lblOtherSpecialUnder"
        Me.lblOtherSpecialUnder.Size = New System.Drawing.Size(68, 53)
        Me.lblOtherSpecialUnder.TabIndex = 263
        Me.lblOtherSpecialUnder.Text = "事務所等の従業者数　50人以下⑦"
        '
        'lblOtherSpecialOver
        '
        appearance46.TextVAlignAsString = "Middle"
        Me.lblOtherSpecialOver.Appearance = appearance46
        Me.lblOtherSpecialOver.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSpecialOver.Location = New System.Drawing.Point(61, 808)
        Me.lblOtherSpecialOver.Name = "lblOtherSpecialOver"
        Me.lblOtherSpecialOver.Size = New System.Drawing.Size(68, 53)
        Me.lblOtherSpecialOver.TabIndex = 262
        Me.lblOtherSpecialOver.Text = "事務所等の従業者数　50人超　⑥"
        '
        'lblTokubetsuAndShichoson
        '
        appearance47.TextHAlignAsString = "Center"
        appearance47.TextVAlignAsString = "Middle"
        Me.lblTokubetsuAndShichoson.Appearance = appearance47
        Me.lblTokubetsuAndShichoson.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuAndShichoson.Location = New System.Drawing.Point(6, 747)
        Me.lblTokubetsuAndShichoson.Name = "lblTokubetsuAndShichoson"
        Me.lblTokubetsuAndShichoson.Size = New System.Drawing.Size(13, 221)
        Me.lblTokubetsuAndShichoson.TabIndex = 261
        Me.lblTokubetsuAndShichoson.Text = "特別区と市町村に事務所等を有する場合"
        '
        'JalnorexLine79
        '
        Me.JalnorexLine79.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine79.Location = New System.Drawing.Point(48, 791)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(1, 175)
        Me.JalnorexLine79.TabIndex = 260
        Me.JalnorexLine79.TabStop = False
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine78.Location = New System.Drawing.Point(0, 1010)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(400, 1)
        Me.JalnorexLine78.TabIndex = 259
        Me.JalnorexLine78.TabStop = False
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine72.Location = New System.Drawing.Point(231, 922)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(170, 1)
        Me.JalnorexLine72.TabIndex = 257
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine71.Location = New System.Drawing.Point(48, 878)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(352, 1)
        Me.JalnorexLine71.TabIndex = 256
        Me.JalnorexLine71.TabStop = False
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine70.Location = New System.Drawing.Point(231, 834)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(170, 1)
        Me.JalnorexLine70.TabIndex = 255
        Me.JalnorexLine70.TabStop = False
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine69.Location = New System.Drawing.Point(24, 790)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(376, 1)
        Me.JalnorexLine69.TabIndex = 254
        Me.JalnorexLine69.TabStop = False
        '
        'txtSpecialJuUnderKuDown
        '
        Me.txtSpecialJuUnderKuDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuUnderKuDown.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
    End Sub


#End Region

End Class
