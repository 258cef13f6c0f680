' Partial Windows Forms page class that derives from frmHtsTreePageBase and holds the
' designer-side state: control fields, a few constants, two flags, the constructor and the Dispose
' override. Controls are created in InitializeComponent, which the constructor calls, so every
' control field stays Nothing until construction finishes. Dispose releases the designer's
' component container before handing off to the base form.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports GrapeCity.Win.ElTabelle
Imports System.ComponentModel

<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("10.1.0")>
Partial Public Class frmHtsChukanNofuGakuIkkatsuInput
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers elsewhere in this partial class attach with Handles clauses, and
    ''' each assignment to a field rewires those handlers to the new control.
    ''' </summary>
    Friend WithEvents pnlGaikeiStandardKazeiHojinIgai As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Spreadsheet-style grid controls; shtChukanNofuGakuDofuken below is a separate sheet control
    ''' field, not one of these workbooks.
    ''' </summary>
    Friend WithEvents dgdChukanNofuGakuDofuken As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents lblTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents gpdGaido As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents shtChukanNofuGakuDofuken As Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
    Friend WithEvents JalnorexLine9 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents dgdChukanNofuGakuShichoson As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents JalnorexLine14 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTitleHojin As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinZei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Numeric editors hold amounts as numbers, so values read from them need no string parsing.
    ''' </summary>
    Friend WithEvents txtHojinZei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTitleDofuken As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitleShichoson As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlHojin As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents pnlShichoson As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents pnlGaikeiStandardKazeiHojin As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents dgdChukanNofuGakuDofukenKazeiHojin As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents pnlTotal As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lblTitleTotal As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtHojinZeiTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblHojinZeiTotal As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShichosonZeiTotal As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtShichosonZeiTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblJigyoChihohojintokubetsuTotal As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    ''' <summary>
    ''' A class-level Const with no modifier is Private; it is a String, so any comparison against
    ''' it must use the text "0", not the integer 0.
    ''' </summary>
    Const HojinKbnFutsu As String = "0"
    ''' <summary>
    ''' Default row counts of 5 and 7, kept as constants so they are fixed at compile time.
    ''' </summary>
    Const DefaultDofukenRowCount As Integer = 5
    Const DefaultShichosonRowCount As Integer = 7
    ''' <summary>
    ''' Per-instance flags that start False; field initializers run after the base constructor and
    ''' before InitializeComponent, so both are already False while the controls are being built.
    ''' </summary>
    Private isGaikeiStandardKazeiHojin As Boolean = False
    Private isSelectetHtsC06Sono2 As Boolean = False

    ''' <summary>
    ''' MyBase.New runs implicitly before the field initializers, and only then does
    ''' InitializeComponent create the controls.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, so the container is not touched
        ' during finalization; the Nothing check covers a form whose designer never created the
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not disposing is True, so the base form still releases its
        ' own resources.
        MyBase.Dispose(disposing)
    End Sub
End Class
