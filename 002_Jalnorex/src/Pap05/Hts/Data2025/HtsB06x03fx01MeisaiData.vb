Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsB06x03fx01Meisai, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsB06x03fx01MeisaiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Names the DataSet and adds its single table. The table name "M_HtsB06x03fx01Meisai" must
        ''' match the lookup string in the M_HtsB06x03fx01Meisai property.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsB06x03fx01MeisaiData")
            Me.Tables.Add(New M_HtsB06x03fx01MeisaiDataTable())
        End Sub

        ''' <summary>
        ''' Finds the table by name on every call rather than keeping a reference. It returns
        ''' Nothing when the name is absent.
        ''' </summary>
        Public ReadOnly Property M_HtsB06x03fx01Meisai() As M_HtsB06x03fx01MeisaiDataTable
            Get
                Return CType(Me.Tables("M_HtsB06x03fx01Meisai"), M_HtsB06x03fx01MeisaiDataTable)
            End Get
        End Property

        ''' <summary>
        ''' Thirteen columns with ordinals in Add order: the key columns take 0 to 2, JigyoshoName
        ''' 3, Address 4, the five Decimal columns 5 to 9, RowVersion 10, LastUpdateUserID 11 and
        ''' LastUpdateTime 12. Code using ItemArray or column indexes depends on this order.
        ''' </summary>
        <Serializable()>
        Public Class M_HtsB06x03fx01MeisaiDataTable
            Inherits TypedDataTable(Of M_HtsB06x03fx01MeisaiRow)

            Public Sub New()
                MyBase.New("M_HtsB06x03fx01Meisai")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("JigyoshoName", GetType(String))
                Me.Columns.Add("Address", GetType(String))
                Me.Columns.Add("KimatsuJugyoshaSu", GetType(Decimal))
                Me.Columns.Add("ZeiritsuDofukenZei", GetType(Decimal))
                Me.Columns.Add("ZeiritsuShichosonZei", GetType(Decimal))
                Me.Columns.Add("KojoGendogakuDofukenZei", GetType(Decimal))
                Me.Columns.Add("KojoGendogakuShichosonZei", GetType(Decimal))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' True turns the three key columns into the PrimaryKey, which makes them unique
                ' together and non-nullable. A row keyed ("A", 1, 1) can exist only once, and
                ' Rows.Find takes the values in that order.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("MeisaiID")}, True))
            End Sub

            ''' <summary>
            ''' The returned row is detached and every cell starts as DBNull. The cast relies on the
            ''' base TypedDataTable creating M_HtsB06x03fx01MeisaiRow instances, and throws
            ''' InvalidCastException if it does not.
            ''' </summary>
            Public Function NewM_HtsB06x03fx01MeisaiRow() As M_HtsB06x03fx01MeisaiRow
                Return CType(Me.NewRow(), M_HtsB06x03fx01MeisaiRow)
            End Function

            ''' <summary>
            ''' Key checks run at this point. A DBNull key cell or a duplicate key makes the add
            ''' fail, and a row owned by another table raises ArgumentException.
            ''' </summary>
            Public Sub AddM_HtsB06x03fx01MeisaiRow(ByVal row As M_HtsB06x03fx01MeisaiRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        ''' <summary>
        ''' Typed access to every column. String and Decimal getters convert through NStr and NDec,
        ''' while the N-prefixed Object properties expose DBNull as stored.
        ''' </summary>
        Public Class M_HtsB06x03fx01MeisaiRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend, fed a DataRowBuilder by the table, so callers obtain rows only from
            ''' NewM_HtsB06x03fx01MeisaiRow.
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
                    ' NaibuID is a key column, so once the row is in the table it never holds
                    ' DBNull.
                    Return NInt(Me("NaibuID"))
                End Get
                Set(ByVal value As Integer)
                    Me("NaibuID") = value
                End Set
            End Property

            Public Property MeisaiID() As Integer
                Get
                    ' On an attached row, outside BeginEdit/EndEdit, setting a MeisaiID that
                    ' another row already uses with the same JimushoID and NaibuID throws
                    ' ConstraintException straight away.
                    Return NInt(Me("MeisaiID"))
                End Get
                Set(ByVal value As Integer)
                    Me("MeisaiID") = value
                End Set
            End Property

            Public Property JigyoshoName() As String
                Get
                    ' NStr converts the cell. IsJigyoshoNameNull or NJigyoshoName shows whether it
                    ' is DBNull.
                    Return NStr(Me("JigyoshoName"))
                End Get
                Set(ByVal value As String)
                    Me("JigyoshoName") = value
                End Set
            End Property

            ''' <summary>
            ''' Raw Object access lets a caller copy the cell, DBNull included, from another source
            ''' without converting it.
            ''' </summary>
            Public Property NJigyoshoName() As Object
                Get
                    Return Me("JigyoshoName")
                End Get
                Set(ByVal value As Object)
                    Me("JigyoshoName") = value
                End Set
            End Property

            Public Function IsJigyoshoNameNull() As Boolean
                Return Me.IsNull("JigyoshoName")
            End Function

            Public Sub SetJigyoshoNameNull()
                Me("JigyoshoName") = Global.System.Convert.DBNull
            End Sub

            Public Property Address() As String
                Get
                    ' The String from NStr does not reveal DBNull. IsAddressNull does.
                    Return NStr(Me("Address"))
                End Get
                Set(ByVal value As String)
                    Me("Address") = value
                End Set
            End Property

            Public Property NAddress() As Object
                Get
                    Return Me("Address")
                End Get
                Set(ByVal value As Object)
                    Me("Address") = value
                End Set
            End Property

            Public Function IsAddressNull() As Boolean
                Return Me.IsNull("Address")
            End Function

            Public Sub SetAddressNull()
                Me("Address") = Global.System.Convert.DBNull
            End Sub

            Public Property KimatsuJugyoshaSu() As Decimal
                Get
                    ' The count is stored as Decimal and read through NDec. Use NKimatsuJugyoshaSu
                    ' or IsKimatsuJugyoshaSuNull to tell an empty cell from a stored value.
                    Return NDec(Me("KimatsuJugyoshaSu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KimatsuJugyoshaSu") = value
                End Set
            End Property

            Public Property NKimatsuJugyoshaSu() As Object
                Get
                    Return Me("KimatsuJugyoshaSu")
                End Get
                Set(ByVal value As Object)
                    Me("KimatsuJugyoshaSu") = value
                End Set
            End Property

            Public Function IsKimatsuJugyoshaSuNull() As Boolean
                Return Me.IsNull("KimatsuJugyoshaSu")
            End Function

            Public Sub SetKimatsuJugyoshaSuNull()
                Me("KimatsuJugyoshaSu") = Global.System.Convert.DBNull
            End Sub

            Public Property ZeiritsuDofukenZei() As Decimal
                Get
                    ' NDec converts the cell. For an empty rate, compare NZeiritsuDofukenZei with
                    ' DBNull.Value or call DataRow.IsNull("ZeiritsuDofukenZei").
                    Return NDec(Me("ZeiritsuDofukenZei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ZeiritsuDofukenZei") = value
                End Set
            End Property

            ''' <summary>
            ''' Writing DBNull through this property is how the column is emptied, since the Decimal
            ''' setter cannot store DBNull.
            ''' </summary>
            Public Property NZeiritsuDofukenZei() As Object
                Get
                    Return Me("ZeiritsuDofukenZei")
                End Get
                Set(ByVal value As Object)
                    Me("ZeiritsuDofukenZei") = value
                End Set
            End Property

            Public Property ZeiritsuShichosonZei() As Decimal
                Get
                    ' Read through NDec. NZeiritsuShichosonZei returns the raw cell when DBNull
                    ' has to be seen.
                    Return NDec(Me("ZeiritsuShichosonZei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ZeiritsuShichosonZei") = value
                End Set
            End Property

            ''' <summary>
            ''' Takes any Object. The column converts it to Decimal and rejects a value it cannot
            ''' convert.
            ''' </summary>
            Public Property NZeiritsuShichosonZei() As Object
                Get
                    Return Me("ZeiritsuShichosonZei")
                End Get
                Set(ByVal value As Object)
                    Me("ZeiritsuShichosonZei") = value
                End Set
            End Property

            Public Property KojoGendogakuDofukenZei() As Decimal
                Get
                    ' NDec converts the cell. SetKojoGendogakuDofukenZeiNull clears it, and
                    ' NKojoGendogakuDofukenZei reads it raw.
                    Return NDec(Me("KojoGendogakuDofukenZei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KojoGendogakuDofukenZei") = value
                End Set
            End Property

            Public Property NKojoGendogakuDofukenZei() As Object
                Get
                    Return Me("KojoGendogakuDofukenZei")
                End Get
                Set(ByVal value As Object)
                    Me("KojoGendogakuDofukenZei") = value
                End Set
            End Property

            Public Sub SetKojoGendogakuDofukenZeiNull()
                Me("KojoGendogakuDofukenZei") = Global.System.Convert.DBNull
            End Sub

            Public Property KojoGendogakuShichosonZei() As Decimal
                Get
                    ' NDec converts the cell. Empty the column with
                    ' SetKojoGendogakuShichosonZeiNull, and read NKojoGendogakuShichosonZei to see
                    ' DBNull.
                    Return NDec(Me("KojoGendogakuShichosonZei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KojoGendogakuShichosonZei") = value
                End Set
            End Property

            Public Property NKojoGendogakuShichosonZei() As Object
                Get
                    Return Me("KojoGendogakuShichosonZei")
                End Get
                Set(ByVal value As Object)
                    Me("KojoGendogakuShichosonZei") = value
                End Set
            End Property

            Public Sub SetKojoGendogakuShichosonZeiNull()
                Me("KojoGendogakuShichosonZei") = Global.System.Convert.DBNull
            End Sub

            Public Property RowVersion() As Byte()
                Get
                    ' CType to Byte() throws InvalidCastException when the cell is DBNull, which
                    ' is the case on a fresh row. Test IsRowVersionNull first.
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
                    ' Read through NStr. IsLastUpdateUserIDNull reports whether the cell is
                    ' actually DBNull.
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
                    ' Throws InvalidCastException on DBNull. IsLastUpdateTimeNull is the check to
                    ' make before reading a row whose time may be unset.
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
