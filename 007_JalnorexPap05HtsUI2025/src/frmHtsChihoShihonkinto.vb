' Designer-side part of a form derived from FormBase: the constructor builds its controls, Dispose
' releases the component container before base disposal, and fields hold two numeric editors, two
' Boolean flags and a HtsShinkokushoInputData record.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.1.1")>
Partial Public Class frmHtsChihoShihonkinto
    Inherits Jalnorex.Pap05.Framework.UI.FormBase

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the container throws.
        Try
            ' This is skipped on the finalizer path, where disposing is False, and when no
            ' container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these editors' events.
    ''' </summary>
    Friend WithEvents txtRuisekiMushoGenshiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRuisekiMushoZoshiGaku As Framework.UI.JalnorexNumericEditor

    'From読込中フラグ
    Private isSettingData As Boolean
    '再読込中フラグ
    Private isGetData As Boolean
    ' 画面表示用の申告書レコード
    Private shinkokushoData As Hts.Data2025.HtsShinkokushoInputData

End Class
