Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsC06x05x02x04, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsC06x05x02x04Data
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Gives the DataSet its name and creates the one table it holds, so callers can fill
        ''' M_HtsC06x05x02x04 straight after New.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsC06x05x02x04Data")
            ' From here the DataSet owns the table. The property below finds it only by the name
            ' "M_HtsC06x05x02x04" given to the table's base constructor, so the two strings must
            ' stay the same.
            Me.Tables.Add(New M_HtsC06x05x02x04DataTable())
        End Sub

        Public ReadOnly Property M_HtsC06x05x02x04() As M_HtsC06x05x02x04DataTable
            Get
                ' Returns Nothing if no table of that name is present, and throws
                ' InvalidCastException if a table of another class was stored under it.
                Return CType(Me.Tables("M_HtsC06x05x02x04"), M_HtsC06x05x02x04DataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsC06x05x02x04DataTable
            Inherits TypedDataTable(Of M_HtsC06x05x02x04Row)

            Public Sub New()
                MyBase.New("M_HtsC06x05x02x04")
                ' Column order fixes ordinals: JimushoID is 0, NaibuID is 1 and the Decimal
                ' amounts follow. ItemArray and any index-based read depend on that order.
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                ' Every amount, total and rate column is Decimal. A value assigned through an
                ' Object twin is converted to Decimal by the column, and one that cannot be
                ' converted is refused with ArgumentException.
                Me.Columns.Add("ToukiShisanChoboGaku", GetType(Decimal))
                Me.Columns.Add("ToukiShasaiGaku", GetType(Decimal))
                Me.Columns.Add("ToukiShisanGaku", GetType(Decimal))
                Me.Columns.Add("ToukiTokuteiKabuChoboGaku", GetType(Decimal))
                ' These two Date columns and LastUpdateTime are the only Date cells. Their typed
                ' getters cast directly, so they throw on DBNull.
                Me.Columns.Add("ZenkiJigyoNendoDateFrom", GetType(Date))
                Me.Columns.Add("ZenkiJigyoNendoDateTo", GetType(Date))
                Me.Columns.Add("ZenkiShisanChoboGaku", GetType(Decimal))
                Me.Columns.Add("ZenkiShasaiGaku", GetType(Decimal))
                Me.Columns.Add("ZenkiShisanGaku", GetType(Decimal))
                Me.Columns.Add("ZenkiTokuteiKabuChoboGaku", GetType(Decimal))
                Me.Columns.Add("TokuteiKabuChoboRate", GetType(Decimal))
                Me.Columns.Add("TokuteiKabuChoboKojoGaku", GetType(Decimal))
                ' The Total columns come in matching Touki and Zenki groups of six, each name
                ' repeated with only the prefix changed.
                Me.Columns.Add("ToukiHakkoKabuTotal", GetType(Decimal))
                Me.Columns.Add("ToukiHoyuJikoKabuTotal", GetType(Decimal))
                Me.Columns.Add("ToukiHoyuKabuChoboTotal", GetType(Decimal))
                Me.Columns.Add("ToukiKashitsukeTotal", GetType(Decimal))
                Me.Columns.Add("ToukiShasaiTotal", GetType(Decimal))
                Me.Columns.Add("ToukiKashitukeShasaiTotal", GetType(Decimal))
                Me.Columns.Add("ZenkiHakkoKabuTotal", GetType(Decimal))
                Me.Columns.Add("ZenkiHoyuJikoKabuTotal", GetType(Decimal))
                Me.Columns.Add("ZenkiHoyuKabuChoboTotal", GetType(Decimal))
                Me.Columns.Add("ZenkiKashitsukeTotal", GetType(Decimal))
                Me.Columns.Add("ZenkiShasaiTotal", GetType(Decimal))
                Me.Columns.Add("ZenkiKashitukeShasaiTotal", GetType(Decimal))
                ' RowVersion, LastUpdateUserID and LastUpdateTime come last. Each has both an
                ' IsNull and a SetNull helper, which most amount columns lack.
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' Because isPrimaryKey is True, JimushoID plus NaibuID become the table key. For
                ' example, ("J1", 7) added twice throws ConstraintException on the second add,
                ' ("J1", 7) and ("J2", 7) can coexist, and Rows.Find(New Object() {"J1", 7})
                ' returns the row with that pair. Both key cells also refuse DBNull once the row
                ' is in the table.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID")}, True))
            End Sub

            Public Function NewM_HtsC06x05x02x04Row() As M_HtsC06x05x02x04Row
                ' Relies on the TypedDataTable base producing M_HtsC06x05x02x04Row instances;
                ' otherwise CType throws InvalidCastException. The row stays detached until
                ' AddM_HtsC06x05x02x04Row adds it.
                Return CType(Me.NewRow(), M_HtsC06x05x02x04Row)
            End Function

            Public Sub AddM_HtsC06x05x02x04Row(ByVal row As M_HtsC06x05x02x04Row)
                ' Constraint1 is enforced at this call: both key cells must hold values and the
                ' pair must be new to the table. A row made by another table's NewRow is refused
                ' with ArgumentException.
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_HtsC06x05x02x04Row
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Only the table builds rows, passing the DataRowBuilder from NewRow, so no row can be
            ''' constructed directly from outside the assembly.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property JimushoID() As String
                Get
                    ' The key getters read through NStr and NInt and have no Object twins here. To
                    ' check a key cell for DBNull, use IsNull("JimushoID") or IsNull("NaibuID").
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

            Public Property ToukiShisanChoboGaku() As Decimal
                Get
                    ' Typed amount getters read through NDec, so a DBNull cell comes back as
                    ' whatever NDec yields. Use the N-prefixed twin when DBNull must be told apart
                    ' from a real amount.
                    Return NDec(Me("ToukiShisanChoboGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ToukiShisanChoboGaku") = value
                End Set
            End Property

            ''' <summary>
            ''' Returns the cell untouched, DBNull.Value included. Assigning DBNull.Value clears the
            ''' amount, and assigning a convertible value such as the String "1500" stores 1500D.
            ''' </summary>
            Public Property NToukiShisanChoboGaku() As Object
                Get
                    Return Me("ToukiShisanChoboGaku")
                End Get
                Set(ByVal value As Object)
                    Me("ToukiShisanChoboGaku") = value
                End Set
            End Property

            ''' <summary>
            ''' Only this column and ToukiShasaiGaku have a SetNull method. Any other amount is
            ''' cleared by assigning DBNull.Value through its N twin, which has the same effect.
            ''' </summary>
            Public Sub SetToukiShisanChoboGakuNull()
                Me("ToukiShisanChoboGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property ToukiShasaiGaku() As Decimal
                Get
                    Return NDec(Me("ToukiShasaiGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ToukiShasaiGaku") = value
                End Set
            End Property

            Public Property NToukiShasaiGaku() As Object
                Get
                    Return Me("ToukiShasaiGaku")
                End Get
                Set(ByVal value As Object)
                    Me("ToukiShasaiGaku") = value
                End Set
            End Property

            ''' <summary>
            ''' Same result as assigning DBNull.Value to NToukiShasaiGaku.
            ''' </summary>
            Public Sub SetToukiShasaiGakuNull()
                Me("ToukiShasaiGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property ToukiShisanGaku() As Decimal
                Get
                    Return NDec(Me("ToukiShisanGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ToukiShisanGaku") = value
                End Set
            End Property

            Public Property NToukiShisanGaku() As Object
                Get
                    ' This raw getter is also how to copy the amount to another row without
                    ' passing it through NDec, so a DBNull stays DBNull in the copy.
                    Return Me("ToukiShisanGaku")
                End Get
                Set(ByVal value As Object)
                    Me("ToukiShisanGaku") = value
                End Set
            End Property

            Public Property ToukiTokuteiKabuChoboGaku() As Decimal
                Get
                    Return NDec(Me("ToukiTokuteiKabuChoboGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ToukiTokuteiKabuChoboGaku") = value
                End Set
            End Property

            Public Property NToukiTokuteiKabuChoboGaku() As Object
                Get
                    ' Writing through this twin skips NDec, but the column's Decimal conversion
                    ' still applies. A Double 1200.5 is stored as 1200.5D.
                    Return Me("ToukiTokuteiKabuChoboGaku")
                End Get
                Set(ByVal value As Object)
                    Me("ToukiTokuteiKabuChoboGaku") = value
                End Set
            End Property

            Public Property ZenkiJigyoNendoDateFrom() As Date
                Get
                    ' CType to Date throws InvalidCastException on DBNull. Compare
                    ' NZenkiJigyoNendoDateFrom with DBNull.Value, or call
                    ' IsNull("ZenkiJigyoNendoDateFrom"), before reading.
                    Return CType(Me("ZenkiJigyoNendoDateFrom"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("ZenkiJigyoNendoDateFrom") = value
                End Set
            End Property

            Public Property NZenkiJigyoNendoDateFrom() As Object
                Get
                    ' This raw twin is the way to read or store DBNull for this date. A String
                    ' assigned here is converted to Date by the column, and text it cannot parse
                    ' throws ArgumentException.
                    Return Me("ZenkiJigyoNendoDateFrom")
                End Get
                Set(ByVal value As Object)
                    Me("ZenkiJigyoNendoDateFrom") = value
                End Set
            End Property

            Public Property ZenkiJigyoNendoDateTo() As Date
                Get
                    ' Uses the same direct cast as ZenkiJigyoNendoDateFrom, so reading a DBNull
                    ' end date throws.
                    Return CType(Me("ZenkiJigyoNendoDateTo"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("ZenkiJigyoNendoDateTo") = value
                End Set
            End Property

            ''' <summary>
            ''' Nothing in this class checks that ZenkiJigyoNendoDateTo is not earlier than
            ''' ZenkiJigyoNendoDateFrom. Any such rule lies with whatever fills the row.
            ''' </summary>
            Public Property NZenkiJigyoNendoDateTo() As Object
                Get
                    Return Me("ZenkiJigyoNendoDateTo")
                End Get
                Set(ByVal value As Object)
                    Me("ZenkiJigyoNendoDateTo") = value
                End Set
            End Property

            Public Property ZenkiShisanChoboGaku() As Decimal
                Get
                    ' The Zenki amounts repeat the four Touki amount columns one to one and follow
                    ' the same NDec read and Object-twin pattern.
                    Return NDec(Me("ZenkiShisanChoboGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ZenkiShisanChoboGaku") = value
                End Set
            End Property

            Public Property NZenkiShisanChoboGaku() As Object
                Get
                    ' For an unset amount this twin returns DBNull.Value, where
                    ' ZenkiShisanChoboGaku would return NDec's result.
                    Return Me("ZenkiShisanChoboGaku")
                End Get
                Set(ByVal value As Object)
                    Me("ZenkiShisanChoboGaku") = value
                End Set
            End Property

            Public Property ZenkiShasaiGaku() As Decimal
                Get
                    Return NDec(Me("ZenkiShasaiGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ZenkiShasaiGaku") = value
                End Set
            End Property

            Public Property NZenkiShasaiGaku() As Object
                Get
                    Return Me("ZenkiShasaiGaku")
                End Get
                Set(ByVal value As Object)
                    Me("ZenkiShasaiGaku") = value
                End Set
            End Property

            Public Property ZenkiShisanGaku() As Decimal
                Get
                    Return NDec(Me("ZenkiShisanGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ZenkiShisanGaku") = value
                End Set
            End Property

            Public Property NZenkiShisanGaku() As Object
                Get
                    ' Assigning Nothing or DBNull.Value here is the way to empty ZenkiShisanGaku,
                    ' since the class has no SetZenkiShisanGakuNull.
                    Return Me("ZenkiShisanGaku")
                End Get
                Set(ByVal value As Object)
                    Me("ZenkiShisanGaku") = value
                End Set
            End Property

            Public Property ZenkiTokuteiKabuChoboGaku() As Decimal
                Get
                    Return NDec(Me("ZenkiTokuteiKabuChoboGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ZenkiTokuteiKabuChoboGaku") = value
                End Set
            End Property

            Public Property NZenkiTokuteiKabuChoboGaku() As Object
                Get
                    Return Me("ZenkiTokuteiKabuChoboGaku")
                End Get
                Set(ByVal value As Object)
                    Me("ZenkiTokuteiKabuChoboGaku") = value
                End Set
            End Property

            Public Property TokuteiKabuChoboRate() As Decimal
                Get
                    ' The rate is Decimal like the amounts, so fractional values keep their
                    ' decimal digits exactly. Setting a Double 0.25 through NTokuteiKabuChoboRate
                    ' stores 0.25D.
                    Return NDec(Me("TokuteiKabuChoboRate"))
                End Get
                Set(ByVal value As Decimal)
                    Me("TokuteiKabuChoboRate") = value
                End Set
            End Property

            Public Property NTokuteiKabuChoboRate() As Object
                Get
                    Return Me("TokuteiKabuChoboRate")
                End Get
                Set(ByVal value As Object)
                    Me("TokuteiKabuChoboRate") = value
                End Set
            End Property

            Public Property TokuteiKabuChoboKojoGaku() As Decimal
                Get
                    ' TokuteiKabuChoboKojoGaku is only stored here; this class does not compute it
                    ' from TokuteiKabuChoboRate or any amount. It holds whatever was last
                    ' assigned.
                    Return NDec(Me("TokuteiKabuChoboKojoGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("TokuteiKabuChoboKojoGaku") = value
                End Set
            End Property

            Public Property NTokuteiKabuChoboKojoGaku() As Object
                Get
                    Return Me("TokuteiKabuChoboKojoGaku")
                End Get
                Set(ByVal value As Object)
                    Me("TokuteiKabuChoboKojoGaku") = value
                End Set
            End Property

            Public Property ToukiHakkoKabuTotal() As Decimal
                Get
                    ' Totals read through NDec like the amounts. Use NToukiHakkoKabuTotal to see
                    ' whether the cell is actually DBNull.
                    Return NDec(Me("ToukiHakkoKabuTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ToukiHakkoKabuTotal") = value
                End Set
            End Property

            Public Property NToukiHakkoKabuTotal() As Object
                Get
                    Return Me("ToukiHakkoKabuTotal")
                End Get
                Set(ByVal value As Object)
                    Me("ToukiHakkoKabuTotal") = value
                End Set
            End Property

            Public Property ToukiHoyuJikoKabuTotal() As Decimal
                Get
                    Return NDec(Me("ToukiHoyuJikoKabuTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ToukiHoyuJikoKabuTotal") = value
                End Set
            End Property

            Public Property NToukiHoyuJikoKabuTotal() As Object
                Get
                    ' Returns the raw cell, so a caller summing totals can skip DBNull cells
                    ' explicitly instead of relying on NDec's result for them.
                    Return Me("ToukiHoyuJikoKabuTotal")
                End Get
                Set(ByVal value As Object)
                    Me("ToukiHoyuJikoKabuTotal") = value
                End Set
            End Property

            Public Property ToukiHoyuKabuChoboTotal() As Decimal
                Get
                    Return NDec(Me("ToukiHoyuKabuChoboTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ToukiHoyuKabuChoboTotal") = value
                End Set
            End Property

            Public Property NToukiHoyuKabuChoboTotal() As Object
                Get
                    Return Me("ToukiHoyuKabuChoboTotal")
                End Get
                Set(ByVal value As Object)
                    Me("ToukiHoyuKabuChoboTotal") = value
                End Set
            End Property

            Public Property ToukiKashitsukeTotal() As Decimal
                Get
                    Return NDec(Me("ToukiKashitsukeTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ToukiKashitsukeTotal") = value
                End Set
            End Property

            Public Property NToukiKashitsukeTotal() As Object
                Get
                    Return Me("ToukiKashitsukeTotal")
                End Get
                Set(ByVal value As Object)
                    Me("ToukiKashitsukeTotal") = value
                End Set
            End Property

            Public Property ToukiShasaiTotal() As Decimal
                Get
                    Return NDec(Me("ToukiShasaiTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ToukiShasaiTotal") = value
                End Set
            End Property

            Public Property NToukiShasaiTotal() As Object
                Get
                    Return Me("ToukiShasaiTotal")
                End Get
                Set(ByVal value As Object)
                    Me("ToukiShasaiTotal") = value
                End Set
            End Property

            Public Property ToukiKashitukeShasaiTotal() As Decimal
                Get
                    ' ToukiKashitukeShasaiTotal is a stored column of its own. It is not derived
                    ' here from ToukiKashitsukeTotal or ToukiShasaiTotal, so it keeps its value
                    ' when those change.
                    Return NDec(Me("ToukiKashitukeShasaiTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ToukiKashitukeShasaiTotal") = value
                End Set
            End Property

            Public Property NToukiKashitukeShasaiTotal() As Object
                Get
                    ' Through this twin a caller can write DBNull.Value to leave the combined
                    ' total empty while the two parts hold amounts.
                    Return Me("ToukiKashitukeShasaiTotal")
                End Get
                Set(ByVal value As Object)
                    Me("ToukiKashitukeShasaiTotal") = value
                End Set
            End Property

            Public Property ZenkiHakkoKabuTotal() As Decimal
                Get
                    ' The Zenki totals mirror the Touki totals in name and access pattern, with
                    ' the same NDec getters and Object twins.
                    Return NDec(Me("ZenkiHakkoKabuTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ZenkiHakkoKabuTotal") = value
                End Set
            End Property

            Public Property NZenkiHakkoKabuTotal() As Object
                Get
                    Return Me("ZenkiHakkoKabuTotal")
                End Get
                Set(ByVal value As Object)
                    Me("ZenkiHakkoKabuTotal") = value
                End Set
            End Property

            Public Property ZenkiHoyuJikoKabuTotal() As Decimal
                Get
                    Return NDec(Me("ZenkiHoyuJikoKabuTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ZenkiHoyuJikoKabuTotal") = value
                End Set
            End Property

            Public Property NZenkiHoyuJikoKabuTotal() As Object
                Get
                    Return Me("ZenkiHoyuJikoKabuTotal")
                End Get
                Set(ByVal value As Object)
                    Me("ZenkiHoyuJikoKabuTotal") = value
                End Set
            End Property

            Public Property ZenkiHoyuKabuChoboTotal() As Decimal
                Get
                    Return NDec(Me("ZenkiHoyuKabuChoboTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ZenkiHoyuKabuChoboTotal") = value
                End Set
            End Property

            Public Property NZenkiHoyuKabuChoboTotal() As Object
                Get
                    ' Any value assigned here passes the column's Decimal conversion. The String
                    ' "3000" becomes 3000D, and "x" throws ArgumentException.
                    Return Me("ZenkiHoyuKabuChoboTotal")
                End Get
                Set(ByVal value As Object)
                    Me("ZenkiHoyuKabuChoboTotal") = value
                End Set
            End Property

            Public Property ZenkiKashitsukeTotal() As Decimal
                Get
                    Return NDec(Me("ZenkiKashitsukeTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ZenkiKashitsukeTotal") = value
                End Set
            End Property

            Public Property NZenkiKashitsukeTotal() As Object
                Get
                    Return Me("ZenkiKashitsukeTotal")
                End Get
                Set(ByVal value As Object)
                    Me("ZenkiKashitsukeTotal") = value
                End Set
            End Property

            Public Property ZenkiShasaiTotal() As Decimal
                Get
                    Return NDec(Me("ZenkiShasaiTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ZenkiShasaiTotal") = value
                End Set
            End Property

            Public Property NZenkiShasaiTotal() As Object
                Get
                    Return Me("ZenkiShasaiTotal")
                End Get
                Set(ByVal value As Object)
                    Me("ZenkiShasaiTotal") = value
                End Set
            End Property

            Public Property ZenkiKashitukeShasaiTotal() As Decimal
                Get
                    ' Like ToukiKashitukeShasaiTotal, this total is stored independently of
                    ' ZenkiKashitsukeTotal and ZenkiShasaiTotal.
                    Return NDec(Me("ZenkiKashitukeShasaiTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ZenkiKashitukeShasaiTotal") = value
                End Set
            End Property

            Public Property NZenkiKashitukeShasaiTotal() As Object
                Get
                    ' Copying this raw value to another row's twin carries DBNull across
                    ' unchanged, which the Decimal property cannot express.
                    Return Me("ZenkiKashitukeShasaiTotal")
                End Get
                Set(ByVal value As Object)
                    Me("ZenkiKashitukeShasaiTotal") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' The direct cast throws InvalidCastException while RowVersion is DBNull, as
                    ' on a row that has never received one. IsRowVersionNull guards the read.
                    Return CType(Me("RowVersion"), Byte())
                End Get
                Set(ByVal value As Byte())
                    Me("RowVersion") = value
                End Set
            End Property

            Public Function IsRowVersionNull() As Boolean
                Return Me.IsNull("RowVersion")
            End Function

            Public Sub SetRowVersionNull()
                ' After this, IsRowVersionNull returns True and the RowVersion getter throws until
                ' a new array is assigned.
                Me("RowVersion") = Global.System.Convert.DBNull
            End Sub

            Public Property LastUpdateUserID() As String
                Get
                    ' Reads through NStr, unlike LastUpdateTime, which casts directly.
                    Return NStr(Me("LastUpdateUserID"))
                End Get
                Set(ByVal value As String)
                    Me("LastUpdateUserID") = value
                End Set
            End Property

            Public Function IsLastUpdateUserIDNull() As Boolean
                Return Me.IsNull("LastUpdateUserID")
            End Function

            Public Sub SetLastUpdateUserIDNull()
                Me("LastUpdateUserID") = Global.System.Convert.DBNull
            End Sub

            Public Property LastUpdateTime() As Date
                Get
                    ' Throws InvalidCastException if the cell is DBNull. Test IsLastUpdateTimeNull
                    ' first.
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

            Public Function IsLastUpdateTimeNull() As Boolean
                Return Me.IsNull("LastUpdateTime")
            End Function

            Public Sub SetLastUpdateTimeNull()
                ' Clears the time so that IsLastUpdateTimeNull reports True and the LastUpdateTime
                ' getter would throw.
                Me("LastUpdateTime") = Global.System.Convert.DBNull
            End Sub

        End Class

    End Class

End Namespace
