<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsWB16x09
    Inherits frmHtsTreePageBase3

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtM4_No21 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM3_No21 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM2_No21 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM1_No21 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM4_No20 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM3_No20 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM2_No20 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM1_No20 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM4_No19 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM3_No19 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM2_No19 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM1_No19 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM4_No18 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM3_No18 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM2_No18 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM1_No18 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM4_No17 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM3_No17 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM2_No17 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM1_No17 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM4_No16 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM3_No16 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM2_No16 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM1_No16 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM4_No15 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM3_No15 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM2_No15 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM1_No15 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM4_No14 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM3_No14 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM2_No14 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM1_No14 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM4_No13 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM3_No13 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM2_No13 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM1_No13 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM4_No12 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM3_No12 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM2_No12 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM1_No12 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM4_No11 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM3_No11 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM2_No11 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM1_No11 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM4_No10 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM3_No10 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM2_No10 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM1_No10 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM4_No09 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM3_No09 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM2_No09 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM1_No09 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM4_No08 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM3_No08 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM2_No08 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM1_No08 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM4_No07 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM3_No07 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM2_No07 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM1_No07 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM4_No28 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM3_No28 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtm2_No28 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM1_No28 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM4_No27 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM3_No27 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM2_No27 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM1_No27 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM4_No26 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM3_No26 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM2_No26 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM1_No26 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM4_No25 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM3_No25 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM2_No25 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM1_No25 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo25_Tsukisu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM4_No24 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM3_No24 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM2_No24 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM1_No24 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM4_No23 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM3_No23 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM2_No23 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM1_No23 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo17_From As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtM3_No05 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtM2_No05 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtM1_No05 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtM3_No22_To As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtM3_No22_From As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtM2_No22_To As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtM2_No22_From As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtM1_No22_To As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtM1_No22_From As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtNo17_To As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtM1_No01_Jyo As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtM3_No01_Jyo As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtM2_No01_Jyo As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtM1_No01_Kou As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtM3_No01_Kou As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtM2_No01_Kou As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtM1_No01_Gou As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtM3_No01_Gou As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtM2_No01_Gou As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtM1_No02 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtM1_No04 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtM1_No03 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtM3_No02 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtM2_No02 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtM3_No04 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtM3_No03 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtM2_No04 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtM2_No03 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtM1_No06 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtM3_No06 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtM2_No06 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtM1_No09_U As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM1_No09_U_Moji As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtM4_No09_U As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM4_No09_U_Moji As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtM3_No09_U As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM3_No09_U_Moji As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtM2_No09_U As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM2_No09_U_Moji As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
