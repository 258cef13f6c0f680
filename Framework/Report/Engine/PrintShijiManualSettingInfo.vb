Namespace Pap05.Framework.Report.Engine

    ''' <summary>One row of the print-order sheet set by the screen: a form, its edit classes and the copies it offers.</summary>
    Public Class PrintShijiManualSettingInfo
        Public Property FormName As String
        ''' <summary>Edit class of the front page.</summary>
        Public Property ClassNameOmote As String
        ''' <summary>Edit class of the back page; empty when the form has none.</summary>
        Public Property ClassNameUra As String
        Public Property GroupCode As String
        Public Property TeishutsuUse As Boolean
        Public Property JumenUse As Boolean
        Public Property Etc1Use As Boolean
        Public Property Etc2Use As Boolean
        Public Property HikaeUse As Boolean
        Public Property JimushoHikaeUse As Boolean
        Public Property IsActiveReports As Boolean
    End Class

End Namespace
