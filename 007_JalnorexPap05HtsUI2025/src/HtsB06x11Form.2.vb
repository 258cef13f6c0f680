Partial Public Class frmHtsB06x11
    Inherits frmHtsTreePageBase

#Region " イベント定義 " ' Version 11.4.0
    ''' <summary>
    ''' Cleared before InitializeComponent so the flag already holds False if any event handler
    ''' reads it while the controls are being created.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        m_SF12KeyDown = False
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' Windows フォーム デザイナはこの呼び出しを使用します。
        ' このメソッドで InitializeComponent() 呼び出しの後に初期化コードを追加してください。
    End Sub
#End Region

    'Form は Dispose をオーバーライドしてコンポーネントー覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call. When disposing is
        ' False, the call comes from the finalizer, and those objects may already be finalized.
        ' components stays Nothing when the designer added no component that needs disposal, so
        ' the check avoids a NullReferenceException.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Called whether disposing is True or False, so the base page always releases its own
        ' resources, including on the finalizer path.
        MyBase.Dispose(disposing)
    End Sub

End Class
