Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsB06x02GenzanMeisai, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsB06x02GenzanMeisaiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Names the DataSet and adds its one table. The M_HtsB06x02GenzanMeisai property finds
        ''' that table by the string "M_HtsB06x02GenzanMeisai" given in the table constructor, so
        ''' the two strings must stay equal.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsB06x02GenzanMeisaiData")
            Me.Tables.Add(New M_HtsB06x02GenzanMeisaiDataTable())
        End Sub

        ''' <summary>
        ''' Looks the table up by name on every call. It returns Nothing if no table carries that
        ''' name.
        ''' </summary>
        Public ReadOnly Property M_HtsB06x02GenzanMeisai() As M_HtsB06x02GenzanMeisaiDataTable
            Get
                Return CType(Me.Tables("M_HtsB06x02GenzanMeisai"), M_HtsB06x02GenzanMeisaiDataTable)
            End Get
        End Property

        ''' <summary>
        ''' Nine columns in a fixed order: the key columns take ordinals 0 to 2, Kbn 3, RowVersion 6
        ''' and LastUpdateTime 8. Positional access through ItemArray follows this order.
        ''' </summary>
        <Serializable()>
        Public Class M_HtsB06x02GenzanMeisaiDataTable
            Inherits TypedDataTable(Of M_HtsB06x02GenzanMeisaiRow)

            Public Sub New()
                MyBase.New("M_HtsB06x02GenzanMeisai")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("Kbn", GetType(String))
                Me.Columns.Add("ForeignShotoku", GetType(Decimal))
                Me.Columns.Add("HikazeiShotoku", GetType(Decimal))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' True makes the three key columns the table's PrimaryKey and bars DBNull in them.
                ' Two rows keyed ("A", 2, 1) cannot both be in the table while constraints are
                ' enforced.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("MeisaiID")}, True))
            End Sub

            ''' <summary>
            ''' The new row is detached and every cell is DBNull until set. Key values must be
            ''' filled in before AddM_HtsB06x02GenzanMeisaiRow, or adding fails.
            ''' </summary>
            Public Function NewM_HtsB06x02GenzanMeisaiRow() As M_HtsB06x02GenzanMeisaiRow
                Return CType(Me.NewRow(), M_HtsB06x02GenzanMeisaiRow)
            End Function

            ''' <summary>
            ''' Uniqueness and non-null key checks run on this call. A duplicate raises
            ''' ConstraintException and the row is not added.
            ''' </summary>
            Public Sub AddM_HtsB06x02GenzanMeisaiRow(ByVal row As M_HtsB06x02GenzanMeisaiRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_HtsB06x02GenzanMeisaiRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Rows are built by the table through a DataRowBuilder, so new instances come from
            ''' NewM_HtsB06x02GenzanMeisaiRow.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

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

            Public Property Kbn() As String
                Get
                    ' NStr converts the cell. To detect DBNull in Kbn, use the base
                    ' DataRow.IsNull("Kbn").
                    Return NStr(Me("Kbn"))
                End Get
                Set(ByVal value As String)
                    Me("Kbn") = value
                End Set
            End Property

            Public Property ForeignShotoku() As Decimal
                Get
                    ' NDec converts the cell. The Decimal setter cannot store DBNull, so
                    ' SetForeignShotokuNull is this class's way to clear the column.
                    Return NDec(Me("ForeignShotoku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ForeignShotoku") = value
                End Set
            End Property

            Public Sub SetForeignShotokuNull()
                Me("ForeignShotoku") = Global.System.Convert.DBNull
            End Sub

            Public Property HikazeiShotoku() As Decimal
                Get
                    ' NDec converts the cell. Clear the column with SetHikazeiShotokuNull, since
                    ' the setter takes only a Decimal.
                    Return NDec(Me("HikazeiShotoku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("HikazeiShotoku") = value
                End Set
            End Property

            Public Sub SetHikazeiShotokuNull()
                Me("HikazeiShotoku") = Global.System.Convert.DBNull
            End Sub

            Public Property RowVersion() As Byte()
                Get
                    ' CType to Byte() throws InvalidCastException on DBNull, so check
                    ' IsRowVersionNull first on rows not yet filled from storage.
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
                    ' Read through NStr. IsLastUpdateUserIDNull tells a DBNull cell apart from the
                    ' converted value.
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
                    ' Throws InvalidCastException if the cell is DBNull, as it is on a fresh row.
                    ' Test IsLastUpdateTimeNull first.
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
