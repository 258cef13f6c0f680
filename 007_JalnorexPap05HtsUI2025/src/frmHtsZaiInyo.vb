' A Windows Forms screen built on FormBase that holds lookup tables, a DataSet, exclusion-check
' values, a client identity, a fiscal-period range and a set of designer controls. The constructor
' runs the designer setup, and Dispose releases the designer's component container before handing
' off to the base form. The controls are mostly grouped by a shared name stem: a label, a group
' box, one or more ElTabelle WorkBook grids and a pair of radio buttons whose names differ only by
' an Inyo or NotInyo suffix.
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Common.Utility
Imports Jalnorex.Pap05.Framework.Library

Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Collections

Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Formulas
Imports GrapeCity.Win.ElTabelle.WinAppearance

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.FunctionButtonInfo

Imports Jalnorex.Pap05.Framework.Const.Const
Imports Jalnorex.Pap05.Framework.Const.Const.Color
Imports Jalnorex.Pap05.Framework.Library.ExcelUtility
Imports Jalnorex.Pap05.Framework.Common.Utility.MessageUtility
Imports Jalnorex.Pap05.Framework.Const.SIStringConst.SIDisplayStringConst
Imports Jalnorex.Pap05.Framework.Const.SIStringConst.SIMessageStringConst
Imports Jalnorex.Pap05.Framework.Const.SIStringConst.SIErrorStringConst
Imports Jalnorex.Pap05.Framework.Const.SYSTEMC

Imports Jalnorex.Pap05.Framework.Common.ExceptionManage
Imports Jalnorex.Pap05.Framework.Common.ExceptionManage.ExceptionLogger

Imports Jalnorex.Pap05.Framework.Data

Imports Jalnorex.Pap05.Hts.Data2025

Imports Jalnorex.Pap05.Framework.Common.Utility.InyoUtility
Imports Jalnorex.Pap05.Framework.Common.Utility.Profile

Imports Jalnorex.Pap05.Framework.Library.Attribute

<ClassVersionAttribute("1.7.30")> _
Partial Public Class frmHtsZaiInyo
    Inherits Jalnorex.Pap05.Framework.UI.FormBase

#Region "変数宣言"
    ''' <summary>
    ''' The four Hashtables are created with the form, so they are never Nothing. Hashtable keys and
    ''' values are untyped Object, so callers must cast what they read back.
    ''' </summary>
    Private hsTblName As New Hashtable
    Private hsTblKingaku As New Hashtable
    Private hsTblRow As New Hashtable
    Private hsTblIchiCD As New Hashtable

    ''' <summary>
    ''' A class-level Dim is Private, and this DataSet starts with no tables until something fills
    ''' it.
    ''' </summary>
    Dim kamokuInfoDS As New DataSet

