' Holds the page state for frmHtsC06 (two False flags, a GuideResultData instance and an empty
' code string) and supplies the constructor and the Dispose override that release its designer
' components.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025.Code
Imports Jalnorex.Pap05.Hts.Data2025.D
Imports Jalnorex.Pap05.Hts.Data2025.M
Imports Hts = Jalnorex.Pap05.Hts
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025.ValueObject
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Hts.Data2025


Partial Public Class frmHtsC06
    Inherits frmHtsTreePageBase
#Region "定数"
    Private syuseiSinkoku As Boolean = False

    ''' <summary>
    ''' Created with the form, so it starts as an instance rather than Nothing.
    ''' </summary>
    Private guideResult As New GuideResultData
    Private selectedTodoufukenCode As String = ""

    Private isPageAfterSelect As Boolean = False
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose; the base call runs in both cases so
        ' its cleanup still happens.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
