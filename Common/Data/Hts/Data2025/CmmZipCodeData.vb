Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmZipCode, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmZipCodeData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the DataSet with its name and one M_CmmZipCode table, ready for the typed
        ''' property below.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmZipCodeData")
            Me.Tables.Add(New M_CmmZipCodeDataTable())
        End Sub

        Public ReadOnly Property M_CmmZipCode() As M_CmmZipCodeDataTable
            Get
                ' Finds the table by its name string. A mismatch with the table constructor's name
                ' makes this return Nothing.
                Return CType(Me.Tables("M_CmmZipCode"), M_CmmZipCodeDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_CmmZipCodeDataTable
            Inherits TypedDataTable(Of M_CmmZipCodeRow)

            ''' <summary>
            ''' Ten columns are added, and no key is declared. Renban is an ordinary Integer column
            ''' here, and the table offers no Find method.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_CmmZipCode")
                Me.Columns.Add("Renban", GetType(Integer))
                Me.Columns.Add("ZipCode", GetType(String))
                Me.Columns.Add("Todofuken", GetType(String))
                Me.Columns.Add("FuriganaAddress", GetType(String))
                Me.Columns.Add("Tel", GetType(String))
                Me.Columns.Add("AddressCode", GetType(String))
                Me.Columns.Add("Address", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            Public Function NewM_CmmZipCodeRow() As M_CmmZipCodeRow
                ' The typed cast needs the base table to build M_CmmZipCodeRow objects. The row is
                ' detached until it is added.
                Return CType(Me.NewRow(), M_CmmZipCodeRow)
            End Function

            Public Sub AddM_CmmZipCodeRow(ByVal row As M_CmmZipCodeRow)
                ' Throws ArgumentException if the row is already in a table.
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_CmmZipCodeRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend keeps construction inside the assembly. Use NewM_CmmZipCodeRow to get a row.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property Renban() As Integer
                Get
                    ' Renban reads through NInt. The String columns below read through NStr.
                    Return NInt(Me("Renban"))
                End Get
                Set(ByVal value As Integer)
                    Me("Renban") = value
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

            Public Property Todofuken() As String
                Get
                    Return NStr(Me("Todofuken"))
                End Get
                Set(ByVal value As String)
                    Me("Todofuken") = value
                End Set
            End Property

            Public Property FuriganaAddress() As String
                Get
                    Return NStr(Me("FuriganaAddress"))
                End Get
                Set(ByVal value As String)
                    Me("FuriganaAddress") = value
                End Set
            End Property

            Public Property Tel() As String
                Get
                    ' Tel and NTel both read and write the same "Tel" cell. A change through
                    ' either one shows up in the other.
                    Return NStr(Me("Tel"))
                End Get
                Set(ByVal value As String)
                    Me("Tel") = value
                End Set
            End Property

            Public Property NTel() As Object
                Get
                    ' Returns the raw cell without NStr, so the caller sees DBNull.Value exactly
                    ' as stored and can tell an unset Tel apart from whatever the Tel getter
                    ' returns.
                    Return Me("Tel")
                End Get
                Set(ByVal value As Object)
                    ' Takes an Object, so a caller can write DBNull.Value back into Tel, which the
                    ' String setter's signature does not take.
                    Me("Tel") = value
                End Set
            End Property

            Public Property AddressCode() As String
                Get
                    Return NStr(Me("AddressCode"))
                End Get
                Set(ByVal value As String)
                    Me("AddressCode") = value
                End Set
            End Property

            Public Property Address() As String
                Get
                    ' Address, like Tel, has both a String property and an Object property over
                    ' the one cell.
                    Return NStr(Me("Address"))
                End Get
                Set(ByVal value As String)
                    Me("Address") = value
                End Set
            End Property

            Public Property NAddress() As Object
                Get
                    ' Gives the stored cell value untouched, DBNull included, for callers that
                    ' must check for a missing address themselves.
                    Return Me("Address")
                End Get
                Set(ByVal value As Object)
                    ' Writes any Object, including DBNull.Value, into the "Address" cell. The
                    ' DataColumn still enforces its String type.
                    Me("Address") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' The cast throws InvalidCastException while RowVersion is DBNull. Unlike Tel
                    ' and Address, this column has no raw Object property, so use IsNull first.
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

            Public Property LastUpdateTime() As Date
                Get
                    ' LastUpdateTime is cast directly to Date, so it throws on DBNull, and it has
                    ' no Object property either.
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
