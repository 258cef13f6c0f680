Namespace Pap05.Framework.Report.Engine

    ''' <summary>The batch printing of a sub system: its form groups and the print order for the groups chosen.</summary>
    Public Interface IIkkatsuPrintOutHojin
        Function GetGroupList(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData) As String()
        Function GetGroupList2(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData, ByVal param As ArrayList) As String()
        Function GetPrintShijiDataInfo(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData, ByVal groupCode As String(), ByVal dataFolder As ArrayList) As PrintShijiDataInfo
    End Interface

End Namespace
