Namespace Pap05.Framework.BusinessLogic

    ''' <summary>Base of the suite's business logic classes: the service gateways create them and call their methods.</summary>
    Public MustInherit Class BusinessLogicBase
    End Class

End Namespace
