Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsC06x05x04UketoriMeisai, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsC06x05x04UketoriMeisaiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Each instance carries a single freshly built M_HtsC06x05x04UketoriMeisaiDataTable, so a
        ''' new set has its columns and primary key in place but no rows.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsC06x05x04UketoriMeisaiData")
            Me.Tables.Add(New M_HtsC06x05x04UketoriMeisaiDataTable())
        End Sub

        Public ReadOnly Property M_HtsC06x05x04UketoriMeisai() As M_HtsC06x05x04UketoriMeisaiDataTable
            Get
                ' Finds the table by the name its constructor hands to the base class.
                ' DataTableCollection gives Nothing for an unknown name, so changing one of the
                ' two strings without the other makes this property return Nothing instead of
                ' throwing.
                Return CType(Me.Tables("M_HtsC06x05x04UketoriMeisai"), M_HtsC06x05x04UketoriMeisaiDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsC06x05x04UketoriMeisaiDataTable
            Inherits TypedDataTable(Of M_HtsC06x05x04UketoriMeisaiRow)

            Public Sub New()
                MyBase.New("M_HtsC06x05x04UketoriMeisai")
                ' Ordinals follow the order of these calls, from UketoriRishiGaku at 0 to
                ' LastUpdateTime at 12. No column gets a DefaultValue, so every cell of a new row
                ' starts as DBNull. Each name here must match the string the row accessors index
                ' by, since DataRow throws ArgumentException for an unknown column name.
                Me.Columns.Add("UketoriRishiGaku", GetType(Decimal))
                Me.Columns.Add("KashitsukeKimatsuGenzaiGaku", GetType(Decimal))
                Me.Columns.Add("UketoriBiko", GetType(String))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("JigyoYoshikiKbn", GetType(String))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("UketoriKbn", GetType(Boolean))
                Me.Columns.Add("KashitsukeName", GetType(String))
                Me.Columns.Add("KashitsukeAddress", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' The True argument makes JimushoID, NaibuID, JigyoYoshikiKbn and MeisaiID the
                ' table's PrimaryKey, which also disallows DBNull in them. Two rows keyed "J1", 1,
                ' "K", 3 cannot both be in the table: the second Add throws ConstraintException.
                ' Rows.Find takes the four values in this same order.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("JigyoYoshikiKbn"), Me.Columns("MeisaiID")}, True))
            End Sub

            Public Function NewM_HtsC06x05x04UketoriMeisaiRow() As M_HtsC06x05x04UketoriMeisaiRow
                ' NewRow returns a detached row that is not yet in Rows. The cast succeeds only
                ' when the table's row factory builds M_HtsC06x05x04UketoriMeisaiRow, and
                ' otherwise throws InvalidCastException.
                Return CType(Me.NewRow(), M_HtsC06x05x04UketoriMeisaiRow)
            End Function

            Public Sub AddM_HtsC06x05x04UketoriMeisaiRow(ByVal row As M_HtsC06x05x04UketoriMeisaiRow)
                ' This is where the row joins the table and takes the Added state, so the primary
                ' key is checked here. A duplicate key, or a key cell still DBNull from NewRow,
                ' makes the call fail.
                Me.Rows.Add(row)
            End Sub

            Public Sub RemoveM_HtsC06x05x04UketoriMeisaiRow(ByVal row As M_HtsC06x05x04UketoriMeisaiRow)
                ' Rows.Remove works like Delete followed by AcceptChanges, so the row leaves the
                ' table at once and no Deleted row remains for a later change pass to see.
                Me.Rows.Remove(row)
            End Sub

        End Class

        Public Class M_HtsC06x05x04UketoriMeisaiRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend keeps row construction inside this assembly; rows come from NewRow, which
            ''' supplies the DataRowBuilder.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property UketoriRishiGaku() As Decimal
                Get
                    ' The raw cell, which is DBNull on a row that never got a value, goes through
                    ' NDec. Read NUketoriRishiGaku when a stored amount must be told apart from
                    ' DBNull.
                    Return NDec(Me("UketoriRishiGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("UketoriRishiGaku") = value
                End Set
            End Property

            Public Property NUketoriRishiGaku() As Object
                Get
                    ' Returns the cell as stored, DBNull.Value included. The setter accepts any
                    ' object, but the column must be able to convert it to Decimal or the
                    ' assignment throws ArgumentException.
                    Return Me("UketoriRishiGaku")
                End Get
                Set(ByVal value As Object)
                    Me("UketoriRishiGaku") = value
                End Set
            End Property

            Public Sub SetUketoriRishiGakuNull()
                ' Clears the amount to DBNull. Afterwards NUketoriRishiGaku returns DBNull.Value,
                ' while UketoriRishiGaku returns whatever NDec yields for DBNull.
                Me("UketoriRishiGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property KashitsukeKimatsuGenzaiGaku() As Decimal
                Get
                    Return NDec(Me("KashitsukeKimatsuGenzaiGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KashitsukeKimatsuGenzaiGaku") = value
                End Set
            End Property

            Public Property NKashitsukeKimatsuGenzaiGaku() As Object
                Get
                    Return Me("KashitsukeKimatsuGenzaiGaku")
                End Get
                Set(ByVal value As Object)
                    Me("KashitsukeKimatsuGenzaiGaku") = value
                End Set
            End Property

            Public Sub SetKashitsukeKimatsuGenzaiGakuNull()
                Me("KashitsukeKimatsuGenzaiGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property UketoriBiko() As String
                Get
                    ' NStr receives DBNull for an unset remark, and IsUketoriBikoNull is the check
                    ' that tells the two states apart.
                    Return NStr(Me("UketoriBiko"))
                End Get
                Set(ByVal value As String)
                    Me("UketoriBiko") = value
                End Set
            End Property

            Public Property NUketoriBiko() As Object
                Get
                    Return Me("UketoriBiko")
                End Get
                Set(ByVal value As Object)
                    Me("UketoriBiko") = value
                End Set
            End Property

            Public Function IsUketoriBikoNull() As Boolean
                Return Me.IsNull("UketoriBiko")
            End Function

            Public Sub SetUketoriBikoNull()
                Me("UketoriBiko") = Global.System.Convert.DBNull
            End Sub

            Public Property JimushoID() As String
                Get
                    ' JimushoID is the first part of the primary key. Once the row is in the
                    ' table, this value cannot be DBNull, and any change is checked against the
                    ' other rows' keys.
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            Public Property NJimushoID() As Object
                Get
                    Return Me("JimushoID")
                End Get
                Set(ByVal value As Object)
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

            Public Property NNaibuID() As Object
                Get
                    Return Me("NaibuID")
                End Get
                Set(ByVal value As Object)
                    Me("NaibuID") = value
                End Set
            End Property

            Public Property JigyoYoshikiKbn() As String
                Get
                    Return NStr(Me("JigyoYoshikiKbn"))
                End Get
                Set(ByVal value As String)
                    Me("JigyoYoshikiKbn") = value
                End Set
            End Property

            Public Property MeisaiID() As Integer
                Get
                    ' MeisaiID is the last key part, so rows sharing JimushoID, NaibuID and
                    ' JigyoYoshikiKbn must each carry a different value here, for example 1, 2 and
                    ' 3.
                    Return NInt(Me("MeisaiID"))
                End Get
                Set(ByVal value As Integer)
                    Me("MeisaiID") = value
                End Set
            End Property

            Public Property NMeisaiID() As Object
                Get
                    Return Me("MeisaiID")
                End Get
                Set(ByVal value As Object)
                    Me("MeisaiID") = value
                End Set
            End Property

            Public Property UketoriKbn() As Boolean
                Get
                    ' The Boolean cell goes through NBool; NUketoriKbn returns the raw cell when
                    ' DBNull must be seen.
                    Return NBool(Me("UketoriKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("UketoriKbn") = value
                End Set
            End Property

            Public Property NUketoriKbn() As Object
                Get
                    Return Me("UketoriKbn")
                End Get
                Set(ByVal value As Object)
                    Me("UketoriKbn") = value
                End Set
            End Property

            Public Property KashitsukeName() As String
                Get
                    Return NStr(Me("KashitsukeName"))
                End Get
                Set(ByVal value As String)
                    Me("KashitsukeName") = value
                End Set
            End Property

            Public Property NKashitsukeName() As Object
                Get
                    Return Me("KashitsukeName")
                End Get
                Set(ByVal value As Object)
                    Me("KashitsukeName") = value
                End Set
            End Property

            Public Property KashitsukeAddress() As String
                Get
                    Return NStr(Me("KashitsukeAddress"))
                End Get
                Set(ByVal value As String)
                    Me("KashitsukeAddress") = value
                End Set
            End Property

            Public Property NKashitsukeAddress() As Object
                Get
                    Return Me("KashitsukeAddress")
                End Get
                Set(ByVal value As Object)
                    Me("KashitsukeAddress") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' CType from DBNull to Byte() throws InvalidCastException, and a row from
                    ' NewRow holds DBNull here until set, so call IsRowVersionNull first.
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
                Me("RowVersion") = Global.System.Convert.DBNull
            End Sub

            Public Property LastUpdateUserID() As String
                Get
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
                    ' As with RowVersion, a DBNull cell makes this CType throw
                    ' InvalidCastException, so test IsLastUpdateTimeNull before reading.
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
                Me("LastUpdateTime") = Global.System.Convert.DBNull
            End Sub

        End Class

    End Class

End Namespace
