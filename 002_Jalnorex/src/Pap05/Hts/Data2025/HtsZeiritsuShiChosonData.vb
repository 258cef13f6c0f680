Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsZeiritsuShiChoson, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsZeiritsuShiChosonData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' The constructor names the DataSet and adds its only table, M_HtsZeiritsuShiChoson, so
        ''' each instance starts with one empty table keyed as described below.
        ''' </summary>
        Public Sub New()
            ' This name becomes DataSetName, used as the root element in XML reads and writes.
            MyBase.New("HtsZeiritsuShiChosonData")
            ' Tables.Add throws DuplicateNameException on a repeated table name, so this runs once
            ' per instance. The table's own constructor sets the name the property looks up.
            Me.Tables.Add(New M_HtsZeiritsuShiChosonDataTable())
        End Sub

        Public ReadOnly Property M_HtsZeiritsuShiChoson() As M_HtsZeiritsuShiChosonDataTable
            Get
                ' The name must equal the one passed to MyBase.New in the table's constructor. If
                ' they differ, the property returns Nothing rather than failing at this line.
                Return CType(Me.Tables("M_HtsZeiritsuShiChoson"), M_HtsZeiritsuShiChosonDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsZeiritsuShiChosonDataTable
            Inherits TypedDataTable(Of M_HtsZeiritsuShiChosonRow)

            ''' <summary>
            ''' Columns carry no default values, so every cell of a new row is DBNull until
            ''' assigned.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsZeiritsuShiChoson")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("ShikuchosonCode", GetType(String))
                Me.Columns.Add("TodofukenName", GetType(String))
                Me.Columns.Add("ShikuchosonName", GetType(String))
                ' Hojinzeiwari is a single flag/rate pair ahead of the numbered Hojinkintowari
                ' pairs. Each Boolean flag column precedes its Decimal column.
                Me.Columns.Add("HojinzeiwariFukinitsuKbn", GetType(Boolean))
                Me.Columns.Add("Hojinzeiwari", GetType(Decimal))
                Me.Columns.Add("Hojinkintowari1FukinitsuKbn", GetType(Boolean))
                Me.Columns.Add("Hojinkintowari1", GetType(Decimal))
                Me.Columns.Add("Hojinkintowari2FukinitsuKbn", GetType(Boolean))
                Me.Columns.Add("Hojinkintowari2", GetType(Decimal))
                Me.Columns.Add("Hojinkintowari3FukinitsuKbn", GetType(Boolean))
                Me.Columns.Add("Hojinkintowari3", GetType(Decimal))
                Me.Columns.Add("Hojinkintowari4FukinitsuKbn", GetType(Boolean))
                Me.Columns.Add("Hojinkintowari4", GetType(Decimal))
                Me.Columns.Add("Hojinkintowari5FukinitsuKbn", GetType(Boolean))
                Me.Columns.Add("Hojinkintowari5", GetType(Decimal))
                Me.Columns.Add("Hojinkintowari6FukinitsuKbn", GetType(Boolean))
                Me.Columns.Add("Hojinkintowari6", GetType(Decimal))
                Me.Columns.Add("Hojinkintowari7FukinitsuKbn", GetType(Boolean))
                Me.Columns.Add("Hojinkintowari7", GetType(Decimal))
                Me.Columns.Add("Hojinkintowari8FukinitsuKbn", GetType(Boolean))
                Me.Columns.Add("Hojinkintowari8", GetType(Decimal))
                Me.Columns.Add("Hojinkintowari9FukinitsuKbn", GetType(Boolean))
                Me.Columns.Add("Hojinkintowari9", GetType(Decimal))
                Me.Columns.Add("FromTekiyokikan", GetType(Date))
                Me.Columns.Add("ToTekiyokikan", GetType(Date))
                ' Here RowVersion comes before LastUpdateUserID, the reverse of the order in the
                ' two prefecture tables. Code copying columns by ordinal between these tables
                ' would therefore put values in the wrong columns.
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' The key is JimushoID then ShikuchosonCode. FindByJimushoIDShikuchosonCode passes
                ' its arguments in this order, so any change to the key must be mirrored there.
                Me.SetPrimaryKey("JimushoID", "ShikuchosonCode")
            End Sub

            ''' <summary>
            ''' Returns a detached row with this schema. It is not in Rows and cannot be found by
            ''' key until AddM_HtsZeiritsuShiChosonRow adds it. CType throws if NewRow returns a row
            ''' of another type.
            ''' </summary>
            Public Function NewM_HtsZeiritsuShiChosonRow() As M_HtsZeiritsuShiChosonRow
                Return CType(Me.NewRow(), M_HtsZeiritsuShiChosonRow)
            End Function

            ''' <summary>
            ''' Rows.Add throws for a row that already belongs to a table, so each row from
            ''' NewM_HtsZeiritsuShiChosonRow is added exactly once.
            ''' </summary>
            Public Sub AddM_HtsZeiritsuShiChosonRow(ByVal row As M_HtsZeiritsuShiChosonRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Searches only attached rows. For a row added with JimushoID "A1" and ShikuchosonCode
            ''' "13101", a call with ("A1", "13101") forwards both values to FindRow in the key's
            ''' order.
            ''' </summary>
            Public Function FindByJimushoIDShikuchosonCode(ByVal JimushoID As String, ByVal ShikuchosonCode As String) As M_HtsZeiritsuShiChosonRow
                Return Me.FindRow(JimushoID, ShikuchosonCode)
            End Function

        End Class

        Public Class M_HtsZeiritsuShiChosonRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend, because rows must come from the table's DataRowBuilder. Outside this
            ''' assembly they are made through NewM_HtsZeiritsuShiChosonRow.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Key column: reads go through NStr, and writes store the given String unchanged.
            ''' </summary>
            Public Property JimushoID() As String
                Get
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            Public Property ShikuchosonCode() As String
                Get
                    Return NStr(Me("ShikuchosonCode"))
                End Get
                Set(ByVal value As String)
                    Me("ShikuchosonCode") = value
                End Set
            End Property

            ''' <summary>
            ''' Tests the stored cell for DBNull, which the NStr-based getter does not reveal
            ''' directly.
            ''' </summary>
            Public Function IsShikuchosonCodeNull() As Boolean
                Return Me.IsNull("ShikuchosonCode")
            End Function

            ''' <summary>
            ''' Writes DBNull.Value, so IsShikuchosonCodeNull returns True afterwards.
            ''' </summary>
            Public Sub SetShikuchosonCodeNull()
                Me("ShikuchosonCode") = Global.System.Convert.DBNull
            End Sub

            Public Property TodofukenName() As String
                Get
                    Return NStr(Me("TodofukenName"))
                End Get
                Set(ByVal value As String)
                    Me("TodofukenName") = value
                End Set
            End Property

            ''' <summary>
            ''' Tells a stored DBNull apart from the value the getter produces through NStr.
            ''' </summary>
            Public Function IsTodofukenNameNull() As Boolean
                Return Me.IsNull("TodofukenName")
            End Function

            Public Sub SetTodofukenNameNull()
                Me("TodofukenName") = Global.System.Convert.DBNull
            End Sub

            Public Property ShikuchosonName() As String
                Get
                    Return NStr(Me("ShikuchosonName"))
                End Get
                Set(ByVal value As String)
                    Me("ShikuchosonName") = value
                End Set
            End Property

            ''' <summary>
            ''' Checks ShikuchosonName for DBNull. The property's setter takes a String, so a name
            ''' is usually written through it.
            ''' </summary>
            Public Function IsShikuchosonNameNull() As Boolean
                Return Me.IsNull("ShikuchosonName")
            End Function

            Public Property HojinzeiwariFukinitsuKbn() As Boolean
                Get
                    Return NBool(Me("HojinzeiwariFukinitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("HojinzeiwariFukinitsuKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' Decimal view through NDec. Its setter only takes a Decimal, so clearing the rate to
            ''' DBNull goes through NHojinzeiwari.
            ''' </summary>
            Public Property Hojinzeiwari() As Decimal
                Get
                    Return NDec(Me("Hojinzeiwari"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Hojinzeiwari") = value
                End Set
            End Property

            ''' <summary>
            ''' Untyped view of the Hojinzeiwari cell: the getter returns DBNull unchanged, and the
            ''' setter takes DBNull.Value to empty the rate or a Decimal to store one.
            ''' </summary>
            Public Property NHojinzeiwari() As Object
                Get
                    Return Me("Hojinzeiwari")
                End Get
                Set(ByVal value As Object)
                    Me("Hojinzeiwari") = value
                End Set
            End Property

            ''' <summary>
            ''' Each Hojinkintowari flag is read and written on its own, so nothing here keeps a
            ''' flag consistent with the rate it sits beside.
            ''' </summary>
            Public Property Hojinkintowari1FukinitsuKbn() As Boolean
                Get
                    Return NBool(Me("Hojinkintowari1FukinitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("Hojinkintowari1FukinitsuKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' The Hojinkintowari rates have only a flag property and this Decimal view. To store
            ''' or test DBNull in one, use the row indexer with the column name, for example
            ''' IsNull("Hojinkintowari1").
            ''' </summary>
            Public Property Hojinkintowari1() As Decimal
                Get
                    Return NDec(Me("Hojinkintowari1"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Hojinkintowari1") = value
                End Set
            End Property

            Public Property Hojinkintowari2FukinitsuKbn() As Boolean
                Get
                    Return NBool(Me("Hojinkintowari2FukinitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("Hojinkintowari2FukinitsuKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' Pairs 2 to 9 repeat the shape of pair 1, each bound to its own column by name; a
            ''' renamed column must be renamed in both its table definition and its property.
            ''' </summary>
            Public Property Hojinkintowari2() As Decimal
                Get
                    Return NDec(Me("Hojinkintowari2"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Hojinkintowari2") = value
                End Set
            End Property

            Public Property Hojinkintowari3FukinitsuKbn() As Boolean
                Get
                    Return NBool(Me("Hojinkintowari3FukinitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("Hojinkintowari3FukinitsuKbn") = value
                End Set
            End Property

            Public Property Hojinkintowari3() As Decimal
                Get
                    Return NDec(Me("Hojinkintowari3"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Hojinkintowari3") = value
                End Set
            End Property

            Public Property Hojinkintowari4FukinitsuKbn() As Boolean
                Get
                    Return NBool(Me("Hojinkintowari4FukinitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("Hojinkintowari4FukinitsuKbn") = value
                End Set
            End Property

            Public Property Hojinkintowari4() As Decimal
                Get
                    Return NDec(Me("Hojinkintowari4"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Hojinkintowari4") = value
                End Set
            End Property

            Public Property Hojinkintowari5FukinitsuKbn() As Boolean
                Get
                    Return NBool(Me("Hojinkintowari5FukinitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("Hojinkintowari5FukinitsuKbn") = value
                End Set
            End Property

            Public Property Hojinkintowari5() As Decimal
                Get
                    Return NDec(Me("Hojinkintowari5"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Hojinkintowari5") = value
                End Set
            End Property

            Public Property Hojinkintowari6FukinitsuKbn() As Boolean
                Get
                    Return NBool(Me("Hojinkintowari6FukinitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("Hojinkintowari6FukinitsuKbn") = value
                End Set
            End Property

            Public Property Hojinkintowari6() As Decimal
                Get
                    Return NDec(Me("Hojinkintowari6"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Hojinkintowari6") = value
                End Set
            End Property

            Public Property Hojinkintowari7FukinitsuKbn() As Boolean
                Get
                    Return NBool(Me("Hojinkintowari7FukinitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("Hojinkintowari7FukinitsuKbn") = value
                End Set
            End Property

            Public Property Hojinkintowari7() As Decimal
                Get
                    Return NDec(Me("Hojinkintowari7"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Hojinkintowari7") = value
                End Set
            End Property

            Public Property Hojinkintowari8FukinitsuKbn() As Boolean
                Get
                    Return NBool(Me("Hojinkintowari8FukinitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("Hojinkintowari8FukinitsuKbn") = value
                End Set
            End Property

            Public Property Hojinkintowari8() As Decimal
                Get
                    Return NDec(Me("Hojinkintowari8"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Hojinkintowari8") = value
                End Set
            End Property

            Public Property Hojinkintowari9FukinitsuKbn() As Boolean
                Get
                    Return NBool(Me("Hojinkintowari9FukinitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("Hojinkintowari9FukinitsuKbn") = value
                End Set
            End Property

            Public Property Hojinkintowari9() As Decimal
                Get
                    Return NDec(Me("Hojinkintowari9"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Hojinkintowari9") = value
                End Set
            End Property

            ''' <summary>
            ''' Cast directly from the cell, so reading this on a new row throws
            ''' InvalidCastException until a date has been assigned.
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
            ''' Same requirement as FromTekiyokikan: the cell must hold a date before the getter
            ''' runs.
            ''' </summary>
            Public Property ToTekiyokikan() As Date
                Get
                    Return CType(Me("ToTekiyokikan"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("ToTekiyokikan") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' CType throws InvalidCastException on a DBNull cell, so check
                    ' IsRowVersionNull first.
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
                    ' Read through NStr; IsLastUpdateUserIDNull shows whether DBNull is actually
                    ' stored.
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
                    ' Direct cast, so guard reads with IsLastUpdateTimeNull, since DBNull makes
                    ' CType throw.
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
                ' After clearing, LastUpdateTime cannot be read until a date is stored again.
                Me("LastUpdateTime") = Global.System.Convert.DBNull
            End Sub

        End Class

    End Class

End Namespace
