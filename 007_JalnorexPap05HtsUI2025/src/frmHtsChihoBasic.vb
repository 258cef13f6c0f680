' Partial form class, derived from frmHtsTreePageBase, that holds WithEvents fields for a guide
' group box, its label and a set of line controls. Construction only calls InitializeComponent,
' and disposal releases the components container before handing off to the base class.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Library.Attribute

<ClassVersion("11.4.2")>
Partial Public Class frmHtsChihoBasic
    Inherits frmHtsTreePageBase

#Region "定数"

#End Region

#Region "変数"

    ''' <summary>
    ''' Container released in Dispose; it stays Nothing unless something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents grpKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine44 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine

    Private IsNHojinKojinRendoKbn As Boolean
#End Region

#Region "プロパティ"

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are disposed only on an explicit Dispose call (disposing True), and
        ' the Nothing check covers the case where no container was ever assigned.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both the disposing and the non-disposing path, so the base class cleanup always
        ' happens.
        MyBase.Dispose(disposing)
    End Sub

End Class
