Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsShityoList, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsShityoListData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Builds the DataSet with its one table already added, so M_HtsShityoList can be used
        ''' straight after New without loading a schema.
        ''' </summary>
        Public Sub New()
            ' "HtsShityoListData" becomes DataSetName, which also serves as the root element name
            ' when the DataSet is written as XML.
            MyBase.New("HtsShityoListData")
            Me.Tables.Add(New M_HtsShityoListDataTable())
        End Sub

        ''' <summary>
        ''' Looks the table up by name on each call; if the table were removed or renamed, Tables
        ''' returns Nothing and so does this property.
        ''' </summary>
        Public ReadOnly Property M_HtsShityoList() As M_HtsShityoListDataTable
            Get
                Return CType(Me.Tables("M_HtsShityoList"), M_HtsShityoListDataTable)
            End Get
        End Property

        ''' <summary>
        ''' The nested table carries its own Serializable attribute, because the one on
        ''' HtsShityoListData does not extend to nested types.
        ''' </summary>
        <Serializable()>
        Public Class M_HtsShityoListDataTable
            Inherits TypedDataTable(Of M_HtsShityoListRow)

            ''' <summary>
            ''' Adds the columns in a fixed order, so ordinal access follows it: JimushoID is column
            ''' 0, NaibuID 1, the eight Gokei totals 2 to 9, RowVersion 10 and LastUpdateTime 12.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsShityoList")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("GokeiNenzei", GetType(Decimal))
                Me.Columns.Add("GokeiTyukanNofu", GetType(Decimal))
                Me.Columns.Add("GokeiShinkokuNofuUp", GetType(Decimal))
                Me.Columns.Add("GokeiShinkokuNofuDown", GetType(Decimal))
                Me.Columns.Add("GokeiMikomiNofu", GetType(Decimal))
                Me.Columns.Add("GokeiSashihikiNofuUp", GetType(Decimal))
                Me.Columns.Add("GokeiSashihikiNofuDown", GetType(Decimal))
                Me.Columns.Add("GokeiRaikiyoteiNofu", GetType(Decimal))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' The True argument makes (JimushoID, NaibuID) the primary key, so both columns
                ' reject DBNull and a second row with the same pair throws ConstraintException.
                ' For example, adding ("A01", 1) twice fails on the second add, while ("A01", 2)
                ' is accepted.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID")}, True))
            End Sub

            ''' <summary>
            ''' The cast succeeds only if NewRow creates an M_HtsShityoListRow; the row stays
            ''' detached from the table until it is passed to AddM_HtsShityoListRow.
            ''' </summary>
            Public Function NewM_HtsShityoListRow() As M_HtsShityoListRow
                Return CType(Me.NewRow(), M_HtsShityoListRow)
            End Function

            ''' <summary>
            ''' Rows.Add attaches the row and checks Constraint1 at this point, so a duplicate or
            ''' null key fails at this call rather than while the row was being filled.
            ''' </summary>
            Public Sub AddM_HtsShityoListRow(ByVal row As M_HtsShityoListRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_HtsShityoListRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend, so outside callers cannot construct rows directly; they get them from the
            ''' table's NewRow, which supplies the DataRowBuilder.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Key column: the getter goes through NStr instead of a cast, while the setter stores
            ''' the value as given.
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

            ''' <summary>
            ''' All eight Gokei totals share one shape: an NDec getter, a direct setter and an
            ''' Is...Null check, but no Set...Null, so clearing one means assigning DBNull through
            ''' the row indexer.
            ''' </summary>
            Public Property GokeiNenzei() As Decimal
                Get
                    Return NDec(Me("GokeiNenzei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("GokeiNenzei") = value
                End Set
            End Property

            ''' <summary>
            ''' Lets callers tell a DBNull cell apart from whatever NDec returns for it when the
            ''' getter is read.
            ''' </summary>
            Public Function IsGokeiNenzeiNull() As Boolean
                Return Me.IsNull("GokeiNenzei")
            End Function

            Public Property GokeiTyukanNofu() As Decimal
                Get
                    Return NDec(Me("GokeiTyukanNofu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("GokeiTyukanNofu") = value
                End Set
            End Property

            Public Function IsGokeiTyukanNofuNull() As Boolean
                Return Me.IsNull("GokeiTyukanNofu")
            End Function

            Public Property GokeiShinkokuNofuUp() As Decimal
                Get
                    Return NDec(Me("GokeiShinkokuNofuUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("GokeiShinkokuNofuUp") = value
                End Set
            End Property

            Public Function IsGokeiShinkokuNofuUpNull() As Boolean
                Return Me.IsNull("GokeiShinkokuNofuUp")
            End Function

            Public Property GokeiShinkokuNofuDown() As Decimal
                Get
                    Return NDec(Me("GokeiShinkokuNofuDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("GokeiShinkokuNofuDown") = value
                End Set
            End Property

            Public Function IsGokeiShinkokuNofuDownNull() As Boolean
                Return Me.IsNull("GokeiShinkokuNofuDown")
            End Function

            Public Property GokeiMikomiNofu() As Decimal
                Get
                    Return NDec(Me("GokeiMikomiNofu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("GokeiMikomiNofu") = value
                End Set
            End Property

            Public Function IsGokeiMikomiNofuNull() As Boolean
                Return Me.IsNull("GokeiMikomiNofu")
            End Function

            Public Property GokeiSashihikiNofuUp() As Decimal
                Get
                    Return NDec(Me("GokeiSashihikiNofuUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("GokeiSashihikiNofuUp") = value
                End Set
            End Property

            Public Function IsGokeiSashihikiNofuUpNull() As Boolean
                Return Me.IsNull("GokeiSashihikiNofuUp")
            End Function

            Public Property GokeiSashihikiNofuDown() As Decimal
                Get
                    Return NDec(Me("GokeiSashihikiNofuDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("GokeiSashihikiNofuDown") = value
                End Set
            End Property

            Public Function IsGokeiSashihikiNofuDownNull() As Boolean
                Return Me.IsNull("GokeiSashihikiNofuDown")
            End Function

            Public Property GokeiRaikiyoteiNofu() As Decimal
                Get
                    Return NDec(Me("GokeiRaikiyoteiNofu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("GokeiRaikiyoteiNofu") = value
                End Set
            End Property

            Public Function IsGokeiRaikiyoteiNofuNull() As Boolean
                Return Me.IsNull("GokeiRaikiyoteiNofu")
            End Function

            ''' <summary>
            ''' Cast directly, unlike the NStr, NInt and NDec columns, so reading a DBNull
            ''' RowVersion throws InvalidCastException; check IsRowVersionNull first.
            ''' </summary>
            Public Property RowVersion() As Byte()
                Get
                    Return CType(Me("RowVersion"), Byte())
                End Get
                Set(ByVal value As Byte())
                    Me("RowVersion") = value
                End Set
            End Property

            Public Function IsRowVersionNull() As Boolean
                Return Me.IsNull("RowVersion")
            End Function

            ''' <summary>
            ''' RowVersion, LastUpdateUserID and LastUpdateTime are the only columns with Set...Null
            ''' methods.
            ''' </summary>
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

            ''' <summary>
            ''' Also a direct cast, so reading a DBNull LastUpdateTime throws; call
            ''' IsLastUpdateTimeNull before reading it.
            ''' </summary>
            Public Property LastUpdateTime() As Date
                Get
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
