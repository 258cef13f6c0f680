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

        ''' <summary>The name of the accounting office of userContext (M_CmmJimushoInfo.JimushoName).</summary>
        Public Function GetKomonsakiJimushoName(ByVal userContext As UserContextData) As String
            Return NullReplace.NStr(New KomonsakiNameDac().SelectJimusho(userContext.JimushoID)("JimushoName"))
        End Function

        ''' <summary>
        ''' The tax accountant who takes part in the client's returns: the client's KanyoZeirishi, else the
        ''' office's tax accountant (M_CmmJimushoInfo.ZeirishiName).
        ''' </summary>
        Public Function GetKomonsakiZeirishiName(ByVal userContext As UserContextData) As String
            Dim dac As New KomonsakiNameDac()
            Dim kanyoZeirishi As String = NullReplace.NStr(dac.SelectKanyoZeirishi(userContext.JimushoID, userContext.Komonsaki.NaibuID))
            If kanyoZeirishi.Trim() <> String.Empty Then Return kanyoZeirishi
            Return NullReplace.NStr(dac.SelectJimusho(userContext.JimushoID)("ZeirishiName"))
        End Function

        ''' <summary>
        ''' The tax accountant who signs the office's e-filings: the one of M_CmmZeirishiInfo registered under
        ''' the office's e-filing user ID (M_CmmJimushoInfo.ShikibetsuNumber), else the office's tax accountant.
        ''' </summary>
        Public Function GetKomonsakiDssZeirishiName(ByVal userContext As UserContextData) As String
            Dim dac As New KomonsakiNameDac()
            Dim jimusho As DataRow = dac.SelectJimusho(userContext.JimushoID)
            Dim shikibetsuNumber As String = NullReplace.NStr(jimusho("ShikibetsuNumber"))
            If shikibetsuNumber <> String.Empty Then
                Dim name As String = NullReplace.NStr(dac.SelectZeirishiName(userContext.JimushoID, shikibetsuNumber))
                If name <> String.Empty Then Return name
            End If
            Return NullReplace.NStr(jimusho("ZeirishiName"))
        End Function

        ''' <summary>
        ''' Copies the My Number items of the client fromKomonsakiID to toKomonsakiID. The suite's database here
        ''' holds no My Number items (no table of Database/ keeps them; the framework's My Number logic keeps only
        ''' the unlocks, T_FwkMyNumberUnlock), so there is nothing to copy.
        ''' </summary>
        Public Sub CopyMyNumber(ByVal userContext As UserContextData, ByVal fromKomonsakiID As String, ByVal toKomonsakiID As String)
        End Sub

    End Class

    ''' <summary>Reads the names of the office and the client's tax accountant from the office and client masters.</summary>
    Friend Class KomonsakiNameDac
        Inherits DacBase

        ''' <summary>The office's row of M_CmmJimushoInfo (names and e-filing ID); an empty row when none.</summary>
        Public Function SelectJimusho(ByVal jimushoID As String) As DataRow
            Dim params As New ParameterCollection()
            params.Add("@JimushoID", jimushoID)
            Dim table As DataTable = ExecSelect("SELECT JimushoName, ZeirishiName, ShikibetsuNumber FROM M_CmmJimushoInfo WHERE JimushoID = @JimushoID", _
                                                params, Function() New DataSet()).Tables(0)
            If table.Rows.Count = 0 Then Return table.NewRow()
            Return table.Rows(0)
        End Function

        Public Function SelectKanyoZeirishi(ByVal jimushoID As String, ByVal naibuID As Integer) As Object
            Dim params As New ParameterCollection()
            params.Add("@JimushoID", jimushoID)
            params.Add("@NaibuID", naibuID)
            Return ExecScalar("SELECT KanyoZeirishi FROM M_CmmKomonsakiInfo WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID", params)
        End Function

        Public Function SelectZeirishiName(ByVal jimushoID As String, ByVal shikibetsuNumber As String) As Object
            Dim params As New ParameterCollection()
            params.Add("@JimushoID", jimushoID)
            params.Add("@ShikibetsuNumber", shikibetsuNumber)
            Return ExecScalar("SELECT ZeirishiName FROM M_CmmZeirishiInfo WHERE JimushoID = @JimushoID AND ShikibetsuNumber = @ShikibetsuNumber " & _
                              "ORDER BY Renban", params)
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
