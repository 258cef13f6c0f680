Partial Class frmHtsB06x06
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    Public Sub New()
        InitializeComponent()
    End Sub

    '폼이 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
