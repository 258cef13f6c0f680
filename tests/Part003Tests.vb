Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

''' <summary>
''' Part 003 (UI.ServiceGateway): a gateway XxxGW calls, in this process, the method of its logic class Xxx
''' with the user context first, and the screens' calls reach their logic and the database (the SQL Server
''' stand-in with Database/Pap05DB.sql loaded).
''' </summary>
<Collection("Database")>
Public Class Part003Tests

    ''' <summary>A gateway of the tests' own namespace: it fronts GatewayProbe below.</summary>
    Public Class GatewayProbeGW
        Inherits ServiceGatewayBase

        Public Function Describe(ByVal userContext As UserContextData, ByVal text As String, ByVal count As Integer) As String
            Return CStr(Invoke(userContext, "Describe", New Object() {text, count}))
        End Function

        Public Sub Fail(ByVal userContext As UserContextData)
            Invoke(userContext, "Fail")
        End Sub
    End Class

    Public Class GatewayProbe
        Public Function Describe(ByVal userContext As UserContextData, ByVal text As String, ByVal count As Integer) As String
            Return String.Format("{0}:{1}x{2}", userContext.JimushoID, text, count)
        End Function

        Public Sub Fail(ByVal userContext As UserContextData)
            Throw New InvalidOperationException("no client selected")
        End Sub
    End Class

    Private Shared Function SampleClient() As UserContextData
        Dim userContext As New UserContextData() With {.JimushoID = "0001", .SubSystemID = "Hts", .SubSystemVersion = 2025}
        userContext.User.UserID = "user01"
        userContext.Komonsaki.NaibuID = 1
        userContext.Komonsaki.FromJigyoNendo = #4/1/2025#
        userContext.Komonsaki.ToJigyoNendo = #3/31/2026#
        Return userContext
    End Function

    ''' <summary>The menu's call reaches HtsMenuBusinessLogic and reads the client's basic info of the return (master data).</summary>
    <Fact>
    Public Sub MenuGetData_ReturnsTheClientsBasicInfoFromTheDatabase()
        Dim menu As HtsMenuResultData = New HtsMenuBusinessLogicGW().GetData(SampleClient())
        Dim basicInfo As HtsBasicInfoData.M_HtsBasicInfoRow = menu.HtsBasicInfoData.M_HtsBasicInfo.Single()
        Assert.Equal(1, basicInfo.NaibuID)
        Assert.Equal("20250901", basicInfo.UpdateVersion)
    End Sub

    <Fact>
    Public Sub Invoke_CallsTheLogicWithTheUserContextFirst()
        Assert.Equal("0001:B04x3", New GatewayProbeGW().Describe(SampleClient(), "B04", 3))
    End Sub

    <Fact>
    Public Sub Invoke_LetsTheLogicsExceptionReachTheCallerUnchanged()
        Dim failure = Assert.Throws(Of InvalidOperationException)(Sub() Call New GatewayProbeGW().Fail(SampleClient()))
        Assert.Equal("no client selected", failure.Message)
    End Sub

    ''' <summary>The message's placeholder is filled by the text that follows its name; an unknown ID gives Nothing.</summary>
    <Fact>
    Public Sub GetMessageInfo_FillsTheNamedPlaceholder()
        Dim gateway As New FwkMessageInfoLogicGW()
        Dim info As MessageInfoData = gateway.GetMessageInfo(SampleClient(), "Hts_Con_ZeiritsuCheck", "BeppyoName", "第六号様式", "", "", "", "")
        Assert.Equal("第六号様式に税率が入力されていない行があります。入力に戻りますか？", info.MessageContents)
        Assert.Equal(MessageLevel.Confirm, info.MessageLevel)
        Assert.Null(gateway.GetMessageInfo(SampleClient(), "Hts_No_Such_Message"))
    End Sub

End Class
