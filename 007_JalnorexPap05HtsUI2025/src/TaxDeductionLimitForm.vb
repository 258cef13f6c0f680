' Declares the designer-managed half of a form class deriving from frmHtsTreePageBase. It holds
' the control fields, the component container and the disposal override. New hands setup to
' InitializeComponent. Dispose releases the container's components before passing control to the
' base class. The control fields are Friend and WithEvents, so other code in the same assembly can
' reach them, and any Handles clauses on them attach whenever a field is assigned. Until something
' assigns them, the fields stay Nothing.
Option Strict On
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsB06x12
    Inherits frmHtsTreePageBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base Dispose run even if disposing the container throws, so
        ' the base class still gets its cleanup pass.
        Try
            ' Managed components are released only when disposing is True, meaning an explicit
            ' Dispose call rather than finalization. The step is skipped when no container was
            ' ever assigned, since components stays Nothing until then.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing the same disposing flag on lets the base class pick managed or unmanaged
            ' cleanup consistently with this override.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Line controls of the framework's JalnorexLine type. Being WithEvents, each field detaches
    ''' handlers from its old control and attaches them to the new one whenever it is reassigned.
    ''' </summary>
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Editors, labels and the panel below come from the same framework namespace. Numeric values
    ''' go through JalnorexNumericEditor fields and text through JalnorexTextEditor.
    ''' </summary>
    Friend WithEvents txtTokuteiZeigakuKojoKiteiTekiyoKahi As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblTokuteiZeigakuKojoKiteiTekiyoKahi1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblChuiBun As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine15 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblSpecialKenkyuGakuGendoGaku9 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSpecialKenkyuGakuGendoGaku8 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKojoRateSpecialShikenKenkyuhiGaku25Per As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKojoRateSpecialShikenKenkyuhiGaku25PerNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKojoRateSpecialShikenKenkyuhiGaku25Per3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoRateSpecialShikenKenkyuhiGaku25Per2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoRateSpecialShikenKenkyuhiGaku25Per1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSpecialKenkyuGakuGendoGaku10 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSpecialKenkyuGakuGendoGaku4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlMiddle As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lnMiddleRight As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lnMIddleX6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' The grid workbook comes from the GrapeCity ElTabelle library. It is declared alongside
    ''' shtMeisai2, a JalnorexSheetEx from the framework.
    ''' </summary>
    Friend WithEvents dgdMeisai2 As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtMeisai2 As Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
    Friend WithEvents lblSpecialShikenKenkyuhiGakuTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtSpecialShikenKenkyuhiGakuTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblYen4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSohoGaitoKbn2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsuShikenKenkyuhiGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsuShikenKenkyuhiNaiyo2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsuShikenKenkyuhiNaiyo2No As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsuShikenKenkyuhiGaku2No As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSohoGaitoKbn2No As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSpecialShikenKenkyuhiGakuDai2GoTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSpecialShikenKenkyuhiGakuDai2GoTotal3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSpecialShikenKenkyuhiGakuDai2GoTotal1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtSpecialShikenKenkyuhiGakuDai2GoTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSpecialShikenKenkyuhiGakuDai2GoTotalNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lnMiddleLeft As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lnBottom As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblSpecialShikenKenkyuhiGakuDai1GoTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lnMiddleY4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lnMiddleY3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblSpecialShikenKenkyuhiGakuDai1GoTotal3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSpecialShikenKenkyuhiGakuDai1GoTotal1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtSpecialShikenKenkyuhiGakuDai1GoTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lnMiddleX5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblSpecialShikenKenkyuhiGakuDai1GoTotalNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine24 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblSpecialShikenKenkyuhiGakuMeisai As Jalnorex.Pap05.Framework.UI.JalnorexLabel

#Region " 定数 "


#End Region

#Region " 変数 "

    ''' <summary>
    ''' A per-instance Boolean explicitly initialized to False, so every new instance of the form
    ''' starts with it cleared.
    ''' </summary>
    Private m_SF12KeyDown As Boolean = False

#End Region

#Region " Traktors "

    ''' <summary>
    ''' This is the parameterless constructor the designer relies on. Setup that needs the control
    ''' fields populated should come after the InitializeComponent call, because the fields are
    ''' Nothing before it.
    ''' </summary>
    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

    End Sub

#End Region

End Class
