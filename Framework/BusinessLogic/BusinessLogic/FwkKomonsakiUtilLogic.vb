Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Framework.BusinessLogic

    ''' <summary>The client's state in the suite's sub systems (M_CmmKomonsakiShoriKbn).</summary>
    Public Class FwkKomonsakiUtilLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' The user context of the sub system for the client's fiscal year of userContext: a copy
        ''' of it with the sub system's ID and data version; Nothing when the sub system holds the
        ''' client in another fiscal year or not at all.
        ''' </summary>
        Public Function GetSubSystemUserContextbyJigyoNendoisMatch(ByVal userContext As UserContextData, ByVal subSystemID As String) As UserContextData
            Dim rows As DataRowCollection = New ShoriKbnDac().SelectShoriKbn(userContext.JimushoID, userContext.Komonsaki.NaibuID, subSystemID).Tables(0).Rows
            For Each row As DataRow In rows
                If Not IsDBNull(row("FromJigyoNendo")) AndAlso Not IsDBNull(row("ToJigyoNendo")) _
                   AndAlso CDate(row("FromJigyoNendo")).Date = userContext.Komonsaki.FromJigyoNendo.Date _
                   AndAlso CDate(row("ToJigyoNendo")).Date = userContext.Komonsaki.ToJigyoNendo.Date Then
                    Return New UserContextData() With {
                        .JimushoID = userContext.JimushoID, .User = userContext.User, .Komonsaki = userContext.Komonsaki,
                        .SubSystemID = subSystemID, .SubSystemVersion = NullReplace.NInt(row("DataVersion")),
                        .IsEtax = userContext.IsEtax, .IsKanendo = userContext.IsKanendo}
                End If
            Next
            Return Nothing
        End Function

    End Class

    ''' <summary>Reads the client's rows of M_CmmKomonsakiShoriKbn for one sub system.</summary>
    Friend Class ShoriKbnDac
        Inherits DacBase

        Public Function SelectShoriKbn(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal subSystemID As String) As DataSet
            Dim params As New ParameterCollection()
            params.Add("@JimushoID", jimushoID)
            params.Add("@NaibuID", naibuID)
            params.Add("@SubSystemID", subSystemID)
            Return ExecSelect("SELECT DataVersion, SubSystemUseFlg, FromJigyoNendo, ToJigyoNendo FROM M_CmmKomonsakiShoriKbn " & _
                              "WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND SubSystemID = @SubSystemID", params, _
                              Function() New DataSet())
        End Function
    End Class

End Namespace
