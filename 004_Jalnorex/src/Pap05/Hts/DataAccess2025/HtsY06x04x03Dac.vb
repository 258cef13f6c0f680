' Reads, inserts and deletes the rows of one year-suffixed table keyed by JimushoID and NaibuID,
' and leaves all SQL execution to the inherited DacBase helpers. SelectInfo runs the text from
' SelectSQL and passes GetHtsY06x04x03x, so the result comes back in a DataSet whose table is
' named M_HtsY06x04x03. InsertInfo reads rows back out of a table with that same name and writes
' each one, and DeleteInfo removes every row for a key pair. Each of the three data methods takes
' an optional connection and transaction: with no connection the connection-less helper overload
' runs, otherwise the given connection and transaction are used. The table name in every statement
' keeps the literal token %NENDO%, which is passed on unchanged together with DataVersion.
Option Explicit On
Option Strict On

Imports System.Text
Imports Jalnorex.Pap05.Framework.DataAccess.DacBase
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' Implements IHtsDac on top of DacBase and declares no fields, so each call builds its own SQL
''' text and parameter collection, and calls share no state through an instance.
''' </summary>
<ClassVersionAttribute("11.3.0")> _
Public Class HtsY06x04x03Dac
    Inherits Framework.DataAccess.DacBase
    Implements IHtsDac

#Region "プロパティ"

    ''' <summary>
    ''' データセットIDを取得
    ''' </summary>
    ''' <remarks>テーブル保存データセットID</remarks>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            ' A fixed identifier for this data set. It differs both from the DataSet table name
            ' M_HtsY06x04x03, used by GetHtsY06x04x03x and InsertInfo, and from the database table
            ' M_HtsY06x04x03x%NENDO%, so changing it changes what IHtsDac consumers see but not
            ' the SQL that runs.
            Return "HtsY06x04x03Data"
        End Get
    End Property

#End Region

