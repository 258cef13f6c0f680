Imports Jalnorex.Pap05.Framework.UI
Imports Common.UI
Partial Class frmHtsWB13x05
    Inherits frmHtsTreePageBase3

#Region " Windows フォーム デザイナで生成されたコード "

    Friend WithEvents txtNo34 As JalnorexNumericEditor
    Friend WithEvents txtNo33 As JalnorexNumericEditor
    Friend WithEvents txtNo46 As JalnorexNumericEditor
    Friend WithEvents txtNo45 As JalnorexNumericEditor
    Friend WithEvents txtNo44 As JalnorexNumericEditor
    Friend WithEvents txtNo43 As JalnorexNumericEditor
    Friend WithEvents txtNo42 As JalnorexNumericEditor
    Friend WithEvents txtNo41 As JalnorexNumericEditor
    Friend WithEvents txtGou As JalnorexTextEditor
    Friend WithEvents txtSonota As JalnorexMultiLineTextBox
    Friend WithEvents txtM1_No03 As JalnorexDateTimeEditor4
    Friend WithEvents txtM4_No19 As JalnorexDateTimeEditor4
    Friend WithEvents txtM3_No19 As JalnorexDateTimeEditor4
    Friend WithEvents txtM2_No19 As JalnorexDateTimeEditor4
    Friend WithEvents txtM4_No18 As JalnorexDateTimeEditor4
    Friend WithEvents txtM3_No18 As JalnorexDateTimeEditor4
    Friend WithEvents txtM2_No18 As JalnorexDateTimeEditor4
    Friend WithEvents txtM4_No17 As JalnorexDateTimeEditor4
    Friend WithEvents txtM3_No17 As JalnorexDateTimeEditor4
    Friend WithEvents txtM2_No17 As JalnorexDateTimeEditor4
    Friend WithEvents txtM1_No19 As JalnorexDateTimeEditor4
    Friend WithEvents txtM1_No18 As JalnorexDateTimeEditor4
    Friend WithEvents txtM1_No17 As JalnorexDateTimeEditor4
    Friend WithEvents txtM4_No15 As JalnorexDateTimeEditor4
    Friend WithEvents txtM3_No15 As JalnorexDateTimeEditor4
    Friend WithEvents txtM2_No15 As JalnorexDateTimeEditor4
    Friend WithEvents txtM1_No15 As JalnorexDateTimeEditor4
    Friend WithEvents txtM4_No06 As JalnorexDateTimeEditor4
    Friend WithEvents txtM3_No06 As JalnorexDateTimeEditor4
    Friend WithEvents txtM2_No06 As JalnorexDateTimeEditor4
    Friend WithEvents txtM1_No06 As JalnorexDateTimeEditor4
    Friend WithEvents txtM5_No03_Under As JalnorexDateTimeEditor4
    Friend WithEvents txtM5_No03_Over As JalnorexDateTimeEditor4
    Friend WithEvents txtM4_No03 As JalnorexDateTimeEditor4
    Friend WithEvents txtM3_No03 As JalnorexDateTimeEditor4
    Friend WithEvents txtM2_No03 As JalnorexDateTimeEditor4
    Friend WithEvents txtM1_No01 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM4_No04 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM4_No01 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM3_No04 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM3_No01 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM2_No04 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM2_No01 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM1_No04 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM1_No12 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM4_No12 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM3_No12 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM2_No12 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM1_No14 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM4_No14 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM3_No14 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM2_No14 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM5_No31 As JalnorexNumericEditor
    Friend WithEvents txtM4_No31 As JalnorexNumericEditor
    Friend WithEvents txtM3_No31 As JalnorexNumericEditor
    Friend WithEvents txtM2_No31 As JalnorexNumericEditor
    Friend WithEvents txtM1_No31 As JalnorexNumericEditor
    Friend WithEvents txtNo41_Kbn As JalnorexMultiLineTextBox2
    Friend WithEvents txtNo35_Kbn As JalnorexMultiLineTextBox2
    Friend WithEvents txtNo29_Kbn As JalnorexMultiLineTextBox2
    Friend WithEvents txtM4_No13 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM3_No13 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM2_No13 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM1_No13 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM4_No02 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM3_No02 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM2_No02 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM1_No02 As JalnorexMultiLineTextBox2
#End Region

End Class
