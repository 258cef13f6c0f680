Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmKomonsakiInfo, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmKomonsakiInfoData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the set under its name with the one table already added, so M_CmmKomonsakiInfo
        ''' is ready to use once the constructor returns.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmKomonsakiInfoData")
            Me.Tables.Add(New M_CmmKomonsakiInfoDataTable())
        End Sub

        ''' <summary>
        ''' Table fetched by name on every call. If no table by that name is present, the collection
        ''' returns Nothing and so does this property.
        ''' </summary>
        Public ReadOnly Property M_CmmKomonsakiInfo() As M_CmmKomonsakiInfoDataTable
            Get
                Return CType(Me.Tables("M_CmmKomonsakiInfo"), M_CmmKomonsakiInfoDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_CmmKomonsakiInfoDataTable
            Inherits TypedDataTable(Of M_CmmKomonsakiInfoRow)

            Public Sub New()
                ' Kept equal to the name that the property above uses for its lookup.
                MyBase.New("M_CmmKomonsakiInfo")
                ' Each name here is the literal that its row accessor indexes with, so both must
                ' change together or the accessor throws ArgumentException. Columns are added with
                ' no default, so a new row starts with DBNull in all of them.
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("KomonsakiID", GetType(String))
                Me.Columns.Add("KomonsakiName", GetType(String))
                ' ZennenNaibuID is an Integer column like NaibuID, and nothing in the table links
                ' the two values.
                Me.Columns.Add("ZennenNaibuID", GetType(Integer))
                Me.Columns.Add("KomonsakiNameFurigana", GetType(String))
                ' FromJigyoNendo and ToJigyoNendo are Date columns. The table does not check that
                ' From is not after To.
                Me.Columns.Add("FromJigyoNendo", GetType(Date))
                Me.Columns.Add("ToJigyoNendo", GetType(Date))
                Me.Columns.Add("ZipCode", GetType(String))
                Me.Columns.Add("Address1", GetType(String))
                Me.Columns.Add("Address2", GetType(String))
                Me.Columns.Add("Tel1", GetType(String))
                Me.Columns.Add("DaihyoshaName", GetType(String))
                Me.Columns.Add("DaihyoshaNameFurigana", GetType(String))
                Me.Columns.Add("DaihyoshaZipCode", GetType(String))
                Me.Columns.Add("DaihyoshaAddress1", GetType(String))
                Me.Columns.Add("DaihyoshaAddress2", GetType(String))
                Me.Columns.Add("JigyoShumoku", GetType(String))
                Me.Columns.Add("KanyoZeirishi", GetType(String))
                Me.Columns.Add("KanyoZeirishiTel", GetType(String))
                ' Kisu is Integer here but Decimal in CmmKomonsakiEigyoSeisekiData, so moving the
                ' value between those rows crosses numeric types.
                Me.Columns.Add("Kisu", GetType(Integer))
                ' ShimebiMonth and ShimebiDay are plain Integer columns. Any Integer is stored,
                ' with no check that the month lies in 1 to 12 or that the day exists in that
                ' month.
                Me.Columns.Add("ShimebiMonth", GetType(Integer))
                Me.Columns.Add("ShimebiDay", GetType(Integer))
                Me.Columns.Add("JigyoTsukisu", GetType(Integer))
                ' Shihonkin and ShihonTsumitatekin are the only Decimal columns in this table;
                ' every other number is Integer.
                Me.Columns.Add("Shihonkin", GetType(Decimal))
                Me.Columns.Add("ShihonTsumitatekin", GetType(Decimal))
                Me.Columns.Add("TeishutsusakiZeimushoName", GetType(String))
                Me.Columns.Add("SeiriCode", GetType(String))
                ' The Boolean flags below are independent columns, and none is derived from
                ' another column or from a text column.
                Me.Columns.Add("AoiroShinkokuKbn", GetType(Boolean))
                Me.Columns.Add("ChushoKigyoKbn", GetType(Boolean))
                Me.Columns.Add("KazeiKbn", GetType(Boolean))
                Me.Columns.Add("Zeirishiho30Jo", GetType(Boolean))
                Me.Columns.Add("Zeirishiho33Jo2", GetType(Boolean))
                Me.Columns.Add("RiyoshaID", GetType(String))
                Me.Columns.Add("HojinNumber", GetType(String))
                ' Each Kbn flag for a second address or phone sits beside its text column, but the
                ' table links them neither way. Setting a flag leaves the text alone, and setting
                ' the text leaves the flag alone.
                Me.Columns.Add("HojinNozeichiAddress2Kbn", GetType(Boolean))
                Me.Columns.Add("HojinNozeichiAddress2", GetType(String))
                Me.Columns.Add("HojinNozeichiTel2Kbn", GetType(Boolean))
                Me.Columns.Add("HojinNozeichiTel2", GetType(String))
                Me.Columns.Add("KanyoZeirishiTelKbn", GetType(Boolean))
                ' RowVersion, LastUpdateUserID and LastUpdateTime close the list; the sibling
                ' tables in this namespace carry the same three columns.
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' Returns a detached row with this schema and all values DBNull; it becomes part of
            ''' the table only through AddM_CmmKomonsakiInfoRow.
            ''' </summary>
            Public Function NewM_CmmKomonsakiInfoRow() As M_CmmKomonsakiInfoRow
                Return CType(Me.NewRow(), M_CmmKomonsakiInfoRow)
            End Function

            Public Sub AddM_CmmKomonsakiInfoRow(ByVal row As M_CmmKomonsakiInfoRow)
                ' Rows.Add throws ArgumentException if the row already belongs to this table or
                ' another one.
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_CmmKomonsakiInfoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend constructor fed by the table's DataRowBuilder, so outside code gets rows only
            ''' from NewM_CmmKomonsakiInfoRow.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' JimushoID, NaibuID and KomonsakiID have plain typed accessors only, with no Object
            ''' or null-test companion.
            ''' </summary>
            Public Property JimushoID() As String
                Get
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            Public Property NaibuID() As Integer
                Get
                    Return NInt(Me("NaibuID"))
                End Get
                Set(ByVal value As Integer)
                    Me("NaibuID") = value
                End Set
            End Property

            Public Property KomonsakiID() As String
                Get
                    Return NStr(Me("KomonsakiID"))
                End Get
                Set(ByVal value As String)
                    Me("KomonsakiID") = value
                End Set
            End Property

            Public Property KomonsakiName() As String
                Get
                    Return NStr(Me("KomonsakiName"))
                End Get
                Set(ByVal value As String)
                    Me("KomonsakiName") = value
                End Set
            End Property

            ''' <summary>
            ''' Raw counterpart of KomonsakiName. The getter returns the stored object without NStr,
            ''' so DBNull.Value reaches the caller, and the setter accepts DBNull.Value to clear the
            ''' column. A value the row cannot convert to String makes it throw ArgumentException.
            ''' </summary>
            Public Property NKomonsakiName() As Object
                Get
                    Return Me("KomonsakiName")
                End Get
                Set(ByVal value As Object)
                    Me("KomonsakiName") = value
                End Set
            End Property

            ''' <summary>
            ''' DataRow.IsNull is True only while the column holds DBNull, so an empty string counts
            ''' as set.
            ''' </summary>
            Public Function IsKomonsakiNameNull() As Boolean
                Return Me.IsNull("KomonsakiName")
            End Function

            ''' <summary>
            ''' Has no IsNull helper. Callers that need to know whether it was set call
            ''' DataRow.IsNull("ZennenNaibuID").
            ''' </summary>
            Public Property ZennenNaibuID() As Integer
                Get
                    Return NInt(Me("ZennenNaibuID"))
                End Get
                Set(ByVal value As Integer)
                    Me("ZennenNaibuID") = value
                End Set
            End Property

            Public Property KomonsakiNameFurigana() As String
                Get
                    Return NStr(Me("KomonsakiNameFurigana"))
                End Get
                Set(ByVal value As String)
                    Me("KomonsakiNameFurigana") = value
                End Set
            End Property

            ''' <summary>
            ''' Same raw pattern as NKomonsakiName, applied to the furigana column.
            ''' </summary>
            Public Property NKomonsakiNameFurigana() As Object
                Get
                    Return Me("KomonsakiNameFurigana")
                End Get
                Set(ByVal value As Object)
                    Me("KomonsakiNameFurigana") = value
                End Set
            End Property

            Public Function IsKomonsakiNameFuriganaNull() As Boolean
                Return Me.IsNull("KomonsakiNameFurigana")
            End Function

            ''' <summary>
            ''' Cast directly, so reading this while the column is DBNull throws
            ''' InvalidCastException. Call IsFromJigyoNendoNull first when the row may lack a start
            ''' date.
            ''' </summary>
            Public Property FromJigyoNendo() As Date
                Get
                    Return CType(Me("FromJigyoNendo"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("FromJigyoNendo") = value
                End Set
            End Property

            Public Function IsFromJigyoNendoNull() As Boolean
                Return Me.IsNull("FromJigyoNendo")
            End Function

            ''' <summary>
            ''' Same rule as FromJigyoNendo: test IsToJigyoNendoNull before reading, or an unset
            ''' value throws InvalidCastException.
            ''' </summary>
            Public Property ToJigyoNendo() As Date
                Get
                    Return CType(Me("ToJigyoNendo"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("ToJigyoNendo") = value
                End Set
            End Property

            Public Function IsToJigyoNendoNull() As Boolean
                Return Me.IsNull("ToJigyoNendo")
            End Function

            ''' <summary>
            ''' ZipCode has a null test but no Object accessor, so it can be checked for DBNull here
            ''' but not cleared through a typed member.
            ''' </summary>
            Public Property ZipCode() As String
                Get
                    Return NStr(Me("ZipCode"))
                End Get
                Set(ByVal value As String)
                    Me("ZipCode") = value
                End Set
            End Property

            Public Function IsZipCodeNull() As Boolean
                Return Me.IsNull("ZipCode")
            End Function

            ''' <summary>
            ''' Address1 has an Object accessor but no IsNull helper, so callers inspect NAddress1
            ''' for DBNull.Value instead.
            ''' </summary>
            Public Property Address1() As String
                Get
                    Return NStr(Me("Address1"))
                End Get
                Set(ByVal value As String)
                    Me("Address1") = value
                End Set
            End Property

            ''' <summary>
            ''' Returns the raw value, DBNull.Value included, and stores whatever it is given after
            ''' the row converts it to String.
            ''' </summary>
            Public Property NAddress1() As Object
                Get
                    Return Me("Address1")
                End Get
                Set(ByVal value As Object)
                    Me("Address1") = value
                End Set
            End Property

            Public Property Address2() As String
                Get
                    Return NStr(Me("Address2"))
                End Get
                Set(ByVal value As String)
                    Me("Address2") = value
                End Set
            End Property

            Public Property NAddress2() As Object
                Get
                    Return Me("Address2")
                End Get
                Set(ByVal value As Object)
                    Me("Address2") = value
                End Set
            End Property

            ''' <summary>
            ''' Tel1, like DaihyoshaName and DaihyoshaNameFurigana below, has all three forms:
            ''' typed, raw and the IsNull test.
            ''' </summary>
            Public Property Tel1() As String
                Get
                    Return NStr(Me("Tel1"))
                End Get
                Set(ByVal value As String)
                    Me("Tel1") = value
                End Set
            End Property

            Public Property NTel1() As Object
                Get
                    Return Me("Tel1")
                End Get
                Set(ByVal value As Object)
                    Me("Tel1") = value
                End Set
            End Property

            Public Function IsTel1Null() As Boolean
                Return Me.IsNull("Tel1")
            End Function

            Public Property DaihyoshaName() As String
                Get
                    Return NStr(Me("DaihyoshaName"))
                End Get
                Set(ByVal value As String)
                    Me("DaihyoshaName") = value
                End Set
            End Property

            Public Property NDaihyoshaName() As Object
                Get
                    Return Me("DaihyoshaName")
                End Get
                Set(ByVal value As Object)
                    Me("DaihyoshaName") = value
                End Set
            End Property

            Public Function IsDaihyoshaNameNull() As Boolean
                Return Me.IsNull("DaihyoshaName")
            End Function

            Public Property DaihyoshaNameFurigana() As String
                Get
                    Return NStr(Me("DaihyoshaNameFurigana"))
                End Get
                Set(ByVal value As String)
                    Me("DaihyoshaNameFurigana") = value
                End Set
            End Property

            Public Property NDaihyoshaNameFurigana() As Object
                Get
                    Return Me("DaihyoshaNameFurigana")
                End Get
                Set(ByVal value As Object)
                    Me("DaihyoshaNameFurigana") = value
                End Set
            End Property

            Public Function IsDaihyoshaNameFuriganaNull() As Boolean
                Return Me.IsNull("DaihyoshaNameFurigana")
            End Function

            ''' <summary>
            ''' DaihyoshaZipCode mirrors ZipCode: it has an IsNull test but no raw accessor.
            ''' </summary>
            Public Property DaihyoshaZipCode() As String
                Get
                    Return NStr(Me("DaihyoshaZipCode"))
                End Get
                Set(ByVal value As String)
                    Me("DaihyoshaZipCode") = value
                End Set
            End Property

            Public Function IsDaihyoshaZipCodeNull() As Boolean
                Return Me.IsNull("DaihyoshaZipCode")
            End Function

            ''' <summary>
            ''' DaihyoshaAddress1 and DaihyoshaAddress2 mirror Address1 and Address2: raw accessors
            ''' exist but there is no IsNull test.
            ''' </summary>
            Public Property DaihyoshaAddress1() As String
                Get
                    Return NStr(Me("DaihyoshaAddress1"))
                End Get
                Set(ByVal value As String)
                    Me("DaihyoshaAddress1") = value
                End Set
            End Property

            Public Property NDaihyoshaAddress1() As Object
                Get
                    Return Me("DaihyoshaAddress1")
                End Get
                Set(ByVal value As Object)
                    Me("DaihyoshaAddress1") = value
                End Set
            End Property

            Public Property DaihyoshaAddress2() As String
                Get
                    Return NStr(Me("DaihyoshaAddress2"))
                End Get
                Set(ByVal value As String)
                    Me("DaihyoshaAddress2") = value
                End Set
            End Property

            Public Property NDaihyoshaAddress2() As Object
                Get
                    Return Me("DaihyoshaAddress2")
                End Get
                Set(ByVal value As Object)
                    Me("DaihyoshaAddress2") = value
                End Set
            End Property

            ''' <summary>
            ''' JigyoShumoku has typed, raw and IsNull forms, while KanyoZeirishi below has only the
            ''' typed and raw forms.
            ''' </summary>
            Public Property JigyoShumoku() As String
                Get
                    Return NStr(Me("JigyoShumoku"))
                End Get
                Set(ByVal value As String)
                    Me("JigyoShumoku") = value
                End Set
            End Property

            Public Property NJigyoShumoku() As Object
                Get
                    Return Me("JigyoShumoku")
                End Get
                Set(ByVal value As Object)
                    Me("JigyoShumoku") = value
                End Set
            End Property

            Public Function IsJigyoShumokuNull() As Boolean
                Return Me.IsNull("JigyoShumoku")
            End Function

            Public Property KanyoZeirishi() As String
                Get
                    Return NStr(Me("KanyoZeirishi"))
                End Get
                Set(ByVal value As String)
                    Me("KanyoZeirishi") = value
                End Set
            End Property

            Public Property NKanyoZeirishi() As Object
                Get
                    Return Me("KanyoZeirishi")
                End Get
                Set(ByVal value As Object)
                    Me("KanyoZeirishi") = value
                End Set
            End Property

            ''' <summary>
            ''' KanyoZeirishiTel has its own text column and a separate KanyoZeirishiTelKbn flag
            ''' further down; writing one does not update the other.
            ''' </summary>
            Public Property KanyoZeirishiTel() As String
                Get
                    Return NStr(Me("KanyoZeirishiTel"))
                End Get
                Set(ByVal value As String)
                    Me("KanyoZeirishiTel") = value
                End Set
            End Property

            Public Property NKanyoZeirishiTel() As Object
                Get
                    Return Me("KanyoZeirishiTel")
                End Get
                Set(ByVal value As Object)
                    Me("KanyoZeirishiTel") = value
                End Set
            End Property

            Public Function IsKanyoZeirishiTelNull() As Boolean
                Return Me.IsNull("KanyoZeirishiTel")
            End Function

            ''' <summary>
            ''' Kisu, ShimebiMonth and ShimebiDay are read through NInt and have no null test or raw
            ''' accessor here. DataRow.IsNull on the column name tells whether one was set.
            ''' </summary>
            Public Property Kisu() As Integer
                Get
                    Return NInt(Me("Kisu"))
                End Get
                Set(ByVal value As Integer)
                    Me("Kisu") = value
                End Set
            End Property

            Public Property ShimebiMonth() As Integer
                Get
                    Return NInt(Me("ShimebiMonth"))
                End Get
                Set(ByVal value As Integer)
                    Me("ShimebiMonth") = value
                End Set
            End Property

            ''' <summary>
            ''' A value such as 31 stored alongside ShimebiMonth 2 is kept as is by this row.
            ''' </summary>
            Public Property ShimebiDay() As Integer
                Get
                    Return NInt(Me("ShimebiDay"))
                End Get
                Set(ByVal value As Integer)
                    Me("ShimebiDay") = value
                End Set
            End Property

            ''' <summary>
            ''' JigyoTsukisu, unlike its neighbours, has an IsNull test, so an unset month count can
            ''' be detected without going through NInt.
            ''' </summary>
            Public Property JigyoTsukisu() As Integer
                Get
                    Return NInt(Me("JigyoTsukisu"))
                End Get
                Set(ByVal value As Integer)
                    Me("JigyoTsukisu") = value
                End Set
            End Property

            Public Function IsJigyoTsukisuNull() As Boolean
                Return Me.IsNull("JigyoTsukisu")
            End Function

            ''' <summary>
            ''' Shihonkin has the fullest set of members: a typed read through NDec, raw NShihonkin,
            ''' IsShihonkinNull and SetShihonkinNull.
            ''' </summary>
            Public Property Shihonkin() As Decimal
                Get
                    Return NDec(Me("Shihonkin"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Shihonkin") = value
                End Set
            End Property

            ''' <summary>
            ''' Raw access. A value not convertible to Decimal, such as a non-numeric string, makes
            ''' the setter throw ArgumentException, while DBNull.Value clears the column.
            ''' </summary>
            Public Property NShihonkin() As Object
                Get
                    Return Me("Shihonkin")
                End Get
                Set(ByVal value As Object)
                    Me("Shihonkin") = value
                End Set
            End Property

            Public Function IsShihonkinNull() As Boolean
                Return Me.IsNull("Shihonkin")
            End Function

            ''' <summary>
            ''' Writes DBNull, with the same effect as assigning DBNull.Value to NShihonkin;
            ''' afterwards IsShihonkinNull returns True.
            ''' </summary>
            Public Sub SetShihonkinNull()
                Me("Shihonkin") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' ShihonTsumitatekin has a raw accessor but no IsNull test or null setter; clear it by
            ''' assigning DBNull.Value to NShihonTsumitatekin.
            ''' </summary>
            Public Property ShihonTsumitatekin() As Decimal
                Get
                    Return NDec(Me("ShihonTsumitatekin"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShihonTsumitatekin") = value
                End Set
            End Property

            Public Property NShihonTsumitatekin() As Object
                Get
                    Return Me("ShihonTsumitatekin")
                End Get
                Set(ByVal value As Object)
                    Me("ShihonTsumitatekin") = value
                End Set
            End Property

            ''' <summary>
            ''' TeishutsusakiZeimushoName and SeiriCode each have a typed and a raw accessor, and
            ''' the raw one returns DBNull.Value when the column is unset.
            ''' </summary>
            Public Property TeishutsusakiZeimushoName() As String
                Get
                    Return NStr(Me("TeishutsusakiZeimushoName"))
                End Get
                Set(ByVal value As String)
                    Me("TeishutsusakiZeimushoName") = value
                End Set
            End Property

            Public Property NTeishutsusakiZeimushoName() As Object
                Get
                    Return Me("TeishutsusakiZeimushoName")
                End Get
                Set(ByVal value As Object)
                    Me("TeishutsusakiZeimushoName") = value
                End Set
            End Property

            Public Property SeiriCode() As String
                Get
                    Return NStr(Me("SeiriCode"))
                End Get
                Set(ByVal value As String)
                    Me("SeiriCode") = value
                End Set
            End Property

            Public Property NSeiriCode() As Object
                Get
                    Return Me("SeiriCode")
                End Get
                Set(ByVal value As Object)
                    Me("SeiriCode") = value
                End Set
            End Property

            ''' <summary>
            ''' AoiroShinkokuKbn is the only one of these five flags with an IsNull test. For
            ''' ChushoKigyoKbn, KazeiKbn, Zeirishiho30Jo and Zeirishiho33Jo2, callers use
            ''' DataRow.IsNull on the column name.
            ''' </summary>
            Public Property AoiroShinkokuKbn() As Boolean
                Get
                    Return NBool(Me("AoiroShinkokuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("AoiroShinkokuKbn") = value
                End Set
            End Property

            Public Function IsAoiroShinkokuKbnNull() As Boolean
                Return Me.IsNull("AoiroShinkokuKbn")
            End Function

            Public Property ChushoKigyoKbn() As Boolean
                Get
                    Return NBool(Me("ChushoKigyoKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("ChushoKigyoKbn") = value
                End Set
            End Property

            Public Property KazeiKbn() As Boolean
                Get
                    Return NBool(Me("KazeiKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("KazeiKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' Zeirishiho30Jo and Zeirishiho33Jo2 are separate flags, and setting one does not
            ''' affect the other.
            ''' </summary>
            Public Property Zeirishiho30Jo() As Boolean
                Get
                    Return NBool(Me("Zeirishiho30Jo"))
                End Get
                Set(ByVal value As Boolean)
                    Me("Zeirishiho30Jo") = value
                End Set
            End Property

            Public Property Zeirishiho33Jo2() As Boolean
                Get
                    Return NBool(Me("Zeirishiho33Jo2"))
                End Get
                Set(ByVal value As Boolean)
                    Me("Zeirishiho33Jo2") = value
                End Set
            End Property

            ''' <summary>
            ''' RiyoshaID is a plain typed string with no raw accessor or null test.
            ''' </summary>
            Public Property RiyoshaID() As String
                Get
                    Return NStr(Me("RiyoshaID"))
                End Get
                Set(ByVal value As String)
                    Me("RiyoshaID") = value
                End Set
            End Property

            ''' <summary>
            ''' HojinNumber is stored as String, so leading zeros and the exact characters given are
            ''' kept; the row does not check its length or content.
            ''' </summary>
            Public Property HojinNumber() As String
                Get
                    Return NStr(Me("HojinNumber"))
                End Get
                Set(ByVal value As String)
                    Me("HojinNumber") = value
                End Set
            End Property

            ''' <summary>
            ''' Returns the raw value, so an unset number reads as DBNull.Value instead of going
            ''' through NStr.
            ''' </summary>
            Public Property NHojinNumber() As Object
                Get
                    Return Me("HojinNumber")
                End Get
                Set(ByVal value As Object)
                    Me("HojinNumber") = value
                End Set
            End Property

            Public Function IsHojinNumberNull() As Boolean
                Return Me.IsNull("HojinNumber")
            End Function

            ''' <summary>
            ''' HojinNozeichiAddress2Kbn is a Boolean column beside the HojinNozeichiAddress2 text.
            ''' The row keeps them independent, so a caller that changes one must set the other
            ''' itself.
            ''' </summary>
            Public Property HojinNozeichiAddress2Kbn() As Boolean
                Get
                    Return NBool(Me("HojinNozeichiAddress2Kbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("HojinNozeichiAddress2Kbn") = value
                End Set
            End Property

            Public Property HojinNozeichiAddress2() As String
                Get
                    Return NStr(Me("HojinNozeichiAddress2"))
                End Get
                Set(ByVal value As String)
                    Me("HojinNozeichiAddress2") = value
                End Set
            End Property

            ''' <summary>
            ''' Raw accessor for the second address text. The matching flag has no raw accessor, so
            ''' only the text can be cleared to DBNull through a typed member.
            ''' </summary>
            Public Property NHojinNozeichiAddress2() As Object
                Get
                    Return Me("HojinNozeichiAddress2")
                End Get
                Set(ByVal value As Object)
                    Me("HojinNozeichiAddress2") = value
                End Set
            End Property

            ''' <summary>
            ''' Same arrangement as the second address: HojinNozeichiTel2Kbn and HojinNozeichiTel2
            ''' are stored separately and never synchronised by the row.
            ''' </summary>
            Public Property HojinNozeichiTel2Kbn() As Boolean
                Get
                    Return NBool(Me("HojinNozeichiTel2Kbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("HojinNozeichiTel2Kbn") = value
                End Set
            End Property

            Public Property HojinNozeichiTel2() As String
                Get
                    Return NStr(Me("HojinNozeichiTel2"))
                End Get
                Set(ByVal value As String)
                    Me("HojinNozeichiTel2") = value
                End Set
            End Property

            Public Property NHojinNozeichiTel2() As Object
                Get
                    Return Me("HojinNozeichiTel2")
                End Get
                Set(ByVal value As Object)
                    Me("HojinNozeichiTel2") = value
                End Set
            End Property

            Public Property KanyoZeirishiTelKbn() As Boolean
                Get
                    Return NBool(Me("KanyoZeirishiTelKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("KanyoZeirishiTelKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' Raw access makes this flag tri-state: True, False or DBNull.Value, with the last
            ''' reported by IsKanyoZeirishiTelKbnNull.
            ''' </summary>
            Public Property NKanyoZeirishiTelKbn() As Object
                Get
                    Return Me("KanyoZeirishiTelKbn")
                End Get
                Set(ByVal value As Object)
                    Me("KanyoZeirishiTelKbn") = value
                End Set
            End Property

            Public Function IsKanyoZeirishiTelKbnNull() As Boolean
                Return Me.IsNull("KanyoZeirishiTelKbn")
            End Function

            ''' <summary>
            ''' Cast directly to Byte(), so on a row where RowVersion is DBNull this throws
            ''' InvalidCastException.
            ''' </summary>
            Public Property RowVersion() As Byte()
                Get
                    Return CType(Me("RowVersion"), Byte())
                End Get
                Set(ByVal value As Byte())
                    Me("RowVersion") = value
                End Set
            End Property

            ''' <summary>
            ''' LastUpdateUserID is written as given; the row does not fill it in on its own when
            ''' other columns change.
            ''' </summary>
            Public Property LastUpdateUserID() As String
                Get
                    Return NStr(Me("LastUpdateUserID"))
                End Get
                Set(ByVal value As String)
                    Me("LastUpdateUserID") = value
                End Set
            End Property

            ''' <summary>
            ''' Also a direct cast: reading LastUpdateTime before it is assigned throws
            ''' InvalidCastException.
            ''' </summary>
            Public Property LastUpdateTime() As Date
                Get
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
