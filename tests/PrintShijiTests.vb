Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

''' <summary>
''' The print-order master (M_FwkPrintShijiManualSetting) as the print-order screens read it through
''' FwkPrintShijiLogicGW: a group's forms with their edit classes and copy kinds, in the master's order.
''' </summary>
<Collection("Database")>
Public Class PrintShijiTests

    Private Shared Function SampleOffice() As UserContextData
        Dim userContext As New UserContextData() With {.JimushoID = "0001", .SubSystemID = "Hts", .SubSystemVersion = 2025}
        userContext.User.UserID = "user01"
        userContext.Komonsaki.NaibuID = 1
        Return userContext
    End Function

    ''' <summary>The list-of-tax-payable screen's three groups, asked in another order, come in the master's order.</summary>
    <Fact>
    Public Sub GetPrintShijiManualSettingInfo_ListsTheGroupsFormsInTheMastersOrder()
        Dim infos = New FwkPrintShijiLogicGW().GetPrintShijiManualSettingInfo(SampleOffice(), {"HtsNofuzeiShityo", "HtsNofuzeiNofu", "HtsNofuzeiJigyo"})

        Assert.Equal({"HtsNoufuListEdit", "HtsJigyoListEdit", "HtsShityoListEdit"}, infos.Select(Function(i) i.ClassNameOmote).ToArray())
        Assert.Equal({"HtsNofuzeiNofu", "HtsNofuzeiJigyo", "HtsNofuzeiShityo"}, infos.Select(Function(i) i.GroupCode).ToArray())
        Assert.Equal("納付税額一覧表", infos(0).FormName)
        ' A list offers only a plain copy count.
        Assert.True(infos.All(Function(i) i.Etc1Use AndAlso Not i.TeishutsuUse AndAlso Not i.HikaeUse AndAlso Not i.JimushoHikaeUse))
    End Sub

    ''' <summary>A screen with no form to print hands one empty code on: the list stays empty.</summary>
    <Fact>
    Public Sub GetPrintShijiManualSettingInfo_EmptyCodeListsNothing()
        Assert.Empty(New FwkPrintShijiLogicGW().GetPrintShijiManualSettingInfo(SampleOffice(), {""}))
    End Sub

End Class
