' Partial class deriving from frmHtsTreePageBase3; its constructor only sets up its designer-made
' controls.
Partial Public Class frmHtsWB06x22
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    ''' <summary>
    ''' The base constructor runs implicitly before InitializeComponent.
    ''' </summary>
    Public Sub New()

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

    End Sub

End Class
