' Sets m_isShinyoshiki before designer setup runs, and releases designer-created components only
' on explicit disposal.
Partial Public Class frmHtsB14x09
    Inherits frmHtsTreePageBase

    Public Sub New()
        ' Assigned before InitializeComponent, so the flag already holds during designer setup.
        m_isShinyoshiki = True
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
