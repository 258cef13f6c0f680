<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsWB06x05x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtNo05_03 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo04_03 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo03_03 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo02_03 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo01_03 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo05_02 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo04_02 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo03_02 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo02_02 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo01_02 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo05_01 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo04_01 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo03_01 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo02_01 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo01_01 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo8 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo7 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo6 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M1_No09 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M1_meigara As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKobetsu_M1_No11 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M1_No10 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M1_No12 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M1_No14 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M1_No13 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M5_No14 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M5_No13 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M5_No12 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M5_No11 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M5_No10 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M5_No09 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M5_meigara As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKobetsu_M4_No14 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M4_No13 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M4_No12 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M4_No11 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M4_No10 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M4_No09 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M4_meigara As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKobetsu_M3_No14 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M3_No13 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M3_No12 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M3_No11 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M3_No10 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M3_No09 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M3_meigara As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKobetsu_M2_No14 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M2_No13 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M2_No12 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M2_No11 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M2_No10 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M2_No09 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKobetsu_M2_meigara As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents cboKanben_No19_bumbo As Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
    Friend WithEvents lblKanben_No19_bumbo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKanben_M1_meigara As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKanben_M1_No15 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M1_No16 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonota_M1_Address As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonota_M1_HojinName As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonota_M1_Sanko As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonota_M1_No23 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonota_M1_No22 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonota_Kei_No23 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonota_Kei_No22 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M1_No21 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M1_No20 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M1_No18 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M1_No17 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonota_M1_ShiharaiYMD As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtSonota_M5_Address As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonota_M5_HojinName As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonota_M5_Sanko As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonota_M5_No23 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonota_M5_No22 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonota_M4_Address As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonota_M4_HojinName As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonota_M4_Sanko As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonota_M4_No23 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonota_M4_No22 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonota_M3_Address As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonota_M3_HojinName As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonota_M3_Sanko As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonota_M3_No23 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonota_M3_No22 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonota_M2_Address As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonota_M2_HojinName As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonota_M2_Sanko As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonota_M2_No23 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonota_M2_No22 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M1_No19 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M5_No21 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M5_No20 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M5_No19 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M5_No18 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M5_No17 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M5_No16 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M5_No15 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M5_meigara As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKanben_M4_No21 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M4_No20 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M4_No19 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M4_No18 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M4_No17 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M4_No16 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M4_No15 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M4_meigara As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKanben_M3_No21 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M3_No20 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M3_No19 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M3_No18 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M3_No17 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M3_No16 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M3_No15 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M3_meigara As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKanben_M2_No21 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M2_No20 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M2_No19 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M2_No18 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M2_No17 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M2_No16 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M2_No15 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKanben_M2_meigara As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonota_M5_ShiharaiYMD As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtSonota_M4_ShiharaiYMD As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtSonota_M3_ShiharaiYMD As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtSonota_M2_ShiharaiYMD As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
End Class
