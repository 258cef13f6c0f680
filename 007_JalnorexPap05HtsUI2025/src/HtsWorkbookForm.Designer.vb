<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsWB09x02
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

    Friend WithEvents txtNo05 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo04 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo07 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo06 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents cboNo06_Kbn As Framework.UI.JalnorexComboEditor
    Friend WithEvents txtNo11 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo10 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo09 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo08 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo15 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo14 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo13 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo12 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo17 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo16 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo19_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo18_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo18_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo20_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo19_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo22_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo22_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo21_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo21_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo23_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo23_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo26_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo26_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo25_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo25_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo24_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo24_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo29_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo28_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo28_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo27_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo31_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo31_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo30_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo30_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo29_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo34_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo34_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo33_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo33_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo32_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo32_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo35_4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo35_3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo35_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo35_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo36_4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo36_3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo36_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo36_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo37_4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo37_3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo37_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo37_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo38_4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo38_3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo38_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo38_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo39_4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo39_3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo39_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo39_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo41_4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo41_3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo41_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo41_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo40_4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo40_3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo40_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo40_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo42_4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo42_3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo42_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo42_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo46_4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo46_3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo46_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo46_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo45_4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo45_3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo45_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo45_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo44_4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo44_3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo44_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo43_4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo43_3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo43_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo43_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo47_4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo47_3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo47_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo47_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo48_4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo48_3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo48_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo48_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo51_4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo51_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo50_4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo50_3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo50_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo50_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo49_4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo49_3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo49_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo49_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents LabelNo06Kind As Framework.UI.JalnorexLabel
    Friend WithEvents txtNo03 As Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtNo02_To As Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtNo02_From As Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtNo01 As Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtNo21_Kubun As Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtNo24_Kubun As Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtNo23_Kubun As Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtNo22_Kubun As Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtNo30_Kubun As Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtNo29_Kubun As Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtNo28_Kubun As Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtNo39_Kubun As Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtNo42_Kubun As Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtNo41_Kubun As Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtNo40_Kubun As Framework.UI.JalnorexMultiLineTextBox2
End Class