#End Region

    'マスタウィンドウ用ID
    Private SelectPapwinID As Integer
    ''' <summary>
    ''' Protected, so derived forms can read and set the exclusion parameters and the error flag
    ''' directly. The flag starts False.
    ''' </summary>
    Protected exParam As ExclusionResultData.ExclusionParameters
    Protected IsExclusionError As Boolean = False
    '申告書データ
    Private ShinkokushoInputData As HtsShinkokushoInputData

    ''' <summary>
    ''' The String fields default to Nothing rather than an empty string, so code reading them
    ''' before they are set must allow for Nothing.
    ''' </summary>
    Private m_KomonsakiID As String
    Private m_KomonsakiName As String
    Private m_PapwinUnit As String
    Private m_EsmDir As String
    ''' <summary>
    ''' The Date fields default to Date.MinValue until assigned, so a range check made before
    ''' loading compares against that minimum value.
    ''' </summary>
    Private m_FromJigyoNendo As Date
    Private m_ToJigyoNendo As Date
    Private m_ActiveSheet As JalnorexSheetEx
    Private preKamokuCode As String
    ''' <summary>
    ''' Both flags start False, which is also the default for Boolean.
    ''' </summary>
    Private isLoadError As Boolean = False
    Private InyoMotoKbn As Boolean = False

    '財務引用用
    Private Const ZaiFw2BLDLLName As String = "Zai.Fw2.BusinessLogic.dll"
    ''' <summary>
    ''' These three constants hold a DLL file name, a class name and a method name as plain strings,
    ''' and nothing in these lines binds or loads them.
    ''' </summary>
    Private Const ZaiFw2ZaimuInyoClass As String = "ZaiFw2ZaimuInyoLogic"
    Private Const GetKamokuInfoMethod As String = "GetKamokuInfo"

    ''' <summary>
    ''' In VB, field initializers run before the constructor body, so the Hashtables and DataSet
    ''' already exist when designer initialization runs.
    ''' </summary>
    Public Sub New()
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    'フォームでコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are disposed only on an explicit Dispose, not from a finalizer, and
        ' only if a container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed on both paths, including when disposing is False.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls, and assigning a new instance to
    ''' one of these fields moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents JalnorexHeaderControl1 As Framework.UI.JalnorexHeaderControl
    Friend WithEvents JalnorexFunctionControl1 As Framework.UI.JalnorexFunctionControl
    Friend WithEvents dgdKamoku As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents btnTsuika As Framework.UI.JalnorexButton
    Friend WithEvents lblKamoku As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexStatusBar1 As Framework.UI.JalnorexStatusBar
    Friend WithEvents pnlScroll As Framework.UI.JalnorexPanel
    Friend WithEvents lblTokiRieki As Framework.UI.JalnorexLabel
    Friend WithEvents cboTokiRiekiNotInyo As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblHenpinChoseiHikiate As Framework.UI.JalnorexLabel
    Friend WithEvents lblKashidaoreHikiateSonyu As Framework.UI.JalnorexLabel
    Friend WithEvents cboHenpinChoseiHikiateNotInyo As Framework.UI.JalnorexRadioButton
    Friend WithEvents cboTokiRiekiInyo As Framework.UI.JalnorexRadioButton
    Friend WithEvents dgdKashidaoreHikiateSonyu As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents cboKashidaoreHikiateSonyuInyo As Framework.UI.JalnorexRadioButton
    Friend WithEvents cboKashidaoreHikiateSonyuNotInyo As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblKashidaoreKanjo As Framework.UI.JalnorexLabel
    Friend WithEvents dgdKashidaoreKanjo As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents cboKashidaoreKanjoInyo As Framework.UI.JalnorexRadioButton
    Friend WithEvents cboKashidaoreKanjoNotInyo As Framework.UI.JalnorexRadioButton
    Friend WithEvents dgdHenpinChoseiHikiate As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents lblKosaihiKanjoKamoku As Framework.UI.JalnorexLabel
    Friend WithEvents gpbKosaihiKanjoKamoku As Framework.UI.JalnorexGroupBox
    Friend WithEvents dgdKosaihiKanjoKamoku As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents cboKosaihiKanjoKamokuInyo As Framework.UI.JalnorexRadioButton
    Friend WithEvents cboKosaihiKanjoKamokuNotInyo As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbKashidaoreKanjo As Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbHenpinChoseiHikiate As Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbTokiRieki As Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbKashidaoreHikiateSonyu As Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents picKomonsakiKabunushi As Framework.UI.JalnorexPictureBox
    ''' <summary>
    ''' These sheets share the JalnorexSheetEx type with m_ActiveSheet, so either one can be stored
    ''' there.
    ''' </summary>
    Friend WithEvents shtHenpinChoseiHikiate As Framework.UI.JalnorexSheetEx
    Friend WithEvents shtKamoku As Framework.UI.JalnorexSheetEx
    Friend WithEvents cboHenpinChoseiHikiateInyo As Framework.UI.JalnorexRadioButton

End Class
