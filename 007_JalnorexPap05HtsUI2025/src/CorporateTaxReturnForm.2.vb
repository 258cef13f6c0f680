' Declares part of the form with a Boolean flag that starts True and two IME input components, and
' releases designer components before base disposal.
Partial Public Class frmHtsB01
    Inherits frmHtsTreePageBase

    Private m_IsEnableShuseiShinkoku As Boolean = True '訂正申告の項目を変更不可とするためのフォーカス制御のON/OFFスイッチ

    ''' <summary>
    ''' These fields are created before the constructor body calls InitializeComponent.
    ''' </summary>
    Friend WithEvents FuriganaHojinName As GrapeCity.Win.Input.Ime = New GrapeCity.Win.Input.Ime()
    Friend WithEvents FuriganaDaihyosha As GrapeCity.Win.Input.Ime = New GrapeCity.Win.Input.Ime()

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Visual Studio フォーム デザイナーで必要です。
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placing this in Finally means base disposal still runs if releasing components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
