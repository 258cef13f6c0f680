Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsZeiritsuTodofuken, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsZeiritsuTodofukenData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Builds the data set under a fixed DataSetName and gives it exactly one table. The name
        ''' becomes the root element when the set is written out with WriteXml.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsZeiritsuTodofukenData")
            ' The table is created here once, so every instance starts with an empty
            ' M_HtsZeiritsuTodofuken table that the property below can find.
            Me.Tables.Add(New M_HtsZeiritsuTodofukenDataTable())
        End Sub

        Public ReadOnly Property M_HtsZeiritsuTodofuken() As M_HtsZeiritsuTodofukenDataTable
            Get
                Return CType(Me.Tables("M_HtsZeiritsuTodofuken"), M_HtsZeiritsuTodofukenDataTable)
            End Get
        End Property

        ''' <summary>
        ''' Both this table and the enclosing data set are marked serializable. The row class is
        ''' not, so rows are carried only inside their table.
        ''' </summary>
        <Serializable()>
        Public Class M_HtsZeiritsuTodofukenDataTable
            Inherits TypedDataTable(Of M_HtsZeiritsuTodofukenRow)

            ''' <summary>
            ''' The order of these Add calls fixes each column's ordinal, so any code that reads
            ''' ItemArray or indexes columns by position depends on it. Each Boolean FukinitsuKbn
            ''' column comes directly before the Decimal rate it pairs with by name.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsZeiritsuTodofuken")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("TodofukenCode", GetType(String))
                Me.Columns.Add("TodofukenName", GetType(String))
                Me.Columns.Add("HojinzeiwariFukinitsuKbn", GetType(Boolean))
                Me.Columns.Add("Hojinzeiwari", GetType(Decimal))
                Me.Columns.Add("Hojinwari1FukinitsuKbn", GetType(Boolean))
                Me.Columns.Add("Hojinwari1", GetType(Decimal))
                Me.Columns.Add("Hojinwari2FukinitsuKbn", GetType(Boolean))
                Me.Columns.Add("Hojinwari2", GetType(Decimal))
                Me.Columns.Add("Hojinwari3FukinitsuKbn", GetType(Boolean))
                Me.Columns.Add("Hojinwari3", GetType(Decimal))
                Me.Columns.Add("Hojinwari4FukinitsuKbn", GetType(Boolean))
                Me.Columns.Add("Hojinwari4", GetType(Decimal))
                Me.Columns.Add("Hojinwari5FukinitsuKbn", GetType(Boolean))
                Me.Columns.Add("Hojinwari5", GetType(Decimal))
                Me.Columns.Add("FromTekiyokikan", GetType(Date))
                Me.Columns.Add("ToTekiyokikan", GetType(Date))
                ' RowVersion holds a byte array and is stored as-is. No conversion is applied when
                ' it is read or written.
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                Me.SetPrimaryKey("JimushoID", "TodofukenCode")
            End Sub

            Public Function NewM_HtsZeiritsuTodofukenRow() As M_HtsZeiritsuTodofukenRow
                Return CType(Me.NewRow(), M_HtsZeiritsuTodofukenRow)
            End Function

            Public Sub AddM_HtsZeiritsuTodofukenRow(ByVal row As M_HtsZeiritsuTodofukenRow)
                ' DataRowCollection.Add throws an ArgumentException for a row created by a
                ' different table. Rows should therefore come from NewM_HtsZeiritsuTodofukenRow on
                ' this same table instance.
                Me.Rows.Add(row)
            End Sub

            Public Function FindByJimushoIDTodofukenCode(ByVal JimushoID As String, ByVal TodofukenCode As String) As M_HtsZeiritsuTodofukenRow
                Return Me.FindRow(JimushoID, TodofukenCode)
            End Function

        End Class

        Public Class M_HtsZeiritsuTodofukenRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Only the DataTable machinery supplies a DataRowBuilder. Because this constructor is
            ''' Friend, code outside the assembly gets rows through NewM_HtsZeiritsuTodofukenRow
            ''' rather than by constructing them.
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

            Public Property TodofukenCode() As String
                Get
                    Return NStr(Me("TodofukenCode"))
                End Get
                Set(ByVal value As String)
                    Me("TodofukenCode") = value
                End Set
            End Property

            ''' <summary>
            ''' IsNull checks the stored field for DBNull. Use it to tell a missing code apart from
            ''' whatever the string getter returns.
            ''' </summary>
            Public Function IsTodofukenCodeNull() As Boolean
                Return Me.IsNull("TodofukenCode")
            End Function

            Public Sub SetTodofukenCodeNull()
                ' Convert.DBNull is the value that IsTodofukenCodeNull tests for, so this and that
                ' check form a pair.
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

            ''' <summary>
            ''' Each FukinitsuKbn flag is read through NBool and written as a plain Boolean. The
            ''' setter can store only True or False.
            ''' </summary>
            Public Property HojinzeiwariFukinitsuKbn() As Boolean
                Get
                    Return NBool(Me("HojinzeiwariFukinitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("HojinzeiwariFukinitsuKbn") = value
                End Set
            End Property

            Public Property Hojinzeiwari() As Decimal
                Get
                    ' The rate is read through NDec. When a caller must tell an empty field from a
                    ' stored value, it needs NHojinzeiwari instead.
                    Return NDec(Me("Hojinzeiwari"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Hojinzeiwari") = value
                End Set
            End Property

            ''' <summary>
            ''' Exposes the raw Hojinzeiwari field as Object. Reading it shows DBNull directly, and
            ''' writing Convert.DBNull clears the field, which the Decimal property cannot express.
            ''' The other Hojinwari columns have no such accessor.
            ''' </summary>
            Public Property NHojinzeiwari() As Object
                Get
                    Return Me("Hojinzeiwari")
                End Get
                Set(ByVal value As Object)
                    Me("Hojinzeiwari") = value
                End Set
            End Property

            Public Property Hojinwari1FukinitsuKbn() As Boolean
                Get
                    Return NBool(Me("Hojinwari1FukinitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("Hojinwari1FukinitsuKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' Hojinwari1 through Hojinwari5 follow the same pattern: a Decimal read through NDec,
            ''' preceded by its own Boolean flag.
            ''' </summary>
            Public Property Hojinwari1() As Decimal
                Get
                    Return NDec(Me("Hojinwari1"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Hojinwari1") = value
                End Set
            End Property

            Public Property Hojinwari2FukinitsuKbn() As Boolean
                Get
                    Return NBool(Me("Hojinwari2FukinitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("Hojinwari2FukinitsuKbn") = value
                End Set
            End Property

            Public Property Hojinwari2() As Decimal
                Get
                    Return NDec(Me("Hojinwari2"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Hojinwari2") = value
                End Set
            End Property

            Public Property Hojinwari3FukinitsuKbn() As Boolean
                Get
                    Return NBool(Me("Hojinwari3FukinitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("Hojinwari3FukinitsuKbn") = value
                End Set
            End Property

            Public Property Hojinwari3() As Decimal
                Get
                    Return NDec(Me("Hojinwari3"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Hojinwari3") = value
                End Set
            End Property

            Public Property Hojinwari4FukinitsuKbn() As Boolean
                Get
                    Return NBool(Me("Hojinwari4FukinitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("Hojinwari4FukinitsuKbn") = value
                End Set
            End Property

            Public Property Hojinwari4() As Decimal
                Get
                    Return NDec(Me("Hojinwari4"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Hojinwari4") = value
                End Set
            End Property

            Public Property Hojinwari5FukinitsuKbn() As Boolean
                Get
                    Return NBool(Me("Hojinwari5FukinitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("Hojinwari5FukinitsuKbn") = value
                End Set
            End Property

            Public Property Hojinwari5() As Decimal
                Get
                    Return NDec(Me("Hojinwari5"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Hojinwari5") = value
                End Set
            End Property

            Public Property FromTekiyokikan() As Date
                Get
                    ' This getter casts directly. CType of DBNull to Date raises an
                    ' InvalidCastException, so a row whose period start is empty must be tested
                    ' with IsNull("FromTekiyokikan") before reading.
                    Return CType(Me("FromTekiyokikan"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("FromTekiyokikan") = value
                End Set
            End Property

            Public Property ToTekiyokikan() As Date
                Get
                    ' This getter also uses a direct cast, so an empty ToTekiyokikan field throws
                    ' on read just as FromTekiyokikan does.
                    Return CType(Me("ToTekiyokikan"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("ToTekiyokikan") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' CType of DBNull to Byte() throws an InvalidCastException. Check
                    ' IsRowVersionNull first, for example on a row that was just created.
                    Return CType(Me("RowVersion"), Byte())
                End Get
                Set(ByVal value As Byte())
                    Me("RowVersion") = value
                End Set
            End Property

            Public Function IsRowVersionNull() As Boolean
                ' This is the guard for the RowVersion getter, which has no null handling of its
                ' own.
                Return Me.IsNull("RowVersion")
            End Function

            Public Sub SetRowVersionNull()
                ' Writes DBNull so that IsRowVersionNull returns True afterward.
                Me("RowVersion") = Global.System.Convert.DBNull
            End Sub

            Public Property LastUpdateUserID() As String
                Get
                    ' LastUpdateUserID is read through NStr like the other text columns, and it
                    ' has its own IsNull and SetNull pair below.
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
                    ' Reading this with a direct cast fails on DBNull in the same way as the
                    ' period columns. IsLastUpdateTimeNull is the check to call first.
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
                ' Writes DBNull rather than a default Date, so IsLastUpdateTimeNull can detect the
                ' cleared state.
                Me("LastUpdateTime") = Global.System.Convert.DBNull
            End Sub

        End Class

    End Class

End Namespace
