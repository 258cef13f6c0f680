' A Windows Forms screen class, derived from FormBase, that holds its controls, its working data
' and its disposal logic. Field initializers create each data holder object before the constructor
' body runs. The constructor then builds the controls through InitializeComponent. Dispose
' releases the component container and then hands off to the base form.
Imports Microsoft.Office.Interop

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Common2.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.MultiRow

<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.0.0")> _
Partial Public Class frmHtsGskInyo
    Inherits Jalnorex.Pap05.Framework.UI.FormBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is declared WithEvents, so handlers with Handles clauses bind to
    ''' whatever control is assigned to the field. Each field stays Nothing until
    ''' InitializeComponent sets it.
    ''' </summary>
    Friend WithEvents gpbKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents uclBaseHeader As Jalnorex.Pap05.Framework.UI.JalnorexHeaderControl
    Friend WithEvents staJigyoshoInfoInyo As Jalnorex.Pap05.Framework.UI.JalnorexStatusBar
    Friend WithEvents uclBaseFunction As Jalnorex.Pap05.Framework.UI.JalnorexFunctionControl
    ''' <summary>
    ''' These radio buttons come in Iko/NotIko pairs, one pair per group box: gpbBeppyo16x07,
    ''' gpbBeppyo16x08 and gpbBeppyo16x04.
    ''' </summary>
    Friend WithEvents cboBeppyo16x07NotIko As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents cboBeppyo16x07Iko As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents cboBeppyo16x08NotIko As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents cboBeppyo16x08Iko As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents cboBeppyo16x04NotIko As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents cboBeppyo16x04Iko As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbHaniSelect As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblHaniFrom As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtHaniTo As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents JalnorexLabel1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents grbB16InyoStyle As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents optTotalKindAndSpecialShisan As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optTotalKindAndPeriod As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optTotalKind As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optMeisai As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblB16InyoStyle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents gpbDataInyo As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKurinobeInyoKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblIkkatsuShisanInyoKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShogakuShisanInyoKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents gpbBeppyo16x04 As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbBeppyo16x07 As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbBeppyo16x08 As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlTeigakuShisanInyoKbn As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    ''' <summary>
    ''' The radio buttons in each panel come as a 1/0 pair, and each panel has its own label.
    ''' </summary>
    Friend WithEvents optTeigakuShisanInyoKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optTeigakuShisanInyoKbn0 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblTeigakuShisanInyoKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlKurinobeIchijiInyoKbn As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents optKurinobeIchijiInyoKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKurinobeIchijiInyoKbn0 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblKurinobeIchijiInyoKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlKurinobeKintoInyoKbn As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents optKurinobeKintoInyoKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKurinobeKintoInyoKbn0 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblKurinobeKintoInyoKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlTeiritsuShisanInyoKbn As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents optTeiritsuShisanInyoKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optTeiritsuShisanInyoKbn0 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblTeiritsuShisanInyoKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblLeaseShisanInyoKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel

#Region "変数定義"
    ''' <summary>
    ''' This field is Protected, so derived forms can read the parameters and the error flag
    ''' directly.
    ''' </summary>
    Protected exParam As ExclusionResultData.ExclusionParameters
    ''' <summary>
    ''' It starts False and stays False unless code sets it.
    ''' </summary>
    Protected IsExclusionError As Boolean = False

    ''' <summary>
    ''' There is no initializer, so this field is Nothing until something assigns it. Guard against
    ''' that before use.
    ''' </summary>
    Private ShinkokushoInputData As HtsShinkokushoInputData
    ''' <summary>
    ''' A class-level Dim is Private by default, so this field has the same access as the Private
    ''' data fields below it.
    ''' </summary>
    Dim Gsk16x01Data As New C_Gsk16x1Data
    Private Gsk16x02Data As New C_Gsk16x2Data

    ''' <summary>
    ''' Each of these objects is created with New when the form instance is built, so they exist
    ''' before InitializeComponent runs.
    ''' </summary>
    Private Gsk16x1x19Data As New C_Gsk16x1x19Data
    Private Gsk16x2x19Data As New C_Gsk16x2x19Data
    Private Gsk16x6x19Data As New C_Gsk16x6x19Data
    Private Gsk16x7x19Data As New C_Gsk16x7x19Data
    Private Gsk16x8x19Data As New C_Gsk16x8x19Data
    Private Gsk16x4x20Data As New C_Gsk16x4x20Data
    Private Gsk16x6x2021Data As New C_Gsk16x6x2021Data

    ''' <summary>
    ''' The default is False.
    ''' </summary>
    Private KubunNumberInyo As Boolean = False
    ''' <summary>
    ''' These are instance fields, not constants, so they can be reassigned at run time. The second
    ''' string is the first one with a suffix added.
    ''' </summary>
    Private C_KurinobeChoka As String = "繰延資産償却超過額"
    Private C_KurinobeChoka_Ninyo As String = "繰延資産償却超過額認容額"


    ''' <summary>
    ''' These are compile-time string constants, so code compares them as text, not as numbers. No
    ''' constant holds "2".
    ''' </summary>
    Private Const InyoType0 As String = "0"
    Private Const InyoType1 As String = "1"
    Private Const InyoType3 As String = "3"
    Private Const InyoType4 As String = "4"
#End Region

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, because until then every
    ''' WithEvents field is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit dispose (disposing is True). The container
        ' can be Nothing when no components were registered, and the check prevents a
        ' NullReferenceException in that case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, so FormBase always gets to release its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
