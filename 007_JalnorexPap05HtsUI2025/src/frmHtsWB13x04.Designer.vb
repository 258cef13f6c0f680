Imports Jalnorex.Pap05.Framework.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsWB13x04
    Inherits frmHtsTreePageBase3

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtNo25 As JalnorexNumericEditor
    Friend WithEvents txtNo23 As JalnorexNumericEditor
    Friend WithEvents txtNo04 As JalnorexNumericEditor
    Friend WithEvents txtNo06 As JalnorexNumericEditor
    Friend WithEvents txtNo05 As JalnorexNumericEditor
    Friend WithEvents txtNo07 As JalnorexNumericEditor
    Friend WithEvents txtNo08 As JalnorexNumericEditor
    Friend WithEvents txtNo09 As JalnorexNumericEditor
    Friend WithEvents txtNo10 As JalnorexNumericEditor
    Friend WithEvents txtNo26 As JalnorexNumericEditor
    Friend WithEvents txtNo11 As JalnorexNumericEditor
    Friend WithEvents txtNo12 As JalnorexNumericEditor
    Friend WithEvents txtNo13 As JalnorexNumericEditor
    Friend WithEvents txtNo14 As JalnorexNumericEditor
    Friend WithEvents txtNo15 As JalnorexNumericEditor
    Friend WithEvents txtNo16 As JalnorexNumericEditor
    Friend WithEvents txtNo17 As JalnorexNumericEditor
    Friend WithEvents txtNo18 As JalnorexNumericEditor
    Friend WithEvents txtNo19 As JalnorexNumericEditor
    Friend WithEvents txtNo21 As JalnorexNumericEditor
    Friend WithEvents txtNo20 As JalnorexNumericEditor
    Friend WithEvents txtNo22 As JalnorexNumericEditor
    Friend WithEvents txtNo27 As JalnorexNumericEditor
    Friend WithEvents txtNo28 As JalnorexNumericEditor
    Friend WithEvents txtNo29 As JalnorexNumericEditor
    Friend WithEvents txtNo30 As JalnorexNumericEditor
    Friend WithEvents txtNo32 As JalnorexNumericEditor
    Friend WithEvents txtNo31 As JalnorexNumericEditor
    Friend WithEvents txtNo34 As JalnorexNumericEditor
    Friend WithEvents txtNo33 As JalnorexNumericEditor
    Friend WithEvents txtNo35 As JalnorexNumericEditor
    Friend WithEvents txtNo36 As JalnorexNumericEditor
    Friend WithEvents txtNo38 As JalnorexNumericEditor
    Friend WithEvents txtNo40 As JalnorexNumericEditor
    Friend WithEvents txtNo39 As JalnorexNumericEditor
    Friend WithEvents txtNo41 As JalnorexNumericEditor
    Friend WithEvents txtNo37 As JalnorexNumericEditor
    Friend WithEvents txtNo45 As JalnorexNumericEditor
    Friend WithEvents txtNo44 As JalnorexNumericEditor
    Friend WithEvents txtNo43 As JalnorexNumericEditor
    Friend WithEvents txtNo02 As JalnorexDateTimeEditor4
    Friend WithEvents txtNo01 As JalnorexMultiLineTextBox2
    Friend WithEvents txtNo03 As JalnorexMultiLineTextBox2
    Friend WithEvents txtNo24 As JalnorexMultiLineTextBox2
    Friend WithEvents txtNo42 As JalnorexMultiLineTextBox2
    Friend WithEvents txtNo50 As JalnorexNumericEditor
    Friend WithEvents txtNo49 As JalnorexNumericEditor
    Friend WithEvents txtNo48 As JalnorexNumericEditor
    Friend WithEvents txtNo47 As JalnorexNumericEditor
    Friend WithEvents txtNo46 As JalnorexNumericEditor
End Class
