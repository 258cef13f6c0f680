Imports Jalnorex.Pap05.Framework.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsWC07x03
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtNo01_M1_Col1 As JalnorexDateTimeEditor4
    Friend WithEvents txtNo01_M1_Col3 As JalnorexMultiLineTextBox
    Friend WithEvents txtNo01_M1_Col2 As JalnorexMultiLineTextBox
    Friend WithEvents txtNo01_M1_Col4 As JalnorexNumericEditor
    Friend WithEvents txtNo01_M5_Col1 As JalnorexDateTimeEditor4
    Friend WithEvents txtNo01_M4_Col1 As JalnorexDateTimeEditor4
    Friend WithEvents txtNo01_M3_Col1 As JalnorexDateTimeEditor4
    Friend WithEvents txtNo01_M2_Col1 As JalnorexDateTimeEditor4
    Friend WithEvents txtNo01_M5_Col2 As JalnorexMultiLineTextBox
    Friend WithEvents txtNo01_M4_Col2 As JalnorexMultiLineTextBox
    Friend WithEvents txtNo01_M3_Col2 As JalnorexMultiLineTextBox
    Friend WithEvents txtNo01_M2_Col2 As JalnorexMultiLineTextBox
    Friend WithEvents txtNo01_M5_Col3 As JalnorexMultiLineTextBox
    Friend WithEvents txtNo01_M4_Col3 As JalnorexMultiLineTextBox
    Friend WithEvents txtNo01_M3_Col3 As JalnorexMultiLineTextBox
    Friend WithEvents txtNo01_M2_Col3 As JalnorexMultiLineTextBox
    Friend WithEvents txtNo02 As JalnorexNumericEditor
    Friend WithEvents txtNo01_M5_Col4 As JalnorexNumericEditor
    Friend WithEvents txtNo01_M4_Col4 As JalnorexNumericEditor
    Friend WithEvents txtNo01_M3_Col4 As JalnorexNumericEditor
    Friend WithEvents txtNo01_M2_Col4 As JalnorexNumericEditor
    Friend WithEvents txtCol1_Tani_Under As JalnorexTextEditor
    Friend WithEvents txtCol1_Tani_Over As JalnorexTextEditor
    Friend WithEvents txtNo03_Col1_Under As JalnorexNumericEditor
    Friend WithEvents txtNo03_Col1_Over As JalnorexNumericEditor
    Friend WithEvents txtNo03_Col2_Under As JalnorexNumericEditor
    Friend WithEvents txtNo03_Col2_Middle As JalnorexNumericEditor
    Friend WithEvents txtNo03_Col2_Over As JalnorexNumericEditor
    Friend WithEvents txtNo03_Col4 As JalnorexNumericEditor
    Friend WithEvents txtNo03_Col3 As JalnorexNumericEditor
    Friend WithEvents txtNo06_Col1_Under As JalnorexNumericEditor
    Friend WithEvents txtNo06_Col1_Over As JalnorexNumericEditor
    Friend WithEvents txtNo05_Col4 As JalnorexNumericEditor
    Friend WithEvents txtNo05_Col3 As JalnorexNumericEditor
    Friend WithEvents txtNo04_Col4 As JalnorexNumericEditor
    Friend WithEvents txtNo04_Col3 As JalnorexNumericEditor
    Friend WithEvents txtNo06_Col3 As JalnorexNumericEditor
    Friend WithEvents txtNo20 As JalnorexNumericEditor
    Friend WithEvents txtNo19 As JalnorexNumericEditor
    Friend WithEvents txtNo18 As JalnorexNumericEditor
    Friend WithEvents txtNo17 As JalnorexNumericEditor
    Friend WithEvents txtNo16 As JalnorexNumericEditor
    Friend WithEvents txtNo15 As JalnorexNumericEditor
    Friend WithEvents txtNo14 As JalnorexNumericEditor
    Friend WithEvents txtNo13 As JalnorexNumericEditor
    Friend WithEvents txtNo12 As JalnorexNumericEditor
    Friend WithEvents txtNo11 As JalnorexNumericEditor
    Friend WithEvents txtNo10 As JalnorexNumericEditor
    Friend WithEvents txtNo09 As JalnorexNumericEditor
    Friend WithEvents txtNo08 As JalnorexNumericEditor
    Friend WithEvents txtNo07 As JalnorexNumericEditor
    Friend WithEvents lblKijun_Kbn As JalnorexLabel
    Friend WithEvents cboKijun_Kbn1 As JalnorexComboEditor
    Friend WithEvents cboKijun_Kbn2 As JalnorexComboEditor
End Class
