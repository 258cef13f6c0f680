' Sets up the form and, on disposal, frees its designer components and drawing pen before base
' cleanup.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway.Eventargs
Imports Jalnorex.Pap05.Hts.UI2025.ServiceGateway
Imports Jalnorex.Pap05.Framework.Library

Partial Public Class frmHtsNoufuList
    Inherits frmHtsNoufuListTreePageBase

    Private IsSettingData As Boolean = False
    ''' <summary>
    ''' Half-transparent orange (alpha 128), two pixels wide; the form owns it.
    ''' </summary>
    Dim pen As New Pen(Color.FromArgb(128, Color.Orange), 2)
    Private Const MaxValue As Decimal = 99999999999D
    Private Const MinValue As Decimal = -99999999999D

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The pen is a managed object, so it is freed only on explicit disposal, not during
        ' finalization.
        If disposing Then
            pen.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
