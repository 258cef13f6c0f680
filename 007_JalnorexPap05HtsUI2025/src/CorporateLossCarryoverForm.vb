' Declares the controls for form frmHtsB06x23: labels, numeric editors, lines and a combo editor,
' all WithEvents. It also holds two private constants and three private state fields; nothing here
' contains logic of its own.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.LibImgs
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Common2.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.ElTabelle
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsB06x23
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is declared WithEvents, so any Handles clause bound to it is moved
    ''' automatically when the field is reassigned, and a replaced control keeps its handlers.
    ''' </summary>
    Friend WithEvents lblHojinTokiKojoLimit5 As Framework.UI.JalnorexLabel
    Friend WithEvents txtHojinTokuteiChushoKigyosha As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblHojinTokuteiChushoKigyosha As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinTokuteiChushoKigyoshaNo As Framework.UI.JalnorexLabel
    Friend WithEvents txtHojinZenkiSashihikiKijunzangaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblHojinTokiTatemonoIgaiGaku3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinTokiTatemonoIgaiGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtHojinTokiTatemonoIgaiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblHojinTokiTatemonoIgaiGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine39 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Framework.UI.JalnorexLine
    Friend WithEvents txtHojinTokiTatemonoGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblHojinTokiTatemonoGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinTokiTatemonoGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinTokiTatemonoIgaiGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine41 As Framework.UI.JalnorexLine
    Friend WithEvents lblHojinTokiKojoLimit9 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinTokiKojoLimit8 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Unlike the nearby numeric editors, this is a combo editor, so its value comes from a
    ''' selection rather than from a typed number.
    ''' </summary>
    Friend WithEvents cboHojinTokiKojoLimitBunshi As Framework.UI.JalnorexComboEditor
    ''' <summary>
    ''' This field shares its declared type with txtHojinTokiShotokuHojinzeigaku and no other field.
    ''' Code written against JalnorexNumericEditor should not assume it applies here.
    ''' </summary>
    Friend WithEvents txtHojinTokiKojoLimit As Framework.UI.JalnorexResultNumericEditor

#Region "定数定義"
    ''' <summary>
    ''' As a Private Const, the value 8 is fixed at compile time and can be seen only inside this
    ''' class, across all its partial declarations.
    ''' </summary>
    Private Const ColumnCount As Integer = 8
    ''' <summary>
    ''' Follows the same scope rule as ColumnCount; the value 5 is separate and does not come from
    ''' ColumnCount.
    ''' </summary>
    Private Const DefaultMeisaiCount As Integer = 5
#End Region '定数定義

#Region "メンバ変数"
    '共通ガイドオブザーバ
    Private guiShuruiObserver As HtsGuideObserver
    ''' <summary>
    ''' Boolean fields start as False when the form is built, so this flag and the next read False
    ''' until the class sets them.
    ''' </summary>
    Private isFunctionShoriKbn As Boolean
    Private m_IsComboBoxOpenKbn As Boolean

#End Region 'メンバ変数

End Class
