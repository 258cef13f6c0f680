<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsWB13x01
    Inherits frmHtsTreePageBase3

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtNo13 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo02 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtNo04 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo05 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo07 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo06 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo08 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo09 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo12 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo11 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo14 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo15 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo16 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo17 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo18 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo19 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo21 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo20 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo22 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo23 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo25 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo26 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo28 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo24 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo29 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo31 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo30 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo36 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo35 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo34 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo33 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo03 As Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtNo01 As Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtNo42 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo41 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo40 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo38 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo37 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo49 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo48 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo47 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo46 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo45 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo43 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo10 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo44 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo32 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo39 As Framework.UI.JalnorexMultiLineTextBox2
    Friend WithEvents txtNo27 As Framework.UI.JalnorexMultiLineTextBox2
End Class
