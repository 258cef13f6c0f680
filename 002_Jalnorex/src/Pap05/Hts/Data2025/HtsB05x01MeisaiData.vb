Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsB05x01Meisai, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsB05x01MeisaiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Builds the set with its single table already attached; the table constructor supplies
        ''' every column and the key, so a new instance can take rows at once without a schema being
        ''' loaded.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsB05x01MeisaiData")
            Me.Tables.Add(New M_HtsB05x01MeisaiDataTable())
        End Sub

        Public ReadOnly Property M_HtsB05x01Meisai() As M_HtsB05x01MeisaiDataTable
            Get
                ' The table is found by the name given to its base constructor, so this cast only
                ' works while both strings read "M_HtsB05x01Meisai"; if they differ, the name
                ' lookup finds no table and callers fail on first use.
                Return CType(Me.Tables("M_HtsB05x01Meisai"), M_HtsB05x01MeisaiDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsB05x01MeisaiDataTable
            Inherits TypedDataTable(Of M_HtsB05x01MeisaiRow)

            ''' <summary>
            ''' Each column is added by name with a fixed CLR type, and every row accessor below
            ''' indexes by the same name, so renaming a column here also means renaming it in its
            ''' properties or the indexer throws.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsB05x01Meisai")
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                Me.Columns.Add("KishuTsumitate", GetType(Decimal))
                Me.Columns.Add("KbnName", GetType(String))
                Me.Columns.Add("KichuGensho", GetType(Decimal))
                Me.Columns.Add("KichuZoka", GetType(Decimal))
                Me.Columns.Add("SashihikiTsumitate", GetType(Decimal))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("TenkiKbn", GetType(Boolean))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                ' Passing True makes this the table's primary key and bars DBNull from JimushoID,
                ' NaibuID and MeisaiID; for example, rows ("A", 1, 1) and ("A", 1, 2) can coexist,
                ' but adding a second ("A", 1, 1) raises a ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("MeisaiID")}, True))
            End Sub

            ''' <summary>
            ''' Returns a detached row whose cells all start as DBNull, since no column sets a
            ''' default; the cast relies on the TypedDataTable base producing this row type, and the
            ''' row is not in the table until it is passed to AddM_HtsB05x01MeisaiRow.
            ''' </summary>
            Public Function NewM_HtsB05x01MeisaiRow() As M_HtsB05x01MeisaiRow
                Return CType(Me.NewRow(), M_HtsB05x01MeisaiRow)
            End Function

            ''' <summary>
            ''' The key is checked here: the add fails if any of the three key cells is still DBNull
            ''' or matches a row already in the table.
            ''' </summary>
            Public Sub AddM_HtsB05x01MeisaiRow(ByVal row As M_HtsB05x01MeisaiRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_HtsB05x01MeisaiRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend, so rows are only made through the table's NewRow path, which supplies the
            ''' builder.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Typed getters pass the raw cell through NStr, NDec, NInt or NBool. The N-prefixed
            ''' properties further down return and accept the raw Object, so a caller can read or
            ''' write DBNull directly.
            ''' </summary>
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
            ''' Unlike most typed getters, this one casts the cell directly, so reading it while the
            ''' cell holds DBNull throws InvalidCastException; call IsLastUpdateTimeNull first.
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

            Public Property KishuTsumitate() As Decimal
                Get
                    Return NDec(Me("KishuTsumitate"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KishuTsumitate") = value
                End Set
            End Property

            ''' <summary>
            ''' Returns DBNull.Value instead of a number when the cell is empty. Its setter takes
            ''' DBNull or any value the Decimal column can convert, so it copies a possibly empty
            ''' amount between rows unchanged.
            ''' </summary>
            Public Property NKishuTsumitate() As Object
                Get
                    Return Me("KishuTsumitate")
                End Get
                Set(ByVal value As Object)
                    Me("KishuTsumitate") = value
                End Set
            End Property

            Public Property KbnName() As String
                Get
                    Return NStr(Me("KbnName"))
                End Get
                Set(ByVal value As String)
                    Me("KbnName") = value
                End Set
            End Property

            Public Property NKbnName() As Object
                Get
                    Return Me("KbnName")
                End Get
                Set(ByVal value As Object)
                    Me("KbnName") = value
                End Set
            End Property

            Public Property KichuGensho() As Decimal
                Get
                    Return NDec(Me("KichuGensho"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KichuGensho") = value
                End Set
            End Property

            Public Property NKichuGensho() As Object
                Get
                    Return Me("KichuGensho")
                End Get
                Set(ByVal value As Object)
                    Me("KichuGensho") = value
                End Set
            End Property

            ''' <summary>
            ''' KichuGensho has a null setter but no null test, so a caller detects an empty cell by
            ''' comparing NKichuGensho with DBNull.Value.
            ''' </summary>
            Public Sub SetKichuGenshoNull()
                Me("KichuGensho") = Global.System.Convert.DBNull
            End Sub

            Public Property KichuZoka() As Decimal
                Get
                    Return NDec(Me("KichuZoka"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KichuZoka") = value
                End Set
            End Property

            Public Property NKichuZoka() As Object
                Get
                    Return Me("KichuZoka")
                End Get
                Set(ByVal value As Object)
                    Me("KichuZoka") = value
                End Set
            End Property

            ''' <summary>
            ''' As with KichuGensho, emptiness is tested through NKichuZoka, because only the setter
            ''' side exists here.
            ''' </summary>
            Public Sub SetKichuZokaNull()
                Me("KichuZoka") = Global.System.Convert.DBNull
            End Sub

            Public Property SashihikiTsumitate() As Decimal
                Get
                    Return NDec(Me("SashihikiTsumitate"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SashihikiTsumitate") = value
                End Set
            End Property

            Public Property NSashihikiTsumitate() As Object
                Get
                    Return Me("SashihikiTsumitate")
                End Get
                Set(ByVal value As Object)
                    Me("SashihikiTsumitate") = value
                End Set
            End Property

            ''' <summary>
            ''' This clears the amount to DBNull, which the typed getter hands to NDec, whereas
            ''' NSashihikiTsumitate shows the DBNull itself.
            ''' </summary>
            Public Sub SetSashihikiTsumitateNull()
                Me("SashihikiTsumitate") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' JimushoID, NaibuID and MeisaiID together form the key, so storing DBNull in any of
            ''' them through its N-property leaves a row that the primary key will not accept.
            ''' </summary>
            Public Property JimushoID() As String
                Get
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

            ''' <summary>
            ''' On a row already in the table, a new NaibuID or MeisaiID is checked against the
            ''' other rows' keys, so moving a row onto an existing key raises a ConstraintException.
            ''' </summary>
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

            Public Property MeisaiID() As Integer
                Get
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

            ''' <summary>
            ''' TenkiKbn is the only Boolean column. It goes through NBool and has both a null test
            ''' and a null setter.
            ''' </summary>
            Public Property TenkiKbn() As Boolean
                Get
                    Return NBool(Me("TenkiKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("TenkiKbn") = value
                End Set
            End Property

            Public Function IsTenkiKbnNull() As Boolean
                Return Me.IsNull("TenkiKbn")
            End Function

            Public Sub SetTenkiKbnNull()
                Me("TenkiKbn") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Same direct cast as LastUpdateTime: reading a DBNull cell throws, so check
            ''' IsRowVersionNull first. A new row keeps DBNull here until a value is assigned.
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

            Public Sub SetRowVersionNull()
                Me("RowVersion") = Global.System.Convert.DBNull
            End Sub

        End Class

    End Class

End Namespace
