Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsZeiritsuJigyoGH, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsZeiritsuJigyoGHData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' The constructor names the DataSet and registers its single M_HtsZeiritsuJigyoGH table,
        ''' so a new instance is ready to receive rows with no further setup.
        ''' </summary>
        Public Sub New()
            ' This name becomes DataSetName, the root element name when the DataSet is written to
            ' or read from XML.
            MyBase.New("HtsZeiritsuJigyoGHData")
            ' Tables.Add rejects a second table with the same name by throwing
            ' DuplicateNameException. The table names itself in its constructor, and the property
            ' below finds it by that name.
            Me.Tables.Add(New M_HtsZeiritsuJigyoGHDataTable())
        End Sub

        Public ReadOnly Property M_HtsZeiritsuJigyoGH() As M_HtsZeiritsuJigyoGHDataTable
            Get
                ' The literal must match the name given to MyBase.New in
                ' M_HtsZeiritsuJigyoGHDataTable. Otherwise the lookup returns Nothing and the cast
                ' passes Nothing on to callers.
                Return CType(Me.Tables("M_HtsZeiritsuJigyoGH"), M_HtsZeiritsuJigyoGHDataTable)
            End Get
        End Property

        ''' <summary>
        ''' The GH table has twenty columns: ordinals 0 to 2 for the ID and name strings and 3 to 14
        ''' for six flag/rate pairs. FromTekiyokikan and ToTekiyokikan are at 15 and 16, and
        ''' LastUpdateUserID, RowVersion and LastUpdateTime at 17, 18 and 19. Code that reads by
        ''' ordinal must not reuse the positions of M_HtsZeiritsuJigyo.
        ''' </summary>
        <Serializable()>
        Public Class M_HtsZeiritsuJigyoGHDataTable
            Inherits TypedDataTable(Of M_HtsZeiritsuJigyoGHRow)

            ''' <summary>
            ''' No column gets a default value, so a new row holds DBNull in every cell until it is
            ''' set.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsZeiritsuJigyoGH")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("TodofukenCode", GetType(String))
                Me.Columns.Add("TodofukenName", GetType(String))
                Me.Columns.Add("Zeiritsu1FukinitsuKbn", GetType(Boolean))
                Me.Columns.Add("Zeiritsu1", GetType(Decimal))
                Me.Columns.Add("Zeiritsu2FukinitsuKbn", GetType(Boolean))
                Me.Columns.Add("Zeiritsu2", GetType(Decimal))
                Me.Columns.Add("Zeiritsu3FukinitsuKbn", GetType(Boolean))
                Me.Columns.Add("Zeiritsu3", GetType(Decimal))
                Me.Columns.Add("Zeiritsu4FukinitsuKbn", GetType(Boolean))
                Me.Columns.Add("Zeiritsu4", GetType(Decimal))
                Me.Columns.Add("Zeiritsu5FukinitsuKbn", GetType(Boolean))
                Me.Columns.Add("Zeiritsu5", GetType(Decimal))
                Me.Columns.Add("Zeiritsu6FukinitsuKbn", GetType(Boolean))
                ' The rate pairs stop at 6. Code that treats this table and M_HtsZeiritsuJigyo
                ' alike by column name must not ask for Zeiritsu7 here, because the row indexer
                ' throws for a column the table does not have.
                Me.Columns.Add("Zeiritsu6", GetType(Decimal))
                Me.Columns.Add("FromTekiyokikan", GetType(Date))
                Me.Columns.Add("ToTekiyokikan", GetType(Date))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                Me.SetPrimaryKey("JimushoID", "TodofukenCode")
            End Sub

            ''' <summary>
            ''' Gives a detached row with this table's schema. It is not searchable by key until
            ''' AddM_HtsZeiritsuJigyoGHRow places it in Rows.
            ''' </summary>
            Public Function NewM_HtsZeiritsuJigyoGHRow() As M_HtsZeiritsuJigyoGHRow
                Return CType(Me.NewRow(), M_HtsZeiritsuJigyoGHRow)
            End Function

            ''' <summary>
            ''' Attaching a row that already belongs to a table makes Rows.Add throw, so each new
            ''' row is added once.
            ''' </summary>
            Public Sub AddM_HtsZeiritsuJigyoGHRow(ByVal row As M_HtsZeiritsuJigyoGHRow)
                Me.Rows.Add(row)
            End Sub

            Public Function FindByJimushoIDTodofukenCode(ByVal JimushoID As String, ByVal TodofukenCode As String) As M_HtsZeiritsuJigyoGHRow
                Return Me.FindRow(JimushoID, TodofukenCode)
            End Function

        End Class

        Public Class M_HtsZeiritsuJigyoGHRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Rows can only be built from the DataRowBuilder the table provides, so outside this
            ''' assembly they are created through NewM_HtsZeiritsuJigyoGHRow.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Key column: the raw cell goes through NStr on read, and the given String is stored
            ''' as is on write.
            ''' </summary>
            Public Property JimushoID() As String
                Get
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            Public Property TodofukenCode() As String
                Get
                    Return NStr(Me("TodofukenCode"))
                End Get
                Set(ByVal value As String)
                    Me("TodofukenCode") = value
                End Set
            End Property

            ''' <summary>
            ''' Looks at the stored cell directly, which separates a real DBNull from the value NStr
            ''' produces for it.
            ''' </summary>
            Public Function IsTodofukenCodeNull() As Boolean
                Return Me.IsNull("TodofukenCode")
            End Function

            ''' <summary>
            ''' Stores DBNull.Value, so IsTodofukenCodeNull reports True afterwards.
            ''' </summary>
            Public Sub SetTodofukenCodeNull()
                Me("TodofukenCode") = Global.System.Convert.DBNull
            End Sub

            Public Property TodofukenName() As String
                Get
                    Return NStr(Me("TodofukenName"))
                End Get
                Set(ByVal value As String)
                    Me("TodofukenName") = value
                End Set
            End Property

            Public Function IsTodofukenNameNull() As Boolean
                Return Me.IsNull("TodofukenName")
            End Function

            Public Sub SetTodofukenNameNull()
                Me("TodofukenName") = Global.System.Convert.DBNull
            End Sub

            Public Property Zeiritsu1FukinitsuKbn() As Boolean
                Get
                    Return NBool(Me("Zeiritsu1FukinitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("Zeiritsu1FukinitsuKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' Decimal view of rate 1 through NDec. Its setter only accepts a Decimal, so clearing
            ''' the rate goes through NZeiritsu1.
            ''' </summary>
            Public Property Zeiritsu1() As Decimal
                Get
                    Return NDec(Me("Zeiritsu1"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Zeiritsu1") = value
                End Set
            End Property

            ''' <summary>
            ''' Untyped view of the Zeiritsu1 cell: the getter returns DBNull unchanged, and the
            ''' setter accepts DBNull.Value to empty the rate.
            ''' </summary>
            Public Property NZeiritsu1() As Object
                Get
                    Return Me("Zeiritsu1")
                End Get
                Set(ByVal value As Object)
                    Me("Zeiritsu1") = value
                End Set
            End Property

            ''' <summary>
            ''' Pairs 2 to 6 follow the layout of pair 1. Each flag is read and written separately
            ''' from its rate, so nothing here keeps the two consistent.
            ''' </summary>
            Public Property Zeiritsu2FukinitsuKbn() As Boolean
                Get
                    Return NBool(Me("Zeiritsu2FukinitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("Zeiritsu2FukinitsuKbn") = value
                End Set
            End Property

            Public Property Zeiritsu2() As Decimal
                Get
                    Return NDec(Me("Zeiritsu2"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Zeiritsu2") = value
                End Set
            End Property

            Public Property NZeiritsu2() As Object
                Get
                    Return Me("Zeiritsu2")
                End Get
                Set(ByVal value As Object)
                    Me("Zeiritsu2") = value
                End Set
            End Property

            Public Property Zeiritsu3FukinitsuKbn() As Boolean
                Get
                    Return NBool(Me("Zeiritsu3FukinitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("Zeiritsu3FukinitsuKbn") = value
                End Set
            End Property

            Public Property Zeiritsu3() As Decimal
                Get
                    Return NDec(Me("Zeiritsu3"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Zeiritsu3") = value
                End Set
            End Property

            Public Property NZeiritsu3() As Object
                Get
                    Return Me("Zeiritsu3")
                End Get
                Set(ByVal value As Object)
                    Me("Zeiritsu3") = value
                End Set
            End Property

            Public Property Zeiritsu4FukinitsuKbn() As Boolean
                Get
                    Return NBool(Me("Zeiritsu4FukinitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("Zeiritsu4FukinitsuKbn") = value
                End Set
            End Property

            Public Property Zeiritsu4() As Decimal
                Get
                    Return NDec(Me("Zeiritsu4"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Zeiritsu4") = value
                End Set
            End Property

            Public Property NZeiritsu4() As Object
                Get
                    Return Me("Zeiritsu4")
                End Get
                Set(ByVal value As Object)
                    Me("Zeiritsu4") = value
                End Set
            End Property

            Public Property Zeiritsu5FukinitsuKbn() As Boolean
                Get
                    Return NBool(Me("Zeiritsu5FukinitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("Zeiritsu5FukinitsuKbn") = value
                End Set
            End Property

            Public Property Zeiritsu5() As Decimal
                Get
                    Return NDec(Me("Zeiritsu5"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Zeiritsu5") = value
                End Set
            End Property

            Public Property NZeiritsu5() As Object
                Get
                    Return Me("Zeiritsu5")
                End Get
                Set(ByVal value As Object)
                    Me("Zeiritsu5") = value
                End Set
            End Property

            Public Property Zeiritsu6FukinitsuKbn() As Boolean
                Get
                    Return NBool(Me("Zeiritsu6FukinitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("Zeiritsu6FukinitsuKbn") = value
                End Set
            End Property

            Public Property Zeiritsu6() As Decimal
                Get
                    Return NDec(Me("Zeiritsu6"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Zeiritsu6") = value
                End Set
            End Property

            Public Property NZeiritsu6() As Object
                Get
                    Return Me("Zeiritsu6")
                End Get
                Set(ByVal value As Object)
                    Me("Zeiritsu6") = value
                End Set
            End Property

            ''' <summary>
            ''' Cast directly from the cell, so the getter throws InvalidCastException while the
            ''' cell holds DBNull, as on a freshly created row.
            ''' </summary>
            Public Property FromTekiyokikan() As Date
                Get
                    Return CType(Me("FromTekiyokikan"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("FromTekiyokikan") = value
                End Set
            End Property

            ''' <summary>
            ''' Same requirement as FromTekiyokikan: set a date before reading.
            ''' </summary>
            Public Property ToTekiyokikan() As Date
                Get
                    Return CType(Me("ToTekiyokikan"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("ToTekiyokikan") = value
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

            Public Function IsLastUpdateUserIDNull() As Boolean
                Return Me.IsNull("LastUpdateUserID")
            End Function

            Public Sub SetLastUpdateUserIDNull()
                Me("LastUpdateUserID") = Global.System.Convert.DBNull
            End Sub

            Public Property RowVersion() As Byte()
                Get
                    ' Throws InvalidCastException when the cell is DBNull; test IsRowVersionNull
                    ' before reading.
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

            Public Property LastUpdateTime() As Date
                Get
                    ' Direct cast: guard reads with IsLastUpdateTimeNull, since a DBNull cell
                    ' makes CType throw.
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
                ' Once cleared, the time cannot be read through LastUpdateTime until a date is
                ' stored again.
                Me("LastUpdateTime") = Global.System.Convert.DBNull
            End Sub

        End Class

    End Class

End Namespace
