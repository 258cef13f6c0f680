Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsB16x08, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsB16x08Data
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' The string given to the base constructor becomes the DataSet's name. The single table is
        ''' created and added here, so M_HtsB16x08 finds it from the moment the object exists;
        ''' adding a second table under the same name would raise a DuplicateNameException.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsB16x08Data")
            Me.Tables.Add(New M_HtsB16x08DataTable())
        End Sub

        ''' <summary>
        ''' Finds the table by name on every call instead of keeping a field, so it relies on the
        ''' table's constructor passing exactly "M_HtsB16x08" to its base. If the two strings ever
        ''' differ, the lookup finds nothing and the property returns Nothing rather than failing
        ''' here.
        ''' </summary>
        Public ReadOnly Property M_HtsB16x08() As M_HtsB16x08DataTable
            Get
                Return CType(Me.Tables("M_HtsB16x08"), M_HtsB16x08DataTable)
            End Get
        End Property

        ''' <summary>
        ''' Holds the schema and the typed row operations: the constructor defines 26 columns and
        ''' the key, NewM_HtsB16x08Row and AddM_HtsB16x08Row create and attach rows,
        ''' RemoveM_HtsB16x08Row detaches them, and FindByJimushoIDNaibuIDMeisaiID looks one up by
        ''' key.
        ''' </summary>
        <Serializable()>
        Public Class M_HtsB16x08DataTable
            Inherits TypedDataTable(Of M_HtsB16x08Row)

            ''' <summary>
            ''' Columns are added with only a name and a type, so each starts with the DataColumn
            ''' defaults: DBNull allowed, DBNull as default value, no length limit. A row fresh from
            ''' NewM_HtsB16x08Row therefore holds DBNull in its cells until the caller or a fill
            ''' sets them.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsB16x08")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("RoundKbn", GetType(String))
                Me.Columns.Add("JigyoNendoFrom", GetType(Date))
                Me.Columns.Add("JigyoNendoTo", GetType(Date))
                ' Amount columns are Decimal, so figures keep exact decimal digits; on the row
                ' their typed getters go through NDec and their setters store the Decimal as
                ' given.
                Me.Columns.Add("ShutokuKingakuTotal", GetType(Decimal))
                Me.Columns.Add("TokiTsuki", GetType(Integer))
                ' Flag columns such as this one are Boolean and sit next to a value column; on the
                ' row they are read through NBool, and most of them have no IsNull or SetNull
                ' helper.
                Me.Columns.Add("TokiTsukiKbn", GetType(Boolean))
                Me.Columns.Add("SonkinSannyuLimit", GetType(Decimal))
                Me.Columns.Add("SonkinSannyuLimitKbn", GetType(Boolean))
                Me.Columns.Add("SonkinKeiriGaku", GetType(Decimal))
                Me.Columns.Add("SonkinSannyuFusokuGaku", GetType(Decimal))
                Me.Columns.Add("SonkinSannyuFusokuGakuKbn", GetType(Boolean))
                Me.Columns.Add("SonkinSannyuChokaGaku", GetType(Decimal))
                Me.Columns.Add("SonkinSannyuChokaGakuKbn", GetType(Boolean))
                Me.Columns.Add("ZenkiKurikoshiGaku", GetType(Decimal))
                Me.Columns.Add("TokiSonkinNinyoGaku", GetType(Decimal))
                Me.Columns.Add("TokiSonkinNinyoGakuKbn", GetType(Boolean))
                Me.Columns.Add("YokukiKurikoshiGaku", GetType(Decimal))
                Me.Columns.Add("YokukiKurikoshiGakuKbn", GetType(Boolean))
                Me.Columns.Add("ZenkiShokyakuGaku", GetType(Decimal))
                Me.Columns.Add("ZenkiShokyakuTsuki", GetType(Integer))
                ' RowVersion, LastUpdateUserID and LastUpdateTime get only a typed property on the
                ' row, with no N-prefixed or null helpers, so DBNull in them can only be handled
                ' through the raw indexer.
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' The key is named JimushoID, NaibuID, MeisaiID in that order, and
                ' FindByJimushoIDNaibuIDMeisaiID hands its values to FindRow in the same order, so
                ' a change to one has to be matched in the other. Because columns are referenced
                ' by name, the key columns need not be the first ones added.
                Me.SetPrimaryKey("JimushoID", "NaibuID", "MeisaiID")
            End Sub

            ''' <summary>
            ''' NewRow returns a row with this table's schema that is still detached: it is not in
            ''' Rows and cannot be found by key until AddM_HtsB16x08Row is called. The cast succeeds
            ''' only when the rows this table builds are M_HtsB16x08Row instances.
            ''' </summary>
            Public Function NewM_HtsB16x08Row() As M_HtsB16x08Row
                Return CType(Me.NewRow(), M_HtsB16x08Row)
            End Function

            ''' <summary>
            ''' Rows.Add attaches the row in the Added state. A row that already belongs to this or
            ''' another table raises an ArgumentException, so a row taken from another DataSet has
            ''' to be copied, for example with ImportRow, before it can go in here.
            ''' </summary>
            Public Sub AddM_HtsB16x08Row(ByVal row As M_HtsB16x08Row)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely instead of marking it
            ''' Deleted, so no deleted row is left for later change tracking; row.Delete, by
            ''' contrast, leaves an unchanged or modified row in the Deleted state.
            ''' </summary>
            Public Sub RemoveM_HtsB16x08Row(ByVal row As M_HtsB16x08Row)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Hands the three key values to FindRow unchanged and in key order; what comes back
            ''' when no row matches, or when JimushoID is Nothing, is decided by FindRow.
            ''' </summary>
            Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsB16x08Row
                Return Me.FindRow(JimushoID, NaibuID, MeisaiID)
            End Function

        End Class

        ''' <summary>
        ''' Each property reads and writes its cell by column name through the DataRow indexer, so a
        ''' misspelled name fails only at run time with an ArgumentException. Typed getters of
        ''' String, Integer, Decimal and Boolean columns pass the raw value through NStr, NInt, NDec
        ''' or NBool, while the Date and Byte() getters cast it with CType, which raises
        ''' InvalidCastException on DBNull.
        ''' </summary>
        Public Class M_HtsB16x08Row
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend keeps this constructor inside the assembly, so code elsewhere gets rows from
            ''' NewM_HtsB16x08Row rather than building them.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Key column with only a typed accessor; the getter's result for a DBNull cell is
            ''' whatever NStr returns, and there is no N-prefixed way to read DBNull back.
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

            Public Property MeisaiID() As Integer
                Get
                    Return NInt(Me("MeisaiID"))
                End Get
                Set(ByVal value As Integer)
                    Me("MeisaiID") = value
                End Set
            End Property

            Public Property RoundKbn() As String
                Get
                    Return NStr(Me("RoundKbn"))
                End Get
                Set(ByVal value As String)
                    Me("RoundKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' The N-prefixed Object properties read and write the raw cell, so DBNull.Value passes
            ''' through in both directions; the typed RoundKbn, being a String, cannot return
            ''' DBNull. Callers that must tell an empty cell from a value use this property or
            ''' IsRoundKbnNull.
            ''' </summary>
            Public Property NRoundKbn() As Object
                Get
                    Return Me("RoundKbn")
                End Get
                Set(ByVal value As Object)
                    Me("RoundKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' Tests the current value of the cell, so it turns True right after SetRoundKbnNull
            ''' and back to False once any value is written.
            ''' </summary>
            Public Function IsRoundKbnNull() As Boolean
                Return Me.IsNull("RoundKbn")
            End Function

            ''' <summary>
            ''' Stores DBNull, not an empty string; this or NRoundKbn is the way to clear the cell.
            ''' </summary>
            Public Sub SetRoundKbnNull()
                Me("RoundKbn") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Casts with CType instead of a helper, so a DBNull date raises InvalidCastException.
            ''' For example, on a row just made by NewM_HtsB16x08Row this getter throws,
            ''' NJigyoNendoFrom returns DBNull.Value and IsJigyoNendoFromNull returns True; check
            ''' one of those first when the date may be missing.
            ''' </summary>
            Public Property JigyoNendoFrom() As Date
                Get
                    Return CType(Me("JigyoNendoFrom"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("JigyoNendoFrom") = value
                End Set
            End Property

            Public Property NJigyoNendoFrom() As Object
                Get
                    Return Me("JigyoNendoFrom")
                End Get
                Set(ByVal value As Object)
                    Me("JigyoNendoFrom") = value
                End Set
            End Property

            Public Function IsJigyoNendoFromNull() As Boolean
                Return Me.IsNull("JigyoNendoFrom")
            End Function

            Public Sub SetJigyoNendoFromNull()
                Me("JigyoNendoFrom") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Same cast as JigyoNendoFrom: a DBNull cell throws here, so check IsJigyoNendoToNull
            ''' first.
            ''' </summary>
            Public Property JigyoNendoTo() As Date
                Get
                    Return CType(Me("JigyoNendoTo"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("JigyoNendoTo") = value
                End Set
            End Property

            Public Property NJigyoNendoTo() As Object
                Get
                    Return Me("JigyoNendoTo")
                End Get
                Set(ByVal value As Object)
                    Me("JigyoNendoTo") = value
                End Set
            End Property

            Public Function IsJigyoNendoToNull() As Boolean
                Return Me.IsNull("JigyoNendoTo")
            End Function

            Public Sub SetJigyoNendoToNull()
                Me("JigyoNendoTo") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' The typed setter always stores a number, so writing 0 leaves 0 in the cell, not
            ''' DBNull; clearing it goes through SetShutokuKingakuTotalNull or NShutokuKingakuTotal.
            ''' </summary>
            Public Property ShutokuKingakuTotal() As Decimal
                Get
                    Return NDec(Me("ShutokuKingakuTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShutokuKingakuTotal") = value
                End Set
            End Property

            Public Property NShutokuKingakuTotal() As Object
                Get
                    Return Me("ShutokuKingakuTotal")
                End Get
                Set(ByVal value As Object)
                    Me("ShutokuKingakuTotal") = value
                End Set
            End Property

            ''' <summary>
            ''' There is no IsShutokuKingakuTotalNull, so after this call the empty state is
            ''' detected by testing NShutokuKingakuTotal with Convert.IsDBNull.
            ''' </summary>
            Public Sub SetShutokuKingakuTotalNull()
                Me("ShutokuKingakuTotal") = Global.System.Convert.DBNull
            End Sub

            Public Property TokiTsuki() As Integer
                Get
                    Return NInt(Me("TokiTsuki"))
                End Get
                Set(ByVal value As Integer)
                    Me("TokiTsuki") = value
                End Set
            End Property

            ''' <summary>
            ''' A value of another type written here is converted by the column when it can be: "12"
            ''' is stored as 12, while "abc" cannot be stored in an Integer column and raises an
            ''' ArgumentException. The same holds for every N-prefixed setter.
            ''' </summary>
            Public Property NTokiTsuki() As Object
                Get
                    Return Me("TokiTsuki")
                End Get
                Set(ByVal value As Object)
                    Me("TokiTsuki") = value
                End Set
            End Property

            ''' <summary>
            ''' TokiTsuki is one of eight columns in this row with an IsNull helper; the amount
            ''' columns without one are tested through their N-prefixed property.
            ''' </summary>
            Public Function IsTokiTsukiNull() As Boolean
                Return Me.IsNull("TokiTsuki")
            End Function

            Public Sub SetTokiTsukiNull()
                Me("TokiTsuki") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Flag with a typed and an N-prefixed accessor only; to store or detect DBNull, write
            ''' DBNull.Value through NTokiTsukiKbn or read it back from there.
            ''' </summary>
            Public Property TokiTsukiKbn() As Boolean
                Get
                    Return NBool(Me("TokiTsukiKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("TokiTsukiKbn") = value
                End Set
            End Property

            Public Property NTokiTsukiKbn() As Object
                Get
                    Return Me("TokiTsukiKbn")
                End Get
                Set(ByVal value As Object)
                    Me("TokiTsukiKbn") = value
                End Set
            End Property

            Public Property SonkinSannyuLimit() As Decimal
                Get
                    Return NDec(Me("SonkinSannyuLimit"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SonkinSannyuLimit") = value
                End Set
            End Property

            Public Property NSonkinSannyuLimit() As Object
                Get
                    Return Me("SonkinSannyuLimit")
                End Get
                Set(ByVal value As Object)
                    Me("SonkinSannyuLimit") = value
                End Set
            End Property

            ''' <summary>
            ''' Clears the cell to DBNull; with no IsSonkinSannyuLimitNull, callers detect this
            ''' through NSonkinSannyuLimit.
            ''' </summary>
            Public Sub SetSonkinSannyuLimitNull()
                Me("SonkinSannyuLimit") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' No SetNull helper exists for this flag, so DBNull reaches it only through
            ''' NSonkinSannyuLimitKbn.
            ''' </summary>
            Public Property SonkinSannyuLimitKbn() As Boolean
                Get
                    Return NBool(Me("SonkinSannyuLimitKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("SonkinSannyuLimitKbn") = value
                End Set
            End Property

            Public Property NSonkinSannyuLimitKbn() As Object
                Get
                    Return Me("SonkinSannyuLimitKbn")
                End Get
                Set(ByVal value As Object)
                    Me("SonkinSannyuLimitKbn") = value
                End Set
            End Property

            Public Property SonkinKeiriGaku() As Decimal
                Get
                    Return NDec(Me("SonkinKeiriGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SonkinKeiriGaku") = value
                End Set
            End Property

            Public Property NSonkinKeiriGaku() As Object
                Get
                    Return Me("SonkinKeiriGaku")
                End Get
                Set(ByVal value As Object)
                    Me("SonkinKeiriGaku") = value
                End Set
            End Property

            Public Sub SetSonkinKeiriGakuNull()
                Me("SonkinKeiriGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property SonkinSannyuFusokuGaku() As Decimal
                Get
                    Return NDec(Me("SonkinSannyuFusokuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SonkinSannyuFusokuGaku") = value
                End Set
            End Property

            Public Property NSonkinSannyuFusokuGaku() As Object
                Get
                    Return Me("SonkinSannyuFusokuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("SonkinSannyuFusokuGaku") = value
                End Set
            End Property

            Public Sub SetSonkinSannyuFusokuGakuNull()
                Me("SonkinSannyuFusokuGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property SonkinSannyuFusokuGakuKbn() As Boolean
                Get
                    Return NBool(Me("SonkinSannyuFusokuGakuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("SonkinSannyuFusokuGakuKbn") = value
                End Set
            End Property

            Public Property NSonkinSannyuFusokuGakuKbn() As Object
                Get
                    Return Me("SonkinSannyuFusokuGakuKbn")
                End Get
                Set(ByVal value As Object)
                    Me("SonkinSannyuFusokuGakuKbn") = value
                End Set
            End Property

            Public Property SonkinSannyuChokaGaku() As Decimal
                Get
                    Return NDec(Me("SonkinSannyuChokaGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SonkinSannyuChokaGaku") = value
                End Set
            End Property

            Public Property NSonkinSannyuChokaGaku() As Object
                Get
                    Return Me("SonkinSannyuChokaGaku")
                End Get
                Set(ByVal value As Object)
                    Me("SonkinSannyuChokaGaku") = value
                End Set
            End Property

            Public Sub SetSonkinSannyuChokaGakuNull()
                Me("SonkinSannyuChokaGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property SonkinSannyuChokaGakuKbn() As Boolean
                Get
                    Return NBool(Me("SonkinSannyuChokaGakuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("SonkinSannyuChokaGakuKbn") = value
                End Set
            End Property

            Public Property NSonkinSannyuChokaGakuKbn() As Object
                Get
                    Return Me("SonkinSannyuChokaGakuKbn")
                End Get
                Set(ByVal value As Object)
                    Me("SonkinSannyuChokaGakuKbn") = value
                End Set
            End Property

            Public Property ZenkiKurikoshiGaku() As Decimal
                Get
                    Return NDec(Me("ZenkiKurikoshiGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ZenkiKurikoshiGaku") = value
                End Set
            End Property

            Public Property NZenkiKurikoshiGaku() As Object
                Get
                    Return Me("ZenkiKurikoshiGaku")
                End Get
                Set(ByVal value As Object)
                    Me("ZenkiKurikoshiGaku") = value
                End Set
            End Property

            ''' <summary>
            ''' One of the amounts that does have an IsNull helper, so callers can test it without
            ''' going through NZenkiKurikoshiGaku.
            ''' </summary>
            Public Function IsZenkiKurikoshiGakuNull() As Boolean
                Return Me.IsNull("ZenkiKurikoshiGaku")
            End Function

            Public Sub SetZenkiKurikoshiGakuNull()
                Me("ZenkiKurikoshiGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property TokiSonkinNinyoGaku() As Decimal
                Get
                    Return NDec(Me("TokiSonkinNinyoGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("TokiSonkinNinyoGaku") = value
                End Set
            End Property

            Public Property NTokiSonkinNinyoGaku() As Object
                Get
                    Return Me("TokiSonkinNinyoGaku")
                End Get
                Set(ByVal value As Object)
                    Me("TokiSonkinNinyoGaku") = value
                End Set
            End Property

            Public Sub SetTokiSonkinNinyoGakuNull()
                Me("TokiSonkinNinyoGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property TokiSonkinNinyoGakuKbn() As Boolean
                Get
                    Return NBool(Me("TokiSonkinNinyoGakuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("TokiSonkinNinyoGakuKbn") = value
                End Set
            End Property

            Public Property NTokiSonkinNinyoGakuKbn() As Object
                Get
                    Return Me("TokiSonkinNinyoGakuKbn")
                End Get
                Set(ByVal value As Object)
                    Me("TokiSonkinNinyoGakuKbn") = value
                End Set
            End Property

            Public Property YokukiKurikoshiGaku() As Decimal
                Get
                    Return NDec(Me("YokukiKurikoshiGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("YokukiKurikoshiGaku") = value
                End Set
            End Property

            Public Property NYokukiKurikoshiGaku() As Object
                Get
                    Return Me("YokukiKurikoshiGaku")
                End Get
                Set(ByVal value As Object)
                    Me("YokukiKurikoshiGaku") = value
                End Set
            End Property

            Public Function IsYokukiKurikoshiGakuNull() As Boolean
                Return Me.IsNull("YokukiKurikoshiGaku")
            End Function

            Public Sub SetYokukiKurikoshiGakuNull()
                Me("YokukiKurikoshiGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property YokukiKurikoshiGakuKbn() As Boolean
                Get
                    Return NBool(Me("YokukiKurikoshiGakuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("YokukiKurikoshiGakuKbn") = value
                End Set
            End Property

            Public Property NYokukiKurikoshiGakuKbn() As Object
                Get
                    Return Me("YokukiKurikoshiGakuKbn")
                End Get
                Set(ByVal value As Object)
                    Me("YokukiKurikoshiGakuKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' YokukiKurikoshiGakuKbn is the only flag column in this row with IsNull and SetNull
            ''' helpers; the other flags rely on their N-prefixed property for DBNull.
            ''' </summary>
            Public Function IsYokukiKurikoshiGakuKbnNull() As Boolean
                Return Me.IsNull("YokukiKurikoshiGakuKbn")
            End Function

            Public Sub SetYokukiKurikoshiGakuKbnNull()
                Me("YokukiKurikoshiGakuKbn") = Global.System.Convert.DBNull
            End Sub

            Public Property ZenkiShokyakuGaku() As Decimal
                Get
                    Return NDec(Me("ZenkiShokyakuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ZenkiShokyakuGaku") = value
                End Set
            End Property

            Public Property NZenkiShokyakuGaku() As Object
                Get
                    Return Me("ZenkiShokyakuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("ZenkiShokyakuGaku") = value
                End Set
            End Property

            Public Function IsZenkiShokyakuGakuNull() As Boolean
                Return Me.IsNull("ZenkiShokyakuGaku")
            End Function

            Public Sub SetZenkiShokyakuGakuNull()
                Me("ZenkiShokyakuGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property ZenkiShokyakuTsuki() As Integer
                Get
                    Return NInt(Me("ZenkiShokyakuTsuki"))
                End Get
                Set(ByVal value As Integer)
                    Me("ZenkiShokyakuTsuki") = value
                End Set
            End Property

            Public Property NZenkiShokyakuTsuki() As Object
                Get
                    Return Me("ZenkiShokyakuTsuki")
                End Get
                Set(ByVal value As Object)
                    Me("ZenkiShokyakuTsuki") = value
                End Set
            End Property

            ''' <summary>
            ''' ZenkiShokyakuTsuki has SetNull but, unlike TokiTsuki, no IsNull, so a cleared value
            ''' is detected by testing NZenkiShokyakuTsuki.
            ''' </summary>
            Public Sub SetZenkiShokyakuTsukiNull()
                Me("ZenkiShokyakuTsuki") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' CType to Byte() raises InvalidCastException on DBNull, which is the state of this
            ''' cell on a new row until it is filled; there is no null helper, so test
            ''' Convert.IsDBNull(row("RowVersion")) first when that can happen.
            ''' </summary>
            Public Property RowVersion() As Byte()
                Get
                    Return CType(Me("RowVersion"), Byte())
                End Get
                Set(ByVal value As Byte())
                    Me("RowVersion") = value
                End Set
            End Property

            Public Property LastUpdateUserID() As String
                Get
                    ' Typed accessor only; a DBNull cell comes back as whatever NStr makes of it.
                    Return NStr(Me("LastUpdateUserID"))
                End Get
                Set(ByVal value As String)
                    Me("LastUpdateUserID") = value
                End Set
            End Property

            ''' <summary>
            ''' Same CType pattern as the other dates but without IsNull or N-prefixed helpers, so
            ''' on a row whose LastUpdateTime was never set this getter throws.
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
