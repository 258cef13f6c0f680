Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Framework.BusinessLogic

    ''' <summary>
    ''' The suite's messages (M_FwkMessageInfo: MessageID, MessageLevel, MessageContents). A placeholder
    ''' in a text is its name between percent signs: "%BeppyoName%".
    ''' </summary>
    Public Class FwkMessageInfoLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' Pairs each placeholder name with the text after it and passes on only pairs with a
        ''' non-empty name, so GetMessageInfo(ctx, "ID", "", "x", "Name", "y", Nothing, Nothing)
        ''' fills only %Name%; the order of the pairs is kept for GetMessageInfoEX.
        ''' </summary>
        Public Function GetMessageInfo(ByVal userContext As UserContextData, ByVal messageID As String, _
                                       ByVal parameter1 As String, ByVal changeString1 As String, _
                                       ByVal parameter2 As String, ByVal changeString2 As String, _
                                       ByVal parameter3 As String, ByVal changeString3 As String) As MessageInfoData
            Dim messageParameters As New List(Of MessageParameter)
            For Each pair As String() In {New String() {parameter1, changeString1}, New String() {parameter2, changeString2}, New String() {parameter3, changeString3}}
                If Not String.IsNullOrEmpty(pair(0)) Then
                    messageParameters.Add(New MessageParameter() With {.Parameter = pair(0), .ChangeString = pair(1)})
                End If
            Next
            Return GetMessageInfoEX(userContext, messageID, messageParameters.ToArray())
        End Function

        ''' <summary>The message of the ID with its placeholders filled; Nothing when no message has the ID.</summary>
        Public Function GetMessageInfoEX(ByVal userContext As UserContextData, ByVal messageID As String, ByVal messageParameters() As MessageParameter) As MessageInfoData
            ' Only the first row the query returns is read, and the query has no ordering.
            Dim table As DataTable = New MessageInfoDac().SelectByID(messageID).Tables(0)
            If table.Rows.Count = 0 Then Return Nothing

            Dim contents As String = NullReplace.NStr(table.Rows(0)("MessageContents"))
            If messageParameters IsNot Nothing Then
                For Each messageParameter As MessageParameter In messageParameters
                    ' Each replacement works on the text the earlier ones left, in array order;
                    ' with contents "%A% and %B%" and parameters A→"%B%", B→"x" the result is "x
                    ' and x". A placeholder with no matching parameter stays in the text as
                    ' written.
                    contents = contents.Replace("%" & messageParameter.Parameter & "%", messageParameter.ChangeString)
                Next
            End If
            ' MessageLevel is the stored integer cast to the MessageLevel enum.
            Return New MessageInfoData() With {.MessageLevel = CType(NullReplace.NInt(table.Rows(0)("MessageLevel")), MessageLevel), _
                                               .MessageContents = contents}
        End Function

        ''' <summary>
        ''' Data access used only by GetMessageInfoEX; the ID is bound as a parameter, not placed in
        ''' the SQL text.
        ''' </summary>
        Private Class MessageInfoDac
            Inherits DacBase

            Public Function SelectByID(ByVal messageID As String) As DataSet
                Dim params As New ParameterCollection()
                params.Add("@MessageID", messageID)
                Return ExecSelect("SELECT MessageLevel, MessageContents FROM M_FwkMessageInfo WHERE MessageID = @MessageID", params, _
                                  Function() New DataSet())
            End Function
        End Class

    End Class

End Namespace
