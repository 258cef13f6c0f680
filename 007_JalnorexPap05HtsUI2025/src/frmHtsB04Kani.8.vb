' Helpers that set the form's function-key guide and read a flag from a sheet row. The three Sub
' methods change only when UclBaseFunction is not Nothing, and do nothing otherwise.
' EnabledUwagakiFunction and DisabledUwagakiFunction undo each other on the F5 key.
Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsB04Kani
    Inherits frmHtsTreePageBase

#Region "内部変数・定数定義"
#End Region

#Region "内部関数"
    ''' <summary>
    ''' 特定の機能を有効・無効化するメソッド
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisabledFunctionGuide()
        ' The key text is cleared along with disabling, so SF2 and SF3 show no label as well as
        ' refusing input.
        If Not IsNothing(Me.UclBaseFunction) Then
            Me.UclBaseFunction.SF2KeyText = ""
            Me.UclBaseFunction.SF2Enabled = False
            Me.UclBaseFunction.SF3KeyText = ""
            Me.UclBaseFunction.SF3Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' 上書切替機能を有効にするメソッド
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnabledUwagakiFunction()
        If Not IsNothing(Me.UclBaseFunction) Then
            ' The label and the enabled state are set together, and DisabledUwagakiFunction resets
            ' both.
            Me.UclBaseFunction.F5KeyText = "上書切替"
            Me.UclBaseFunction.F5Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 上書切替機能を無効にするメソッド
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisabledUwagakiFunction()
        If Not IsNothing(Me.UclBaseFunction) Then
            Me.UclBaseFunction.F5KeyText = ""
            Me.UclBaseFunction.F5Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' 指定した行が転記行かどうかを判定するメソッド
    ''' </summary>
    ''' <param name="row">行インデックス</param>
    ''' <returns>転記行ならTrue、そうでなければFalse</returns>
    ''' <remarks></remarks>
    Private Function IsTenkiRow(ByVal row As Integer, ByVal KagenKbn As Boolean) As Boolean
        ' When KagenKbn is False the flag comes from shtKasan, and when True from shtGensan; both
        ' read the cell at Position(7, row).
        If Not KagenKbn Then
            Return NullReplace.NBool(HtsCommon.GetNValue(shtKasan, New Position(7, row)))
        Else
            Return NullReplace.NBool(HtsCommon.GetNValue(shtGensan, New Position(7, row)))
        End If
    End Function

#End Region

End Class
