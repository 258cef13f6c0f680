Imports System.Configuration
Imports System.Globalization
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

''' <summary>
''' The program's start. The suite's launcher, which signs the user in and picks the client, is not part of
''' this repository: this start takes the office, user, client and fiscal year from the program's settings
''' (App.config), builds the user context with the client's code and name from the client master, and shows
''' the system menu frmHtsMenu.
''' </summary>
Public Module HtsStart

    <STAThread()>
    Public Sub Main()
        Application.EnableVisualStyles()
        Dim menu As New frmHtsMenu()
        menu.UserContext = CreateUserContext(ConfigurationManager.AppSettings)
        Application.Run(menu)
    End Sub

    ''' <summary>The user context of the office, user, client and fiscal year that the settings name.</summary>
    Public Function CreateUserContext(ByVal settings As Specialized.NameValueCollection) As UserContextData
        Dim context As New UserContextData()
        context.JimushoID = settings("JimushoID")
        context.User.UserID = settings("UserID")
        context.SubSystemID = settings("SubSystemID")
        context.SubSystemVersion = CInt(settings("SubSystemVersion"))
        context.Komonsaki.NaibuID = CInt(settings("NaibuID"))
        context.Komonsaki.FromJigyoNendo = Date.ParseExact(settings("FromJigyoNendo"), "yyyy/MM/dd", CultureInfo.InvariantCulture)
        context.Komonsaki.ToJigyoNendo = Date.ParseExact(settings("ToJigyoNendo"), "yyyy/MM/dd", CultureInfo.InvariantCulture)
        Dim client As HtsKomonsakiInfoResultData = New HtsKomonsakiInfoBusinessLogicGW().GetData(context)
        context.Komonsaki.KomonsakiID = client.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).KomonsakiID
        context.Komonsaki.Name = client.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).KomonsakiName
        Return context
    End Function

End Module
