' Builds the form's controls when constructed and, on disposal, releases its component container
' before handing disposal on to the base page class.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI2025.ServiceGateway
Imports Common.UI
Imports Common.UI.Pap05.PrintReportDataClass

Partial Public Class frmHtsKampuSeikyu
    Inherits frmHtsTreePageBase

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose call, and only when it was
        ' created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
