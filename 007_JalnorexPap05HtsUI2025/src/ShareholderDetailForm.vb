' Partial form class deriving from the tree-page base; it holds line controls, a guide observer,
' two flags and text constants, including a label for a shareholder-citation function and the name
' and title of the B03 form. The constructor builds the controls through InitializeComponent, and
' Dispose frees the component container before handing off to the base class.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute

<ClassVersionAttribute("10.1.0")> _
Partial Public Class frmHtsB02
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Container for designer components; it can be Nothing, which Dispose checks for.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents JalnorexLine13 As JalnorexLine
    Friend WithEvents JalnorexLine11 As JalnorexLine
    Friend WithEvents JalnorexLine12 As JalnorexLine
    Friend WithEvents JalnorexLine10 As JalnorexLine
    Friend WithEvents JalnorexLine9 As JalnorexLine
    Friend WithEvents JalnorexLine8 As JalnorexLine
    Friend WithEvents JalnorexLine7 As JalnorexLine
    Friend WithEvents JalnorexLine6 As JalnorexLine
    Friend WithEvents JalnorexLine5 As JalnorexLine
    Friend WithEvents JalnorexLine4 As JalnorexLine
    Friend WithEvents JalnorexLine3 As JalnorexLine

    Private guiTsudukigaraObserver As HtsGuideObserver

    ''' <summary>
    ''' Starts False, so the form is not grayed out until code sets it.
    ''' </summary>
    Private grayOutflg As Boolean = False

    Private Const SF9Text As String = "株主引用"
    Private Const HtsB03x01 As String = "frmHtsB03x01"
    Const B03Text As String = "別三(一) 特定同族会社の留保金額に対する税額の計算に関する明細書"

    Private isFunctionShoriKbn As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run first so the WithEvents controls exist before any handler
    ''' fires.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Frees managed components only on an explicit Dispose (disposing True), not from
        ' finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths, so base cleanup is never skipped.
        MyBase.Dispose(disposing)
    End Sub

End Class
