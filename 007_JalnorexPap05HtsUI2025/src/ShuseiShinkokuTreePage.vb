' Declares part of a designer-generated form class that inherits frmHtsTreePageBase, holding
' labels, divider lines and a recalculation button as WithEvents fields, plus two private Boolean
' flags.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library

''' <summary>
''' 課税標準・税額の計算
''' </summary>
''' <remarks></remarks>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("10.0.2")> _
Partial Public Class frmHtsB01Jiyo
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblNoChihoKojoRemainderKingaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblSub5Title As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine58 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine59 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' Declared WithEvents so that methods with a Handles clause can receive this button's events,
    ''' and assigning a new button to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents btnReCalc As Framework.UI.JalnorexButton

    ''' <summary>自由入力画面</summary>
    Private canUseShuseiShinkokuArea As Boolean
    ''' <summary>ページ選択前処理済</summary>
    Private m_isPageBeforeSelect As Boolean

End Class
