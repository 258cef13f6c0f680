Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI
Partial Public Class frmHtsB05x01
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'コンポーネント トレイを使用して変更できます。 
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtRiekiSashihikiGokei1
        '
        Me.txtRiekiSashihikiGokei1.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtRiekiSashihikiGokei1.Name = "txtRiekiSashihikiGokei1"
        Me.txtRiekiSashihikiGokei1.ReadOnly = True
        Me.txtRiekiSashihikiGokei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiSashihikiGokei1.Size = New System.Drawing.Size(115, 21)
        Me.txtRiekiSashihikiGokei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtRiekiSashihikiGokei1.TabIndex = 15
        Me.txtRiekiSashihikiGokei1.TabStop = False
        Me.txtRiekiSashihikiGokei1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtRiekiSashihikiGokei1.Value = Nothing
        '
        'txtRiekiSashihikiGokei2
        '
        Me.txtRiekiSashihikiGokei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiSashihikiGokei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiSashihikiGokei2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRiekiSashihikiGokei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRiekiSashihikiGokei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiSashihikiGokei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtRiekiSashihikiGokei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtRiekiSashihikiGokei2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtRiekiSashihikiGokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtRiekiSashihikiGokei2.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtRiekiSashihikiGokei2.Location = New System.Drawing.Point(380, 381)
        Me.txtRiekiSashihikiGokei2.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtRiekiSashihikiGokei2.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtRiekiSashihikiGokei2.Name = "txtRiekiSashihikiGokei2"
        Me.txtRiekiSashihikiGokei2.ReadOnly = True
        Me.txtRiekiSashihikiGokei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiSashihikiGokei2.Size = New System.Drawing.Size(115, 21)
        Me.txtRiekiSashihikiGokei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtRiekiSashihikiGokei2.TabIndex = 16
        Me.txtRiekiSashihikiGokei2.TabStop = False
        Me.txtRiekiSashihikiGokei2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtRiekiSashihikiGokei2.Value = Nothing
        '
        'txtRiekiSashihikiGokei3
        '
        Me.txtRiekiSashihikiGokei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiSashihikiGokei3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiSashihikiGokei3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRiekiSashihikiGokei3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRiekiSashihikiGokei3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiSashihikiGokei3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtRiekiSashihikiGokei3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtRiekiSashihikiGokei3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtRiekiSashihikiGokei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtRiekiSashihikiGokei3.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtRiekiSashihikiGokei3.Location = New System.Drawing.Point(531, 381)
        Me.txtRiekiSashihikiGokei3.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtRiekiSashihikiGokei3.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtRiekiSashihikiGokei3.Name = "txtRiekiSashihikiGokei3"
        Me.txtRiekiSashihikiGokei3.ReadOnly = True
        Me.txtRiekiSashihikiGokei3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiSashihikiGokei3.Size = New System.Drawing.Size(115, 21)
        Me.txtRiekiSashihikiGokei3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtRiekiSashihikiGokei3.TabIndex = 17
        Me.txtRiekiSashihikiGokei3.TabStop = False
        Me.txtRiekiSashihikiGokei3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtRiekiSashihikiGokei3.Value = Nothing
        '
        'txtRiekiSashihikiGokei4
        '
        Me.txtRiekiSashihikiGokei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiSashihikiGokei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiSashihikiGokei4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRiekiSashihikiGokei4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRiekiSashihikiGokei4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiSashihikiGokei4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtRiekiSashihikiGokei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtRiekiSashihikiGokei4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtRiekiSashihikiGokei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtRiekiSashihikiGokei4.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtRiekiSashihikiGokei4.Location = New System.Drawing.Point(680, 381)
        Me.txtRiekiSashihikiGokei4.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtRiekiSashihikiGokei4.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtRiekiSashihikiGokei4.Name = "txtRiekiSashihikiGokei4"
        Me.txtRiekiSashihikiGokei4.ReadOnly = True
        Me.txtRiekiSashihikiGokei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRiekiSashihikiGokei4.Size = New System.Drawing.Size(115, 21)
        Me.txtRiekiSashihikiGokei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtRiekiSashihikiGokei4.TabIndex = 18
        Me.txtRiekiSashihikiGokei4.TabStop = False
        Me.txtRiekiSashihikiGokei4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtRiekiSashihikiGokei4.Value = Nothing
        '
        'lblMinoHojinChukan
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblMinoHojinChukan.Appearance = Appearance18
        Me.lblMinoHojinChukan.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinoHojinChukan.JustifyFull = True
        Me.lblMinoHojinChukan.Location = New System.Drawing.Point(506, 87)
        Me.lblMinoHojinChukan.Name = "lblMinoHojinChukan"
        Me.lblMinoHojinChukan.Size = New System.Drawing.Size(25, 17)
        Me.lblMinoHojinChukan.TabIndex = 638
        Me.lblMinoHojinChukan.Text = "中間"
        '
        'pnlShihonTsumitateKeisanMeisaisho
        '
        Me.pnlShihonTsumitateKeisanMeisaisho.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonShusshikin4)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine35)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblShihon4)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblShihon3)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblShihon2)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblShihon1)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonShusshikin3)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonShusshikin2)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonShusshikin1)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine33)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblNo36)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine44)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine37)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblShihonShusshikin)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine48)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonSashihikiGokei1)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.RowNumberLabel35)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblShihonSashihikiGokei)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine45)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.RowNumberLabel34)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.RowNumberLabel33)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.RowNumberLabel32)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblShihonJyunbikin)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblSassihikiKishuShihonTsumitate2)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblSassihikiKishuShihonTsumitate1)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblKbn2)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblKishuShihonTsumitate2)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblKishuShihonTsumitate1)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblEn6)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblEn7)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblTokiZogen2)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblGen2)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblEn8)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblZou2)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblEn9)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.lblsubTitle2)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine31)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine34)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine36)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine38)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine39)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine40)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine41)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine42)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.JalnorexLine43)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonJyunbikin1)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonJyunbikin2)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonJyunbikin3)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonJyunbikin4)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtKbnSpaceName25)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtKbnSpace25Kin1)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtKbnSpace25Kin2)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtKbnSpace25Kin3)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtKbnSpace25Kin4)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtKbnSpaceName26)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtKbnSpace26Kin1)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtKbnSpace26Kin2)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtKbnSpace26Kin3)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtKbnSpace26Kin4)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonSashihikiGokei2)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonSashihikiGokei3)
        Me.pnlShihonTsumitateKeisanMeisaisho.Controls.Add(Me.txtShihonSashihikiGokei4)
        Me.pnlShihonTsumitateKeisanMeisaisho.Location = New System.Drawing.Point(0, 770)
        Me.pnlShihonTsumitateKeisanMeisaisho.Name = "pnlShihonTsumitateKeisanMeisaisho"
        Me.pnlShihonTsumitateKeisanMeisaisho.Size = New System.Drawing.Size(804, 290)
        Me.pnlShihonTsumitateKeisanMeisaisho.TabIndex = 3
        '
        'txtShihonShusshikin4
        '
        Me.txtShihonShusshikin4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShihonShusshikin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonShusshikin4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShihonShusshikin4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonShusshikin4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShihonShusshikin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonShusshikin4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtShihonShusshikin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtShihonShusshikin4.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonShusshikin4.Location = New System.Drawing.Point(612, 115)
        Me.txtShihonShusshikin4.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonShusshikin4.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonShusshikin4.Name = "txtShihonShusshikin4"
        Me.txtShihonShusshikin4.ReadOnly = True
        Me.txtShihonShusshikin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShihonShusshikin4.Size = New System.Drawing.Size(145, 21)
        Me.txtShihonShusshikin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtShihonShusshikin4.TabIndex = 3
        Me.txtShihonShusshikin4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShihonShusshikin4.Value = Nothing
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = CType(1, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine35.Location = New System.Drawing.Point(2, 99)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(800, 1)
        Me.JalnorexLine35.TabIndex = 617
        Me.JalnorexLine35.TabStop = False
        '
        'lblShihon4
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblShihon4.Appearance = Appearance17
        Me.lblShihon4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihon4.Location = New System.Drawing.Point(569, 83)
        Me.lblShihon4.Name = "lblShihon4"
        Me.lblShihon4.Size = New System.Drawing.Size(232, 16)
        Me.lblShihon4.TabIndex = 127
        Me.lblShihon4.Text = "④"
        '
        'lblShihon3
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblShihon3.Appearance = Appearance16
        Me.lblShihon3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihon3.Location = New System.Drawing.Point(449, 83)
        Me.lblShihon3.Name = "lblShihon3"
        Me.lblShihon3.Size = New System.Drawing.Size(118, 16)
        Me.lblShihon3.TabIndex = 125
        Me.lblShihon3.Text = "③"
        '
        'lblShihon2
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblShihon2.Appearance = Appearance15
        Me.lblShihon2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihon2.Location = New System.Drawing.Point(329, 83)
        Me.lblShihon2.Name = "lblShihon2"
        Me.lblShihon2.Size = New System.Drawing.Size(118, 16)
        Me.lblShihon2.TabIndex = 123
        Me.lblShihon2.Text = "②"
        '
        'lblShihon1
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblShihon1.Appearance = Appearance29
        Me.lblShihon1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihon1.Location = New System.Drawing.Point(209, 83)
        Me.lblShihon1.Name = "lblShihon1"
        Me.lblShihon1.Size = New System.Drawing.Size(118, 16)
        Me.lblShihon1.TabIndex = 121
        Me.lblShihon1.Text = "①"
        '
        'txtShihonShusshikin3
        '
        Me.txtShihonShusshikin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonShusshikin3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShihonShusshikin3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonShusshikin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonShusshikin3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtShihonShusshikin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonShusshikin3.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonShusshikin3.Location = New System.Drawing.Point(451, 115)
        Me.txtShihonShusshikin3.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonShusshikin3.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonShusshikin3.Name = "txtShihonShusshikin3"
        Me.txtShihonShusshikin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShihonShusshikin3.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonShusshikin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtShihonShusshikin3.TabIndex = 2
        Me.txtShihonShusshikin3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtShihonShusshikin3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShihonShusshikin3.Value = Nothing
        '
        'txtShihonShusshikin2
        '
        Me.txtShihonShusshikin2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonShusshikin2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShihonShusshikin2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonShusshikin2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonShusshikin2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtShihonShusshikin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonShusshikin2.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonShusshikin2.Location = New System.Drawing.Point(331, 115)
        Me.txtShihonShusshikin2.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonShusshikin2.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonShusshikin2.Name = "txtShihonShusshikin2"
        Me.txtShihonShusshikin2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShihonShusshikin2.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonShusshikin2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtShihonShusshikin2.TabIndex = 1
        Me.txtShihonShusshikin2.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtShihonShusshikin2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShihonShusshikin2.Value = Nothing
        '
        'txtShihonShusshikin1
        '
        Me.txtShihonShusshikin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonShusshikin1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShihonShusshikin1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonShusshikin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonShusshikin1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtShihonShusshikin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonShusshikin1.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonShusshikin1.Location = New System.Drawing.Point(211, 115)
        Me.txtShihonShusshikin1.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonShusshikin1.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonShusshikin1.Name = "txtShihonShusshikin1"
        Me.txtShihonShusshikin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShihonShusshikin1.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonShusshikin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtShihonShusshikin1.TabIndex = 0
        Me.txtShihonShusshikin1.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtShihonShusshikin1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShihonShusshikin1.Value = Nothing
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = CType(1, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine33.Location = New System.Drawing.Point(2, 250)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(800, 1)
        Me.JalnorexLine33.TabIndex = 623
        Me.JalnorexLine33.TabStop = False
        '
        'lblNo36
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblNo36.Appearance = Appearance31
        Me.lblNo36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo36.Location = New System.Drawing.Point(189, 250)
        Me.lblNo36.Name = "lblNo36"
        Me.lblNo36.Size = New System.Drawing.Size(19, 36)
        Me.lblNo36.TabIndex = 629
        Me.lblNo36.Text = "36"
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = CType(1, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine44.Location = New System.Drawing.Point(2, 212)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(800, 1)
        Me.JalnorexLine44.TabIndex = 625
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = CType(1, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine37.Location = New System.Drawing.Point(2, 175)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(800, 1)
        Me.JalnorexLine37.TabIndex = 624
        Me.JalnorexLine37.TabStop = False
        '
        'lblShihonShusshikin
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblShihonShusshikin.Appearance = Appearance30
        Me.lblShihonShusshikin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonShusshikin.JustifyFull = True
        Me.lblShihonShusshikin.JustifyPaddingLeft = 5
        Me.lblShihonShusshikin.JustifyPaddingRight = 5
        Me.lblShihonShusshikin.Location = New System.Drawing.Point(3, 103)
        Me.lblShihonShusshikin.Name = "lblShihonShusshikin"
        Me.lblShihonShusshikin.Size = New System.Drawing.Size(182, 37)
        Me.lblShihonShusshikin.TabIndex = 628
        Me.lblShihonShusshikin.Text = "資本金又は出資金"
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = CType(1, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine48.Location = New System.Drawing.Point(2, 144)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(800, 1)
        Me.JalnorexLine48.TabIndex = 627
        Me.JalnorexLine48.TabStop = False
        '
        'txtShihonSashihikiGokei1
        '
        Me.txtShihonSashihikiGokei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonSashihikiGokei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonSashihikiGokei1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShihonSashihikiGokei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonSashihikiGokei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonSashihikiGokei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShihonSashihikiGokei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonSashihikiGokei1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtShihonSashihikiGokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonSashihikiGokei1.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonSashihikiGokei1.Location = New System.Drawing.Point(211, 258)
        Me.txtShihonSashihikiGokei1.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonSashihikiGokei1.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonSashihikiGokei1.Name = "txtShihonSashihikiGokei1"
        Me.txtShihonSashihikiGokei1.ReadOnly = True
        Me.txtShihonSashihikiGokei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShihonSashihikiGokei1.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonSashihikiGokei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtShihonSashihikiGokei1.TabIndex = 14
        Me.txtShihonSashihikiGokei1.TabStop = False
        Me.txtShihonSashihikiGokei1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShihonSashihikiGokei1.Value = Nothing
        '
        'RowNumberLabel35
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.RowNumberLabel35.Appearance = Appearance14
        Me.RowNumberLabel35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel35.Location = New System.Drawing.Point(189, 213)
        Me.RowNumberLabel35.Name = "lblNo35"
        Me.RowNumberLabel35.Size = New System.Drawing.Size(19, 36)
        Me.RowNumberLabel35.TabIndex = 536
    End Sub

End Class
