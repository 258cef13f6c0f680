Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmShakaihokenJimusho, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmShakaihokenJimushoData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' The constructor adds the set's one table straight away, so the M_CmmShakaihokenJimusho
        ''' property can find it by name as soon as the set exists.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmShakaihokenJimushoData")
            Me.Tables.Add(New M_CmmShakaihokenJimushoDataTable())
        End Sub

        ''' <summary>
        ''' The table is looked up by name on every call. The key must stay equal to the name the
        ''' table constructor passes to its base; otherwise the indexer returns Nothing and so does
        ''' this property.
        ''' </summary>
        Public ReadOnly Property M_CmmShakaihokenJimusho() As M_CmmShakaihokenJimushoDataTable
            Get
                Return CType(Me.Tables("M_CmmShakaihokenJimusho"), M_CmmShakaihokenJimushoDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_CmmShakaihokenJimushoDataTable
            Inherits TypedDataTable(Of M_CmmShakaihokenJimushoRow)

            ''' <summary>
            ''' The schema is fixed here. Each row property reaches its column by name, so if a
            ''' column is renamed here without renaming the property, that property throws
            ''' ArgumentException at run time instead of failing to compile.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_CmmShakaihokenJimusho")
                Me.Columns.Add("Todofuken", GetType(String))
                Me.Columns.Add("ShakaiHokenJimushoName", GetType(String))
                Me.Columns.Add("ShakaiHokenJimushoCode", GetType(String))
                Me.Columns.Add("ZipCode", GetType(String))
                Me.Columns.Add("Address", GetType(String))
                Me.Columns.Add("Tel", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' NewRow hands back a detached row with this schema. It stays out of Rows until
            ''' AddM_CmmShakaihokenJimushoRow is called, so set its fields in between. The cast
            ''' throws InvalidCastException unless the base table builds M_CmmShakaihokenJimushoRow
            ''' objects.
            ''' </summary>
            Public Function NewM_CmmShakaihokenJimushoRow() As M_CmmShakaihokenJimushoRow
                Return CType(Me.NewRow(), M_CmmShakaihokenJimushoRow)
            End Function

            ''' <summary>
            ''' Rows.Add throws ArgumentException when the row already belongs to a table. Unlike
            ''' M_CmmShikuchosonCode, this constructor sets no primary key, so two rows with the
            ''' same values are both taken.
            ''' </summary>
            Public Sub AddM_CmmShakaihokenJimushoRow(ByVal row As M_CmmShakaihokenJimushoRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_CmmShakaihokenJimushoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend keeps other assemblies from building rows themselves; a DataRowBuilder only
            ''' comes from the table, so rows are made through NewM_CmmShakaihokenJimushoRow.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Each string getter passes the raw cell through NStr, so what a caller gets for a
            ''' DBNull cell depends on that helper, not on the column.
            ''' </summary>
            Public Property Todofuken() As String
                Get
                    Return NStr(Me("Todofuken"))
                End Get
                Set(ByVal value As String)
                    Me("Todofuken") = value
                End Set
            End Property

            Public Property ShakaiHokenJimushoName() As String
                Get
                    Return NStr(Me("ShakaiHokenJimushoName"))
                End Get
                Set(ByVal value As String)
                    Me("ShakaiHokenJimushoName") = value
                End Set
            End Property

            Public Property ShakaiHokenJimushoCode() As String
                Get
                    Return NStr(Me("ShakaiHokenJimushoCode"))
                End Get
                Set(ByVal value As String)
                    Me("ShakaiHokenJimushoCode") = value
                End Set
            End Property

            Public Property ZipCode() As String
                Get
                    Return NStr(Me("ZipCode"))
                End Get
                Set(ByVal value As String)
                    Me("ZipCode") = value
                End Set
            End Property

            Public Property Address() As String
                Get
                    Return NStr(Me("Address"))
                End Get
                Set(ByVal value As String)
                    Me("Address") = value
                End Set
            End Property

            Public Property Tel() As String
                Get
                    Return NStr(Me("Tel"))
                End Get
                Set(ByVal value As String)
                    Me("Tel") = value
                End Set
            End Property

            ''' <summary>
            ''' The getter casts straight to Byte(). On a row whose RowVersion was never filled, the
            ''' cell holds DBNull and the cast throws InvalidCastException, so test
            ''' IsNull("RowVersion") first on new rows.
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
                    Return NStr(Me("LastUpdateUserID"))
                End Get
                Set(ByVal value As String)
                    Me("LastUpdateUserID") = value
                End Set
            End Property

            ''' <summary>
            ''' No helper sits in this getter as it does for the strings, so reading a DBNull
            ''' LastUpdateTime throws InvalidCastException.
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
