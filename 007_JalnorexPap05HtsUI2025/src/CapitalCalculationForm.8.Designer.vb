Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsC06x05x02x03
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblForeignHikazeiJigyoKojoGakuKeisan2.Size = New System.Drawing.Size(15, 15)
        Me.lblForeignHikazeiJigyoKojoGakuKeisan2.TabIndex = 635
        Me.lblForeignHikazeiJigyoKojoGakuKeisan2.TabStop = False
        Me.lblForeignHikazeiJigyoKojoGakuKeisan2.Text = "41"
        Me.lblForeignHikazeiJigyoKojoGakuKeisan2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblForeignHikazeiJigyoKojoGakuKeisan
        '
        Me.lblForeignHikazeiJigyoKojoGakuKeisan.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignHikazeiJigyoKojoGakuKeisan.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignHikazeiJigyoKojoGakuKeisan.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblForeignHikazeiJigyoKojoGakuKeisan.IsEllipse = True
        Me.lblForeignHikazeiJigyoKojoGakuKeisan.Location = New System.Drawing.Point(191, 1276)
        Me.lblForeignHikazeiJigyoKojoGakuKeisan.Name = "lblForeignHikazeiJigyoKojoGakuKeisan"
        Me.lblForeignHikazeiJigyoKojoGakuKeisan.Size = New System.Drawing.Size(15, 15)
        Me.lblForeignHikazeiJigyoKojoGakuKeisan.TabIndex = 634
        Me.lblForeignHikazeiJigyoKojoGakuKeisan.TabStop = False
        Me.lblForeignHikazeiJigyoKojoGakuKeisan.Text = "36"
        Me.lblForeignHikazeiJigyoKojoGakuKeisan.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblForeignHikazeiJigyoKojoGakuKeisan5
        '
        Me.lblForeignHikazeiJigyoKojoGakuKeisan5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignHikazeiJigyoKojoGakuKeisan5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignHikazeiJigyoKojoGakuKeisan5.Location = New System.Drawing.Point(237, 1277)
        Me.lblForeignHikazeiJigyoKojoGakuKeisan5.Name = "lblForeignHikazeiJigyoKojoGakuKeisan5"
        Me.lblForeignHikazeiJigyoKojoGakuKeisan5.Size = New System.Drawing.Size(16, 16)
        Me.lblForeignHikazeiJigyoKojoGakuKeisan5.TabIndex = 633
        Me.lblForeignHikazeiJigyoKojoGakuKeisan5.Text = "／"
        '
        'lblForeignSashihikiGakeisan2
        '
        Me.lblForeignSashihikiGakeisan2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignSashihikiGakeisan2.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignSashihikiGakeisan2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblForeignSashihikiGakeisan2.IsEllipse = True
        Me.lblForeignSashihikiGakeisan2.Location = New System.Drawing.Point(251, 1235)
        Me.lblForeignSashihikiGakeisan2.Name = "lblForeignSashihikiGakeisan2"
        Me.lblForeignSashihikiGakeisan2.Size = New System.Drawing.Size(15, 15)
        Me.lblForeignSashihikiGakeisan2.TabIndex = 631
        Me.lblForeignSashihikiGakeisan2.TabStop = False
        Me.lblForeignSashihikiGakeisan2.Text = "35"
        Me.lblForeignSashihikiGakeisan2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblForeignSashihikiGakeisan
        '
        Me.lblForeignSashihikiGakeisan.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignSashihikiGakeisan.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignSashihikiGakeisan.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblForeignSashihikiGakeisan.IsEllipse = True
        Me.lblForeignSashihikiGakeisan.Location = New System.Drawing.Point(217, 1235)
        Me.lblForeignSashihikiGakeisan.Name = "lblForeignSashihikiGakeisan"
        Me.lblForeignSashihikiGakeisan.Size = New System.Drawing.Size(15, 15)
        Me.lblForeignSashihikiGakeisan.TabIndex = 630
        Me.lblForeignSashihikiGakeisan.TabStop = False
        Me.lblForeignSashihikiGakeisan.Text = "34"
        Me.lblForeignSashihikiGakeisan.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblForeignJigyoKojoGakuKeisan3
        '
        Me.lblForeignJigyoKojoGakuKeisan3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignJigyoKojoGakuKeisan3.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignJigyoKojoGakuKeisan3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblForeignJigyoKojoGakuKeisan3.IsEllipse = True
        Me.lblForeignJigyoKojoGakuKeisan3.Location = New System.Drawing.Point(251, 1196)
        Me.lblForeignJigyoKojoGakuKeisan3.Name = "lblForeignJigyoKojoGakuKeisan3"
        Me.lblForeignJigyoKojoGakuKeisan3.Size = New System.Drawing.Size(15, 15)
        Me.lblForeignJigyoKojoGakuKeisan3.TabIndex = 629
        Me.lblForeignJigyoKojoGakuKeisan3.TabStop = False
        Me.lblForeignJigyoKojoGakuKeisan3.Text = "40"
        Me.lblForeignJigyoKojoGakuKeisan3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblForeignJigyoKojoGakuKeisan2
        '
        Me.lblForeignJigyoKojoGakuKeisan2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignJigyoKojoGakuKeisan2.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignJigyoKojoGakuKeisan2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblForeignJigyoKojoGakuKeisan2.IsEllipse = True
        Me.lblForeignJigyoKojoGakuKeisan2.Location = New System.Drawing.Point(223, 1196)
        Me.lblForeignJigyoKojoGakuKeisan2.Name = "lblForeignJigyoKojoGakuKeisan2"
        Me.lblForeignJigyoKojoGakuKeisan2.Size = New System.Drawing.Size(15, 15)
        Me.lblForeignJigyoKojoGakuKeisan2.TabIndex = 628
        Me.lblForeignJigyoKojoGakuKeisan2.TabStop = False
        Me.lblForeignJigyoKojoGakuKeisan2.Text = "39"
        Me.lblForeignJigyoKojoGakuKeisan2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblForeignJigyoKojoGakuKeisan
        '
        Me.lblForeignJigyoKojoGakuKeisan.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignJigyoKojoGakuKeisan.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignJigyoKojoGakuKeisan.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblForeignJigyoKojoGakuKeisan.IsEllipse = True
        Me.lblForeignJigyoKojoGakuKeisan.Location = New System.Drawing.Point(191, 1196)
        Me.lblForeignJigyoKojoGakuKeisan.Name = "lblForeignJigyoKojoGakuKeisan"
        Me.lblForeignJigyoKojoGakuKeisan.Size = New System.Drawing.Size(15, 15)
        Me.lblForeignJigyoKojoGakuKeisan.TabIndex = 627
        Me.lblForeignJigyoKojoGakuKeisan.TabStop = False
        Me.lblForeignJigyoKojoGakuKeisan.Text = "34"
        Me.lblForeignJigyoKojoGakuKeisan.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblForeignKokunaiJigyoKimatsuJugyoshaKoban
        '
        Me.lblForeignKokunaiJigyoKimatsuJugyoshaKoban.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignKokunaiJigyoKimatsuJugyoshaKoban.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignKokunaiJigyoKimatsuJugyoshaKoban.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblForeignKokunaiJigyoKimatsuJugyoshaKoban.IsEllipse = True
        Me.lblForeignKokunaiJigyoKimatsuJugyoshaKoban.Location = New System.Drawing.Point(657, 1306)
        Me.lblForeignKokunaiJigyoKimatsuJugyoshaKoban.Name = "lblForeignKokunaiJigyoKimatsuJugyoshaKoban"
        Me.lblForeignKokunaiJigyoKimatsuJugyoshaKoban.Size = New System.Drawing.Size(15, 15)
        Me.lblForeignKokunaiJigyoKimatsuJugyoshaKoban.TabIndex = 626
        Me.lblForeignKokunaiJigyoKimatsuJugyoshaKoban.TabStop = False
        Me.lblForeignKokunaiJigyoKimatsuJugyoshaKoban.Text = "42"
        Me.lblForeignKokunaiJigyoKimatsuJugyoshaKoban.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblForeignKokunaiHikazeiJigyoKimatsuJugyoshaKoban
        '
        Me.lblForeignKokunaiHikazeiJigyoKimatsuJugyoshaKoban.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignKokunaiHikazeiJigyoKimatsuJugyoshaKoban.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignKokunaiHikazeiJigyoKimatsuJugyoshaKoban.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblForeignKokunaiHikazeiJigyoKimatsuJugyoshaKoban.IsEllipse = True
        Me.lblForeignKokunaiHikazeiJigyoKimatsuJugyoshaKoban.Location = New System.Drawing.Point(657, 1266)
        Me.lblForeignKokunaiHikazeiJigyoKimatsuJugyoshaKoban.Name = "lblForeignKokunaiHikazeiJigyoKimatsuJugyoshaKoban"
        Me.lblForeignKokunaiHikazeiJigyoKimatsuJugyoshaKoban.Size = New System.Drawing.Size(15, 15)
        Me.lblForeignKokunaiHikazeiJigyoKimatsuJugyoshaKoban.TabIndex = 625
        Me.lblForeignKokunaiHikazeiJigyoKimatsuJugyoshaKoban.TabStop = False
        Me.lblForeignKokunaiHikazeiJigyoKimatsuJugyoshaKoban.Text = "41"
        Me.lblForeignKokunaiHikazeiJigyoKimatsuJugyoshaKoban.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblForeignJigyoKimatsuJugyoshaTotalKoban
        '
        Me.lblForeignJigyoKimatsuJugyoshaTotalKoban.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignJigyoKimatsuJugyoshaTotalKoban.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignJigyoKimatsuJugyoshaTotalKoban.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblForeignJigyoKimatsuJugyoshaTotalKoban.IsEllipse = True
        Me.lblForeignJigyoKimatsuJugyoshaTotalKoban.Location = New System.Drawing.Point(657, 1186)
        Me.lblForeignJigyoKimatsuJugyoshaTotalKoban.Name = "lblForeignJigyoKimatsuJugyoshaTotalKoban"
        Me.lblForeignJigyoKimatsuJugyoshaTotalKoban.Size = New System.Drawing.Size(15, 15)
        Me.lblForeignJigyoKimatsuJugyoshaTotalKoban.TabIndex = 624
        Me.lblForeignJigyoKimatsuJugyoshaTotalKoban.TabStop = False
        Me.lblForeignJigyoKimatsuJugyoshaTotalKoban.Text = "40"
        Me.lblForeignJigyoKimatsuJugyoshaTotalKoban.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblForeignJigyoKimatsuJugyoshaKoban
        '
        Me.lblForeignJigyoKimatsuJugyoshaKoban.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignJigyoKimatsuJugyoshaKoban.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignJigyoKimatsuJugyoshaKoban.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblForeignJigyoKimatsuJugyoshaKoban.IsEllipse = True
        Me.lblForeignJigyoKimatsuJugyoshaKoban.Location = New System.Drawing.Point(657, 1146)
        Me.lblForeignJigyoKimatsuJugyoshaKoban.Name = "lblForeignJigyoKimatsuJugyoshaKoban"
        Me.lblForeignJigyoKimatsuJugyoshaKoban.Size = New System.Drawing.Size(15, 15)
        Me.lblForeignJigyoKimatsuJugyoshaKoban.TabIndex = 623
        Me.lblForeignJigyoKimatsuJugyoshaKoban.TabStop = False
        Me.lblForeignJigyoKimatsuJugyoshaKoban.Text = "39"
        Me.lblForeignJigyoKimatsuJugyoshaKoban.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblForeignKojoTotalKoban
        '
        Me.lblForeignKojoTotalKoban.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignKojoTotalKoban.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignKojoTotalKoban.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblForeignKojoTotalKoban.IsEllipse = True
        Me.lblForeignKojoTotalKoban.Location = New System.Drawing.Point(271, 1306)
        Me.lblForeignKojoTotalKoban.Name = "lblForeignKojoTotalKoban"
        Me.lblForeignKojoTotalKoban.Size = New System.Drawing.Size(15, 15)
        Me.lblForeignKojoTotalKoban.TabIndex = 622
        Me.lblForeignKojoTotalKoban.TabStop = False
        Me.lblForeignKojoTotalKoban.Text = "38"
        Me.lblForeignKojoTotalKoban.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblForeignHikazeiJigyoKojoGakuKoban
        '
        Me.lblForeignHikazeiJigyoKojoGakuKoban.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignHikazeiJigyoKojoGakuKoban.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignHikazeiJigyoKojoGakuKoban.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblForeignHikazeiJigyoKojoGakuKoban.IsEllipse = True
        Me.lblForeignHikazeiJigyoKojoGakuKoban.Location = New System.Drawing.Point(271, 1266)
        Me.lblForeignHikazeiJigyoKojoGakuKoban.Name = "lblForeignHikazeiJigyoKojoGakuKoban"
        Me.lblForeignHikazeiJigyoKojoGakuKoban.Size = New System.Drawing.Size(15, 15)
        Me.lblForeignHikazeiJigyoKojoGakuKoban.TabIndex = 621
        Me.lblForeignHikazeiJigyoKojoGakuKoban.TabStop = False
        Me.lblForeignHikazeiJigyoKojoGakuKoban.Text = "37"
        Me.lblForeignHikazeiJigyoKojoGakuKoban.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblForeignSashihikiGakuKoban
        '
        Me.lblForeignSashihikiGakuKoban.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignSashihikiGakuKoban.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignSashihikiGakuKoban.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblForeignSashihikiGakuKoban.IsEllipse = True
        Me.lblForeignSashihikiGakuKoban.Location = New System.Drawing.Point(271, 1226)
        Me.lblForeignSashihikiGakuKoban.Name = "lblForeignSashihikiGakuKoban"
        Me.lblForeignSashihikiGakuKoban.Size = New System.Drawing.Size(15, 15)
        Me.lblForeignSashihikiGakuKoban.TabIndex = 620
        Me.lblForeignSashihikiGakuKoban.TabStop = False
        Me.lblForeignSashihikiGakuKoban.Text = "36"
        Me.lblForeignSashihikiGakuKoban.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblForeignJigyoKojoGakuKoban
        '
        Me.lblForeignJigyoKojoGakuKoban.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignJigyoKojoGakuKoban.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignJigyoKojoGakuKoban.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblForeignJigyoKojoGakuKoban.IsEllipse = True
        Me.lblForeignJigyoKojoGakuKoban.Location = New System.Drawing.Point(271, 1186)
        Me.lblForeignJigyoKojoGakuKoban.Name = "lblForeignJigyoKojoGakuKoban"
        Me.lblForeignJigyoKojoGakuKoban.Size = New System.Drawing.Size(15, 15)
        Me.lblForeignJigyoKojoGakuKoban.TabIndex = 619
        Me.lblForeignJigyoKojoGakuKoban.TabStop = False
        Me.lblForeignJigyoKojoGakuKoban.Text = "35"
        Me.lblForeignJigyoKojoGakuKoban.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblForeignAmbunShihonkinKoban
        '
        Me.lblForeignAmbunShihonkinKoban.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignAmbunShihonkinKoban.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignAmbunShihonkinKoban.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblForeignAmbunShihonkinKoban.IsEllipse = True
        Me.lblForeignAmbunShihonkinKoban.Location = New System.Drawing.Point(271, 1146)
        Me.lblForeignAmbunShihonkinKoban.Name = "lblForeignAmbunShihonkinKoban"
        Me.lblForeignAmbunShihonkinKoban.Size = New System.Drawing.Size(15, 15)
        Me.lblForeignAmbunShihonkinKoban.TabIndex = 618
        Me.lblForeignAmbunShihonkinKoban.TabStop = False
        Me.lblForeignAmbunShihonkinKoban.Text = "34"
        Me.lblForeignAmbunShihonkinKoban.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTokHo72joKasan
        '
        Me.lblTokHo72joKasan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHo72joKasan.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokHo72joKasan.Location = New System.Drawing.Point(7, 664)
        Me.lblTokHo72joKasan.Name = "lblTokHo72joKasan"
        Me.lblTokHo72joKasan.Size = New System.Drawing.Size(257, 16)
        Me.lblTokHo72joKasan.TabIndex = 617
        Me.lblTokHo72joKasan.Text = "法第７２条の２１第１項第１号に係る加算"
        '
        'txtTokHo72joTokureiHoKasan
        '
        Me.txtTokHo72joTokureiHoKasan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokHo72joTokureiHoKasan.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokHo72joTokureiHoKasan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokHo72joTokureiHoKasan.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokHo72joTokureiHoKasan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokHo72joTokureiHoKasan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokHo72joTokureiHoKasan.Location = New System.Drawing.Point(290, 666)
        Me.txtTokHo72joTokureiHoKasan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokHo72joTokureiHoKasan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokHo72joTokureiHoKasan.Name = "txtTokHo72joTokureiHoKasan"
        Me.txtTokHo72joTokureiHoKasan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokHo72joTokureiHoKasan.Size = New System.Drawing.Size(130, 21)
        Me.txtTokHo72joTokureiHoKasan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokHo72joTokureiHoKasan.TabIndex = 5
        Me.txtTokHo72joTokureiHoKasan.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokHo72joTokureiHoKasan.Value = Nothing
        '
        'lblTokHo72jo21dai1Ko1kara3go
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTokHo72jo21dai1Ko1kara3go.Appearance = Appearance1
        Me.lblTokHo72jo21dai1Ko1kara3go.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHo72jo21dai1Ko1kara3go.Location = New System.Drawing.Point(7, 580)
        Me.lblTokHo72jo21dai1Ko1kara3go.Name = "lblTokHo72jo21dai1Ko1kara3go"
        Me.lblTokHo72jo21dai1Ko1kara3go.Size = New System.Drawing.Size(413, 16)
        Me.lblTokHo72jo21dai1Ko1kara3go.TabIndex = 616
        Me.lblTokHo72jo21dai1Ko1kara3go.Text = "法第７２条の２１第１項各号及び第２項関係"
        '
        'lblTokureiShihonJunbikinGakuNo
        '
        Me.lblTokureiShihonJunbikinGakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiShihonJunbikinGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiShihonJunbikinGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokureiShihonJunbikinGakuNo.IsEllipse = True
        Me.lblTokureiShihonJunbikinGakuNo.Location = New System.Drawing.Point(270, 821)
        Me.lblTokureiShihonJunbikinGakuNo.Name = "lblTokureiShihonJunbikinGakuNo"
        Me.lblTokureiShihonJunbikinGakuNo.Size = New System.Drawing.Size(15, 15)
        Me.lblTokureiShihonJunbikinGakuNo.TabIndex = 613
        Me.lblTokureiShihonJunbikinGakuNo.TabStop = False
        Me.lblTokureiShihonJunbikinGakuNo.Text = "21"
        Me.lblTokureiShihonJunbikinGakuNo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = CType(1, JalnorexLine.LineTypes)
        Me.JalnorexLine11.Location = New System.Drawing.Point(4, 848)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(417, 1)
        Me.JalnorexLine11.TabIndex = 611
        Me.JalnorexLine11.TabStop = False
        '
        'lblTokureiAmbunShihonkinKoban
        '
        Me.lblTokureiAmbunShihonkinKoban.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiAmbunShihonkinKoban.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiAmbunShihonkinKoban.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokureiAmbunShihonkinKoban.IsEllipse = True
        Me.lblTokureiAmbunShihonkinKoban.Location = New System.Drawing.Point(656, 740)
        Me.lblTokureiAmbunShihonkinKoban.Name = "lblTokureiAmbunShihonkinKoban"
        Me.lblTokureiAmbunShihonkinKoban.Size = New System.Drawing.Size(15, 15)
        Me.lblTokureiAmbunShihonkinKoban.TabIndex = 610
        Me.lblTokureiAmbunShihonkinKoban.TabStop = False
        Me.lblTokureiAmbunShihonkinKoban.Text = "26"
        Me.lblTokureiAmbunShihonkinKoban.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTokureiChoboGakuKoban
        '
        Me.lblTokureiChoboGakuKoban.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiChoboGakuKoban.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiChoboGakuKoban.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokureiChoboGakuKoban.IsEllipse = True
        Me.lblTokureiChoboGakuKoban.Location = New System.Drawing.Point(656, 820)
        Me.lblTokureiChoboGakuKoban.Name = "lblTokureiChoboGakuKoban"
        Me.lblTokureiChoboGakuKoban.Size = New System.Drawing.Size(15, 15)
        Me.lblTokureiChoboGakuKoban.TabIndex = 609
        Me.lblTokureiChoboGakuKoban.TabStop = False
        Me.lblTokureiChoboGakuKoban.Text = "28"
        Me.lblTokureiChoboGakuKoban.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTokureiKojoRateBunboKoban
        '
        Me.lblTokureiKojoRateBunboKoban.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKojoRateBunboKoban.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKojoRateBunboKoban.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokureiKojoRateBunboKoban.IsEllipse = True
        Me.lblTokureiKojoRateBunboKoban.Location = New System.Drawing.Point(656, 781)
        Me.lblTokureiKojoRateBunboKoban.Name = "lblTokureiKojoRateBunboKoban"
        Me.lblTokureiKojoRateBunboKoban.Size = New System.Drawing.Size(15, 15)
        Me.lblTokureiKojoRateBunboKoban.TabIndex = 608
        Me.lblTokureiKojoRateBunboKoban.TabStop = False
        Me.lblTokureiKojoRateBunboKoban.Text = "27"
        Me.lblTokureiKojoRateBunboKoban.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTokHou9jyou1GakuNo
        '
        Me.lblTokHou9jyou1GakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHou9jyou1GakuNo.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokHou9jyou1GakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokHou9jyou1GakuNo.IsEllipse = True
        Me.lblTokHou9jyou1GakuNo.Location = New System.Drawing.Point(656, 660)
        Me.lblTokHou9jyou1GakuNo.Name = "lblTokHou9jyou1GakuNo"
        Me.lblTokHou9jyou1GakuNo.Size = New System.Drawing.Size(15, 15)
        Me.lblTokHou9jyou1GakuNo.TabIndex = 607
        Me.lblTokHou9jyou1GakuNo.TabStop = False
        Me.lblTokHou9jyou1GakuNo.Text = "25"
        Me.lblTokHou9jyou1GakuNo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTokureiShihonkinNo
        '
        Me.lblTokureiShihonkinNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiShihonkinNo.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiShihonkinNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokureiShihonkinNo.IsEllipse = True
        Me.lblTokureiShihonkinNo.Location = New System.Drawing.Point(656, 620)
        Me.lblTokureiShihonkinNo.Name = "lblTokureiShihonkinNo"
        Me.lblTokureiShihonkinNo.Size = New System.Drawing.Size(15, 15)
        Me.lblTokureiShihonkinNo.TabIndex = 606
        Me.lblTokureiShihonkinNo.TabStop = False
        Me.lblTokureiShihonkinNo.Text = "24"
        Me.lblTokureiShihonkinNo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblNaiSihon3
        '
        Me.lblNaiSihon3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiSihon3.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiSihon3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNaiSihon3.IsEllipse = True
        Me.lblNaiSihon3.Location = New System.Drawing.Point(198, 89)
        Me.lblNaiSihon3.Name = "lblNaiSihon3"
        Me.lblNaiSihon3.Size = New System.Drawing.Size(14, 14)
        Me.lblNaiSihon3.TabIndex = 605
        Me.lblNaiSihon3.TabStop = False
        Me.lblNaiSihon3.Text = "25"
        Me.lblNaiSihon3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.LineType = CType(1, JalnorexLine.LineTypes)
        Me.JalnorexLine37.Location = New System.Drawing.Point(4, 648)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(417, 1)
        Me.JalnorexLine37.TabIndex = 380
        Me.JalnorexLine37.TabStop = False
        '
        'lblNo17
        '
        Me.lblNo17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.lblNo17.Location = New System.Drawing.Point(269, 664)
        Me.lblNo17.Name = "lblNo17"
        Me.lblNo17.Size = New System.Drawing.Size(16, 16)
        Me.lblNo17.TabIndex = 484
        Me.lblNo17.Text = "⑰"
        '
        'lblNo16
        '
        Me.lblNo16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.lblNo16.Location = New System.Drawing.Point(269, 624)
        Me.lblNo16.Name = "lblNo16"
        Me.lblNo16.Size = New System.Drawing.Size(16, 16)
        Me.lblNo16.TabIndex = 485
        Me.lblNo16.Text = "⑯"
        '
        'txtTokHou9jyou1Gaku
        '
        Me.txtTokHou9jyou1Gaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokHou9jyou1Gaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokHou9jyou1Gaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokHou9jyou1Gaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokHou9jyou1Gaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokHou9jyou1Gaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokHou9jyou1Gaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokHou9jyou1Gaku.Location = New System.Drawing.Point(680, 662)
        Me.txtTokHou9jyou1Gaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokHou9jyou1Gaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokHou9jyou1Gaku.Name = "txtTokHou9jyou1Gaku"
        Me.txtTokHou9jyou1Gaku.ReadOnly = True
        Me.txtTokHou9jyou1Gaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokHou9jyou1Gaku.Size = New System.Drawing.Size(130, 21)
        Me.txtTokHou9jyou1Gaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokHou9jyou1Gaku.TabIndex = 9
        Me.txtTokHou9jyou1Gaku.TabStop = False
        Me.txtTokHou9jyou1Gaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokHou9jyou1Gaku.Value = Nothing
        '
        'txtTokHo72joTokureiSashihikiGaku
        '
        Me.txtTokHo72joTokureiSashihikiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokHo72joTokureiSashihikiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokHo72joTokureiSashihikiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokHo72joTokureiSashihikiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokHo72joTokureiSashihikiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokHo72joTokureiSashihikiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokHo72joTokureiSashihikiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokHo72joTokureiSashihikiGaku.Location = New System.Drawing.Point(290, 746)
        Me.txtTokHo72joTokureiSashihikiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokHo72joTokureiSashihikiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokHo72joTokureiSashihikiGaku.Name = "txtTokHo72joTokureiSashihikiGaku"
        Me.txtTokHo72joTokureiSashihikiGaku.ReadOnly = True
        Me.txtTokHo72joTokureiSashihikiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokHo72joTokureiSashihikiGaku.Size = New System.Drawing.Size(130, 21)
        Me.txtTokHo72joTokureiSashihikiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokHo72joTokureiSashihikiGaku.TabIndex = 3
        Me.txtTokHo72joTokureiSashihikiGaku.TabStop = False
        Me.txtTokHo72joTokureiSashihikiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokHo72joTokureiSashihikiGaku.Value = Nothing
        '
        'txtTokHo72joTokureiHouKojoGaku
        '
        Me.txtTokHo72joTokureiHouKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokHo72joTokureiHouKojoGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokHo72joTokureiHouKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokHo72joTokureiHouKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokHo72joTokureiHouKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokHo72joTokureiHouKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokHo72joTokureiHouKojoGaku.Location = New System.Drawing.Point(290, 706)
        Me.txtTokHo72joTokureiHouKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokHo72joTokureiHouKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokHo72joTokureiHouKojoGaku.Name = "txtTokHo72joTokureiHouKojoGaku"
        Me.txtTokHo72joTokureiHouKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokHo72joTokureiHouKojoGaku.Size = New System.Drawing.Size(130, 21)
        Me.txtTokHo72joTokureiHouKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokHo72joTokureiHouKojoGaku.TabIndex = 6
        Me.txtTokHo72joTokureiHouKojoGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokHo72joTokureiHouKojoGaku.Value = Nothing
        '
        'lblTokHo72joShihonkinto3
        '
        Me.lblTokHo72joShihonkinto3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHo72joShihonkinto3.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.lblTokHo72joShihonkinto3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokHo72joShihonkinto3.IsEllipse = True
        Me.lblTokHo72joShihonkinto3.Location = New System.Drawing.Point(244, 631)
        Me.lblTokHo72joShihonkinto3.Name = "lblTokHo72joShihonkinto3"
        Me.lblTokHo72joShihonkinto3.Size = New System.Drawing.Size(15, 15)
        Me.lblTokHo72joShihonkinto3.TabIndex = 588
        Me.lblTokHo72joShihonkinto3.TabStop = False
        Me.lblTokHo72joShihonkinto3.Text = "29"
        Me.lblTokHo72joShihonkinto3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTokHo72joShihonkinto2
        '
        Me.lblTokHo72joShihonkinto2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHo72joShihonkinto2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokHo72joShihonkinto2.Location = New System.Drawing.Point(160, 633)
        Me.lblTokHo72joShihonkinto2.Name = "lblTokHo72joShihonkinto2"
        Me.lblTokHo72joShihonkinto2.Size = New System.Drawing.Size(88, 16)
        Me.lblTokHo72joShihonkinto2.TabIndex = 587
        Me.lblTokHo72joShihonkinto2.Text = "別表5の2下表3"
        '
        'lblTokHo72joShihonkinto
        '
        Me.lblTokHo72joShihonkinto.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHo72joShihonkinto.Location = New System.Drawing.Point(7, 616)
        Me.lblTokHo72joShihonkinto.Name = "lblTokHo72joShihonkinto"
        Me.lblTokHo72joShihonkinto.Size = New System.Drawing.Size(104, 16)
        Me.lblTokHo72joShihonkinto.TabIndex = 586
        Me.lblTokHo72joShihonkinto.Text = "資本金等の額"
        '
        'lblTokHo72jokojo
        '
        Me.lblTokHo72jokojo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHo72jokojo.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
