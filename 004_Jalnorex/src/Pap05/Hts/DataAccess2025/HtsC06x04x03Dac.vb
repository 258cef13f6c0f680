' Reads, inserts and deletes the rows of one table keyed by JimushoID and NaibuID; each row holds
' a header group, twenty-three numbered Jimusho slots, the Ju, Secchi, Haishi and Old groups, and
' several amount groups with their Kbn flags. SelectInfo runs the text from SelectSQL and gives
' the base class GetHtsC06x04x03x as the DataSet factory. InsertInfo walks the DataTable named
' M_HtsC06x04x03 in a caller's DataSet, rebinding one reused parameter set per row. DeleteInfo
' removes all rows for a key. Each public method picks the DacBase overload by whether a
' connection was passed.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess.DacBase

Imports System.Text

Namespace Pap05.Hts.DataAccess2025


    ''' <summary>
    ''' The class has only select, insert and delete operations and no update. Changing the stored
    ''' rows of a key therefore means deleting them with DeleteInfo and then calling InsertInfo with
    ''' the new rows. Pass the same connection and transaction to both calls so the two steps share
    ''' them.
    ''' </summary>
    <ClassVersionAttribute("11.3.0")>
    Public Class HtsC06x04x03Dac
        Inherits Framework.DataAccess.DacBase
        Implements IHtsDac

        ''' <summary>
        ''' This is a fixed identifier string required by IHtsDac. It differs from the DataTable
        ''' name M_HtsC06x04x03 used inside the DataSet and from the database table name, so none of
        ''' the three can be derived from another.
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsC06x04x03Data"
            End Get
        End Property

        ''' <summary>
        ''' 選択
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer,
                                    Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                    Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                    Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

            ' SelectSQL is public and part of IHtsDac, so the same text that runs here can also be
            ' fetched on its own. It filters on exactly the two parameters added below, so their
            ' names must stay in step with its WHERE clause.
            Dim sql As String = SelectSQL()

            ' Only the key parameters are needed for the select. NaibuID is added as an Integer
            ' and JimushoID as a String, matching the signature.
            Dim prmArray As New ParameterCollection
            prmArray.Add("@JimushoID", JimushoID)
            prmArray.Add("@NaibuID", NaibuID)

            ' With no connection, the overload that takes no connection or transaction is used,
            ' and connection handling is left to the base class. With a connection, trans is
            ' passed along as given, and it may still be Nothing.
            If con Is Nothing Then
                ' The delegate is passed rather than a ready DataSet, so the base class obtains a
                ' new DataSet from GetHtsC06x04x03x on each call. That DataSet carries the table
                ' name that InsertInfo later reads.
                Return ExecSelect(sql, prmArray, New GetDataSet(AddressOf GetHtsC06x04x03x), DataVersion)
            Else
                ' This is the same call as above, run on the caller's connection and transaction.
                ' A select issued in the middle of a caller's transaction can then take part in
                ' it.
                Return ExecSelect(con, trans, sql, prmArray, New GetDataSet(AddressOf GetHtsC06x04x03x), DataVersion)
            End If

        End Function

        ''' <summary>
        ''' This builds the empty container for SelectInfo. It holds one DataTable with no columns,
        ''' named M_HtsC06x04x03. InsertInfo looks up a table by this exact name, so renaming it
        ''' here breaks the round trip unless InsertInfo is changed too.
        ''' </summary>
        Private Function GetHtsC06x04x03x() As DataSet

            Dim dataSet As New DataSet

            ' 『M_HtsC06x04x03』テーブルのデータを受ける仮の名前
            Dim tmpTblNameHtsC06x04x03 As String = "M_HtsC06x04x03"

            ' DataTableCollection.Add(String) creates and attaches a new empty DataTable with that
            ' name. Its columns are not declared here.
            dataSet.Tables.Add(tmpTblNameHtsC06x04x03)

            ' A new instance is returned on every call, so separate SelectInfo calls never share a
            ' DataSet.
            Return dataSet

        End Function

        ''' <summary>
        ''' 登録
        ''' </summary>
        Public Function InsertInfo(ByVal ds As DataSet,
                            Optional ByVal con As SqlClient.SqlConnection = Nothing,
                            Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                            Optional ByVal DataVersion As Integer = 0,
                            Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

            ' These twenty column names are the Kbn flag columns of the Special and Other amount
            ' groups. They are bound in loops instead of one line each: every name gets an "@"
            ' parameter and is read from the same-named DataRow column. A name added here must
            ' also appear in both the column list and the VALUES list of the INSERT text below.
            Dim paramList() As String = {
                    "SpecialShuOverNengakuKbn",
                    "SpecialShuOverCalcUpKbn",
                    "SpecialShuOverCalcDownKbn",
                    "SpecialShuUnderNengakuKbn",
                    "SpecialShuUnderCalcUpKbn",
                    "SpecialShuUnderCalcDownKbn",
                    "SpecialJuOverNengakuKbn",
                    "SpecialJuOverCalcUpKbn",
                    "SpecialJuOverCalcDownKbn",
                    "SpecialJuUnderNengakuKbn",
                    "SpecialJuUnderCalcUpKbn",
                    "SpecialJuUnderCalcDownKbn",
                    "OtherDofukenNengakuKbn",
                    "OtherDofukenCalcKbn",
                    "OtherSpecialOverNengakuKbn",
                    "OtherSpecialOverCalcUpKbn",
                    "OtherSpecialOverCalcDownKbn",
                    "OtherSpecialUnderNengakuKbn",
                    "OtherSpecialUnderCalcUpKbn",
                    "OtherSpecialUnderCalcDownKbn"
                }

            ' A single parameter collection is built once and reused for every row in the loop.
            ' Every parameter must therefore be assigned on each pass. Any parameter left unset
            ' would keep the value from the previous row.
            Dim prmArray As New ParameterCollection

            Dim sb As New StringBuilder
            ' The table name carries the literal token %NENDO%, which nothing in this class
            ' replaces. The text is passed unchanged, together with DataVersion, to the base-class
            ' Exec helpers. The same token appears in SelectSQL and DeleteInfo.
            sb.Append("INSERT INTO M_HtsC06x04x03x%NENDO% ")
            sb.Append("   ( JimushoID, NaibuID, ")
            sb.Append("ShuKbn, ShuName, ShuAddress, ShuAddressChome, ShuAddressBan, ShuAddressGo, ShuTsuki, ShuJugyoshaTotal, JimushoName1, JimushoKasho1, ")
            sb.Append("Tsuki1, JugyoshaTotal1, JimushoName2, JimushoKasho2, Tsuki2, JugyoshaTotal2, JimushoName3, JimushoKasho3, Tsuki3, JugyoshaTotal3, ")
            sb.Append("JimushoName4, JimushoKasho4, Tsuki4, JugyoshaTotal4, JimushoName5, JimushoKasho5, Tsuki5, JugyoshaTotal5, JimushoName6, JimushoKasho6, ")
            sb.Append("Tsuki6, JugyoshaTotal6, JimushoName7, JimushoKasho7, Tsuki7, JugyoshaTotal7, JimushoName8, JimushoKasho8, Tsuki8, JugyoshaTotal8, ")
            sb.Append("JimushoName9, JimushoKasho9, Tsuki9, JugyoshaTotal9, JimushoName10, JimushoKasho10, Tsuki10, JugyoshaTotal10, JimushoName11, JimushoKasho11, ")
            sb.Append("Tsuki11, JugyoshaTotal11, JimushoName12, JimushoKasho12, Tsuki12, JugyoshaTotal12, JimushoName13, JimushoKasho13, Tsuki13, JugyoshaTotal13, ")
            sb.Append("JimushoName14, JimushoKasho14, Tsuki14, JugyoshaTotal14, JimushoName15, JimushoKasho15, Tsuki15, JugyoshaTotal15, JimushoName16, JimushoKasho16, ")
            sb.Append("Tsuki16, JugyoshaTotal16, JimushoName17, JimushoKasho17, Tsuki17, JugyoshaTotal17, JimushoName18, JimushoKasho18, Tsuki18, JugyoshaTotal18, ")
            sb.Append("JimushoName19, JimushoKasho19, Tsuki19, JugyoshaTotal19, JimushoName20, JimushoKasho20, Tsuki20, JugyoshaTotal20, JimushoName21, JimushoKasho21, ")
            sb.Append("Tsuki21, JugyoshaTotal21, JimushoName22, JimushoKasho22, Tsuki22, JugyoshaTotal22, JimushoName23, JimushoKasho23, Tsuki23, JugyoshaTotal23, ")
            sb.Append("JugyoshaSumTotal, JuName, JuJimushoKasho, JuKbn, JuAddress, JuAddressSub, SecchiDate, SecchiName, SecchiAddress, HaishiDate, ")
            sb.Append("HaishiName, HaishiAddress, OldDate, OldTsuki, OldName, OldAddress, SpecialShuOverNengaku, SpecialShuOverNengakuKbn, SpecialShuOverTsukiUp, ")
            sb.Append("SpecialShuOverCalcUp, SpecialShuOverCalcUpKbn, SpecialShuOverTsukiDown, ")
            sb.Append("SpecialShuOverCalcDown, SpecialShuOverCalcDownKbn, SpecialShuUnderNengaku, SpecialShuUnderNengakuKbn, SpecialShuUnderTsukiUp, ")
            sb.Append("SpecialShuUnderCalcUp, SpecialShuUnderCalcUpKbn, SpecialShuUnderTsukiDown, SpecialShuUnderCalcDown, SpecialShuUnderCalcDownKbn, ")
            sb.Append("SpecialJuOverNengaku, SpecialJuOverNengakuKbn, SpecialJuOverTsukiUp, SpecialJuOverKuUp, SpecialJuOverCalcUp, SpecialJuOverCalcUpKbn, ")
            sb.Append("SpecialJuOverTsukiDown, SpecialJuOverKuDown, SpecialJuOverCalcDown, SpecialJuOverCalcDownKbn, SpecialJuUnderNengaku, SpecialJuUnderNengakuKbn, ")
            sb.Append("SpecialJuUnderTsukiUp, SpecialJuUnderKuUp, SpecialJuUnderCalcUp, SpecialJuUnderCalcUpKbn, SpecialJuUnderTsukiDown, ")
            sb.Append("SpecialJuUnderKuDown, SpecialJuUnderCalcDown, SpecialJuUnderCalcDownKbn, ")
            sb.Append("OtherDofukenNengaku, OtherDofukenNengakuKbn, OtherDofukenTsuki, OtherDofukenCalc, OtherDofukenCalcKbn, OtherSpecialOverNengaku, OtherSpecialOverNengakuKbn, ")
            sb.Append("OtherSpecialOverTsukiUp, OtherSpecialOverKuUp, OtherSpecialOverCalcUp, OtherSpecialOverCalcUpKbn, OtherSpecialOverTsukiDown, ")
            sb.Append("OtherSpecialOverKuDown, OtherSpecialOverCalcDown, OtherSpecialOverCalcDownKbn, ")
            sb.Append("OtherSpecialUnderNengaku, OtherSpecialUnderNengakuKbn, OtherSpecialUnderTsukiUp, OtherSpecialUnderKuUp, ")
            sb.Append("OtherSpecialUnderCalcUp, OtherSpecialUnderCalcUpKbn, OtherSpecialUnderTsukiDown, OtherSpecialUnderKuDown, ")
            sb.Append("OtherSpecialUnderCalcDown, OtherSpecialUnderCalcDownKbn, KintowariGaku, Biko, ")
            sb.Append("LastUpdateUserID, LastUpdateTime) ")
            ' The VALUES list must name the same columns in the same order as the column list
            ' above, each prefixed with "@". Every placeholder here needs a matching parameter
            ' added below or in the paramList loop. For example, slot 7 uses @JimushoName7,
            ' @JimushoKasho7, @Tsuki7 and @JugyoshaTotal7.
            sb.Append("VALUES    ( @JimushoID, @NaibuID, ")
            sb.Append("@ShuKbn, @ShuName, @ShuAddress, @ShuAddressChome, @ShuAddressBan, @ShuAddressGo, @ShuTsuki, @ShuJugyoshaTotal, @JimushoName1, @JimushoKasho1, ")
            sb.Append("@Tsuki1, @JugyoshaTotal1, @JimushoName2, @JimushoKasho2, @Tsuki2, @JugyoshaTotal2, @JimushoName3, @JimushoKasho3, @Tsuki3, @JugyoshaTotal3, ")
            sb.Append("@JimushoName4, @JimushoKasho4, @Tsuki4, @JugyoshaTotal4, @JimushoName5, @JimushoKasho5, @Tsuki5, @JugyoshaTotal5, @JimushoName6, @JimushoKasho6, ")
            sb.Append("@Tsuki6, @JugyoshaTotal6, @JimushoName7, @JimushoKasho7, @Tsuki7, @JugyoshaTotal7, @JimushoName8, @JimushoKasho8, @Tsuki8, @JugyoshaTotal8, ")
            sb.Append("@JimushoName9, @JimushoKasho9, @Tsuki9, @JugyoshaTotal9, @JimushoName10, @JimushoKasho10, @Tsuki10, @JugyoshaTotal10, @JimushoName11, @JimushoKasho11, ")
            sb.Append("@Tsuki11, @JugyoshaTotal11, @JimushoName12, @JimushoKasho12, @Tsuki12, @JugyoshaTotal12, @JimushoName13, @JimushoKasho13, @Tsuki13, @JugyoshaTotal13, ")
            sb.Append("@JimushoName14, @JimushoKasho14, @Tsuki14, @JugyoshaTotal14, @JimushoName15, @JimushoKasho15, @Tsuki15, @JugyoshaTotal15, @JimushoName16, @JimushoKasho16, ")
            sb.Append("@Tsuki16, @JugyoshaTotal16, @JimushoName17, @JimushoKasho17, @Tsuki17, @JugyoshaTotal17, @JimushoName18, @JimushoKasho18, @Tsuki18, @JugyoshaTotal18, ")
            sb.Append("@JimushoName19, @JimushoKasho19, @Tsuki19, @JugyoshaTotal19, @JimushoName20, @JimushoKasho20, @Tsuki20, @JugyoshaTotal20, @JimushoName21, @JimushoKasho21, ")
            sb.Append("@Tsuki21, @JugyoshaTotal21, @JimushoName22, @JimushoKasho22, @Tsuki22, @JugyoshaTotal22, @JimushoName23, @JimushoKasho23, @Tsuki23, @JugyoshaTotal23, ")
            sb.Append("@JugyoshaSumTotal, @JuName, @JuJimushoKasho, @JuKbn, @JuAddress, @JuAddressSub, @SecchiDate, @SecchiName, @SecchiAddress, @HaishiDate, ")
            sb.Append("@HaishiName, @HaishiAddress, @OldDate, @OldTsuki, @OldName, @OldAddress, @SpecialShuOverNengaku, @SpecialShuOverNengakuKbn, @SpecialShuOverTsukiUp, ")
            sb.Append("@SpecialShuOverCalcUp, @SpecialShuOverCalcUpKbn, @SpecialShuOverTsukiDown, ")
            sb.Append("@SpecialShuOverCalcDown, @SpecialShuOverCalcDownKbn, @SpecialShuUnderNengaku, @SpecialShuUnderNengakuKbn, @SpecialShuUnderTsukiUp, ")
            sb.Append("@SpecialShuUnderCalcUp, @SpecialShuUnderCalcUpKbn, @SpecialShuUnderTsukiDown, @SpecialShuUnderCalcDown, @SpecialShuUnderCalcDownKbn, ")
            sb.Append("@SpecialJuOverNengaku, @SpecialJuOverNengakuKbn, @SpecialJuOverTsukiUp, @SpecialJuOverKuUp, @SpecialJuOverCalcUp, @SpecialJuOverCalcUpKbn, ")
            sb.Append("@SpecialJuOverTsukiDown, @SpecialJuOverKuDown, @SpecialJuOverCalcDown, @SpecialJuOverCalcDownKbn, @SpecialJuUnderNengaku, @SpecialJuUnderNengakuKbn, ")
            sb.Append("@SpecialJuUnderTsukiUp, @SpecialJuUnderKuUp, @SpecialJuUnderCalcUp, @SpecialJuUnderCalcUpKbn, @SpecialJuUnderTsukiDown, ")
            sb.Append("@SpecialJuUnderKuDown, @SpecialJuUnderCalcDown, @SpecialJuUnderCalcDownKbn, ")
            sb.Append("@OtherDofukenNengaku, @OtherDofukenNengakuKbn, @OtherDofukenTsuki, @OtherDofukenCalc, @OtherDofukenCalcKbn, @OtherSpecialOverNengaku, @OtherSpecialOverNengakuKbn, ")
            sb.Append("@OtherSpecialOverTsukiUp, @OtherSpecialOverKuUp, @OtherSpecialOverCalcUp, @OtherSpecialOverCalcUpKbn, @OtherSpecialOverTsukiDown, ")
            sb.Append("@OtherSpecialOverKuDown, @OtherSpecialOverCalcDown, @OtherSpecialOverCalcDownKbn, ")
            sb.Append("@OtherSpecialUnderNengaku, @OtherSpecialUnderNengakuKbn, @OtherSpecialUnderTsukiUp, @OtherSpecialUnderKuUp, ")
            sb.Append("@OtherSpecialUnderCalcUp, @OtherSpecialUnderCalcUpKbn, @OtherSpecialUnderTsukiDown, @OtherSpecialUnderKuDown, ")
            sb.Append("@OtherSpecialUnderCalcDown, @OtherSpecialUnderCalcDownKbn, @KintowariGaku, @Biko, ")
            sb.Append("@LastUpdateUserID, @LastUpdateTime) ")

            ' RowVersion, which SelectSQL reads, is not in this INSERT, so this method never
            ' writes its value. LastUpdateUserID and LastUpdateTime are filled from the method
            ' arguments and the clock, not from the row.
            Dim sql As String = sb.ToString()

            ' These parameters are declared without values. Values are assigned per row inside the
            ' loop. The explicit list covers every INSERT placeholder except the twenty Kbn flags,
            ' which the paramList loop adds.
            prmArray.Add("@JimushoID")
            prmArray.Add("@NaibuID")
            prmArray.Add("@ShuKbn")
            prmArray.Add("@ShuName")
            prmArray.Add("@ShuAddress")
            prmArray.Add("@ShuAddressChome")
            prmArray.Add("@ShuAddressBan")
            prmArray.Add("@ShuAddressGo")
            prmArray.Add("@ShuTsuki")
            prmArray.Add("@ShuJugyoshaTotal")
            prmArray.Add("@JimushoName1")
            prmArray.Add("@JimushoKasho1")
            prmArray.Add("@Tsuki1")
            prmArray.Add("@JugyoshaTotal1")
            prmArray.Add("@JimushoName2")
            prmArray.Add("@JimushoKasho2")
            prmArray.Add("@Tsuki2")
            prmArray.Add("@JugyoshaTotal2")
            prmArray.Add("@JimushoName3")
            prmArray.Add("@JimushoKasho3")
            prmArray.Add("@Tsuki3")
            prmArray.Add("@JugyoshaTotal3")
            prmArray.Add("@JimushoName4")
            prmArray.Add("@JimushoKasho4")
            prmArray.Add("@Tsuki4")
            prmArray.Add("@JugyoshaTotal4")
            prmArray.Add("@JimushoName5")
            prmArray.Add("@JimushoKasho5")
            prmArray.Add("@Tsuki5")
            prmArray.Add("@JugyoshaTotal5")
            prmArray.Add("@JimushoName6")
            prmArray.Add("@JimushoKasho6")
            prmArray.Add("@Tsuki6")
            prmArray.Add("@JugyoshaTotal6")
            prmArray.Add("@JimushoName7")
            prmArray.Add("@JimushoKasho7")
            prmArray.Add("@Tsuki7")
            prmArray.Add("@JugyoshaTotal7")
            prmArray.Add("@JimushoName8")
            prmArray.Add("@JimushoKasho8")
            prmArray.Add("@Tsuki8")
            prmArray.Add("@JugyoshaTotal8")
            prmArray.Add("@JimushoName9")
            prmArray.Add("@JimushoKasho9")
            prmArray.Add("@Tsuki9")
            prmArray.Add("@JugyoshaTotal9")
            prmArray.Add("@JimushoName10")
            prmArray.Add("@JimushoKasho10")
            prmArray.Add("@Tsuki10")
            prmArray.Add("@JugyoshaTotal10")
            prmArray.Add("@JimushoName11")
            prmArray.Add("@JimushoKasho11")
            prmArray.Add("@Tsuki11")
            prmArray.Add("@JugyoshaTotal11")
            prmArray.Add("@JimushoName12")
            prmArray.Add("@JimushoKasho12")
            prmArray.Add("@Tsuki12")
            prmArray.Add("@JugyoshaTotal12")
            prmArray.Add("@JimushoName13")
            prmArray.Add("@JimushoKasho13")
            prmArray.Add("@Tsuki13")
            prmArray.Add("@JugyoshaTotal13")
            prmArray.Add("@JimushoName14")
            prmArray.Add("@JimushoKasho14")
            prmArray.Add("@Tsuki14")
            prmArray.Add("@JugyoshaTotal14")
            prmArray.Add("@JimushoName15")
            prmArray.Add("@JimushoKasho15")
            prmArray.Add("@Tsuki15")
            prmArray.Add("@JugyoshaTotal15")
            prmArray.Add("@JimushoName16")
            prmArray.Add("@JimushoKasho16")
            prmArray.Add("@Tsuki16")
            prmArray.Add("@JugyoshaTotal16")
            prmArray.Add("@JimushoName17")
            prmArray.Add("@JimushoKasho17")
            prmArray.Add("@Tsuki17")
            prmArray.Add("@JugyoshaTotal17")
            prmArray.Add("@JimushoName18")
            prmArray.Add("@JimushoKasho18")
            prmArray.Add("@Tsuki18")
            prmArray.Add("@JugyoshaTotal18")
            prmArray.Add("@JimushoName19")
            prmArray.Add("@JimushoKasho19")
            prmArray.Add("@Tsuki19")
            prmArray.Add("@JugyoshaTotal19")
            prmArray.Add("@JimushoName20")
            prmArray.Add("@JimushoKasho20")
            prmArray.Add("@Tsuki20")
            prmArray.Add("@JugyoshaTotal20")
            prmArray.Add("@JimushoName21")
            prmArray.Add("@JimushoKasho21")
            prmArray.Add("@Tsuki21")
            prmArray.Add("@JugyoshaTotal21")
            prmArray.Add("@JimushoName22")
            prmArray.Add("@JimushoKasho22")
            prmArray.Add("@Tsuki22")
            prmArray.Add("@JugyoshaTotal22")
            prmArray.Add("@JimushoName23")
            prmArray.Add("@JimushoKasho23")
            prmArray.Add("@Tsuki23")
            prmArray.Add("@JugyoshaTotal23")
            prmArray.Add("@JugyoshaSumTotal")
            prmArray.Add("@JuName")
            prmArray.Add("@JuJimushoKasho")
            prmArray.Add("@JuKbn")
            prmArray.Add("@JuAddress")
            prmArray.Add("@JuAddressSub")
            prmArray.Add("@SecchiDate")
            prmArray.Add("@SecchiName")
            prmArray.Add("@SecchiAddress")
            prmArray.Add("@HaishiDate")
            prmArray.Add("@HaishiName")
            prmArray.Add("@HaishiAddress")
            prmArray.Add("@OldDate")
            prmArray.Add("@OldTsuki")
            prmArray.Add("@OldName")
            prmArray.Add("@OldAddress")
            ' From here on, each amount group lists only its non-flag fields, such as Nengaku,
            ' Tsuki, Ku and Calc. The matching ...Kbn parameters are skipped because the paramList
            ' loop after this list adds them.
            prmArray.Add("@SpecialShuOverNengaku")
            prmArray.Add("@SpecialShuOverTsukiUp")
            prmArray.Add("@SpecialShuOverCalcUp")
            prmArray.Add("@SpecialShuOverTsukiDown")
            prmArray.Add("@SpecialShuOverCalcDown")
            prmArray.Add("@SpecialShuUnderNengaku")
            prmArray.Add("@SpecialShuUnderTsukiUp")
            prmArray.Add("@SpecialShuUnderCalcUp")
            prmArray.Add("@SpecialShuUnderTsukiDown")
            prmArray.Add("@SpecialShuUnderCalcDown")
            prmArray.Add("@SpecialJuOverNengaku")
            prmArray.Add("@SpecialJuOverTsukiUp")
            prmArray.Add("@SpecialJuOverKuUp")
            prmArray.Add("@SpecialJuOverCalcUp")
            prmArray.Add("@SpecialJuOverTsukiDown")
            prmArray.Add("@SpecialJuOverKuDown")
            prmArray.Add("@SpecialJuOverCalcDown")
            prmArray.Add("@SpecialJuUnderNengaku")
            prmArray.Add("@SpecialJuUnderTsukiUp")
            prmArray.Add("@SpecialJuUnderKuUp")
            prmArray.Add("@SpecialJuUnderCalcUp")
            prmArray.Add("@SpecialJuUnderTsukiDown")
            prmArray.Add("@SpecialJuUnderKuDown")
            prmArray.Add("@SpecialJuUnderCalcDown")
            prmArray.Add("@OtherDofukenNengaku")
            prmArray.Add("@OtherDofukenTsuki")
            prmArray.Add("@OtherDofukenCalc")
            prmArray.Add("@OtherSpecialOverNengaku")
            prmArray.Add("@OtherSpecialOverTsukiUp")
            prmArray.Add("@OtherSpecialOverKuUp")
            prmArray.Add("@OtherSpecialOverCalcUp")
            prmArray.Add("@OtherSpecialOverTsukiDown")
            prmArray.Add("@OtherSpecialOverKuDown")
            prmArray.Add("@OtherSpecialOverCalcDown")
            prmArray.Add("@OtherSpecialUnderNengaku")
            prmArray.Add("@OtherSpecialUnderTsukiUp")
            prmArray.Add("@OtherSpecialUnderKuUp")
            prmArray.Add("@OtherSpecialUnderCalcUp")
            prmArray.Add("@OtherSpecialUnderTsukiDown")
            prmArray.Add("@OtherSpecialUnderKuDown")
            prmArray.Add("@OtherSpecialUnderCalcDown")
            prmArray.Add("@KintowariGaku")
            prmArray.Add("@Biko")
            prmArray.Add("@LastUpdateUserID")
            prmArray.Add("@LastUpdateTime")

            ' Each name becomes a parameter by prefixing "@". For example, "OtherDofukenCalcKbn"
            ' becomes "@OtherDofukenCalcKbn", which is the placeholder written in the INSERT text.
            For Each param As String In paramList
                prmArray.Add("@" & param)
            Next

            ' This accumulates the return value of ExecInsert across all rows and becomes the
            ' method's result. If each call returns 1, three rows give 3. An empty table skips the
            ' loop and returns 0.
            Dim BigKbn As Integer = 0

            ' The DataSet must contain a table named exactly M_HtsC06x04x03, the name
            ' GetHtsC06x04x03x creates. Under the DataTableCollection name lookup, a missing table
            ' yields Nothing, and reading Rows then throws. Each row must also contain every
            ' column read below, or the DataRow indexer throws.
            For Each row As DataRow In ds.Tables("M_HtsC06x04x03").Rows

                ' パラメータ設定
                prmArray("@JimushoID").Value = row("JimushoID")
                ' The key values come from each row, not from method arguments. One call can
                ' therefore insert rows for several JimushoID and NaibuID pairs, depending on what
                ' the DataTable holds.
                prmArray("@NaibuID").Value = row("NaibuID")
                prmArray("@ShuKbn").Value = row("ShuKbn")
                prmArray("@ShuName").Value = row("ShuName")
                prmArray("@ShuAddress").Value = row("ShuAddress")
                prmArray("@ShuAddressChome").Value = row("ShuAddressChome")
                prmArray("@ShuAddressBan").Value = row("ShuAddressBan")
                prmArray("@ShuAddressGo").Value = row("ShuAddressGo")
                prmArray("@ShuTsuki").Value = row("ShuTsuki")
                prmArray("@ShuJugyoshaTotal").Value = row("ShuJugyoshaTotal")
                prmArray("@JimushoName1").Value = row("JimushoName1")
                prmArray("@JimushoKasho1").Value = row("JimushoKasho1")
                prmArray("@Tsuki1").Value = row("Tsuki1")
                prmArray("@JugyoshaTotal1").Value = row("JugyoshaTotal1")
                prmArray("@JimushoName2").Value = row("JimushoName2")
                prmArray("@JimushoKasho2").Value = row("JimushoKasho2")
                prmArray("@Tsuki2").Value = row("Tsuki2")
                prmArray("@JugyoshaTotal2").Value = row("JugyoshaTotal2")
                prmArray("@JimushoName3").Value = row("JimushoName3")
                prmArray("@JimushoKasho3").Value = row("JimushoKasho3")
                prmArray("@Tsuki3").Value = row("Tsuki3")
                prmArray("@JugyoshaTotal3").Value = row("JugyoshaTotal3")
                prmArray("@JimushoName4").Value = row("JimushoName4")
                prmArray("@JimushoKasho4").Value = row("JimushoKasho4")
                prmArray("@Tsuki4").Value = row("Tsuki4")
                prmArray("@JugyoshaTotal4").Value = row("JugyoshaTotal4")
                prmArray("@JimushoName5").Value = row("JimushoName5")
                prmArray("@JimushoKasho5").Value = row("JimushoKasho5")
                prmArray("@Tsuki5").Value = row("Tsuki5")
                prmArray("@JugyoshaTotal5").Value = row("JugyoshaTotal5")
                prmArray("@JimushoName6").Value = row("JimushoName6")
                prmArray("@JimushoKasho6").Value = row("JimushoKasho6")
                prmArray("@Tsuki6").Value = row("Tsuki6")
                prmArray("@JugyoshaTotal6").Value = row("JugyoshaTotal6")
                prmArray("@JimushoName7").Value = row("JimushoName7")
                prmArray("@JimushoKasho7").Value = row("JimushoKasho7")
                prmArray("@Tsuki7").Value = row("Tsuki7")
                prmArray("@JugyoshaTotal7").Value = row("JugyoshaTotal7")
                prmArray("@JimushoName8").Value = row("JimushoName8")
                prmArray("@JimushoKasho8").Value = row("JimushoKasho8")
                prmArray("@Tsuki8").Value = row("Tsuki8")
                prmArray("@JugyoshaTotal8").Value = row("JugyoshaTotal8")
                prmArray("@JimushoName9").Value = row("JimushoName9")
                prmArray("@JimushoKasho9").Value = row("JimushoKasho9")
                prmArray("@Tsuki9").Value = row("Tsuki9")
                prmArray("@JugyoshaTotal9").Value = row("JugyoshaTotal9")
                prmArray("@JimushoName10").Value = row("JimushoName10")
                prmArray("@JimushoKasho10").Value = row("JimushoKasho10")
                prmArray("@Tsuki10").Value = row("Tsuki10")
                prmArray("@JugyoshaTotal10").Value = row("JugyoshaTotal10")
                prmArray("@JimushoName11").Value = row("JimushoName11")
                prmArray("@JimushoKasho11").Value = row("JimushoKasho11")
                prmArray("@Tsuki11").Value = row("Tsuki11")
                prmArray("@JugyoshaTotal11").Value = row("JugyoshaTotal11")
                prmArray("@JimushoName12").Value = row("JimushoName12")
                prmArray("@JimushoKasho12").Value = row("JimushoKasho12")
                prmArray("@Tsuki12").Value = row("Tsuki12")
                prmArray("@JugyoshaTotal12").Value = row("JugyoshaTotal12")
                prmArray("@JimushoName13").Value = row("JimushoName13")
                prmArray("@JimushoKasho13").Value = row("JimushoKasho13")
                prmArray("@Tsuki13").Value = row("Tsuki13")
                prmArray("@JugyoshaTotal13").Value = row("JugyoshaTotal13")
                prmArray("@JimushoName14").Value = row("JimushoName14")
                prmArray("@JimushoKasho14").Value = row("JimushoKasho14")
                prmArray("@Tsuki14").Value = row("Tsuki14")
                prmArray("@JugyoshaTotal14").Value = row("JugyoshaTotal14")
                prmArray("@JimushoName15").Value = row("JimushoName15")
                prmArray("@JimushoKasho15").Value = row("JimushoKasho15")
                prmArray("@Tsuki15").Value = row("Tsuki15")
                prmArray("@JugyoshaTotal15").Value = row("JugyoshaTotal15")
                prmArray("@JimushoName16").Value = row("JimushoName16")
                prmArray("@JimushoKasho16").Value = row("JimushoKasho16")
                prmArray("@Tsuki16").Value = row("Tsuki16")
                prmArray("@JugyoshaTotal16").Value = row("JugyoshaTotal16")
                prmArray("@JimushoName17").Value = row("JimushoName17")
                prmArray("@JimushoKasho17").Value = row("JimushoKasho17")
                prmArray("@Tsuki17").Value = row("Tsuki17")
                prmArray("@JugyoshaTotal17").Value = row("JugyoshaTotal17")
                prmArray("@JimushoName18").Value = row("JimushoName18")
                prmArray("@JimushoKasho18").Value = row("JimushoKasho18")
                prmArray("@Tsuki18").Value = row("Tsuki18")
                prmArray("@JugyoshaTotal18").Value = row("JugyoshaTotal18")
                prmArray("@JimushoName19").Value = row("JimushoName19")
                prmArray("@JimushoKasho19").Value = row("JimushoKasho19")
                prmArray("@Tsuki19").Value = row("Tsuki19")
                prmArray("@JugyoshaTotal19").Value = row("JugyoshaTotal19")
                prmArray("@JimushoName20").Value = row("JimushoName20")
                prmArray("@JimushoKasho20").Value = row("JimushoKasho20")
                prmArray("@Tsuki20").Value = row("Tsuki20")
                prmArray("@JugyoshaTotal20").Value = row("JugyoshaTotal20")
                prmArray("@JimushoName21").Value = row("JimushoName21")
                prmArray("@JimushoKasho21").Value = row("JimushoKasho21")
                prmArray("@Tsuki21").Value = row("Tsuki21")
                prmArray("@JugyoshaTotal21").Value = row("JugyoshaTotal21")
                prmArray("@JimushoName22").Value = row("JimushoName22")
                prmArray("@JimushoKasho22").Value = row("JimushoKasho22")
                prmArray("@Tsuki22").Value = row("Tsuki22")
                prmArray("@JugyoshaTotal22").Value = row("JugyoshaTotal22")
                prmArray("@JimushoName23").Value = row("JimushoName23")
                prmArray("@JimushoKasho23").Value = row("JimushoKasho23")
                prmArray("@Tsuki23").Value = row("Tsuki23")
                prmArray("@JugyoshaTotal23").Value = row("JugyoshaTotal23")
                ' Values are copied from the row as they are, including DBNull. No total or sum is
                ' recomputed here. JugyoshaSumTotal is stored exactly as the caller set it,
                ' whatever JugyoshaTotal1 to JugyoshaTotal23 contain.
                prmArray("@JugyoshaSumTotal").Value = row("JugyoshaSumTotal")
                prmArray("@JuName").Value = row("JuName")
                prmArray("@JuJimushoKasho").Value = row("JuJimushoKasho")
                prmArray("@JuKbn").Value = row("JuKbn")
                prmArray("@JuAddress").Value = row("JuAddress")
                prmArray("@JuAddressSub").Value = row("JuAddressSub")
                prmArray("@SecchiDate").Value = row("SecchiDate")
                prmArray("@SecchiName").Value = row("SecchiName")
                prmArray("@SecchiAddress").Value = row("SecchiAddress")
                prmArray("@HaishiDate").Value = row("HaishiDate")
                prmArray("@HaishiName").Value = row("HaishiName")
                prmArray("@HaishiAddress").Value = row("HaishiAddress")
                prmArray("@OldDate").Value = row("OldDate")
                prmArray("@OldTsuki").Value = row("OldTsuki")
                prmArray("@OldName").Value = row("OldName")
                prmArray("@OldAddress").Value = row("OldAddress")
                prmArray("@SpecialShuOverNengaku").Value = row("SpecialShuOverNengaku")
                prmArray("@SpecialShuOverTsukiUp").Value = row("SpecialShuOverTsukiUp")
                prmArray("@SpecialShuOverCalcUp").Value = row("SpecialShuOverCalcUp")
                prmArray("@SpecialShuOverTsukiDown").Value = row("SpecialShuOverTsukiDown")
                prmArray("@SpecialShuOverCalcDown").Value = row("SpecialShuOverCalcDown")
                prmArray("@SpecialShuUnderNengaku").Value = row("SpecialShuUnderNengaku")
                prmArray("@SpecialShuUnderTsukiUp").Value = row("SpecialShuUnderTsukiUp")
                prmArray("@SpecialShuUnderCalcUp").Value = row("SpecialShuUnderCalcUp")
                prmArray("@SpecialShuUnderTsukiDown").Value = row("SpecialShuUnderTsukiDown")
                prmArray("@SpecialShuUnderCalcDown").Value = row("SpecialShuUnderCalcDown")
                prmArray("@SpecialJuOverNengaku").Value = row("SpecialJuOverNengaku")
                prmArray("@SpecialJuOverTsukiUp").Value = row("SpecialJuOverTsukiUp")
                prmArray("@SpecialJuOverKuUp").Value = row("SpecialJuOverKuUp")
                prmArray("@SpecialJuOverCalcUp").Value = row("SpecialJuOverCalcUp")
                prmArray("@SpecialJuOverTsukiDown").Value = row("SpecialJuOverTsukiDown")
                prmArray("@SpecialJuOverKuDown").Value = row("SpecialJuOverKuDown")
                prmArray("@SpecialJuOverCalcDown").Value = row("SpecialJuOverCalcDown")
                prmArray("@SpecialJuUnderNengaku").Value = row("SpecialJuUnderNengaku")
                prmArray("@SpecialJuUnderTsukiUp").Value = row("SpecialJuUnderTsukiUp")
                prmArray("@SpecialJuUnderKuUp").Value = row("SpecialJuUnderKuUp")
                prmArray("@SpecialJuUnderCalcUp").Value = row("SpecialJuUnderCalcUp")
                prmArray("@SpecialJuUnderTsukiDown").Value = row("SpecialJuUnderTsukiDown")
                prmArray("@SpecialJuUnderKuDown").Value = row("SpecialJuUnderKuDown")
                prmArray("@SpecialJuUnderCalcDown").Value = row("SpecialJuUnderCalcDown")
                prmArray("@OtherDofukenNengaku").Value = row("OtherDofukenNengaku")
                prmArray("@OtherDofukenTsuki").Value = row("OtherDofukenTsuki")
                prmArray("@OtherDofukenCalc").Value = row("OtherDofukenCalc")
                prmArray("@OtherSpecialOverNengaku").Value = row("OtherSpecialOverNengaku")
                prmArray("@OtherSpecialOverTsukiUp").Value = row("OtherSpecialOverTsukiUp")
                prmArray("@OtherSpecialOverKuUp").Value = row("OtherSpecialOverKuUp")
                prmArray("@OtherSpecialOverCalcUp").Value = row("OtherSpecialOverCalcUp")
                prmArray("@OtherSpecialOverTsukiDown").Value = row("OtherSpecialOverTsukiDown")
                prmArray("@OtherSpecialOverKuDown").Value = row("OtherSpecialOverKuDown")
                prmArray("@OtherSpecialOverCalcDown").Value = row("OtherSpecialOverCalcDown")
                prmArray("@OtherSpecialUnderNengaku").Value = row("OtherSpecialUnderNengaku")
                prmArray("@OtherSpecialUnderTsukiUp").Value = row("OtherSpecialUnderTsukiUp")
                prmArray("@OtherSpecialUnderKuUp").Value = row("OtherSpecialUnderKuUp")
                prmArray("@OtherSpecialUnderCalcUp").Value = row("OtherSpecialUnderCalcUp")
                prmArray("@OtherSpecialUnderTsukiDown").Value = row("OtherSpecialUnderTsukiDown")
                prmArray("@OtherSpecialUnderKuDown").Value = row("OtherSpecialUnderKuDown")
                prmArray("@OtherSpecialUnderCalcDown").Value = row("OtherSpecialUnderCalcDown")
                prmArray("@KintowariGaku").Value = row("KintowariGaku")
                prmArray("@Biko").Value = row("Biko")
                ' Every inserted row gets the UserID argument, whatever the row's own
                ' LastUpdateUserID column holds. The row column is not read at all. If the
                ' argument is omitted, the default empty string is stored.
                prmArray("@LastUpdateUserID").Value = UserID
                ' Now is evaluated separately for each row. Rows inserted by one call can
                ' therefore carry slightly different LastUpdateTime values.
                prmArray("@LastUpdateTime").Value = Now

                ' This binds the twenty Kbn flag parameters for the current row. It uses the same
                ' names as the loop that declared them, so the parameter name and the DataRow
                ' column name differ only by the "@" prefix.
                For Each param As String In paramList
                    prmArray("@" & param).Value = row(param)
                Next

                ' Whether a connection was passed is checked again for every row. With a
                ' connection and transaction, all rows of one call are inserted within them.
                ' Without one, each row is a separate ExecInsert call through the connectionless
                ' overload.
                If con Is Nothing Then
                    BigKbn += ExecInsert(sql, prmArray, DataVersion)
                Else
                    BigKbn += ExecInsert(con, trans, sql, prmArray, DataVersion)
                End If
            Next

            ' The result is the sum built in the loop, not a count of rows read. It equals the
            ' number of rows only if each ExecInsert call returns 1.
            Return BigKbn

        End Function

        ''' <summary>
        ''' 削除
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer,
                                    Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                    Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                    Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            ' This deletes every row matching the key pair, not a single record. The WHERE clause
            ' has no other condition, so all stored rows for that JimushoID and NaibuID are
            ' removed together.
            Dim prmArray As New ParameterCollection
            Dim sql As String = ""
            ' This uses the same %NENDO% table token as the INSERT and SELECT text, so all three
            ' operations address the same table name pattern.
            sql &= "DELETE FROM M_HtsC06x04x03x%NENDO% "
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            ' These are the same two key parameters and types as SelectInfo. The rows removed here
            ' are the ones that SelectInfo returns for the same arguments.
            prmArray.Add("@JimushoID", JimushoID)
            prmArray.Add("@NaibuID", NaibuID)

            ' As in SelectInfo, the connection overload is chosen only when a connection is
            ' supplied. A delete followed by InsertInfo on the same connection and transaction can
            ' then share them.
            If con Is Nothing Then
                Return ExecDelete(sql, prmArray, DataVersion)
            Else
                Return ExecDelete(con, trans, sql, prmArray, DataVersion)
            End If

        End Function

        ''' <summary>
        ''' SQL文(select)
        ''' </summary>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            ' This builds the shared SELECT text. The column list is the INSERT column list with
            ' RowVersion added, so a row returned from here carries every column InsertInfo reads,
            ' plus RowVersion.
            Dim sb As New StringBuilder

            sb.Append("SELECT JimushoID, NaibuID, ")
            sb.Append("ShuKbn, ShuName, ShuAddress, ShuAddressChome, ShuAddressBan, ShuAddressGo, ShuTsuki, ShuJugyoshaTotal, JimushoName1, JimushoKasho1, ")
            sb.Append("Tsuki1, JugyoshaTotal1, JimushoName2, JimushoKasho2, Tsuki2, JugyoshaTotal2, JimushoName3, JimushoKasho3, Tsuki3, JugyoshaTotal3, ")
            sb.Append("JimushoName4, JimushoKasho4, Tsuki4, JugyoshaTotal4, JimushoName5, JimushoKasho5, Tsuki5, JugyoshaTotal5, JimushoName6, JimushoKasho6, ")
            sb.Append("Tsuki6, JugyoshaTotal6, JimushoName7, JimushoKasho7, Tsuki7, JugyoshaTotal7, JimushoName8, JimushoKasho8, Tsuki8, JugyoshaTotal8, ")
            sb.Append("JimushoName9, JimushoKasho9, Tsuki9, JugyoshaTotal9, JimushoName10, JimushoKasho10, Tsuki10, JugyoshaTotal10, JimushoName11, JimushoKasho11, ")
            sb.Append("Tsuki11, JugyoshaTotal11, JimushoName12, JimushoKasho12, Tsuki12, JugyoshaTotal12, JimushoName13, JimushoKasho13, Tsuki13, JugyoshaTotal13, ")
            sb.Append("JimushoName14, JimushoKasho14, Tsuki14, JugyoshaTotal14, JimushoName15, JimushoKasho15, Tsuki15, JugyoshaTotal15, JimushoName16, JimushoKasho16, ")
            sb.Append("Tsuki16, JugyoshaTotal16, JimushoName17, JimushoKasho17, Tsuki17, JugyoshaTotal17, JimushoName18, JimushoKasho18, Tsuki18, JugyoshaTotal18, ")
            sb.Append("JimushoName19, JimushoKasho19, Tsuki19, JugyoshaTotal19, JimushoName20, JimushoKasho20, Tsuki20, JugyoshaTotal20, JimushoName21, JimushoKasho21, ")
            sb.Append("Tsuki21, JugyoshaTotal21, JimushoName22, JimushoKasho22, Tsuki22, JugyoshaTotal22, JimushoName23, JimushoKasho23, Tsuki23, JugyoshaTotal23, ")
            sb.Append("JugyoshaSumTotal, JuName, JuJimushoKasho, JuKbn, JuAddress, JuAddressSub, SecchiDate, SecchiName, SecchiAddress, HaishiDate, ")
            ' On these lines the ...Kbn flag columns sit inline next to their amount fields. Their
            ' positions correspond to the INSERT column list, even though the lines are split
            ' differently.
            sb.Append("HaishiName, HaishiAddress, OldDate, OldTsuki, OldName, OldAddress, SpecialShuOverNengaku, SpecialShuOverNengakuKbn, SpecialShuOverTsukiUp, SpecialShuOverCalcUp, SpecialShuOverCalcUpKbn, SpecialShuOverTsukiDown, ")
            sb.Append("SpecialShuOverCalcDown, SpecialShuOverCalcDownKbn, SpecialShuUnderNengaku, SpecialShuUnderNengakuKbn, SpecialShuUnderTsukiUp, SpecialShuUnderCalcUp, SpecialShuUnderCalcUpKbn, SpecialShuUnderTsukiDown, SpecialShuUnderCalcDown, SpecialShuUnderCalcDownKbn, SpecialJuOverNengaku, SpecialJuOverNengakuKbn, SpecialJuOverTsukiUp, SpecialJuOverKuUp, SpecialJuOverCalcUp, SpecialJuOverCalcUpKbn, ")
            sb.Append("SpecialJuOverTsukiDown, SpecialJuOverKuDown, SpecialJuOverCalcDown, SpecialJuOverCalcDownKbn, SpecialJuUnderNengaku, SpecialJuUnderNengakuKbn, SpecialJuUnderTsukiUp, SpecialJuUnderKuUp, SpecialJuUnderCalcUp, SpecialJuUnderCalcUpKbn, SpecialJuUnderTsukiDown, SpecialJuUnderKuDown, SpecialJuUnderCalcDown, SpecialJuUnderCalcDownKbn, ")
            sb.Append("OtherDofukenNengaku, OtherDofukenNengakuKbn, OtherDofukenTsuki, OtherDofukenCalc, OtherDofukenCalcKbn, OtherSpecialOverNengaku, OtherSpecialOverNengakuKbn, OtherSpecialOverTsukiUp, OtherSpecialOverKuUp, OtherSpecialOverCalcUp, OtherSpecialOverCalcUpKbn, OtherSpecialOverTsukiDown, OtherSpecialOverKuDown, OtherSpecialOverCalcDown, OtherSpecialOverCalcDownKbn, ")
            ' RowVersion is read here but never written by InsertInfo. It stays in the column list
            ' with LastUpdateUserID and LastUpdateTime.
            sb.Append("OtherSpecialUnderNengaku, OtherSpecialUnderNengakuKbn, OtherSpecialUnderTsukiUp, OtherSpecialUnderKuUp, OtherSpecialUnderCalcUp, OtherSpecialUnderCalcUpKbn, OtherSpecialUnderTsukiDown, OtherSpecialUnderKuDown, OtherSpecialUnderCalcDown, OtherSpecialUnderCalcDownKbn, KintowariGaku, Biko, RowVersion, ")
            sb.Append("LastUpdateUserID, LastUpdateTime ")
            ' The FROM clause carries the unresolved %NENDO% token. The SQL returned by SelectSQL
            ' is therefore not runnable as is outside the base-class helpers that receive
            ' DataVersion.
            sb.Append("FROM  M_HtsC06x04x03x%NENDO% ")
            ' The filter requires both @JimushoID and @NaibuID. Any caller running this text must
            ' supply both parameters, as SelectInfo does.
            sb.Append("WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) ")
            ' Both ORDER BY columns are fixed by the WHERE clause, so the ordering does not rank
            ' rows within one key's result. Rows sharing the same key pair come back in no order
            ' stated by this text.
            sb.Append("ORDER BY JimushoID, NaibuID")

            Return sb.ToString()

        End Function

    End Class
End Namespace
