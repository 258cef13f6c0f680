Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Framework.BusinessLogic

    ''' <summary>Base of the suite's business logic classes: the service gateways create them and call their methods.</summary>
    Public MustInherit Class BusinessLogicBase

        ''' <summary>Stops the logic with the message when what it was handed lacks what it needs (condition False).</summary>
        Protected Sub Assert(ByVal condition As Boolean, ByVal message As String)
            If Not condition Then Throw New Pap05ArgumentException(message)
        End Sub

    End Class

End Namespace