#Region "情報取得処理"

    ''' <summary>
    ''' 情報取得処理
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
        ' Reuses the public SelectSQL text, so the SELECT column list and the WHERE on JimushoID
        ' and NaibuID are defined in one place. The two parameters added below must match the two
        ' placeholders that text contains, or the query fails.
        Dim sql As String = SelectSQL()

        ' Both keys are bound as parameters rather than concatenated into the SQL text. NaibuID
        ' goes in as an Integer, matching the method signature.
        Dim prms As New ParameterCollection
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        ' With no connection the helper overload that takes no connection runs, and any trans
        ' argument is ignored. A transaction only takes effect when its connection is passed as
        ' well.
        If con Is Nothing Then
            ' AddressOf hands over the DataSet factory as a delegate, not as a built DataSet. Each
            ' invocation on the helper's side therefore gets a fresh DataSet holding the table
            ' name M_HtsY06x04x03 that InsertInfo later looks up.
            Return ExecSelect(sql, prms, AddressOf GetHtsY06x04x03x, DataVersion)
        Else
            ' Runs on the caller's connection and transaction, so the read takes part in whatever
            ' unit of work the caller has open.
            Return ExecSelect(con, trans, sql, prms, AddressOf GetHtsY06x04x03x, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データ取得処理
    ''' </summary>
    Private Function GetHtsY06x04x03x() As DataSet
        ' Builds a table with no columns declared, so any columns it ends up with are added after
        ' this returns.
        Dim ds As New DataSet
        ' The name must stay exactly M_HtsY06x04x03, without the trailing x of the database table.
        ' InsertInfo looks the table up by this string, and ds.Tables returns Nothing for an
        ' unknown name, which would make the Rows access there throw a NullReferenceException.
        ds.Tables.Add("M_HtsY06x04x03")
        Return ds
    End Function

#End Region

#Region "情報挿入処理"

    ''' <summary>
    ''' 情報挿入処理
    ''' </summary>
    Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

        ' cnt accumulates the per-row results of ExecInsert and is the function's return value.
        Dim cnt As Integer
        Dim prms As ParameterCollection
        Dim sql As StringBuilder

        ' The INSERT text is assembled once, before the row loop, and reused unchanged for every
        ' row; only the parameter values change between executions.
        sql = New StringBuilder
        ' %NENDO% stays a literal token in this text. This method never replaces it and passes
        ' DataVersion to ExecInsert alongside the SQL.
        sql.Append("INSERT INTO M_HtsY06x04x03x%NENDO% ")
        ' The key columns come first and are copied from each row rather than from arguments, so
        ' one call can write rows for several key pairs if the table holds them.
        sql.Append("   ( JimushoID, NaibuID, ")
        sql.Append("ShuKbn, ShuName, ShuAddress, ShuAddressChome, ShuAddressBan, ShuAddressGo, ShuTsuki, ShuJugyoshaTotal, JimushoName1, JimushoKasho1, ")
        sql.Append("Tsuki1, JugyoshaTotal1, JimushoName2, JimushoKasho2, Tsuki2, JugyoshaTotal2, JimushoName3, JimushoKasho3, Tsuki3, JugyoshaTotal3, ")
        sql.Append("JimushoName4, JimushoKasho4, Tsuki4, JugyoshaTotal4, JimushoName5, JimushoKasho5, Tsuki5, JugyoshaTotal5, JimushoName6, JimushoKasho6, ")
        sql.Append("Tsuki6, JugyoshaTotal6, JimushoName7, JimushoKasho7, Tsuki7, JugyoshaTotal7, JimushoName8, JimushoKasho8, Tsuki8, JugyoshaTotal8, ")
        sql.Append("JimushoName9, JimushoKasho9, Tsuki9, JugyoshaTotal9, JimushoName10, JimushoKasho10, Tsuki10, JugyoshaTotal10, JimushoName11, JimushoKasho11, ")
        sql.Append("Tsuki11, JugyoshaTotal11, JimushoName12, JimushoKasho12, Tsuki12, JugyoshaTotal12, JimushoName13, JimushoKasho13, Tsuki13, JugyoshaTotal13, ")
        sql.Append("JimushoName14, JimushoKasho14, Tsuki14, JugyoshaTotal14, JimushoName15, JimushoKasho15, Tsuki15, JugyoshaTotal15, JimushoName16, JimushoKasho16, ")
        sql.Append("Tsuki16, JugyoshaTotal16, JimushoName17, JimushoKasho17, Tsuki17, JugyoshaTotal17, JimushoName18, JimushoKasho18, Tsuki18, JugyoshaTotal18, ")
        sql.Append("JimushoName19, JimushoKasho19, Tsuki19, JugyoshaTotal19, JimushoName20, JimushoKasho20, Tsuki20, JugyoshaTotal20, JimushoName21, JimushoKasho21, ")
        sql.Append("Tsuki21, JugyoshaTotal21, JimushoName22, JimushoKasho22, Tsuki22, JugyoshaTotal22, JimushoName23, JimushoKasho23, Tsuki23, JugyoshaTotal23, ")
        ' The 23 repeated groups of JimushoName, JimushoKasho, Tsuki and JugyoshaTotal, numbered 1
        ' to 23, end just before this line, and the single-valued fields follow. The VALUES list
        ' mirrors this order position by position, so each column must keep its @-prefixed twin in
        ' the same place or values land in the wrong columns.
        sql.Append("JugyoshaSumTotal, JuName, JuJimushoKasho, JuKbn, JuAddress, JuAddressSub, SecchiDate, SecchiName, SecchiAddress, HaishiDate, ")
        sql.Append("HaishiName, HaishiAddress, OldDate, OldTsuki, OldName, OldAddress, SpecialShuOverNengaku, SpecialShuOverNengakuKbn, SpecialShuOverTsukiUp, ")
        sql.Append("SpecialShuOverCalcUp, SpecialShuOverCalcUpKbn, SpecialShuOverTsukiDown, ")
        sql.Append("SpecialShuOverCalcDown, SpecialShuOverCalcDownKbn, SpecialShuUnderNengaku, SpecialShuUnderNengakuKbn, SpecialShuUnderTsukiUp, ")
        sql.Append("SpecialShuUnderCalcUp, SpecialShuUnderCalcUpKbn, SpecialShuUnderTsukiDown, SpecialShuUnderCalcDown, SpecialShuUnderCalcDownKbn, ")
        sql.Append("SpecialJuOverNengaku, SpecialJuOverNengakuKbn, SpecialJuOverTsukiUp, SpecialJuOverKuUp, SpecialJuOverCalcUp, SpecialJuOverCalcUpKbn, ")
        sql.Append("SpecialJuOverTsukiDown, SpecialJuOverKuDown, SpecialJuOverCalcDown, SpecialJuOverCalcDownKbn, SpecialJuUnderNengaku, SpecialJuUnderNengakuKbn, ")
        sql.Append("SpecialJuUnderTsukiUp, SpecialJuUnderKuUp, SpecialJuUnderCalcUp, SpecialJuUnderCalcUpKbn, SpecialJuUnderTsukiDown, ")
        sql.Append("SpecialJuUnderKuDown, SpecialJuUnderCalcDown, SpecialJuUnderCalcDownKbn, ")
        sql.Append("OtherDofukenNengaku, OtherDofukenNengakuKbn, OtherDofukenTsuki, OtherDofukenCalc, OtherDofukenCalcKbn, OtherSpecialOverNengaku, OtherSpecialOverNengakuKbn, ")
        sql.Append("OtherSpecialOverTsukiUp, OtherSpecialOverKuUp, OtherSpecialOverCalcUp, OtherSpecialOverCalcUpKbn, OtherSpecialOverTsukiDown, ")
        sql.Append("OtherSpecialOverKuDown, OtherSpecialOverCalcDown, OtherSpecialOverCalcDownKbn, ")
        sql.Append("OtherSpecialUnderNengaku, OtherSpecialUnderNengakuKbn, OtherSpecialUnderTsukiUp, OtherSpecialUnderKuUp, ")
        sql.Append("OtherSpecialUnderCalcUp, OtherSpecialUnderCalcUpKbn, OtherSpecialUnderTsukiDown, OtherSpecialUnderKuDown, ")
        sql.Append("OtherSpecialUnderCalcDown, OtherSpecialUnderCalcDownKbn, KintowariGaku, Biko, ")
        ' The two audit columns are filled from the UserID argument and the current time, not from
        ' the DataSet row.
        sql.Append("LastUpdateUserID, LastUpdateTime) ")
        ' Each placeholder is the column name with @ in front, and the loop below fills values by
        ' that name. A renamed column needs the same change in the column list, this list, the
        ' prms.Add entries and the R.Item lookups.
        sql.Append("VALUES    ( @JimushoID, @NaibuID, ")
        sql.Append("@ShuKbn, @ShuName, @ShuAddress, @ShuAddressChome, @ShuAddressBan, @ShuAddressGo, @ShuTsuki, @ShuJugyoshaTotal, @JimushoName1, @JimushoKasho1, ")
        sql.Append("@Tsuki1, @JugyoshaTotal1, @JimushoName2, @JimushoKasho2, @Tsuki2, @JugyoshaTotal2, @JimushoName3, @JimushoKasho3, @Tsuki3, @JugyoshaTotal3, ")
        sql.Append("@JimushoName4, @JimushoKasho4, @Tsuki4, @JugyoshaTotal4, @JimushoName5, @JimushoKasho5, @Tsuki5, @JugyoshaTotal5, @JimushoName6, @JimushoKasho6, ")
        sql.Append("@Tsuki6, @JugyoshaTotal6, @JimushoName7, @JimushoKasho7, @Tsuki7, @JugyoshaTotal7, @JimushoName8, @JimushoKasho8, @Tsuki8, @JugyoshaTotal8, ")
        sql.Append("@JimushoName9, @JimushoKasho9, @Tsuki9, @JugyoshaTotal9, @JimushoName10, @JimushoKasho10, @Tsuki10, @JugyoshaTotal10, @JimushoName11, @JimushoKasho11, ")
        sql.Append("@Tsuki11, @JugyoshaTotal11, @JimushoName12, @JimushoKasho12, @Tsuki12, @JugyoshaTotal12, @JimushoName13, @JimushoKasho13, @Tsuki13, @JugyoshaTotal13, ")
        sql.Append("@JimushoName14, @JimushoKasho14, @Tsuki14, @JugyoshaTotal14, @JimushoName15, @JimushoKasho15, @Tsuki15, @JugyoshaTotal15, @JimushoName16, @JimushoKasho16, ")
        sql.Append("@Tsuki16, @JugyoshaTotal16, @JimushoName17, @JimushoKasho17, @Tsuki17, @JugyoshaTotal17, @JimushoName18, @JimushoKasho18, @Tsuki18, @JugyoshaTotal18, ")
        sql.Append("@JimushoName19, @JimushoKasho19, @Tsuki19, @JugyoshaTotal19, @JimushoName20, @JimushoKasho20, @Tsuki20, @JugyoshaTotal20, @JimushoName21, @JimushoKasho21, ")
        sql.Append("@Tsuki21, @JugyoshaTotal21, @JimushoName22, @JimushoKasho22, @Tsuki22, @JugyoshaTotal22, @JimushoName23, @JimushoKasho23, @Tsuki23, @JugyoshaTotal23, ")
        sql.Append("@JugyoshaSumTotal, @JuName, @JuJimushoKasho, @JuKbn, @JuAddress, @JuAddressSub, @SecchiDate, @SecchiName, @SecchiAddress, @HaishiDate, ")
        sql.Append("@HaishiName, @HaishiAddress, @OldDate, @OldTsuki, @OldName, @OldAddress, @SpecialShuOverNengaku, @SpecialShuOverNengakuKbn, @SpecialShuOverTsukiUp, ")
        sql.Append("@SpecialShuOverCalcUp, @SpecialShuOverCalcUpKbn, @SpecialShuOverTsukiDown, ")
        sql.Append("@SpecialShuOverCalcDown, @SpecialShuOverCalcDownKbn, @SpecialShuUnderNengaku, @SpecialShuUnderNengakuKbn, @SpecialShuUnderTsukiUp, ")
        sql.Append("@SpecialShuUnderCalcUp, @SpecialShuUnderCalcUpKbn, @SpecialShuUnderTsukiDown, @SpecialShuUnderCalcDown, @SpecialShuUnderCalcDownKbn, ")
        sql.Append("@SpecialJuOverNengaku, @SpecialJuOverNengakuKbn, @SpecialJuOverTsukiUp, @SpecialJuOverKuUp, @SpecialJuOverCalcUp, @SpecialJuOverCalcUpKbn, ")
        sql.Append("@SpecialJuOverTsukiDown, @SpecialJuOverKuDown, @SpecialJuOverCalcDown, @SpecialJuOverCalcDownKbn, @SpecialJuUnderNengaku, @SpecialJuUnderNengakuKbn, ")
        sql.Append("@SpecialJuUnderTsukiUp, @SpecialJuUnderKuUp, @SpecialJuUnderCalcUp, @SpecialJuUnderCalcUpKbn, @SpecialJuUnderTsukiDown, ")
        sql.Append("@SpecialJuUnderKuDown, @SpecialJuUnderCalcDown, @SpecialJuUnderCalcDownKbn, ")
        sql.Append("@OtherDofukenNengaku, @OtherDofukenNengakuKbn, @OtherDofukenTsuki, @OtherDofukenCalc, @OtherDofukenCalcKbn, @OtherSpecialOverNengaku, @OtherSpecialOverNengakuKbn, ")
        sql.Append("@OtherSpecialOverTsukiUp, @OtherSpecialOverKuUp, @OtherSpecialOverCalcUp, @OtherSpecialOverCalcUpKbn, @OtherSpecialOverTsukiDown, ")
        sql.Append("@OtherSpecialOverKuDown, @OtherSpecialOverCalcDown, @OtherSpecialOverCalcDownKbn, ")
        sql.Append("@OtherSpecialUnderNengaku, @OtherSpecialUnderNengakuKbn, @OtherSpecialUnderTsukiUp, @OtherSpecialUnderKuUp, ")
        sql.Append("@OtherSpecialUnderCalcUp, @OtherSpecialUnderCalcUpKbn, @OtherSpecialUnderTsukiDown, @OtherSpecialUnderKuDown, ")
        sql.Append("@OtherSpecialUnderCalcDown, @OtherSpecialUnderCalcDownKbn, @KintowariGaku, @Biko, ")
        sql.Append("@LastUpdateUserID, @LastUpdateTime) ")

        ' Parameters are declared by name only, and their values are set per row in the loop. The
        ' …Kbn columns are left out of this list and added afterwards from the Clms array, so the
        ' two groups together cover every placeholder in the VALUES list.
        prms = New ParameterCollection
        prms.Add("@JimushoID")
        prms.Add("@NaibuID")
        prms.Add("@ShuKbn")
        prms.Add("@ShuName")
        prms.Add("@ShuAddress")
        prms.Add("@ShuAddressChome")
        prms.Add("@ShuAddressBan")
        prms.Add("@ShuAddressGo")
        prms.Add("@ShuTsuki")
        prms.Add("@ShuJugyoshaTotal")
        prms.Add("@JimushoName1")
        prms.Add("@JimushoKasho1")
        prms.Add("@Tsuki1")
        prms.Add("@JugyoshaTotal1")
        prms.Add("@JimushoName2")
        prms.Add("@JimushoKasho2")
        prms.Add("@Tsuki2")
        prms.Add("@JugyoshaTotal2")
        prms.Add("@JimushoName3")
        prms.Add("@JimushoKasho3")
        prms.Add("@Tsuki3")
        prms.Add("@JugyoshaTotal3")
        prms.Add("@JimushoName4")
        prms.Add("@JimushoKasho4")
        prms.Add("@Tsuki4")
        prms.Add("@JugyoshaTotal4")
        prms.Add("@JimushoName5")
        prms.Add("@JimushoKasho5")
        prms.Add("@Tsuki5")
        prms.Add("@JugyoshaTotal5")
        prms.Add("@JimushoName6")
        prms.Add("@JimushoKasho6")
        prms.Add("@Tsuki6")
        prms.Add("@JugyoshaTotal6")
        prms.Add("@JimushoName7")
        prms.Add("@JimushoKasho7")
        prms.Add("@Tsuki7")
        prms.Add("@JugyoshaTotal7")
        prms.Add("@JimushoName8")
        prms.Add("@JimushoKasho8")
        prms.Add("@Tsuki8")
        prms.Add("@JugyoshaTotal8")
        prms.Add("@JimushoName9")
        prms.Add("@JimushoKasho9")
        prms.Add("@Tsuki9")
        prms.Add("@JugyoshaTotal9")
        prms.Add("@JimushoName10")
        prms.Add("@JimushoKasho10")
        prms.Add("@Tsuki10")
        prms.Add("@JugyoshaTotal10")
        prms.Add("@JimushoName11")
        prms.Add("@JimushoKasho11")
        prms.Add("@Tsuki11")
        prms.Add("@JugyoshaTotal11")
        prms.Add("@JimushoName12")
        prms.Add("@JimushoKasho12")
        prms.Add("@Tsuki12")
        prms.Add("@JugyoshaTotal12")
        prms.Add("@JimushoName13")
        prms.Add("@JimushoKasho13")
        prms.Add("@Tsuki13")
        prms.Add("@JugyoshaTotal13")
        prms.Add("@JimushoName14")
        prms.Add("@JimushoKasho14")
        prms.Add("@Tsuki14")
        prms.Add("@JugyoshaTotal14")
        prms.Add("@JimushoName15")
        prms.Add("@JimushoKasho15")
        prms.Add("@Tsuki15")
        prms.Add("@JugyoshaTotal15")
        prms.Add("@JimushoName16")
        prms.Add("@JimushoKasho16")
        prms.Add("@Tsuki16")
        prms.Add("@JugyoshaTotal16")
        prms.Add("@JimushoName17")
        prms.Add("@JimushoKasho17")
        prms.Add("@Tsuki17")
        prms.Add("@JugyoshaTotal17")
        prms.Add("@JimushoName18")
        prms.Add("@JimushoKasho18")
        prms.Add("@Tsuki18")
        prms.Add("@JugyoshaTotal18")
        prms.Add("@JimushoName19")
        prms.Add("@JimushoKasho19")
        prms.Add("@Tsuki19")
        prms.Add("@JugyoshaTotal19")
        prms.Add("@JimushoName20")
        prms.Add("@JimushoKasho20")
        prms.Add("@Tsuki20")
        prms.Add("@JugyoshaTotal20")
        prms.Add("@JimushoName21")
        prms.Add("@JimushoKasho21")
        prms.Add("@Tsuki21")
        prms.Add("@JugyoshaTotal21")
        prms.Add("@JimushoName22")
        prms.Add("@JimushoKasho22")
        prms.Add("@Tsuki22")
        prms.Add("@JugyoshaTotal22")
        prms.Add("@JimushoName23")
        prms.Add("@JimushoKasho23")
        prms.Add("@Tsuki23")
        prms.Add("@JugyoshaTotal23")
        ' From here the single-valued fields are declared, in the same order as the column list,
        ' after the 23 numbered groups.
        prms.Add("@JugyoshaSumTotal")
        prms.Add("@JuName")
        prms.Add("@JuJimushoKasho")
        prms.Add("@JuKbn")
        prms.Add("@JuAddress")
        prms.Add("@JuAddressSub")
        prms.Add("@SecchiDate")
        prms.Add("@SecchiName")
        prms.Add("@SecchiAddress")
        prms.Add("@HaishiDate")
        prms.Add("@HaishiName")
        prms.Add("@HaishiAddress")
        prms.Add("@OldDate")
        prms.Add("@OldTsuki")
        prms.Add("@OldName")
        prms.Add("@OldAddress")
        ' From here the Special and Other entries skip each …Kbn partner. For example,
        ' @SpecialShuOverNengaku is added here, but @SpecialShuOverNengakuKbn is added only
        ' through Clms below.
        prms.Add("@SpecialShuOverNengaku")
        prms.Add("@SpecialShuOverTsukiUp")
        prms.Add("@SpecialShuOverCalcUp")
        prms.Add("@SpecialShuOverTsukiDown")
        prms.Add("@SpecialShuOverCalcDown")
        prms.Add("@SpecialShuUnderNengaku")
        prms.Add("@SpecialShuUnderTsukiUp")
        prms.Add("@SpecialShuUnderCalcUp")
        prms.Add("@SpecialShuUnderTsukiDown")
        prms.Add("@SpecialShuUnderCalcDown")
        prms.Add("@SpecialJuOverNengaku")
        prms.Add("@SpecialJuOverTsukiUp")
        prms.Add("@SpecialJuOverKuUp")
        prms.Add("@SpecialJuOverCalcUp")
        prms.Add("@SpecialJuOverTsukiDown")
        prms.Add("@SpecialJuOverKuDown")
        prms.Add("@SpecialJuOverCalcDown")
        prms.Add("@SpecialJuUnderNengaku")
        prms.Add("@SpecialJuUnderTsukiUp")
        prms.Add("@SpecialJuUnderKuUp")
        prms.Add("@SpecialJuUnderCalcUp")
        prms.Add("@SpecialJuUnderTsukiDown")
        prms.Add("@SpecialJuUnderKuDown")
        prms.Add("@SpecialJuUnderCalcDown")
        prms.Add("@OtherDofukenNengaku")
        prms.Add("@OtherDofukenTsuki")
        prms.Add("@OtherDofukenCalc")
        prms.Add("@OtherSpecialOverNengaku")
        prms.Add("@OtherSpecialOverTsukiUp")
        prms.Add("@OtherSpecialOverKuUp")
        prms.Add("@OtherSpecialOverCalcUp")
        prms.Add("@OtherSpecialOverTsukiDown")
        prms.Add("@OtherSpecialOverKuDown")
        prms.Add("@OtherSpecialOverCalcDown")
        prms.Add("@OtherSpecialUnderNengaku")
        prms.Add("@OtherSpecialUnderTsukiUp")
        prms.Add("@OtherSpecialUnderKuUp")
        prms.Add("@OtherSpecialUnderCalcUp")
        prms.Add("@OtherSpecialUnderTsukiDown")
        prms.Add("@OtherSpecialUnderKuDown")
        prms.Add("@OtherSpecialUnderCalcDown")
        prms.Add("@KintowariGaku")
        prms.Add("@Biko")
        prms.Add("@LastUpdateUserID")
        prms.Add("@LastUpdateTime")

        ' Names of the 20 …Kbn columns. The array drives both the parameter declarations right
        ' after it and the per-row value copy at the end of the loop, so a new Kbn column needs
        ' its name here besides the two SQL lists.
        Dim Clms() As String = { _
            "SpecialShuOverNengakuKbn", "SpecialShuOverCalcUpKbn", "SpecialShuOverCalcDownKbn", _
            "SpecialShuUnderNengakuKbn", "SpecialShuUnderCalcUpKbn", "SpecialShuUnderCalcDownKbn", _
            "SpecialJuOverNengakuKbn", "SpecialJuOverCalcUpKbn", "SpecialJuOverCalcDownKbn", _
            "SpecialJuUnderNengakuKbn", "SpecialJuUnderCalcUpKbn", "SpecialJuUnderCalcDownKbn", _
                                                                 "OtherDofukenNengakuKbn", "OtherDofukenCalcKbn", _
                                                                 "OtherSpecialOverNengakuKbn", "OtherSpecialOverCalcUpKbn", "OtherSpecialOverCalcDownKbn", _
                                                                 "OtherSpecialUnderNengakuKbn", "OtherSpecialUnderCalcUpKbn", "OtherSpecialUnderCalcDownKbn"}
        ' Adds @ plus each name, giving for example @OtherDofukenCalcKbn, which matches that
        ' column's VALUES placeholder.
        For Each Clm1 As String In Clms
            prms.Add("@" & Clm1)
        Next

        ' Starting at zero means an empty table, with no rows to loop over, returns 0 without any
        ' ExecInsert call.
        cnt = 0
        ' Rows are written in table order, one ExecInsert per row. The table must exist in ds, and
        ' every column read below must exist in it, or the lookup throws. This method starts no
        ' transaction, so whether earlier rows remain after a later row fails depends on the trans
        ' passed, if any.
        For Each R As DataRow In ds.Tables("M_HtsY06x04x03").Rows

            ' The same parameter objects are reused for every row, and each of them is overwritten
            ' on every pass, so no value carries over from the previous row. Values are copied as
            ' they are, so a DBNull in a row column becomes the parameter value.
            prms.Items("@JimushoID").Value = R.Item("JimushoID")
            prms.Items("@NaibuID").Value = R.Item("NaibuID")
            prms.Items("@ShuKbn").Value = R.Item("ShuKbn")
            prms.Items("@ShuName").Value = R.Item("ShuName")
            prms.Items("@ShuAddress").Value = R.Item("ShuAddress")
            prms.Items("@ShuAddressChome").Value = R.Item("ShuAddressChome")
            prms.Items("@ShuAddressBan").Value = R.Item("ShuAddressBan")
            prms.Items("@ShuAddressGo").Value = R.Item("ShuAddressGo")
            prms.Items("@ShuTsuki").Value = R.Item("ShuTsuki")
            prms.Items("@ShuJugyoshaTotal").Value = R.Item("ShuJugyoshaTotal")
            prms.Items("@JimushoName1").Value = R.Item("JimushoName1")
            prms.Items("@JimushoKasho1").Value = R.Item("JimushoKasho1")
            prms.Items("@Tsuki1").Value = R.Item("Tsuki1")
            prms.Items("@JugyoshaTotal1").Value = R.Item("JugyoshaTotal1")
            prms.Items("@JimushoName2").Value = R.Item("JimushoName2")
            prms.Items("@JimushoKasho2").Value = R.Item("JimushoKasho2")
            prms.Items("@Tsuki2").Value = R.Item("Tsuki2")
            prms.Items("@JugyoshaTotal2").Value = R.Item("JugyoshaTotal2")
            prms.Items("@JimushoName3").Value = R.Item("JimushoName3")
            prms.Items("@JimushoKasho3").Value = R.Item("JimushoKasho3")
            prms.Items("@Tsuki3").Value = R.Item("Tsuki3")
            prms.Items("@JugyoshaTotal3").Value = R.Item("JugyoshaTotal3")
            prms.Items("@JimushoName4").Value = R.Item("JimushoName4")
            prms.Items("@JimushoKasho4").Value = R.Item("JimushoKasho4")
            prms.Items("@Tsuki4").Value = R.Item("Tsuki4")
            prms.Items("@JugyoshaTotal4").Value = R.Item("JugyoshaTotal4")
            prms.Items("@JimushoName5").Value = R.Item("JimushoName5")
            prms.Items("@JimushoKasho5").Value = R.Item("JimushoKasho5")
            prms.Items("@Tsuki5").Value = R.Item("Tsuki5")
            prms.Items("@JugyoshaTotal5").Value = R.Item("JugyoshaTotal5")
            prms.Items("@JimushoName6").Value = R.Item("JimushoName6")
            prms.Items("@JimushoKasho6").Value = R.Item("JimushoKasho6")
            prms.Items("@Tsuki6").Value = R.Item("Tsuki6")
            prms.Items("@JugyoshaTotal6").Value = R.Item("JugyoshaTotal6")
            prms.Items("@JimushoName7").Value = R.Item("JimushoName7")
            prms.Items("@JimushoKasho7").Value = R.Item("JimushoKasho7")
            prms.Items("@Tsuki7").Value = R.Item("Tsuki7")
            prms.Items("@JugyoshaTotal7").Value = R.Item("JugyoshaTotal7")
            prms.Items("@JimushoName8").Value = R.Item("JimushoName8")
            prms.Items("@JimushoKasho8").Value = R.Item("JimushoKasho8")
            prms.Items("@Tsuki8").Value = R.Item("Tsuki8")
            prms.Items("@JugyoshaTotal8").Value = R.Item("JugyoshaTotal8")
            prms.Items("@JimushoName9").Value = R.Item("JimushoName9")
            prms.Items("@JimushoKasho9").Value = R.Item("JimushoKasho9")
            prms.Items("@Tsuki9").Value = R.Item("Tsuki9")
            prms.Items("@JugyoshaTotal9").Value = R.Item("JugyoshaTotal9")
            prms.Items("@JimushoName10").Value = R.Item("JimushoName10")
            prms.Items("@JimushoKasho10").Value = R.Item("JimushoKasho10")
            prms.Items("@Tsuki10").Value = R.Item("Tsuki10")
            prms.Items("@JugyoshaTotal10").Value = R.Item("JugyoshaTotal10")
            prms.Items("@JimushoName11").Value = R.Item("JimushoName11")
            prms.Items("@JimushoKasho11").Value = R.Item("JimushoKasho11")
            prms.Items("@Tsuki11").Value = R.Item("Tsuki11")
            prms.Items("@JugyoshaTotal11").Value = R.Item("JugyoshaTotal11")
            prms.Items("@JimushoName12").Value = R.Item("JimushoName12")
            prms.Items("@JimushoKasho12").Value = R.Item("JimushoKasho12")
            prms.Items("@Tsuki12").Value = R.Item("Tsuki12")
            prms.Items("@JugyoshaTotal12").Value = R.Item("JugyoshaTotal12")
            prms.Items("@JimushoName13").Value = R.Item("JimushoName13")
            prms.Items("@JimushoKasho13").Value = R.Item("JimushoKasho13")
            prms.Items("@Tsuki13").Value = R.Item("Tsuki13")
            prms.Items("@JugyoshaTotal13").Value = R.Item("JugyoshaTotal13")
            prms.Items("@JimushoName14").Value = R.Item("JimushoName14")
            prms.Items("@JimushoKasho14").Value = R.Item("JimushoKasho14")
            prms.Items("@Tsuki14").Value = R.Item("Tsuki14")
            prms.Items("@JugyoshaTotal14").Value = R.Item("JugyoshaTotal14")
            prms.Items("@JimushoName15").Value = R.Item("JimushoName15")
            prms.Items("@JimushoKasho15").Value = R.Item("JimushoKasho15")
            prms.Items("@Tsuki15").Value = R.Item("Tsuki15")
            prms.Items("@JugyoshaTotal15").Value = R.Item("JugyoshaTotal15")
            prms.Items("@JimushoName16").Value = R.Item("JimushoName16")
            prms.Items("@JimushoKasho16").Value = R.Item("JimushoKasho16")
            prms.Items("@Tsuki16").Value = R.Item("Tsuki16")
            prms.Items("@JugyoshaTotal16").Value = R.Item("JugyoshaTotal16")
            prms.Items("@JimushoName17").Value = R.Item("JimushoName17")
            prms.Items("@JimushoKasho17").Value = R.Item("JimushoKasho17")
            prms.Items("@Tsuki17").Value = R.Item("Tsuki17")
            prms.Items("@JugyoshaTotal17").Value = R.Item("JugyoshaTotal17")
            prms.Items("@JimushoName18").Value = R.Item("JimushoName18")
            prms.Items("@JimushoKasho18").Value = R.Item("JimushoKasho18")
            prms.Items("@Tsuki18").Value = R.Item("Tsuki18")
            prms.Items("@JugyoshaTotal18").Value = R.Item("JugyoshaTotal18")
            prms.Items("@JimushoName19").Value = R.Item("JimushoName19")
            prms.Items("@JimushoKasho19").Value = R.Item("JimushoKasho19")
            prms.Items("@Tsuki19").Value = R.Item("Tsuki19")
            prms.Items("@JugyoshaTotal19").Value = R.Item("JugyoshaTotal19")
            prms.Items("@JimushoName20").Value = R.Item("JimushoName20")
            prms.Items("@JimushoKasho20").Value = R.Item("JimushoKasho20")
            prms.Items("@Tsuki20").Value = R.Item("Tsuki20")
            prms.Items("@JugyoshaTotal20").Value = R.Item("JugyoshaTotal20")
            prms.Items("@JimushoName21").Value = R.Item("JimushoName21")
            prms.Items("@JimushoKasho21").Value = R.Item("JimushoKasho21")
            prms.Items("@Tsuki21").Value = R.Item("Tsuki21")
            prms.Items("@JugyoshaTotal21").Value = R.Item("JugyoshaTotal21")
            prms.Items("@JimushoName22").Value = R.Item("JimushoName22")
            prms.Items("@JimushoKasho22").Value = R.Item("JimushoKasho22")
            prms.Items("@Tsuki22").Value = R.Item("Tsuki22")
            prms.Items("@JugyoshaTotal22").Value = R.Item("JugyoshaTotal22")
            prms.Items("@JimushoName23").Value = R.Item("JimushoName23")
            prms.Items("@JimushoKasho23").Value = R.Item("JimushoKasho23")
            prms.Items("@Tsuki23").Value = R.Item("Tsuki23")
            prms.Items("@JugyoshaTotal23").Value = R.Item("JugyoshaTotal23")
            ' JugyoshaSumTotal is taken from the row as supplied; it is not recomputed from the 23
            ' JugyoshaTotal values here.
            prms.Items("@JugyoshaSumTotal").Value = R.Item("JugyoshaSumTotal")
            prms.Items("@JuName").Value = R.Item("JuName")
            prms.Items("@JuJimushoKasho").Value = R.Item("JuJimushoKasho")
            prms.Items("@JuKbn").Value = R.Item("JuKbn")
            prms.Items("@JuAddress").Value = R.Item("JuAddress")
            prms.Items("@JuAddressSub").Value = R.Item("JuAddressSub")
            prms.Items("@SecchiDate").Value = R.Item("SecchiDate")
            prms.Items("@SecchiName").Value = R.Item("SecchiName")
            prms.Items("@SecchiAddress").Value = R.Item("SecchiAddress")
            prms.Items("@HaishiDate").Value = R.Item("HaishiDate")
            prms.Items("@HaishiName").Value = R.Item("HaishiName")
            prms.Items("@HaishiAddress").Value = R.Item("HaishiAddress")
            prms.Items("@OldDate").Value = R.Item("OldDate")
            prms.Items("@OldTsuki").Value = R.Item("OldTsuki")
            prms.Items("@OldName").Value = R.Item("OldName")
            prms.Items("@OldAddress").Value = R.Item("OldAddress")
            ' Only the non-Kbn Special and Other values are copied here; their …Kbn partners are
            ' filled by the Clms loop after the audit fields.
            prms.Items("@SpecialShuOverNengaku").Value = R.Item("SpecialShuOverNengaku")
            prms.Items("@SpecialShuOverTsukiUp").Value = R.Item("SpecialShuOverTsukiUp")
            prms.Items("@SpecialShuOverCalcUp").Value = R.Item("SpecialShuOverCalcUp")
            prms.Items("@SpecialShuOverTsukiDown").Value = R.Item("SpecialShuOverTsukiDown")
            prms.Items("@SpecialShuOverCalcDown").Value = R.Item("SpecialShuOverCalcDown")
            prms.Items("@SpecialShuUnderNengaku").Value = R.Item("SpecialShuUnderNengaku")
            prms.Items("@SpecialShuUnderTsukiUp").Value = R.Item("SpecialShuUnderTsukiUp")
            prms.Items("@SpecialShuUnderCalcUp").Value = R.Item("SpecialShuUnderCalcUp")
            prms.Items("@SpecialShuUnderTsukiDown").Value = R.Item("SpecialShuUnderTsukiDown")
            prms.Items("@SpecialShuUnderCalcDown").Value = R.Item("SpecialShuUnderCalcDown")
            prms.Items("@SpecialJuOverNengaku").Value = R.Item("SpecialJuOverNengaku")
            prms.Items("@SpecialJuOverTsukiUp").Value = R.Item("SpecialJuOverTsukiUp")
            prms.Items("@SpecialJuOverKuUp").Value = R.Item("SpecialJuOverKuUp")
            prms.Items("@SpecialJuOverCalcUp").Value = R.Item("SpecialJuOverCalcUp")
            prms.Items("@SpecialJuOverTsukiDown").Value = R.Item("SpecialJuOverTsukiDown")
            prms.Items("@SpecialJuOverKuDown").Value = R.Item("SpecialJuOverKuDown")
            prms.Items("@SpecialJuOverCalcDown").Value = R.Item("SpecialJuOverCalcDown")
            prms.Items("@SpecialJuUnderNengaku").Value = R.Item("SpecialJuUnderNengaku")
            prms.Items("@SpecialJuUnderTsukiUp").Value = R.Item("SpecialJuUnderTsukiUp")
            prms.Items("@SpecialJuUnderKuUp").Value = R.Item("SpecialJuUnderKuUp")
            prms.Items("@SpecialJuUnderCalcUp").Value = R.Item("SpecialJuUnderCalcUp")
            prms.Items("@SpecialJuUnderTsukiDown").Value = R.Item("SpecialJuUnderTsukiDown")
            prms.Items("@SpecialJuUnderKuDown").Value = R.Item("SpecialJuUnderKuDown")
            prms.Items("@SpecialJuUnderCalcDown").Value = R.Item("SpecialJuUnderCalcDown")
            prms.Items("@OtherDofukenNengaku").Value = R.Item("OtherDofukenNengaku")
            prms.Items("@OtherDofukenTsuki").Value = R.Item("OtherDofukenTsuki")
            prms.Items("@OtherDofukenCalc").Value = R.Item("OtherDofukenCalc")
            prms.Items("@OtherSpecialOverNengaku").Value = R.Item("OtherSpecialOverNengaku")
            prms.Items("@OtherSpecialOverTsukiUp").Value = R.Item("OtherSpecialOverTsukiUp")
            prms.Items("@OtherSpecialOverKuUp").Value = R.Item("OtherSpecialOverKuUp")
            prms.Items("@OtherSpecialOverCalcUp").Value = R.Item("OtherSpecialOverCalcUp")
            prms.Items("@OtherSpecialOverTsukiDown").Value = R.Item("OtherSpecialOverTsukiDown")
            prms.Items("@OtherSpecialOverKuDown").Value = R.Item("OtherSpecialOverKuDown")
            prms.Items("@OtherSpecialOverCalcDown").Value = R.Item("OtherSpecialOverCalcDown")
            prms.Items("@OtherSpecialUnderNengaku").Value = R.Item("OtherSpecialUnderNengaku")
            prms.Items("@OtherSpecialUnderTsukiUp").Value = R.Item("OtherSpecialUnderTsukiUp")
            prms.Items("@OtherSpecialUnderKuUp").Value = R.Item("OtherSpecialUnderKuUp")
            prms.Items("@OtherSpecialUnderCalcUp").Value = R.Item("OtherSpecialUnderCalcUp")
            prms.Items("@OtherSpecialUnderTsukiDown").Value = R.Item("OtherSpecialUnderTsukiDown")
            prms.Items("@OtherSpecialUnderKuDown").Value = R.Item("OtherSpecialUnderKuDown")
            prms.Items("@OtherSpecialUnderCalcDown").Value = R.Item("OtherSpecialUnderCalcDown")
            prms.Items("@KintowariGaku").Value = R.Item("KintowariGaku")
            prms.Items("@Biko").Value = R.Item("Biko")
            ' UserID defaults to an empty string, so a call that omits it writes an empty
            ' LastUpdateUserID rather than a null.
            prms.Items("@LastUpdateUserID").Value = UserID
            ' Now is read on each pass, so rows inserted in one call can carry slightly different
            ' LastUpdateTime values. Now is local time, not UTC.
            prms.Items("@LastUpdateTime").Value = Now

            ' Copies the 20 …Kbn values with the same name mapping used when they were declared,
            ' column Clm to parameter @Clm, which completes the row's values before it is
            ' inserted.
            For Each Clm As String In Clms
                prms.Items("@" & Clm).Value = R.Item(Clm)
            Next

            ' Uses the same connection choice as SelectInfo: trans is used only when con is also
            ' supplied.
            If con Is Nothing Then
                ' sql.ToString rebuilds the same string for every row. Each ExecInsert result is
                ' added to cnt, so with three rows that each report 1 the function returns 3.
                cnt += ExecInsert(sql.ToString, prms, DataVersion)
            Else
                cnt += ExecInsert(con, trans, sql.ToString, prms, DataVersion)
            End If

        Next
        ' The sum of the per-row ExecInsert results, or 0 for an empty table.
        Return cnt

    End Function

#End Region

#Region "DELETE文"

    ''' <summary>
    ''' DELETE文実行
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

        ' Removes, in one statement, every row of the year table that matches both keys, and
        ' returns ExecDelete's result unchanged.
        Dim sql As String
        Dim prms As New ParameterCollection

        sql = ""
        ' Targets the same %NENDO%-tokened table as the SELECT and the INSERT, with the token
        ' passed on unchanged together with DataVersion.
        sql &= "DELETE FROM M_HtsY06x04x03x%NENDO% "
        ' This WHERE matches the SELECT's, so at any one moment the rows SelectInfo returns for a
        ' key pair are exactly the rows this statement removes.
        sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        ' As in the other methods, a transaction given without a connection is dropped; to delete
        ' inside the caller's transaction, both must be passed.
        If con Is Nothing Then
            Return ExecDelete(sql, prms, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, prms, DataVersion)
        End If

    End Function

#End Region

#Region "SELECT文"

    ''' <summary>
    ''' SQL取得(SELECT文)
    ''' </summary>
    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
        ' Returns parameterized text with no parameter values; callers must add @JimushoID and
        ' @NaibuID themselves, as SelectInfo does.
        Dim SQLWhere As New StringBuilder

        SQLWhere.Append("SELECT JimushoID, NaibuID, ")
        SQLWhere.Append("ShuKbn, ShuName, ShuAddress, ShuAddressChome, ShuAddressBan, ShuAddressGo, ShuTsuki, ShuJugyoshaTotal, JimushoName1, JimushoKasho1, ")
        SQLWhere.Append("Tsuki1, JugyoshaTotal1, JimushoName2, JimushoKasho2, Tsuki2, JugyoshaTotal2, JimushoName3, JimushoKasho3, Tsuki3, JugyoshaTotal3, ")
        SQLWhere.Append("JimushoName4, JimushoKasho4, Tsuki4, JugyoshaTotal4, JimushoName5, JimushoKasho5, Tsuki5, JugyoshaTotal5, JimushoName6, JimushoKasho6, ")
        SQLWhere.Append("Tsuki6, JugyoshaTotal6, JimushoName7, JimushoKasho7, Tsuki7, JugyoshaTotal7, JimushoName8, JimushoKasho8, Tsuki8, JugyoshaTotal8, ")
        SQLWhere.Append("JimushoName9, JimushoKasho9, Tsuki9, JugyoshaTotal9, JimushoName10, JimushoKasho10, Tsuki10, JugyoshaTotal10, JimushoName11, JimushoKasho11, ")
        SQLWhere.Append("Tsuki11, JugyoshaTotal11, JimushoName12, JimushoKasho12, Tsuki12, JugyoshaTotal12, JimushoName13, JimushoKasho13, Tsuki13, JugyoshaTotal13, ")
        SQLWhere.Append("JimushoName14, JimushoKasho14, Tsuki14, JugyoshaTotal14, JimushoName15, JimushoKasho15, Tsuki15, JugyoshaTotal15, JimushoName16, JimushoKasho16, ")
        SQLWhere.Append("Tsuki16, JugyoshaTotal16, JimushoName17, JimushoKasho17, Tsuki17, JugyoshaTotal17, JimushoName18, JimushoKasho18, Tsuki18, JugyoshaTotal18, ")
        SQLWhere.Append("JimushoName19, JimushoKasho19, Tsuki19, JugyoshaTotal19, JimushoName20, JimushoKasho20, Tsuki20, JugyoshaTotal20, JimushoName21, JimushoKasho21, ")
        SQLWhere.Append("Tsuki21, JugyoshaTotal21, JimushoName22, JimushoKasho22, Tsuki22, JugyoshaTotal22, JimushoName23, JimushoKasho23, Tsuki23, JugyoshaTotal23, ")
        SQLWhere.Append("JugyoshaSumTotal, JuName, JuJimushoKasho, JuKbn, JuAddress, JuAddressSub, SecchiDate, SecchiName, SecchiAddress, HaishiDate, ")
        ' Unlike the INSERT, this list places each …Kbn column next to its value column. Columns
        ' are selected by name, so this order only decides the column order of the result.
        SQLWhere.Append("HaishiName, HaishiAddress, OldDate, OldTsuki, OldName, OldAddress, SpecialShuOverNengaku, SpecialShuOverNengakuKbn, SpecialShuOverTsukiUp, SpecialShuOverCalcUp, SpecialShuOverCalcUpKbn, SpecialShuOverTsukiDown, ")
        SQLWhere.Append("SpecialShuOverCalcDown, SpecialShuOverCalcDownKbn, SpecialShuUnderNengaku, SpecialShuUnderNengakuKbn, SpecialShuUnderTsukiUp, SpecialShuUnderCalcUp, SpecialShuUnderCalcUpKbn, SpecialShuUnderTsukiDown, SpecialShuUnderCalcDown, SpecialShuUnderCalcDownKbn, SpecialJuOverNengaku, SpecialJuOverNengakuKbn, SpecialJuOverTsukiUp, SpecialJuOverKuUp, SpecialJuOverCalcUp, SpecialJuOverCalcUpKbn, ")
        SQLWhere.Append("SpecialJuOverTsukiDown, SpecialJuOverKuDown, SpecialJuOverCalcDown, SpecialJuOverCalcDownKbn, SpecialJuUnderNengaku, SpecialJuUnderNengakuKbn, SpecialJuUnderTsukiUp, SpecialJuUnderKuUp, SpecialJuUnderCalcUp, SpecialJuUnderCalcUpKbn, SpecialJuUnderTsukiDown, SpecialJuUnderKuDown, SpecialJuUnderCalcDown, SpecialJuUnderCalcDownKbn, ")
        SQLWhere.Append("OtherDofukenNengaku, OtherDofukenNengakuKbn, OtherDofukenTsuki, OtherDofukenCalc, OtherDofukenCalcKbn, OtherSpecialOverNengaku, OtherSpecialOverNengakuKbn, OtherSpecialOverTsukiUp, OtherSpecialOverKuUp, OtherSpecialOverCalcUp, OtherSpecialOverCalcUpKbn, OtherSpecialOverTsukiDown, OtherSpecialOverKuDown, OtherSpecialOverCalcDown, OtherSpecialOverCalcDownKbn, ")
        ' RowVersion is selected here, but the INSERT neither lists nor sets it, so a DataSet
        ' loaded through SelectInfo holds one column that InsertInfo does not write back. The
        ' audit columns are read back as well.
        SQLWhere.Append("OtherSpecialUnderNengaku, OtherSpecialUnderNengakuKbn, OtherSpecialUnderTsukiUp, OtherSpecialUnderKuUp, OtherSpecialUnderCalcUp, OtherSpecialUnderCalcUpKbn, OtherSpecialUnderTsukiDown, OtherSpecialUnderKuDown, OtherSpecialUnderCalcDown, OtherSpecialUnderCalcDownKbn, KintowariGaku, Biko, RowVersion, ")
        SQLWhere.Append("LastUpdateUserID, LastUpdateTime ")
        ' %NENDO% in the FROM clause is returned literally; SelectInfo passes it to ExecSelect
        ' along with DataVersion.
        SQLWhere.Append("FROM  M_HtsY06x04x03x%NENDO% ")
        ' Both keys are equality tests, so only rows for the exact pair come back; in SelectInfo,
        ' NaibuID is compared with an Integer parameter.
        SQLWhere.Append("WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) ")
        SQLWhere.Append("ORDER BY JimushoID, NaibuID")

        Return SQLWhere.ToString

    End Function

#End Region

End Class
End Namespace
