Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmKomonsakiEigyoSeiseki, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmKomonsakiEigyoSeisekiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the set with its single table attached and names the set, so
        ''' M_CmmKomonsakiEigyoSeiseki is usable at once.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmKomonsakiEigyoSeisekiData")
            Me.Tables.Add(New M_CmmKomonsakiEigyoSeisekiDataTable())
        End Sub

        ''' <summary>
        ''' Fetched by table name on every call. If no table of that name is in the collection, the
        ''' lookup gives Nothing and so does this property.
        ''' </summary>
        Public ReadOnly Property M_CmmKomonsakiEigyoSeiseki() As M_CmmKomonsakiEigyoSeisekiDataTable
            Get
                Return CType(Me.Tables("M_CmmKomonsakiEigyoSeiseki"), M_CmmKomonsakiEigyoSeisekiDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_CmmKomonsakiEigyoSeisekiDataTable
            Inherits TypedDataTable(Of M_CmmKomonsakiEigyoSeisekiRow)

            Public Sub New()
                ' Must match the name that the property above asks the Tables collection for.
                MyBase.New("M_CmmKomonsakiEigyoSeiseki")
                ' Column order is the ordinal order of the table, and positional access depends on
                ' it. KazeiShotoku, UriageSorieki, ZeibikimaeTokirieki, Setsubitoshi,
                ' ZeigakuHonsoku and Zeigakukani are String columns although most of their
                ' neighbours are Decimal, so their values are held and compared as text.
                Me.Columns.Add("KazeiShotoku", GetType(String))
                Me.Columns.Add("HojinzeiShotokuzei", GetType(Decimal))
                Me.Columns.Add("Jigyozei", GetType(Decimal))
                Me.Columns.Add("Juminzei", GetType(Decimal))
                Me.Columns.Add("KurikoshiKessonkin", GetType(Decimal))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                ' Kisu is Decimal here but Integer in CmmKomonsakiInfoData, so copying it between
                ' the two row types crosses numeric types.
                Me.Columns.Add("Kisu", GetType(Decimal))
                Me.Columns.Add("KishuHiduke", GetType(Date))
                Me.Columns.Add("KimatsuHiduke", GetType(Date))
                Me.Columns.Add("Uriagedaka", GetType(Decimal))
                Me.Columns.Add("UriageSorieki", GetType(String))
                Me.Columns.Add("EigyoRieki", GetType(Decimal))
                Me.Columns.Add("YakuinHoshu", GetType(Decimal))
                Me.Columns.Add("KeijoRieki", GetType(Decimal))
                Me.Columns.Add("ZeibikimaeTokirieki", GetType(String))
                Me.Columns.Add("Shohizei", GetType(Decimal))
                Me.Columns.Add("ShisanTotal", GetType(Decimal))
                Me.Columns.Add("FusaiTotal", GetType(Decimal))
                Me.Columns.Add("ShihonTotal", GetType(Decimal))
                Me.Columns.Add("Shihonkin", GetType(Decimal))
                Me.Columns.Add("Jugyoinsu", GetType(Decimal))
                ' The six flags from KazeiKbn to JigyoKbn5 are separate columns. Nothing in this
                ' table keeps them mutually exclusive or requires any of them to be set.
                Me.Columns.Add("KazeiKbn", GetType(Boolean))
                Me.Columns.Add("JigyoKbn1", GetType(Boolean))
                Me.Columns.Add("JigyoKbn2", GetType(Boolean))
                Me.Columns.Add("JigyoKbn3", GetType(Boolean))
                Me.Columns.Add("JigyoKbn4", GetType(Boolean))
                Me.Columns.Add("JigyoKbn5", GetType(Boolean))
                Me.Columns.Add("KazeiUriage", GetType(Decimal))
                Me.Columns.Add("KariukeShohizei", GetType(Decimal))
                Me.Columns.Add("KazeiShiire", GetType(Decimal))
                Me.Columns.Add("Setsubitoshi", GetType(String))
                Me.Columns.Add("KaribaraiShohizei", GetType(Decimal))
                Me.Columns.Add("ZeigakuHonsoku", GetType(String))
                Me.Columns.Add("Zeigakukani", GetType(String))
                Me.Columns.Add("TokkiJiko", GetType(String))
                ' Here LastUpdateUserID and LastUpdateTime sit between KurikoshiKessonkin and
                ' JimushoID while RowVersion closes the list. Ordinals therefore differ from the
                ' sibling tables, and column positions cannot be shared between them.
                Me.Columns.Add("RowVersion", GetType(Byte()))
            End Sub

            ''' <summary>
            ''' Returns a row bound to this table's schema but detached. Every column holds DBNull
            ''' until set, and the row joins the table only through
            ''' AddM_CmmKomonsakiEigyoSeisekiRow.
            ''' </summary>
            Public Function NewM_CmmKomonsakiEigyoSeisekiRow() As M_CmmKomonsakiEigyoSeisekiRow
                Return CType(Me.NewRow(), M_CmmKomonsakiEigyoSeisekiRow)
            End Function

            Public Sub AddM_CmmKomonsakiEigyoSeisekiRow(ByVal row As M_CmmKomonsakiEigyoSeisekiRow)
                ' A row can be added once; Rows.Add throws when it already belongs to this table
                ' or to another one.
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_CmmKomonsakiEigyoSeisekiRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend constructor taking the DataRowBuilder that the owning table supplies, so
            ''' outside the assembly rows come only from NewM_CmmKomonsakiEigyoSeisekiRow.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' KazeiShotoku is a String column. This accessor reads it through NStr, while
            ''' NKazeiShotoku below exposes the raw stored object.
            ''' </summary>
            Public Property KazeiShotoku() As String
                Get
                    Return NStr(Me("KazeiShotoku"))
                End Get
                Set(ByVal value As String)
                    Me("KazeiShotoku") = value
                End Set
            End Property

            ''' <summary>
            ''' Returns the stored value without going through NStr, so DBNull.Value comes back as
            ''' is and the caller can tell an unset column from an empty string. Assigning
            ''' DBNull.Value through the setter stores a database null.
            ''' </summary>
            Public Property NKazeiShotoku() As Object
                Get
                    Return Me("KazeiShotoku")
                End Get
                Set(ByVal value As Object)
                    Me("KazeiShotoku") = value
                End Set
            End Property

            ''' <summary>
            ''' Decimal columns are read through NDec. Their setters accept only Decimal, so a typed
            ''' caller cannot store DBNull through them.
            ''' </summary>
            Public Property HojinzeiShotokuzei() As Decimal
                Get
                    Return NDec(Me("HojinzeiShotokuzei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("HojinzeiShotokuzei") = value
                End Set
            End Property

            ''' <summary>
            ''' Jigyozei, unlike Juminzei, has no null setter, so once assigned it can be cleared
            ''' only through the untyped DataRow indexer.
            ''' </summary>
            Public Property Jigyozei() As Decimal
                Get
                    Return NDec(Me("Jigyozei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Jigyozei") = value
                End Set
            End Property

            Public Property Juminzei() As Decimal
                Get
                    Return NDec(Me("Juminzei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Juminzei") = value
                End Set
            End Property

            ''' <summary>
            ''' Stores DBNull in Juminzei. The Juminzei setter takes only Decimal and there is no
            ''' Object accessor for this column, so this is how a typed caller clears it;
            ''' DataRow.IsNull("Juminzei") then reports True.
            ''' </summary>
            Public Sub SetJuminzeiNull()
                Me("Juminzei") = Global.System.Convert.DBNull
            End Sub

            Public Property KurikoshiKessonkin() As Decimal
                Get
                    Return NDec(Me("KurikoshiKessonkin"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KurikoshiKessonkin") = value
                End Set
            End Property

            ''' <summary>
            ''' Raw access to KurikoshiKessonkin: reads may return DBNull.Value, and a value that
            ''' cannot convert to Decimal makes the row's setter throw ArgumentException.
            ''' </summary>
            Public Property NKurikoshiKessonkin() As Object
                Get
                    Return Me("KurikoshiKessonkin")
                End Get
                Set(ByVal value As Object)
                    Me("KurikoshiKessonkin") = value
                End Set
            End Property

            Public Property LastUpdateUserID() As String
                Get
                    Return NStr(Me("LastUpdateUserID"))
                End Get
                Set(ByVal value As String)
                    Me("LastUpdateUserID") = value
                End Set
            End Property

            ''' <summary>
            ''' Cast directly instead of going through a helper, so reading it while the column is
            ''' DBNull throws InvalidCastException.
            ''' </summary>
            Public Property LastUpdateTime() As Date
                Get
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

            Public Property JimushoID() As String
                Get
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            ''' <summary>
            ''' NaibuID is the only Integer column in this table. All other numbers here, Kisu
            ''' included, are Decimal and go through NDec.
            ''' </summary>
            Public Property NaibuID() As Integer
                Get
                    Return NInt(Me("NaibuID"))
                End Get
                Set(ByVal value As Integer)
                    Me("NaibuID") = value
                End Set
            End Property

            Public Property Kisu() As Decimal
                Get
                    Return NDec(Me("Kisu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Kisu") = value
                End Set
            End Property

            ''' <summary>
            ''' Both period dates are cast directly and throw InvalidCastException while unset. The
            ''' row stores KishuHiduke and KimatsuHiduke independently and does not check that one
            ''' precedes the other.
            ''' </summary>
            Public Property KishuHiduke() As Date
                Get
                    Return CType(Me("KishuHiduke"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("KishuHiduke") = value
                End Set
            End Property

            Public Property KimatsuHiduke() As Date
                Get
                    Return CType(Me("KimatsuHiduke"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("KimatsuHiduke") = value
                End Set
            End Property

            Public Property Uriagedaka() As Decimal
                Get
                    Return NDec(Me("Uriagedaka"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Uriagedaka") = value
                End Set
            End Property

            ''' <summary>
            ''' A text column among Decimal figures. The value is stored as given, and this accessor
            ''' does no numeric parsing.
            ''' </summary>
            Public Property UriageSorieki() As String
                Get
                    Return NStr(Me("UriageSorieki"))
                End Get
                Set(ByVal value As String)
                    Me("UriageSorieki") = value
                End Set
            End Property

            Public Property EigyoRieki() As Decimal
                Get
                    Return NDec(Me("EigyoRieki"))
                End Get
                Set(ByVal value As Decimal)
                    Me("EigyoRieki") = value
                End Set
            End Property

            Public Property YakuinHoshu() As Decimal
                Get
                    Return NDec(Me("YakuinHoshu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("YakuinHoshu") = value
                End Set
            End Property

            Public Property KeijoRieki() As Decimal
                Get
                    Return NDec(Me("KeijoRieki"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KeijoRieki") = value
                End Set
            End Property

            Public Property ZeibikimaeTokirieki() As String
                Get
                    Return NStr(Me("ZeibikimaeTokirieki"))
                End Get
                Set(ByVal value As String)
                    Me("ZeibikimaeTokirieki") = value
                End Set
            End Property

            Public Property Shohizei() As Decimal
                Get
                    Return NDec(Me("Shohizei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Shohizei") = value
                End Set
            End Property

            Public Property ShisanTotal() As Decimal
                Get
                    Return NDec(Me("ShisanTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShisanTotal") = value
                End Set
            End Property

            Public Property FusaiTotal() As Decimal
                Get
                    Return NDec(Me("FusaiTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("FusaiTotal") = value
                End Set
            End Property

            Public Property ShihonTotal() As Decimal
                Get
                    Return NDec(Me("ShihonTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShihonTotal") = value
                End Set
            End Property

            Public Property Shihonkin() As Decimal
                Get
                    Return NDec(Me("Shihonkin"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Shihonkin") = value
                End Set
            End Property

            ''' <summary>
            ''' Jugyoinsu is Decimal, so a fractional count is stored unchanged and not rounded.
            ''' </summary>
            Public Property Jugyoinsu() As Decimal
                Get
                    Return NDec(Me("Jugyoinsu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Jugyoinsu") = value
                End Set
            End Property

            ''' <summary>
            ''' Boolean flags go through NBool, and like the Decimal setters they take only Boolean,
            ''' so no typed member here stores DBNull in a flag.
            ''' </summary>
            Public Property KazeiKbn() As Boolean
                Get
                    Return NBool(Me("KazeiKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("KazeiKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' JigyoKbn1 to JigyoKbn5 are independent, and setting one leaves the others unchanged.
            ''' Any combination can be stored, including none or all five.
            ''' </summary>
            Public Property JigyoKbn1() As Boolean
                Get
                    Return NBool(Me("JigyoKbn1"))
                End Get
                Set(ByVal value As Boolean)
                    Me("JigyoKbn1") = value
                End Set
            End Property

            Public Property JigyoKbn2() As Boolean
                Get
                    Return NBool(Me("JigyoKbn2"))
                End Get
                Set(ByVal value As Boolean)
                    Me("JigyoKbn2") = value
                End Set
            End Property

            Public Property JigyoKbn3() As Boolean
                Get
                    Return NBool(Me("JigyoKbn3"))
                End Get
                Set(ByVal value As Boolean)
                    Me("JigyoKbn3") = value
                End Set
            End Property

            Public Property JigyoKbn4() As Boolean
                Get
                    Return NBool(Me("JigyoKbn4"))
                End Get
                Set(ByVal value As Boolean)
                    Me("JigyoKbn4") = value
                End Set
            End Property

            Public Property JigyoKbn5() As Boolean
                Get
                    Return NBool(Me("JigyoKbn5"))
                End Get
                Set(ByVal value As Boolean)
                    Me("JigyoKbn5") = value
                End Set
            End Property

            Public Property KazeiUriage() As Decimal
                Get
                    Return NDec(Me("KazeiUriage"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KazeiUriage") = value
                End Set
            End Property

            Public Property KariukeShohizei() As Decimal
                Get
                    Return NDec(Me("KariukeShohizei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KariukeShohizei") = value
                End Set
            End Property

            ''' <summary>
            ''' KazeiShiire and KaribaraiShohizei are each their own Decimal column. No column
            ''' Expression is set, so the table computes no relation between them and KazeiUriage or
            ''' KariukeShohizei.
            ''' </summary>
            Public Property KazeiShiire() As Decimal
                Get
                    Return NDec(Me("KazeiShiire"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KazeiShiire") = value
                End Set
            End Property

            Public Property Setsubitoshi() As String
                Get
                    Return NStr(Me("Setsubitoshi"))
                End Get
                Set(ByVal value As String)
                    Me("Setsubitoshi") = value
                End Set
            End Property

            Public Property KaribaraiShohizei() As Decimal
                Get
                    Return NDec(Me("KaribaraiShohizei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KaribaraiShohizei") = value
                End Set
            End Property

            ''' <summary>
            ''' ZeigakuHonsoku and Zeigakukani are String columns and independent of each other; the
            ''' row keeps both if both are set.
            ''' </summary>
            Public Property ZeigakuHonsoku() As String
                Get
                    Return NStr(Me("ZeigakuHonsoku"))
                End Get
                Set(ByVal value As String)
                    Me("ZeigakuHonsoku") = value
                End Set
            End Property

            Public Property Zeigakukani() As String
                Get
                    Return NStr(Me("Zeigakukani"))
                End Get
                Set(ByVal value As String)
                    Me("Zeigakukani") = value
                End Set
            End Property

            ''' <summary>
            ''' TokkiJiko has no length limit set here, because MaxLength stays at its default.
            ''' </summary>
            Public Property TokkiJiko() As String
                Get
                    Return NStr(Me("TokkiJiko"))
                End Get
                Set(ByVal value As String)
                    Me("TokkiJiko") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' Direct cast to Byte(): on a row where RowVersion is still DBNull this throws
                    ' InvalidCastException, so check DataRow.IsNull first when the row may be new.
                    Return CType(Me("RowVersion"), Byte())
                End Get
                Set(ByVal value As Byte())
                    Me("RowVersion") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
