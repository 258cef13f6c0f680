<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsWB10x06
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

	Friend WithEvents txtNo01 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
	Friend WithEvents txtNo05 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo04 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
	Friend WithEvents txtNo11 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo10 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo09 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo08 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo07 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo06 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo37 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo36 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo35 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo34 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo33 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo32 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo31 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo30 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo29 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo28 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo27 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo26 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo52 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo51 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo50 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo49 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo48 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo47 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo46 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo45 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo44 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo43 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo42 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo41 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo40 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo39 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo38 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo25 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo22 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo21 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo20 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo19 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo18 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo17 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo16 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo15 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo14 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo13 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo12 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtNo23 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
	Friend WithEvents txtNo02 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
	Friend WithEvents txtNo24_Under As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
	Friend WithEvents txtNo24_Over As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
	Friend WithEvents txtNo03 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
End Class
