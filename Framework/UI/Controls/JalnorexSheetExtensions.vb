Imports System.Runtime.CompilerServices
Imports GrapeCity.Win.ElTabelle

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' The value access of a sheet cell written sheet.GetNValue(position) / sheet.SetNValue(position, value). They are
    ''' extensions, not members, so that a screen importing the sheet's class still reaches its own SetNValue helpers.
    ''' </summary>
    Public Module JalnorexSheetExtensions

        ''' <summary>The cell's value; DBNull when the cell is empty.</summary>
        <Extension()>
        Public Function GetNValue(ByVal sheet As JalnorexSheetEx, ByVal position As Position) As Object
            Return sheet.GetDBValue(position)
        End Function

        ''' <summary>Sets the cell's value; DBNull or Nothing empties it.</summary>
        <Extension()>
        Public Sub SetNValue(ByVal sheet As JalnorexSheetEx, ByVal position As Position, ByVal value As Object)
            sheet.SetDBValue(position, value)
        End Sub

    End Module

End Namespace
