Option Explicit On

Partial Public Class frmHtsC06x05x04
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblFrmTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.DetailPanel = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.lblUkeRishi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblUkeRishiTatol = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine42 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine40 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblUkeRishiTatol2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtUkeRishiTatol = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine38 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtKashiBiko10 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtKashiKin10 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtUkeRishi10 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKashiAdr10 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtUkeKbn10 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtKashiName10 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtKashiBiko09 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtKashiKin09 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtUkeRishi09 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKashiAdr09 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtUkeKbn09 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtKashiName09 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtKashiBiko08 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtKashiKin08 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtUkeRishi08 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKashiAdr08 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtUkeKbn08 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtKashiName08 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtKashiBiko07 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtKashiKin07 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtUkeRishi07 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKashiAdr07 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtUkeKbn07 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtKashiName07 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtKashiBiko06 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtKashiKin06 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtUkeRishi06 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKashiAdr06 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtUkeKbn06 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtKashiName06 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtKashiBiko05 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtKashiKin05 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtUkeRishi05 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKashiAdr05 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtUkeKbn05 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtKashiName05 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtKashiBiko04 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtKashiKin04 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtUkeRishi04 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKashiAdr04 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtUkeKbn04 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtKashiName04 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtKashiBiko03 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtKashiKin03 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtUkeRishi03 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKashiAdr03 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtUkeKbn03 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtKashiName03 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtKashiBiko02 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtKashiKin02 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtUkeRishi02 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKashiAdr02 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtUkeKbn02 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtKashiName02 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtKashiBiko01 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtKashiKin01 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtUkeRishi01 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKashiAdr01 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtUkeKbn01 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtKashiName01 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLine36 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine37 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKashiBiko = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKashiKin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKashiAdr = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKashiName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKashitsuke = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblUkeKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblUketori = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo01 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtShiharaiRishiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblShiharaiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtShiharaiBiko10 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtKariireKin10 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShiharaiRishi10 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKariAdr10 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtShiharaiKbn10 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtKariName10 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtShiharaiBiko09 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtKariireKin09 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShiharaiRishi09 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKariAdr09 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtShiharaiKbn09 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtKariName09 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtShiharaiBiko08 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtKariireKin08 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShiharaiRishi08 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKariAdr08 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtShiharaiKbn08 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtKariName08 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtShiharaiBiko07 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtKariireKin07 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShiharaiRishi07 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKariAdr07 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtShiharaiKbn07 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtKariName07 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtShiharaiBiko06 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtKariireKin06 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShiharaiRishi06 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKariAdr06 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtShiharaiKbn06 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtKariName06 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtShiharaiBiko05 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtKariireKin05 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShiharaiRishi05 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKariAdr05 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtShiharaiKbn05 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtKariName05 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtShiharaiBiko04 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtKariireKin04 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShiharaiRishi04 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKariAdr04 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtShiharaiKbn04 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtKariName04 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtShiharaiBiko03 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtKariireKin03 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShiharaiRishi03 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKariAdr03 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtShiharaiKbn03 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtKariName03 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtShiharaiBiko02 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtKariireKin02 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShiharaiRishi02 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKariAdr02 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtShiharaiKbn02 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtKariName02 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblShiharaiBiko = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKariireKin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShiharaiRishi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKariAdr = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKariName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKariire = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShiharaiKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtShiharaiBiko01 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtKariireKin01 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShiharaiRishi01 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKariAdr01 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtShiharaiKbn01 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtKariName01 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLine45 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine46 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine43 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblShiharai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine92 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblEn1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblEn2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblEn3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblEn4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine39 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlCalcRishi = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine44 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine51 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine50 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblCalcRishi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblCalcRishi3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine48 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtCalcRishi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine49 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine41 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine47 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblFukaKagakuKeisan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblJigyoYoshikiKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.cboJigyoYoshikiKbn = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.DetailPanel.SuspendLayout()
        CType(Me.txtUkeRishiTatol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKashiKin10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkeRishi10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkeKbn10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKashiKin09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkeRishi09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkeKbn09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKashiKin08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkeRishi08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkeKbn08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKashiKin07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkeRishi07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkeKbn07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKashiKin06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkeRishi06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkeKbn06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKashiKin05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkeRishi05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkeKbn05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKashiKin04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkeRishi04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkeKbn04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKashiKin03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkeRishi03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkeKbn03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKashiKin02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkeRishi02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkeKbn02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKashiKin01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkeRishi01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkeKbn01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiRishiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariireKin10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiRishi10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiKbn10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariireKin09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiRishi09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiKbn09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariireKin08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiRishi08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiKbn08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariireKin07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiRishi07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiKbn07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariireKin06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiRishi06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiKbn06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariireKin05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiRishi05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiKbn05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariireKin04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiRishi04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiKbn04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariireKin03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiRishi03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiKbn03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariireKin02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiRishi02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiKbn02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariireKin01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiRishi01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiKbn01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCalcRishi.SuspendLayout()
        CType(Me.txtCalcRishi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboJigyoYoshikiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 124
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance23.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance23
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 973
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 128
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFrmTitle
        '
        Me.lblFrmTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFrmTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblFrmTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFrmTitle.Name = "lblFrmTitle"
        Me.lblFrmTitle.Size = New System.Drawing.Size(364, 20)
        Me.lblFrmTitle.TabIndex = 974
        Me.lblFrmTitle.Text = "第六号様式別表五の四　純支払利子に関する明細書"
        '
        'DetailPanel
        '
        Me.DetailPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DetailPanel.AutoScroll = True
        Me.DetailPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.DetailPanel.Controls.Add(Me.lblUkeRishi)
        Me.DetailPanel.Controls.Add(Me.lblUkeRishiTatol)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine42)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine40)
        Me.DetailPanel.Controls.Add(Me.lblUkeRishiTatol2)
        Me.DetailPanel.Controls.Add(Me.txtUkeRishiTatol)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine38)
        Me.DetailPanel.Controls.Add(Me.txtKashiBiko10)
        Me.DetailPanel.Controls.Add(Me.txtKashiKin10)
        Me.DetailPanel.Controls.Add(Me.txtUkeRishi10)
        Me.DetailPanel.Controls.Add(Me.txtKashiAdr10)
        Me.DetailPanel.Controls.Add(Me.txtUkeKbn10)
        Me.DetailPanel.Controls.Add(Me.txtKashiName10)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine22)
        Me.DetailPanel.Controls.Add(Me.txtKashiBiko09)
        Me.DetailPanel.Controls.Add(Me.txtKashiKin09)
        Me.DetailPanel.Controls.Add(Me.txtUkeRishi09)
        Me.DetailPanel.Controls.Add(Me.txtKashiAdr09)
        Me.DetailPanel.Controls.Add(Me.txtUkeKbn09)
        Me.DetailPanel.Controls.Add(Me.txtKashiName09)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine23)
        Me.DetailPanel.Controls.Add(Me.txtKashiBiko08)
        Me.DetailPanel.Controls.Add(Me.txtKashiKin08)
        Me.DetailPanel.Controls.Add(Me.txtUkeRishi08)
        Me.DetailPanel.Controls.Add(Me.txtKashiAdr08)
        Me.DetailPanel.Controls.Add(Me.txtUkeKbn08)
        Me.DetailPanel.Controls.Add(Me.txtKashiName08)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine24)
        Me.DetailPanel.Controls.Add(Me.txtKashiBiko07)
        Me.DetailPanel.Controls.Add(Me.txtKashiKin07)
        Me.DetailPanel.Controls.Add(Me.txtUkeRishi07)
        Me.DetailPanel.Controls.Add(Me.txtKashiAdr07)
        Me.DetailPanel.Controls.Add(Me.txtUkeKbn07)
        Me.DetailPanel.Controls.Add(Me.txtKashiName07)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine26)
        Me.DetailPanel.Controls.Add(Me.txtKashiBiko06)
        Me.DetailPanel.Controls.Add(Me.txtKashiKin06)
        Me.DetailPanel.Controls.Add(Me.txtUkeRishi06)
        Me.DetailPanel.Controls.Add(Me.txtKashiAdr06)
        Me.DetailPanel.Controls.Add(Me.txtUkeKbn06)
        Me.DetailPanel.Controls.Add(Me.txtKashiName06)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine27)
        Me.DetailPanel.Controls.Add(Me.txtKashiBiko05)
        Me.DetailPanel.Controls.Add(Me.txtKashiKin05)
        Me.DetailPanel.Controls.Add(Me.txtUkeRishi05)
        Me.DetailPanel.Controls.Add(Me.txtKashiAdr05)
        Me.DetailPanel.Controls.Add(Me.txtUkeKbn05)
        Me.DetailPanel.Controls.Add(Me.txtKashiName05)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine28)
        Me.DetailPanel.Controls.Add(Me.txtKashiBiko04)
        Me.DetailPanel.Controls.Add(Me.txtKashiKin04)
        Me.DetailPanel.Controls.Add(Me.txtUkeRishi04)
        Me.DetailPanel.Controls.Add(Me.txtKashiAdr04)
        Me.DetailPanel.Controls.Add(Me.txtUkeKbn04)
        Me.DetailPanel.Controls.Add(Me.txtKashiName04)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine29)
        Me.DetailPanel.Controls.Add(Me.txtKashiBiko03)
        Me.DetailPanel.Controls.Add(Me.txtKashiKin03)
        Me.DetailPanel.Controls.Add(Me.txtUkeRishi03)
        Me.DetailPanel.Controls.Add(Me.txtKashiAdr03)
        Me.DetailPanel.Controls.Add(Me.txtUkeKbn03)
        Me.DetailPanel.Controls.Add(Me.txtKashiName03)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine30)
        Me.DetailPanel.Controls.Add(Me.txtKashiBiko02)
        Me.DetailPanel.Controls.Add(Me.txtKashiKin02)
        Me.DetailPanel.Controls.Add(Me.txtUkeRishi02)
        Me.DetailPanel.Controls.Add(Me.txtKashiAdr02)
        Me.DetailPanel.Controls.Add(Me.txtUkeKbn02)
        Me.DetailPanel.Controls.Add(Me.txtKashiName02)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine31)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine32)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine34)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine35)
        Me.DetailPanel.Controls.Add(Me.txtKashiBiko01)
        Me.DetailPanel.Controls.Add(Me.txtKashiKin01)
        Me.DetailPanel.Controls.Add(Me.txtUkeRishi01)
        Me.DetailPanel.Controls.Add(Me.txtKashiAdr01)
        Me.DetailPanel.Controls.Add(Me.txtUkeKbn01)
        Me.DetailPanel.Controls.Add(Me.txtKashiName01)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine36)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine37)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine18)
        Me.DetailPanel.Controls.Add(Me.lblKashiBiko)
        Me.DetailPanel.Controls.Add(Me.lblKashiKin)
        Me.DetailPanel.Controls.Add(Me.lblKashiAdr)
        Me.DetailPanel.Controls.Add(Me.lblKashiName)
        Me.DetailPanel.Controls.Add(Me.lblKashitsuke)
        Me.DetailPanel.Controls.Add(Me.lblUkeKbn)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine25)
        Me.DetailPanel.Controls.Add(Me.lblUketori)
        Me.DetailPanel.Controls.Add(Me.lblNo01)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine19)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiRishiTotal)
        Me.DetailPanel.Controls.Add(Me.lblShiharaiTotal)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine17)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiBiko10)
        Me.DetailPanel.Controls.Add(Me.txtKariireKin10)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiRishi10)
        Me.DetailPanel.Controls.Add(Me.txtKariAdr10)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiKbn10)
        Me.DetailPanel.Controls.Add(Me.txtKariName10)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine16)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiBiko09)
        Me.DetailPanel.Controls.Add(Me.txtKariireKin09)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiRishi09)
        Me.DetailPanel.Controls.Add(Me.txtKariAdr09)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiKbn09)
        Me.DetailPanel.Controls.Add(Me.txtKariName09)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine15)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiBiko08)
        Me.DetailPanel.Controls.Add(Me.txtKariireKin08)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiRishi08)
        Me.DetailPanel.Controls.Add(Me.txtKariAdr08)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiKbn08)
        Me.DetailPanel.Controls.Add(Me.txtKariName08)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine14)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiBiko07)
        Me.DetailPanel.Controls.Add(Me.txtKariireKin07)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiRishi07)
        Me.DetailPanel.Controls.Add(Me.txtKariAdr07)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiKbn07)
        Me.DetailPanel.Controls.Add(Me.txtKariName07)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine13)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiBiko06)
        Me.DetailPanel.Controls.Add(Me.txtKariireKin06)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiRishi06)
        Me.DetailPanel.Controls.Add(Me.txtKariAdr06)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiKbn06)
        Me.DetailPanel.Controls.Add(Me.txtKariName06)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine12)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiBiko05)
        Me.DetailPanel.Controls.Add(Me.txtKariireKin05)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiRishi05)
        Me.DetailPanel.Controls.Add(Me.txtKariAdr05)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiKbn05)
        Me.DetailPanel.Controls.Add(Me.txtKariName05)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine10)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiBiko04)
        Me.DetailPanel.Controls.Add(Me.txtKariireKin04)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiRishi04)
        Me.DetailPanel.Controls.Add(Me.txtKariAdr04)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiKbn04)
        Me.DetailPanel.Controls.Add(Me.txtKariName04)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine9)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiBiko03)
        Me.DetailPanel.Controls.Add(Me.txtKariireKin03)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiRishi03)
        Me.DetailPanel.Controls.Add(Me.txtKariAdr03)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiKbn03)
        Me.DetailPanel.Controls.Add(Me.txtKariName03)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine8)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiBiko02)
        Me.DetailPanel.Controls.Add(Me.txtKariireKin02)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiRishi02)
        Me.DetailPanel.Controls.Add(Me.txtKariAdr02)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiKbn02)
        Me.DetailPanel.Controls.Add(Me.txtKariName02)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine7)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine6)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine5)
        Me.DetailPanel.Controls.Add(Me.lblShiharaiBiko)
        Me.DetailPanel.Controls.Add(Me.lblKariireKin)
        Me.DetailPanel.Controls.Add(Me.lblShiharaiRishi)
        Me.DetailPanel.Controls.Add(Me.lblKariAdr)
        Me.DetailPanel.Controls.Add(Me.lblKariName)
        Me.DetailPanel.Controls.Add(Me.lblKariire)
        Me.DetailPanel.Controls.Add(Me.lblShiharaiKbn)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine4)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine3)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine2)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiBiko01)
        Me.DetailPanel.Controls.Add(Me.txtKariireKin01)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiRishi01)
        Me.DetailPanel.Controls.Add(Me.txtKariAdr01)
        Me.DetailPanel.Controls.Add(Me.txtShiharaiKbn01)
        Me.DetailPanel.Controls.Add(Me.txtKariName01)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine45)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine46)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine21)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine11)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine43)
        Me.DetailPanel.Controls.Add(Me.lblShiharai)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine92)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine1)
        Me.DetailPanel.Controls.Add(Me.lblEn1)
        Me.DetailPanel.Controls.Add(Me.lblEn2)
        Me.DetailPanel.Controls.Add(Me.lblEn3)
        Me.DetailPanel.Controls.Add(Me.lblEn4)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine20)
        Me.DetailPanel.Controls.Add(Me.JalnorexLine39)
        Me.DetailPanel.Location = New System.Drawing.Point(4, 32)
        Me.DetailPanel.Name = "DetailPanel"
        Me.DetailPanel.Size = New System.Drawing.Size(836, 414)
        Me.DetailPanel.TabIndex = 1
        '
        'lblUkeRishi
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblUkeRishi.Appearance = Appearance1
        Me.lblUkeRishi.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblUkeRishi.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUkeRishi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUkeRishi.JustifyFull = True
        Me.lblUkeRishi.Location = New System.Drawing.Point(432, 560)
        Me.lblUkeRishi.Name = "lblUkeRishi"
        Me.lblUkeRishi.Size = New System.Drawing.Size(132, 42)
        Me.lblUkeRishi.TabIndex = 2206
        Me.lblUkeRishi.Text = "期中の受取利子額"
        '
        'lblUkeRishiTatol
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblUkeRishiTatol.Appearance = Appearance20
        Me.lblUkeRishiTatol.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblUkeRishiTatol.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUkeRishiTatol.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUkeRishiTatol.Location = New System.Drawing.Point(28, 1028)
        Me.lblUkeRishiTatol.Name = "lblUkeRishiTatol"
        Me.lblUkeRishiTatol.Size = New System.Drawing.Size(372, 26)
        Me.lblUkeRishiTatol.TabIndex = 2287
        Me.lblUkeRishiTatol.Text = "計"
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(428, 1060)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(388, 2)
        Me.JalnorexLine42.TabIndex = 2306
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine40.Location = New System.Drawing.Point(0, 1024)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(816, 1)
        Me.JalnorexLine40.TabIndex = 2291
        Me.JalnorexLine40.TabStop = False
        '
        'lblUkeRishiTatol2
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblUkeRishiTatol2.Appearance = Appearance21
        Me.lblUkeRishiTatol2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblUkeRishiTatol2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUkeRishiTatol2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUkeRishiTatol2.Location = New System.Drawing.Point(404, 1028)
        Me.lblUkeRishiTatol2.Name = "lblUkeRishiTatol2"
        Me.lblUkeRishiTatol2.Size = New System.Drawing.Size(20, 26)
        Me.lblUkeRishiTatol2.TabIndex = 2290
        Me.lblUkeRishiTatol2.Text = "②"
        '
        'txtUkeRishiTatol
        '
        Me.txtUkeRishiTatol.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUkeRishiTatol.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUkeRishiTatol.ClearAction = GrapeCity.Win.Input.ClearAction.All
        Me.txtUkeRishiTatol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUkeRishiTatol.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtUkeRishiTatol.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtUkeRishiTatol.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Editing, System.Windows.Forms.FlatStyle.System)
        Me.txtUkeRishiTatol.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUkeRishiTatol.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtUkeRishiTatol.Location = New System.Drawing.Point(432, 1030)
        Me.txtUkeRishiTatol.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUkeRishiTatol.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUkeRishiTatol.Name = "txtUkeRishiTatol"
        Me.txtUkeRishiTatol.ReadOnly = True
        Me.txtUkeRishiTatol.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ActivateNextControl, GrapeCity.Win.Input.KeyActions.ActivatePreviousControl})
        Me.txtUkeRishiTatol.Size = New System.Drawing.Size(128, 20)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
    End Sub
End Class
