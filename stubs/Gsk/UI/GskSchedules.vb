' Stand-in for the depreciation program's calculation of schedule 16 (behind Jalnorex.Pap05.Gsk.UI.ServiceGateway): each form's lines for the client's assets, from its asset ledger M_GskShisan.
Imports System.Configuration
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Gsk.Data

Namespace UI.ServiceGateway

    ''' <summary>
    ''' Works out the schedule 16 forms of a client's fiscal year (holder.kikanFrom) over the months up to
    ''' holder.kikanTo. Every asset's allowable limit is set against the depreciation booked: the excess is
    ''' added to what is carried forward, a shortfall first lets earlier excess be deducted (recognized).
    ''' Amounts are cut to whole yen. Style (InyoStyleKbn) "0" gives a row per asset, "1" and "4" one per
    ''' kind (the ledger has no special depreciation, so "4" has no special assets to keep apart), "3" one per
    ''' kind and year of acquisition; after the rows comes the total row (type "1").
    ''' </summary>
    Friend Module GskSchedules

        Private ReadOnly SettleFixed As String() = {"SaShihikiShokyakuChokaGaku", "SaShihikiShokyakuFusokuGaku", "ZenkiKurikosiGaku", "ShokyakuFusoku", "SashihikiTotalYokuki"}
        Private ReadOnly SettleDeferred As String() = {"SaShihikiShokyakuChokaGaku", "SaShihikiShokyakuFusokuGaku", "ZenkiKurikosiGaku", "ToukiSonkinNinyouGaku", "YokukiKurikoshiGaku"}
        Private ReadOnly SettleLump As String() = {"SashihikiSonkinChokaGaku", "SashihikiSonkinFusokuGaku", "ChokaZenkiKurikoshiGaku", "ChokaTokiNinyoGaku", "ChokaYokukiKurikoshiGaku"}

        ''' <summary>16(1): straight-line; the annual amount is the cost times the rate.</summary>
        Friend Function Teigaku(ByVal data As GskScheduleData, ByVal userContext As UserContextData, ByVal holder As GskReportDataHolderData, ByVal style As String) As DataSet
            Dim table = data.Tables(0)
            For Each asset In Ledger(userContext, holder, "16x1")
                Dim months = Tsukisu(Later(asset.KyoyoDate, holder.kikanFrom), holder.kikanTo)
                Dim annual = Decimal.Floor(asset.ShutokuGaku * asset.ShokyakuRitsu)
                Dim limit = Capped(annual * months / 12D, asset.KishuBokaGaku + asset.ZenkiKurikoshiChokaGaku - 1D)
                Dim row = FixedAssetRow(table, asset, months, limit)
                row("TeigakuhoKiso") = asset.ShutokuGaku
                row("ShokyakuRate") = asset.ShokyakuRitsu
                row("FutsuShokyakuSanshutsuGaku") = annual
                Settle(row, limit, asset, SettleFixed)
            Next
            Finish(table, style, {"MeisaiTypeKbn"}, "ShisanShuruiName", "HtsShisanShutokuDate")
            Return data
        End Function

        ''' <summary>
        ''' 16(2): declining balance; the annual amount is the opening tax value times the rate, or, once that
        ''' falls below the guaranteed amount (cost times the guarantee rate), the revised cost times the revised
        ''' rate, the revised cost being the opening tax value of the year it first fell below.
        ''' </summary>
        Friend Function Teiritsu(ByVal data As GskScheduleData, ByVal userContext As UserContextData, ByVal holder As GskReportDataHolderData, ByVal style As String) As DataSet
            Dim table = data.Tables(0)
            For Each asset In Ledger(userContext, holder, "16x2")
                Dim months = Tsukisu(Later(asset.KyoyoDate, holder.kikanFrom), holder.kikanTo)
                Dim kiso = asset.KishuBokaGaku + asset.ZenkiKurikoshiChokaGaku
                Dim choseimae = Decimal.Floor(kiso * asset.ShokyakuRitsu)
                Dim hosho = Decimal.Floor(asset.ShutokuGaku * asset.HoshoRitsu)
                Dim annual = choseimae
                Dim kaitei As Decimal = 0
                If choseimae < hosho Then
                    kaitei = If(asset.KaiteiShutokuGaku, kiso)
                    annual = Decimal.Floor(kaitei * asset.KaiteiShokyakuRitsu)
                End If
                Dim limit = Capped(annual * months / 12D, kiso - 1D)
                Dim row = FixedAssetRow(table, asset, months, limit)
                row("ShokyakuKiso") = kiso
                row("ShokyakuRitsu") = asset.ShokyakuRitsu
                row("ChoseimaeShokyakuGaku") = choseimae
                row("ShokyakuHoshoRitsu") = asset.HoshoRitsu
                row("ShokyakuHoshoGaku") = hosho
                If choseimae < hosho Then
                    row("KaiteiShutokuGaku") = kaitei
                    row("kaiteiShokyakuRate") = asset.KaiteiShokyakuRitsu
                    row("KaiteiShokyakuGaku") = annual
                End If
                Settle(row, limit, asset, SettleFixed)
            Next
            Finish(table, style, {"MeisaiTypeKbn"}, "ShisanShuruiName", "HtsShisanShutokuDate")
            Return data
        End Function

        ''' <summary>16(4): leased assets over the lease term; the cost less the guaranteed residual, by months.</summary>
        Friend Function Lease(ByVal userContext As UserContextData, ByVal holder As GskReportDataHolderData, ByVal style As String) As DataSet
            Dim data As New C_Gsk16x4x20Data()
            Dim table = data.Tables(0)
            For Each asset In Ledger(userContext, holder, "16x4")
                Dim months = Tsukisu(Later(asset.KyoyoDate, holder.kikanFrom), holder.kikanTo)
                Dim kiso = asset.ShutokuGaku - asset.ZankaHoshoGaku
                Dim limit = Capped(kiso * months / asset.KikanTsukisu.Value, asset.KishuBokaGaku + asset.ZenkiKurikoshiChokaGaku - asset.ZankaHoshoGaku)
                Dim row = NewRow(table, "MeisaiTypeKbn")
                row("KeikaLeaseSaiyoKbn") = False
                row("ShisanShuruiName") = asset.ShisanShuruiName
                row("KozoName") = asset.KozoName
                row("SaimokuName") = asset.SaimokuName
                row("HtsShisanShutokuDate") = asset.ShutokuDate
                row("HtsJigyoKyoyoDate") = If(asset.KyoyoDate, CObj(DBNull.Value))
                row("ShisanShutokuGaku") = asset.ShutokuGaku
                row("ZankaHoshoGaku") = asset.ZankaHoshoGaku
                row("Kiso") = kiso
                row("LeaseAllTsukisu") = asset.KikanTsukisu.Value
                row("LeaseTokiTsukisu") = months
                row("KimatsuuBokaGaku") = asset.KishuBokaGaku - asset.TokiShokyakuGaku
                row("SashihikiChoboKagaku") = asset.KishuBokaGaku - asset.TokiShokyakuGaku
                row("TokiFutsuShokyakuGaku") = limit
                row("TokiShokyakuGaku") = asset.TokiShokyakuGaku
                Settle(row, limit, asset, SettleFixed)
            Next
            Finish(table, style, {"MeisaiTypeKbn"}, "ShisanShuruiName", "HtsShisanShutokuDate")
            Return data
        End Function

        ''' <summary>
        ''' 16(6): deferred assets. Those with a period (months) are amortized evenly over it (tax rows, Zeiho);
        ''' those without may be amortized at will (commercial rows, Shoho), and are only listed.
        ''' </summary>
        Friend Function Kurinobe(ByVal data As GskScheduleData, ByVal userContext As UserContextData, ByVal holder As GskReportDataHolderData, ByVal style As String) As DataSet
            Dim table = data.Tables(0)
            For Each asset In Ledger(userContext, holder, "16x6")
                If asset.KikanTsukisu.HasValue Then
                    Dim months = Tsukisu(Later(asset.ShutokuDate, holder.kikanFrom), holder.kikanTo)
                    Dim limit = Capped(asset.ShutokuGaku * months / asset.KikanTsukisu.Value, asset.KishuBokaGaku + asset.ZenkiKurikoshiChokaGaku)
                    Dim row = NewRow(table, "ZeihoMeisaiTypeKbn")
                    row("KurinobeShisanName") = asset.ShisanShuruiName
                    row("ShishutsuDate") = asset.ShutokuDate
                    row("KintoShishutsuKingaku") = asset.ShutokuGaku
                    row("ShokyakuTsukisu") = asset.KikanTsukisu.Value
                    row("ToukiShokyakuTsukisu") = months
                    row("KintoToukiShokyakuLimitGaku") = limit
                    If table.Columns.Contains("TokiShokyakuLimitGakuTotal") Then row("TokiShokyakuLimitGakuTotal") = limit
                    row("KintoToukiShokyakuGaku") = asset.TokiShokyakuGaku
                    Settle(row, limit, asset, SettleDeferred)
                Else
                    Dim row = NewRow(table, "ShohoMeisaiTypeKbn")
                    row("IchijiShisanName") = asset.ShisanShuruiName
                    row("IchijiShishutsuKingaku") = asset.ShutokuGaku
                    row("ZenkiShokyakuGaku") = asset.ShutokuGaku - asset.KishuBokaGaku
                    row("IchijiToukiShokyakuGaku") = asset.TokiShokyakuGaku
                    row("KimatsuChoboKagaku") = asset.KishuBokaGaku - asset.TokiShokyakuGaku
                End If
            Next
            Finish(table, style, {"ZeihoMeisaiTypeKbn", "ShohoMeisaiTypeKbn"}, "KurinobeShisanName", "ShishutsuDate")
            Return data
        End Function

        ''' <summary>16(7): small assets acquired in the range and expensed at once; the first row is the total.</summary>
        Friend Function Shogaku(ByVal userContext As UserContextData, ByVal holder As GskReportDataHolderData) As DataSet
            Dim data As New C_Gsk16x7x19Data()
            Dim table = data.Tables(0)
            Dim total = table.Rows.Add()
            total("Total") = 0D
            For Each asset In Ledger(userContext, holder, "16x7").Where(Function(a) a.ShutokuDate >= holder.kikanFrom)
                Dim row = table.Rows.Add()
                row("ShisanShurui") = asset.ShisanShuruiName
                row("ShisanKouzo") = asset.KozoName
                row("ShisanSaimoku") = asset.SaimokuName
                row("ShisanNengetsu") = asset.ShutokuDate
                row("KagakuSeisaku") = asset.ShutokuGaku
                row("KagakuKaitei") = asset.ShutokuGaku
                total("Total") = CDec(total("Total")) + asset.ShutokuGaku
            Next
            Return data
        End Function

        ''' <summary>
        ''' 16(8): lump-sum assets, one row per fiscal year of acquisition (the ledger row's acquisition date is
        ''' that year's start), written off over 36 months whatever month they were bought in.
        ''' </summary>
        Friend Function Ikkatsu(ByVal userContext As UserContextData, ByVal holder As GskReportDataHolderData) As DataSet
            Dim data As New C_Gsk16x8x19Data()
            Dim table = data.Tables(0)
            Dim months = Tsukisu(holder.kikanFrom, holder.kikanTo)
            For Each asset In Ledger(userContext, holder, "16x8")
                Dim limit = Capped(asset.ShutokuGaku * months / 36D, asset.KishuBokaGaku + asset.ZenkiKurikoshiChokaGaku)
                Dim row = table.Rows.Add()
                row("JigyoNendoFrom") = asset.ShutokuDate
                row("JigyoNendoTo") = asset.ShutokuDate.AddYears(1).AddDays(-1)
                row("IkkatsuShutokuTotal") = asset.ShutokuGaku
                row("TokiJigyoTsuki") = months
                row("TokiSonkinLimitGaku") = limit
                row("TokiSonkinGaku") = asset.TokiShokyakuGaku
                row("KishuSonkinMisannyuGaku") = asset.KishuBokaGaku
                Settle(row, limit, asset, SettleLump)
            Next
            Return data
        End Function

        ''' <summary>The lines 16(1) and 16(2) share: the asset, the book values and the limit.</summary>
        Private Function FixedAssetRow(ByVal table As DataTable, ByVal asset As GskShisan, ByVal months As Integer, ByVal limit As Decimal) As DataRow
            Dim kimatsu = asset.KishuBokaGaku - asset.TokiShokyakuGaku
            Dim row = NewRow(table, "MeisaiTypeKbn")
            row("ShisanShuruiName") = asset.ShisanShuruiName
            row("KozoName") = asset.KozoName
            row("SaimokuName") = asset.SaimokuName
            row("HtsShisanShutokuDate") = asset.ShutokuDate
            row("HtsJigyoKyoyoDate") = If(asset.KyoyoDate, CObj(DBNull.Value))
            row("TokiShokyakuTsukisuCalc") = months
            row("TaiyoNensu") = asset.TaiyoNensu
            row("ShisanShutokuGaku") = asset.ShutokuGaku
            row("SashihikiShutokuGaku") = asset.ShutokuGaku
            ' The citing screens carry this column to the line of the book value at the period end.
            row("KishuBokaGaku") = kimatsu
            row("SashihikiChoboKagaku") = kimatsu
            row("TokiSonkinSannyuGaku") = asset.TokiShokyakuGaku
            row("KurikoshiChokaGaku") = asset.ZenkiKurikoshiChokaGaku
            row("ChobokagakuTotal") = kimatsu + asset.TokiShokyakuGaku + asset.ZenkiKurikoshiChokaGaku
            row("FutsuShokyakuGaku") = limit
            row("TokiFutsuShokyakuGaku") = limit
            row("Total") = limit
            row("TokiShokyakuGaku") = asset.TokiShokyakuGaku
            Return row
        End Function

        ''' <summary>A detail row (type "0") added to the table.</summary>
        Private Function NewRow(ByVal table As DataTable, ByVal typeColumn As String) As DataRow
            Dim row = table.Rows.Add()
            row(typeColumn) = "0"
            row("InputMethodKbn") = False
            Return row
        End Function

        ''' <summary>
        ''' The limit against the booked amount, into the columns names gives (excess, shortfall, carried excess,
        ''' recognized, excess carried forward): the shortfall recognizes carried excess up to its amount.
        ''' </summary>
        Private Sub Settle(ByVal row As DataRow, ByVal limit As Decimal, ByVal asset As GskShisan, ByVal names As String())
            Dim choka = System.Math.Max(asset.TokiShokyakuGaku - limit, 0D)
            Dim ninyo = System.Math.Min(System.Math.Max(limit - asset.TokiShokyakuGaku, 0D), asset.ZenkiKurikoshiChokaGaku)
            row(names(0)) = choka
            row(names(1)) = System.Math.Max(limit - asset.TokiShokyakuGaku, 0D)
            row(names(2)) = asset.ZenkiKurikoshiChokaGaku
            row(names(3)) = ninyo
            row(names(4)) = asset.ZenkiKurikoshiChokaGaku + choka - ninyo
        End Sub

        ''' <summary>An amount for the months, cut to yen, no more than what is left to write off (never below 0).</summary>
        Private Function Capped(ByVal amount As Decimal, ByVal rest As Decimal) As Decimal
            Return System.Math.Max(System.Math.Min(Decimal.Floor(amount), rest), 0D)
        End Function

        ''' <summary>The months from the month of first to the month of last, both counted whole; 0 when first is later.</summary>
        Private Function Tsukisu(ByVal first As Date, ByVal last As Date) As Integer
            Return System.Math.Max((last.Year - first.Year) * 12 + last.Month - first.Month + 1, 0)
        End Function

        Private Function Later(ByVal value As Date?, ByVal other As Date) As Date
            Return If(value.HasValue AndAlso value.Value > other, value.Value, other)
        End Function

        ''' <summary>
        ''' Groups the detail rows by the style (see the module) and adds the total row: amounts are summed,
        ''' other columns kept where the rows agree; grouped rows are marked as entered by total (InputMethodKbn).
        ''' </summary>
        Private Sub Finish(ByVal table As DataTable, ByVal style As String, ByVal typeColumns As String(), ByVal kindColumn As String, ByVal dateColumn As String)
            Dim details = table.Rows.Cast(Of DataRow)().ToList()
            Dim total = table.NewRow()
            For Each column As DataColumn In table.Columns
                If CBool(column.ExtendedProperties("Amount")) Then total(column) = Sum(details, column)
            Next
            For Each typeColumn In typeColumns
                total(typeColumn) = "1"
            Next
            If style <> "0" Then
                Dim grouped = details.GroupBy(Function(r) String.Join(vbTab, typeColumns.Select(Function(c) r(c).ToString())) & vbTab & r(kindColumn).ToString() &
                                                       If(style = "3" AndAlso Not r.IsNull(dateColumn), vbTab & CDate(r(dateColumn)).Year.ToString(), "")).
                                      Select(Function(group) Combine(table, group)).ToList()
                table.Rows.Clear()
                For Each row In grouped
                    row("InputMethodKbn") = True
                    table.Rows.Add(row)
                Next
            End If
            table.Rows.Add(total)
        End Sub

        ''' <summary>A new row of the rows' amounts summed and their other values where they all agree.</summary>
        Private Function Combine(ByVal table As DataTable, ByVal rows As IEnumerable(Of DataRow)) As DataRow
            Dim row = table.NewRow()
            For Each column As DataColumn In table.Columns
                If CBool(column.ExtendedProperties("Amount")) Then
                    row(column) = Sum(rows, column)
                ElseIf rows.Select(Function(r) r(column)).Distinct().Count() = 1 Then
                    row(column) = rows.First()(column)
                End If
            Next
            Return row
        End Function

        ''' <summary>The sum of a column's values; empty when every value is.</summary>
        Private Function Sum(ByVal rows As IEnumerable(Of DataRow), ByVal column As DataColumn) As Object
            Dim values = rows.Where(Function(r) Not r.IsNull(column)).Select(Function(r) CDec(r(column))).ToList()
            Return If(values.Count = 0, CObj(DBNull.Value), values.Sum())
        End Function

        ''' <summary>
        ''' The client's ledger rows of one schedule for the fiscal year, acquired by the range end, in ledger
        ''' order; also tells the holder the client's fiscal year in the depreciation program.
        ''' </summary>
        Private Function Ledger(ByVal userContext As UserContextData, ByVal holder As GskReportDataHolderData, ByVal beppyo As String) As List(Of GskShisan)
            Dim result As New List(Of GskShisan)
            Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("Pap05DB").ConnectionString)
                connection.Open()
                Using command As New SqlCommand("SELECT * FROM M_CmmKomonsakiShoriKbn WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND SubSystemID = @SubSystemID", connection)
                    command.Parameters.AddWithValue("@JimushoID", userContext.JimushoID)
                    command.Parameters.AddWithValue("@NaibuID", userContext.Komonsaki.NaibuID)
                    command.Parameters.AddWithValue("@SubSystemID", "Gsk")
                    holder.CmmKomonsakiShoriKbnData.M_CmmKomonsakiShoriKbn.Clear()
                    Using adapter As New SqlDataAdapter(command)
                        adapter.Fill(holder.CmmKomonsakiShoriKbnData.M_CmmKomonsakiShoriKbn)
                    End Using
                End Using
                Using command As New SqlCommand("SELECT ShisanShuruiName, KozoName, SaimokuName, ShutokuDate, KyoyoDate, ShutokuGaku, TaiyoNensu, KikanTsukisu, " &
                                                "ShokyakuRitsu, HoshoRitsu, KaiteiShokyakuRitsu, KaiteiShutokuGaku, ZankaHoshoGaku, KishuBokaGaku, TokiShokyakuGaku, " &
                                                "ZenkiKurikoshiChokaGaku FROM M_GskShisan WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID " &
                                                "AND FromJigyoNendo = @FromJigyoNendo AND Beppyo = @Beppyo AND ShutokuDate <= @KikanTo ORDER BY ShisanNo", connection)
                    command.Parameters.AddWithValue("@JimushoID", userContext.JimushoID)
                    command.Parameters.AddWithValue("@NaibuID", userContext.Komonsaki.NaibuID)
                    command.Parameters.AddWithValue("@FromJigyoNendo", holder.kikanFrom.Date)
                    command.Parameters.AddWithValue("@Beppyo", beppyo)
                    command.Parameters.AddWithValue("@KikanTo", holder.kikanTo.Date)
                    Using reader = command.ExecuteReader()
                        While reader.Read()
                            result.Add(New GskShisan(reader))
                        End While
                    End Using
                End Using
            End Using
            Return result
        End Function

    End Module

    ''' <summary>An asset of the ledger (a deferred asset, or a year's lump-sum assets) as the fiscal year opens.</summary>
    Friend Class GskShisan
        Public ReadOnly ShisanShuruiName, KozoName, SaimokuName As String
        Public ReadOnly ShutokuDate As Date
        Public ReadOnly KyoyoDate As Date?
        Public ReadOnly ShutokuGaku, ShokyakuRitsu, HoshoRitsu, KaiteiShokyakuRitsu, ZankaHoshoGaku, KishuBokaGaku, TokiShokyakuGaku, ZenkiKurikoshiChokaGaku As Decimal
        Public ReadOnly KaiteiShutokuGaku As Decimal?
        Public ReadOnly TaiyoNensu As Object
        Public ReadOnly KikanTsukisu As Integer?

        Public Sub New(ByVal reader As SqlDataReader)
            ShisanShuruiName = Text(reader, "ShisanShuruiName")
            KozoName = Text(reader, "KozoName")
            SaimokuName = Text(reader, "SaimokuName")
            ShutokuDate = CDate(reader("ShutokuDate"))
            If Not IsDBNull(reader("KyoyoDate")) Then KyoyoDate = CDate(reader("KyoyoDate"))
            ShutokuGaku = Amount(reader, "ShutokuGaku")
            TaiyoNensu = reader("TaiyoNensu")
            If Not IsDBNull(reader("KikanTsukisu")) Then KikanTsukisu = CInt(reader("KikanTsukisu"))
            ShokyakuRitsu = Amount(reader, "ShokyakuRitsu")
            HoshoRitsu = Amount(reader, "HoshoRitsu")
            KaiteiShokyakuRitsu = Amount(reader, "KaiteiShokyakuRitsu")
            If Not IsDBNull(reader("KaiteiShutokuGaku")) Then KaiteiShutokuGaku = CDec(reader("KaiteiShutokuGaku"))
            ZankaHoshoGaku = Amount(reader, "ZankaHoshoGaku")
            KishuBokaGaku = Amount(reader, "KishuBokaGaku")
            TokiShokyakuGaku = Amount(reader, "TokiShokyakuGaku")
            ZenkiKurikoshiChokaGaku = Amount(reader, "ZenkiKurikoshiChokaGaku")
        End Sub

        Private Shared Function Text(ByVal reader As SqlDataReader, ByVal name As String) As String
            Return If(IsDBNull(reader(name)), Nothing, CStr(reader(name)))
        End Function

        Private Shared Function Amount(ByVal reader As SqlDataReader, ByVal name As String) As Decimal
            Return If(IsDBNull(reader(name)), 0D, Convert.ToDecimal(reader(name)))
        End Function
    End Class

End Namespace
