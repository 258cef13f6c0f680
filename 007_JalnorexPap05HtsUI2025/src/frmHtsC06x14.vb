Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports st = Jalnorex.Pap05.Framework.Data.SqlTypes

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsC06x14
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in any part of this partial class handle these controls' events with
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents txtShunyuZeiritsu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTekiyo2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents lblKouban10 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKouban9 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoShunyugaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoShunyugakuTotal As Framework.UI.JalnorexLabel
    Friend WithEvents txtJigyoShunyugakuTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoShunyugakuKijunhojin As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoShunyugakuShunyuwari As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Friend WithEvents lblShunyuwari2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblShunyuwari3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine22 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents lblShotokuZei As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblMessage1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblMessage3 As Framework.UI.JalnorexLabel
    Friend WithEvents txtJigyoShunyugakuZeiritsu As Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' Private, so only this class's own code can read or set it, from any of its partial parts.
    ''' </summary>
    Private nowToDoFuKen As toDoFuKenType
    Friend WithEvents lblMessage2 As Framework.UI.JalnorexLabel
    Private newToDoFuKenName As String

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' Windows フォーム デザイナーで必要です。
        InitializeComponent()

    End Sub
#End Region

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing, so the check avoids calling Dispose on Nothing. When
        ' disposing is False, as on the finalizer path, the container is left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whether disposing is True or False, so the base form always gets to release its own
        ' resources after the container.
        MyBase.Dispose(disposing)
    End Sub

End Class
