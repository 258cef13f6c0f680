Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Framework.BusinessLogic

    ''' <summary>Tax offices (M_CmmZeimusho): the office number that goes with a tax office's name.</summary>
    Public Class FwkCmmZeimushoLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' The number to use for the tax office: the entered one when it was typed over
        ''' (zeimushoNumberKbn), otherwise the master's number for the name; a name the master does
        ''' not hold gives the entered number when a number is required (mustFlag), else Nothing.
        ''' </summary>
        Public Function GetZeimushoNumber(ByVal userContext As UserContextData, ByVal zeimushoName As String, ByVal zeimushoNumber As String, _
                                          ByVal zeimushoNumberKbn As Boolean, ByVal mustFlag As Boolean) As String
            If zeimushoNumberKbn Then Return zeimushoNumber
            Dim code As String = FindCode(zeimushoName)
            If code IsNot Nothing Then Return code
            Return If(mustFlag, zeimushoNumber, Nothing)
        End Function

        ''' <summary>
        ''' Whether the stored number was typed over: False when it is empty or is the master's
        ''' number for the office's name taken from the master; True for a typed name
        ''' (zeimushoNameKbn) or a number the master does not give for the name.
        ''' </summary>
        Public Function GetZeimushoNumberKbn(ByVal userContext As UserContextData, ByVal zeimushoName As String, ByVal zeimushoNumber As String, _
                                             ByVal zeimushoNameKbn As Boolean) As Boolean
            If String.IsNullOrEmpty(zeimushoNumber) Then Return False
            If zeimushoNameKbn Then Return True
            Return Not String.Equals(FindCode(zeimushoName), zeimushoNumber)
        End Function

        Private Function FindCode(ByVal zeimushoName As String) As String
            If String.IsNullOrEmpty(zeimushoName) Then Return Nothing
            Dim table As DataTable = New ZeimushoDac().SelectByName(zeimushoName).Tables(0)
            If table.Rows.Count = 0 Then Return Nothing
            Return NullReplace.NStr(table.Rows(0)("ZeimushoCode"))
        End Function

        Private Class ZeimushoDac
            Inherits DacBase

            Public Function SelectByName(ByVal zeimushoName As String) As DataSet
                Dim params As New ParameterCollection()
                params.Add("@ZeimushoName", zeimushoName)
                Return ExecSelect("SELECT ZeimushoCode FROM M_CmmZeimusho WHERE ZeimushoName = @ZeimushoName", params, _
                                  Function() New DataSet())
            End Function
        End Class

    End Class

End Namespace
