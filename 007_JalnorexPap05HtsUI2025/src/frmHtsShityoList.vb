' Declares part of a list form derived from frmHtsNoufuListTreePageBase: its control fields, a
' Boolean flag, a constructor that calls InitializeComponent, and a Dispose override that releases
' the components container before handing off to the base class.
Imports Jalnorex.Pap05.Framework.UI

<Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.3")> _
Partial Public Class frmHtsShityoList
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsNoufuListTreePageBase

    ''' <summary>
    ''' Like any Boolean field, this starts as False; nothing in this part of the class reads or
    ''' sets it.
    ''' </summary>
    Private HtsShityoOverWriteCheckedChangedFlag As Boolean

    ''' <summary>
    ''' WithEvents lets Handles clauses in the class attach to these controls' events, and Friend
    ''' lets other code in the same assembly reach them.
    ''' </summary>
    Friend WithEvents JalnorexLine26 As JalnorexLine
    Friend WithEvents JalnorexLine25 As JalnorexLine
    Friend WithEvents JalnorexLine15 As JalnorexLine
    Friend WithEvents JalnorexLine16 As JalnorexLine
    Friend WithEvents JalnorexLine11 As JalnorexLine
    Friend WithEvents JalnorexLine9 As JalnorexLine
    Friend WithEvents JalnorexLine8 As JalnorexLine
    Friend WithEvents JalnorexLine7 As JalnorexLine
    Friend WithEvents JalnorexLine6 As JalnorexLine
    Friend WithEvents JalnorexLine5 As JalnorexLine
    Friend WithEvents JalnorexLine4 As JalnorexLine
    Friend WithEvents JalnorexLine3 As JalnorexLine
    Friend WithEvents JalnorexLine2 As JalnorexLine
    Friend WithEvents JalnorexLine1 As JalnorexLine
    Friend WithEvents JalnorexLine10 As JalnorexLine
    Friend WithEvents JalnorexLine14 As JalnorexLine
    Friend WithEvents JalnorexLine27 As JalnorexLine
    Friend WithEvents JalnorexLine12 As JalnorexLine
    Friend WithEvents JalnorexLine13 As JalnorexLine
    Friend WithEvents JalnorexLine17 As JalnorexLine
    Friend WithEvents gpbKoteiGuide As JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As JalnorexTransparentLabel
    Friend WithEvents lblTitle As JalnorexLabel
    Friend WithEvents JalnorexLine51 As JalnorexLine
    Friend WithEvents JalnorexLine52 As JalnorexLine
    Friend WithEvents JalnorexLine53 As JalnorexLine
    Friend WithEvents pnlShityosonminzeiUtiwake2 As JalnorexPanel
    Friend WithEvents lblUtiwake As JalnorexLabel
    Friend WithEvents pnlMeisaiNo As JalnorexPanel
    Friend WithEvents txtMeisaiNo As JalnorexTextEditor
    Friend WithEvents lblMeisaiNo As JalnorexLabel
    Friend WithEvents pnlShityosonminzeiUtiwake1 As JalnorexPanel
    Friend WithEvents dgdShityosonminzeiUtiwake As JalnorexMultiRowSheetEx
    Friend WithEvents txtShityosonMei As JalnorexTextEditor
    Friend WithEvents txtTodofukenMei As JalnorexTextEditor
    Friend WithEvents lblKei As JalnorexLabel
    Friend WithEvents lblKintoWarigaku As JalnorexLabel

    ''' <summary>
    ''' Every control field above starts as Nothing, and this constructor does nothing except call
    ''' InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'frmHtsShityoList は Dispose を上書きして、コンポーネント一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only when disposing is True, meaning an explicit Dispose call rather than finalization,
        ' and the container exists, are the held components released.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on every path, so base-class cleanup is never skipped, even when components is
        ' Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
