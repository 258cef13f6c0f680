Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Framework.Report.Engine

    ''' <summary>
    ''' Base of the edit classes: each opens its forms on the engine, fills their objects from the entry's
    ''' data and closes them. ReportController creates the class by the entry's class name.
    ''' </summary>
    Public MustInherit Class EditBase

        ''' <summary>Who prints for which client and fiscal year (from the entry).</summary>
        Public Property UserContext As UserContextData

        ''' <summary>Fills the forms of one copy of the entry.</summary>
        Public MustOverride Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ''' <summary>
        ''' Applies the position adjustment of the open form: that of this class, or of the class named
        ''' when several classes share one adjustment.
        ''' </summary>
        Protected Sub PositionSetting(ByVal report As EngineBase, ByVal info As OutputInfoItem, Optional ByVal className As String = Nothing)
            report.PositionSet(If(String.IsNullOrEmpty(className), Me.GetType().Name, className))
        End Sub

    End Class

End Namespace
