' Declares the designer-side half of a workbook page form that derives from frmHtsTreePageBase3
' and holds its input editors as fields. The constructor runs InitializeComponent, which assigns
' these fields, so they stay Nothing until it returns. Dispose releases the designer's component
' container before handing off to the base form's disposal. The fields carry WithEvents, so
' handlers in other partial parts can bind to them with Handles clauses.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsWB12x13
    Inherits frmHtsTreePageBase3

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every editor below is Friend, so code anywhere in the same assembly can read or replace it.
    ''' Because each one is WithEvents, assigning a new control to a field detaches Handles-bound
    ''' handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents txtNo01 As JalnorexTextEditor
    ''' <summary>
    ''' Apart from txtNo01, which is a plain text editor, the txtNo fields from 02 to 21 are all
    ''' numeric editors.
    ''' </summary>
    Friend WithEvents txtNo02 As JalnorexNumericEditor
    Friend WithEvents txtNo03 As JalnorexNumericEditor
    Friend WithEvents txtNo04 As JalnorexNumericEditor
    Friend WithEvents txtNo21 As JalnorexNumericEditor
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
    Friend WithEvents txtNo06 As JalnorexNumericEditor
    Friend WithEvents txtNo05 As JalnorexNumericEditor
    ''' <summary>
    ''' Each txtM prefix from 1 to 6 gets a From/To pair of date-time editors, followed by numeric
    ''' editors numbered from No22 upward.
    ''' </summary>
    Friend WithEvents txtM1_To As JalnorexDateTimeEditor4
    Friend WithEvents txtM1_From As JalnorexDateTimeEditor4
    ''' <summary>
    ''' The txtM1 group declares numeric editors No22 through No26 only. The txtM2 through txtM6
    ''' groups and txtKei also declare No27.
    ''' </summary>
    Friend WithEvents txtM1_No22 As JalnorexNumericEditor
    Friend WithEvents txtM1_No26 As JalnorexNumericEditor
    Friend WithEvents txtM1_No25 As JalnorexNumericEditor
    Friend WithEvents txtM1_No24 As JalnorexNumericEditor
    Friend WithEvents txtM1_No23 As JalnorexNumericEditor
    Friend WithEvents txtM2_To As JalnorexDateTimeEditor4
    Friend WithEvents txtM2_From As JalnorexDateTimeEditor4
    Friend WithEvents txtM3_No27 As JalnorexNumericEditor
    Friend WithEvents txtM3_No26 As JalnorexNumericEditor
    Friend WithEvents txtM3_No25 As JalnorexNumericEditor
    Friend WithEvents txtM3_No24 As JalnorexNumericEditor
    Friend WithEvents txtM3_No23 As JalnorexNumericEditor
    Friend WithEvents txtM3_No22 As JalnorexNumericEditor
    Friend WithEvents txtM3_To As JalnorexDateTimeEditor4
    Friend WithEvents txtM3_From As JalnorexDateTimeEditor4
    Friend WithEvents txtM2_No27 As JalnorexNumericEditor
    Friend WithEvents txtM2_No26 As JalnorexNumericEditor
    Friend WithEvents txtM2_No25 As JalnorexNumericEditor
    Friend WithEvents txtM2_No24 As JalnorexNumericEditor
    Friend WithEvents txtM2_No23 As JalnorexNumericEditor
    Friend WithEvents txtM2_No22 As JalnorexNumericEditor
    Friend WithEvents txtKei_No27 As JalnorexNumericEditor
    Friend WithEvents txtKei_No26 As JalnorexNumericEditor
    Friend WithEvents txtKei_No25 As JalnorexNumericEditor
    Friend WithEvents txtKei_No24 As JalnorexNumericEditor
    Friend WithEvents txtKei_No23 As JalnorexNumericEditor
    Friend WithEvents txtKei_No22 As JalnorexNumericEditor
    ''' <summary>
    ''' txtToki declares only No22 and No27, unlike the six-editor rows around it.
    ''' </summary>
    Friend WithEvents txtToki_No27 As JalnorexNumericEditor
    Friend WithEvents txtToki_No22 As JalnorexNumericEditor
    Friend WithEvents txtM6_No27 As JalnorexNumericEditor
    Friend WithEvents txtM6_No26 As JalnorexNumericEditor
    Friend WithEvents txtM6_No25 As JalnorexNumericEditor
    Friend WithEvents txtM6_No24 As JalnorexNumericEditor
    Friend WithEvents txtM6_No23 As JalnorexNumericEditor
    Friend WithEvents txtM6_No22 As JalnorexNumericEditor
    Friend WithEvents txtM6_To As JalnorexDateTimeEditor4
    Friend WithEvents txtM6_From As JalnorexDateTimeEditor4
    Friend WithEvents txtM5_No27 As JalnorexNumericEditor
    Friend WithEvents txtM5_No26 As JalnorexNumericEditor
    Friend WithEvents txtM5_No25 As JalnorexNumericEditor
    Friend WithEvents txtM5_No24 As JalnorexNumericEditor
    Friend WithEvents txtM5_No23 As JalnorexNumericEditor
    Friend WithEvents txtM5_No22 As JalnorexNumericEditor
    Friend WithEvents txtM5_To As JalnorexDateTimeEditor4
    Friend WithEvents txtM5_From As JalnorexDateTimeEditor4
    Friend WithEvents txtM4_No27 As JalnorexNumericEditor
    Friend WithEvents txtM4_No26 As JalnorexNumericEditor
    Friend WithEvents txtM4_No25 As JalnorexNumericEditor
    Friend WithEvents txtM4_No24 As JalnorexNumericEditor
    Friend WithEvents txtM4_No23 As JalnorexNumericEditor
    Friend WithEvents txtM4_No22 As JalnorexNumericEditor
    Friend WithEvents txtM4_To As JalnorexDateTimeEditor4
    Friend WithEvents txtM4_From As JalnorexDateTimeEditor4
    ''' <summary>
    ''' For txtM11, txtM22 and txtM33, No28 is a multi-line text box, No29 is a date-time editor,
    ''' and No30, No41 and No42 are numeric editors.
    ''' </summary>
    Friend WithEvents txtM11_No28 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM33_No28 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM22_No28 As JalnorexMultiLineTextBox2
    Friend WithEvents txtM33_No29 As JalnorexDateTimeEditor4
    Friend WithEvents txtM22_No29 As JalnorexDateTimeEditor4
    Friend WithEvents txtM11_No29 As JalnorexDateTimeEditor4
    Friend WithEvents txtKei_No30 As JalnorexNumericEditor
    Friend WithEvents txtM33_No30 As JalnorexNumericEditor
    Friend WithEvents txtM22_No30 As JalnorexNumericEditor
    Friend WithEvents txtM11_No30 As JalnorexNumericEditor
    ''' <summary>
    ''' txtKei has numeric editors for No30, No39 and No42 but none for No41.
    ''' </summary>
    Friend WithEvents txtKei_No42 As JalnorexNumericEditor
    Friend WithEvents txtM33_No42 As JalnorexNumericEditor
    Friend WithEvents txtM22_No42 As JalnorexNumericEditor
    Friend WithEvents txtM11_No42 As JalnorexNumericEditor
    Friend WithEvents txtM33_No41 As JalnorexNumericEditor
    Friend WithEvents txtM22_No41 As JalnorexNumericEditor
    Friend WithEvents txtM11_No41 As JalnorexNumericEditor
    Friend WithEvents txtKei_No39 As JalnorexNumericEditor
    Friend WithEvents txtM33_No39 As JalnorexNumericEditor
    Friend WithEvents txtM22_No39 As JalnorexNumericEditor

    ''' <summary>
    ''' Controls are reachable only after InitializeComponent has run. Any setup placed after this
    ''' call can use them, but setup placed before it would find the fields still Nothing.
    ''' </summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block runs MyBase.Dispose even if disposing the container throws, so the
        ' base form always completes its own cleanup.
        Try
            ' When disposing is False, the call comes from finalization, and managed objects are
            ' left alone. The container is checked for Nothing because a form with no registered
            ' components may never create it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing the same disposing flag lets the base class apply the same
            ' managed-versus-finalizer distinction to its own resources.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
