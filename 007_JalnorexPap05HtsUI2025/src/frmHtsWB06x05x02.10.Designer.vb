Partial Class frmHtsWB06x05x02
    Inherits frmHtsTreePageBase3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.txtSonota_M3_ShiharaiYMD.Era = ""
        Me.txtSonota_M3_ShiharaiYMD.EraNumber = 0
        Me.txtSonota_M3_ShiharaiYMD.EraRangeDate = New Date(CType(0, Long))
        Me.txtSonota_M3_ShiharaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonota_M3_ShiharaiYMD.Location = New System.Drawing.Point(351, 968)
        Me.txtSonota_M3_ShiharaiYMD.Month = 0
        Me.txtSonota_M3_ShiharaiYMD.Name = "txtSonota_M3_ShiharaiYMD"
        Me.txtSonota_M3_ShiharaiYMD.Size = New System.Drawing.Size(82, 20)
        Me.txtSonota_M3_ShiharaiYMD.TabIndex = 109
        Me.txtSonota_M3_ShiharaiYMD.Value = New Date(CType(0, Long))
        Me.txtSonota_M3_ShiharaiYMD.Year = 0
        '  
        'txtSonota_M4_ShiharaiYMD
        '  
        Me.txtSonota_M4_ShiharaiYMD.BackColor = System.Drawing.Color.White
        Me.txtSonota_M4_ShiharaiYMD.ButtonWidth = 10
        Me.txtSonota_M4_ShiharaiYMD.Day = 0
        Me.txtSonota_M4_ShiharaiYMD.DefaultValue = New Date(CType(0, Long))
        Me.txtSonota_M4_ShiharaiYMD.Era = ""
        Me.txtSonota_M4_ShiharaiYMD.EraNumber = 0
        Me.txtSonota_M4_ShiharaiYMD.EraRangeDate = New Date(CType(0, Long))
        Me.txtSonota_M4_ShiharaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonota_M4_ShiharaiYMD.Location = New System.Drawing.Point(351, 993)
        Me.txtSonota_M4_ShiharaiYMD.Month = 0
        Me.txtSonota_M4_ShiharaiYMD.Name = "txtSonota_M4_ShiharaiYMD"
        Me.txtSonota_M4_ShiharaiYMD.Size = New System.Drawing.Size(82, 20)
        Me.txtSonota_M4_ShiharaiYMD.TabIndex = 115
        Me.txtSonota_M4_ShiharaiYMD.Value = New Date(CType(0, Long))
        Me.txtSonota_M4_ShiharaiYMD.Year = 0
        '  
        'txtSonota_M5_ShiharaiYMD
        '  
        Me.txtSonota_M5_ShiharaiYMD.BackColor = System.Drawing.Color.White
        Me.txtSonota_M5_ShiharaiYMD.ButtonWidth = 10
        Me.txtSonota_M5_ShiharaiYMD.Day = 0
        Me.txtSonota_M5_ShiharaiYMD.DefaultValue = New Date(CType(0, Long))
        Me.txtSonota_M5_ShiharaiYMD.Era = ""
        Me.txtSonota_M5_ShiharaiYMD.EraNumber = 0
        Me.txtSonota_M5_ShiharaiYMD.EraRangeDate = New Date(CType(0, Long))
        Me.txtSonota_M5_ShiharaiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonota_M5_ShiharaiYMD.Location = New System.Drawing.Point(351, 1018)
        Me.txtSonota_M5_ShiharaiYMD.Month = 0
        Me.txtSonota_M5_ShiharaiYMD.Name = "txtSonota_M5_ShiharaiYMD"
        Me.txtSonota_M5_ShiharaiYMD.Size = New System.Drawing.Size(82, 20)
        Me.txtSonota_M5_ShiharaiYMD.TabIndex = 121
        Me.txtSonota_M5_ShiharaiYMD.Value = New Date(CType(0, Long))
        Me.txtSonota_M5_ShiharaiYMD.Year = 0
        '  
        'frmHtsWB06x05x02
        '  
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.Name = "frmHtsWB06x05x02"
        Me.PageTypeDataSetID = "HtsWB06x05x02Data"
        Me.ReportClassName = "HtsWB06x05x02Edit"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo03_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo04_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo05_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo05_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo04_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo03_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo05_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo04_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo03_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo02_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M1_meigara, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M1_No09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M1_No10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M1_No11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M1_No12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M1_No13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M1_No14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M2_No14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M2_No13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M2_No12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M2_No11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M2_No10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M2_No09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M2_meigara, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M3_No14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M3_No13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M3_No12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M3_No11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M3_No10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M3_No09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M3_meigara, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M4_No14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M4_No13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M4_No12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M4_No11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M4_No10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M4_No09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M4_meigara, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M5_No14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M5_No13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M5_No12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M5_No11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M5_No10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M5_No09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsu_M5_meigara, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKanben_No19_bumbo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M1_meigara, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M1_No15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M1_No16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M1_No17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M1_No18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M1_No21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M1_No20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_Kei_No22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_Kei_No23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M1_No22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M1_No23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M1_Sanko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M1_HojinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M1_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M2_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M2_HojinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M2_Sanko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M2_No23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M2_No22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M3_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M3_HojinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M3_Sanko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M3_No23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M3_No22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M4_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M4_HojinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M4_Sanko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M4_No23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M4_No22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M5_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M5_HojinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M5_Sanko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M5_No23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonota_M5_No22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M1_No19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M2_meigara, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M2_No15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M2_No16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M2_No17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M2_No18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M2_No19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M2_No21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M2_No20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M3_No21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M3_No20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M3_No19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M3_No18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M3_No17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M3_No16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M3_No15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M3_meigara, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M4_No21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M4_No20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M4_No19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M4_No18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M4_No17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M4_No16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M4_No15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M4_meigara, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M5_No21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M5_No20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M5_No19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M5_No18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M5_No17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M5_No16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M5_No15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanben_M5_meigara, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

End Class
