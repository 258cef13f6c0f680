Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

''' <summary>Part 005 (BusinessLogic) and 001 (Convert): a schedule's calculation as its gateway calls it; a client's data of 2024 converted to 2025.</summary>
<Collection("Database")>
Public Class Part005Tests

    ''' <summary>
    ''' 別表六(十一): the test-research costs and the sales of the earlier years are scaled to
    ''' this year's months and averaged; a row with no months counts 0 and a row without a start
    ''' year is left out of the average.
    ''' </summary>
    <Fact>
    Public Sub B06x11_ScalesEarlierYearsToThisYearAndAverages()
        Dim ds As New DataSet()
        With ds.Tables.Add("M_HtsBasicInfo")
            .Columns.Add("JigyoNendoTsukiRoundUp", GetType(Decimal))
            .Rows.Add(12D)
        End With
        With ds.Tables.Add("M_HtsB06x11")
            .Columns.Add("ChoseiKaiteiShikenGakuKei", GetType(Decimal))
            .Columns.Add("ChoseiHikakuShikenGaku", GetType(Decimal))
            .Columns.Add("KaiteiUriageToki", GetType(Decimal))
            .Columns.Add("KaiteiUriageKei", GetType(Decimal))
            .Columns.Add("HeikinUriage", GetType(Decimal))
            .Rows.Add(DBNull.Value, DBNull.Value, 8000000D, DBNull.Value, DBNull.Value)
        End With
        With ds.Tables.Add("M_HtsB06x11xShikenMeisai")
            .Columns.Add("ChoseiKin", GetType(Decimal))
            .Columns.Add("ChoseiRenketsuGetsusu", GetType(Decimal))
            .Columns.Add("ChoseiJigyoNendoFrom", GetType(Date))
            .Columns.Add("ChoseiKaiteiShikenGaku", GetType(Decimal))
            .Rows.Add(1200000D, 12D, #4/1/2023#, DBNull.Value)
            .Rows.Add(900000D, 6D, #4/1/2022#, DBNull.Value)
            .Rows.Add(500000D, 0D, DBNull.Value, DBNull.Value)
        End With
        With ds.Tables.Add("M_HtsB06x11xUriageMeisai")
            .Columns.Add("UriageKin", GetType(Decimal))
            .Columns.Add("RenketsuGetsusu", GetType(Decimal))
            .Columns.Add("UriageJigyoNendoFrom", GetType(Date))
            .Columns.Add("KaiteiUriage", GetType(Decimal))
            .Rows.Add(10000000D, 12D, #4/1/2023#, DBNull.Value)
            .Rows.Add(5000000D, 9D, #7/1/2022#, DBNull.Value)
        End With

        Dim result As DataSet = New HtsB06x11CalcLogicGW().CalcControl(New UserContextData(), ds)

        Dim shiken As DataTable = result.Tables("M_HtsB06x11xShikenMeisai")
        Assert.Equal({1200000D, 1800000D, 0D}, shiken.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("ChoseiKaiteiShikenGaku"))))
        Dim total As DataRow = result.Tables("M_HtsB06x11").Rows(0)
        Assert.Equal(3000000D, CDec(total("ChoseiKaiteiShikenGakuKei")))
        ' two rows with a start year: 3,000,000 / 2
        Assert.Equal(1500000D, CDec(total("ChoseiHikakuShikenGaku")))
        ' 5,000,000 x 12 / 9 = 6,666,666.66.. cut to 6,666,666
        Assert.Equal(6666666D, CDec(result.Tables("M_HtsB06x11xUriageMeisai").Rows(1)("KaiteiUriage")))
        Assert.Equal(24666666D, CDec(total("KaiteiUriageKei")))
        ' this year and two earlier years: 24,666,666 / 3
        Assert.Equal(8222222D, CDec(total("HeikinUriage")))
    End Sub

    ''' <summary>
    ''' The office's order of the tree pages saved as 2024 is carried into the 2025 tree when 2025 opens
    ''' it, through Hts.Convert.BusinessLogic.dll loaded by file name as the program loads it: the
    ''' 2024 order replaces the fresh 2025 one, renamed pages take their 2025 names.
    ''' </summary>
    <Fact>
    Public Sub TreePageOrderSavedAs2024_IsConvertedTo2025()
        Const jimushoID As String = "T005"
        Dim columns As String = "(JimushoID, MeisaiID, ReleaseVersion, DefaultOrder, CustomOrder, DisplayKbn, GroupName, DisplayGroupName, ToolTip)"
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Execute(con, "CREATE TABLE M_HtsTreePageOrder2024 (JimushoID NVARCHAR(10) NULL, MeisaiID INT NULL, ReleaseVersion INT NULL, " &
                         "DefaultOrder INT NULL, CustomOrder INT NULL, DisplayKbn BIT NULL, GroupName NVARCHAR(255) NULL, " &
                         "DisplayGroupName NVARCHAR(255) NULL, ToolTip NVARCHAR(255) NULL, RowVersion VARBINARY(8) NULL, " &
                         "LastUpdateUserID NVARCHAR(80) NULL, LastUpdateTime DATETIME NULL)")
            ' 2024: the office put 別表十(七) first and hid 別表四
            Execute(con, "INSERT INTO M_HtsTreePageOrder2024 " & columns & " VALUES ('T005', 1, 1, 1, 2, 1, 'HojinB01x01', '別表一', '別一')")
            Execute(con, "INSERT INTO M_HtsTreePageOrder2024 " & columns & " VALUES ('T005', 2, 1, 2, 3, 0, 'HojinB04', '別表四', '別四')")
            Execute(con, "INSERT INTO M_HtsTreePageOrder2024 " & columns & " VALUES ('T005', 3, 1, 3, 1, 1, 'HojinB10x07', '別表十(七)', '別十(七)')")
            ' 2025 as installed: default order, not yet taken over (ReleaseVersion 0)
            Execute(con, "INSERT INTO M_HtsTreePageOrder2025 " & columns & " VALUES ('T005', 1, 0, 1, 1, 1, 'HojinB01x01', '別表一', '別一')")
            Execute(con, "INSERT INTO M_HtsTreePageOrder2025 " & columns & " VALUES ('T005', 2, 0, 2, 2, 1, 'HojinB04', '別表四', '別四')")
            Execute(con, "INSERT INTO M_HtsTreePageOrder2025 " & columns & " VALUES ('T005', 3, 0, 3, 3, 1, 'HojinB10x08', '別表十(八)', '別十(八)')")
            Execute(con, "INSERT INTO T_FwkVersionControl (JimushoID, SubSystemID, DataVersion, Revision) VALUES ('T005', 'Hts', 2025, '37.1.0')")

            Dim userContext As New UserContextData() With {.JimushoID = jimushoID, .SubSystemID = "Hts", .SubSystemVersion = 2025}
            userContext.User.UserID = "user01"
            Dim orderConvert As Object = InstanceUtil.CreateInstance("Hts.Convert.BusinessLogic.dll", "HtsOrderConvertLogic", Nothing)
            Using tran As SqlTransaction = con.BeginTransaction()
                InstanceUtil.ExcuteInstanceMethod(orderConvert, "HtsOrderConvert2025", New Object() {userContext, con, tran})
                tran.Commit()
            End Using

            Dim rows As New DataTable()
            Using command As New SqlCommand("SELECT MeisaiID, ReleaseVersion, CustomOrder, DisplayKbn, GroupName, DisplayGroupName FROM M_HtsTreePageOrder2025 " &
                                            "WHERE JimushoID = 'T005' ORDER BY MeisaiID", con)
                Using adapter As New SqlDataAdapter(command)
                    adapter.Fill(rows)
                End Using
            End Using
            Assert.Equal({1, 2, 3}, rows.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("MeisaiID"))))
            Assert.All(rows.Rows.Cast(Of DataRow)(), Sub(r) Assert.Equal(1, CInt(r("ReleaseVersion"))))
            Assert.Equal({2, 3, 1}, rows.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("CustomOrder"))))
            Assert.False(CBool(rows.Rows(1)("DisplayKbn")))
            Assert.Equal("HojinB10x08", rows.Rows(2)("GroupName"))
            Assert.Equal("別表十(八)", rows.Rows(2)("DisplayGroupName"))
        End Using
    End Sub

    ''' <summary>
    ''' The menu's load: a client saved before the 2025 revision (UpdateVersion 20250601) is found to need
    ''' conversion, converted inside one transaction through Hts.Convert.BusinessLogic.dll, stamped
    ''' 20250901 with ConvertFlg set, and then needs none.
    ''' </summary>
    <Fact>
    Public Sub MenuLoad_ConvertsClientSavedBeforeTheRevision()
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Execute(con, "INSERT INTO M_HtsBasicInfo2025 (JimushoID, NaibuID, HojinKbn, ShinkokuKbn, UpdateVersion, ConvertFlg) VALUES ('0001', 905, '1', '1', '20250601', 0)")
        End Using
        Dim userContext As New UserContextData() With {.JimushoID = "0001", .SubSystemID = "Hts", .SubSystemVersion = 2025}
        userContext.User.UserID = "user01"
        userContext.Komonsaki.NaibuID = 905
        Dim menu As New HtsMenuBusinessLogicGW()

        Assert.True(menu.CheckUpdateVersion(userContext))
        menu.ExecConvert(userContext)

        Assert.False(menu.CheckUpdateVersion(userContext))
        Dim basicInfo As DataRow = menu.GetData(userContext).HtsBasicInfoData.M_HtsBasicInfo(0)
        Assert.Equal("20250901", basicInfo("UpdateVersion"))
        Assert.True(CBool(basicInfo("ConvertFlg")))
    End Sub

    Private Shared Sub Execute(ByVal con As SqlConnection, ByVal sql As String)
        Using command As New SqlCommand(sql, con)
            command.ExecuteNonQuery()
        End Using
    End Sub

End Class
