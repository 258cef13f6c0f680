Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmTodofukenZeiJimusho, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmTodofukenZeiJimushoData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' The constructor registers the set's one table, so the M_CmmTodofukenZeiJimusho property
        ''' can find it by name right away.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmTodofukenZeiJimushoData")
            Me.Tables.Add(New M_CmmTodofukenZeiJimushoDataTable())
        End Sub

        ''' <summary>
        ''' The table is fetched by name each time. If the string differs from the name the table
        ''' constructor passes to its base, the collection yields Nothing and so does this property.
        ''' </summary>
        Public ReadOnly Property M_CmmTodofukenZeiJimusho() As M_CmmTodofukenZeiJimushoDataTable
            Get
                Return CType(Me.Tables("M_CmmTodofukenZeiJimusho"), M_CmmTodofukenZeiJimushoDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_CmmTodofukenZeiJimushoDataTable
            Inherits TypedDataTable(Of M_CmmTodofukenZeiJimushoRow)

            ''' <summary>
            ''' Tel comes before Address here, the reverse of the sibling tables. That order matters
            ''' only for positional access such as ItemArray; the named properties are unaffected.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_CmmTodofukenZeiJimusho")
                Me.Columns.Add("Todofuken", GetType(String))
                Me.Columns.Add("ToriatsukaiShichoName", GetType(String))
                Me.Columns.Add("ToriatsukaiShichoCode", GetType(String))
                Me.Columns.Add("ZipCode", GetType(String))
                Me.Columns.Add("Tel", GetType(String))
                Me.Columns.Add("Address", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' NewRow returns a detached row with this schema; it joins Rows only through
            ''' AddM_CmmTodofukenZeiJimushoRow. The cast throws InvalidCastException unless the base
            ''' table builds M_CmmTodofukenZeiJimushoRow objects.
            ''' </summary>
            Public Function NewM_CmmTodofukenZeiJimushoRow() As M_CmmTodofukenZeiJimushoRow
                Return CType(Me.NewRow(), M_CmmTodofukenZeiJimushoRow)
            End Function

            ''' <summary>
            ''' Rows.Add throws ArgumentException for a row that already belongs to a table. No key
            ''' is set in this constructor, so rows with equal values are not rejected here.
            ''' </summary>
            Public Sub AddM_CmmTodofukenZeiJimushoRow(ByVal row As M_CmmTodofukenZeiJimushoRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_CmmTodofukenZeiJimushoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Callers outside the assembly cannot call this constructor, and a DataRowBuilder only
            ''' comes from the table, so rows are made through NewM_CmmTodofukenZeiJimushoRow.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Every string getter passes the cell through NStr, so what callers see for a DBNull
            ''' value is decided by that helper.
            ''' </summary>
            Public Property Todofuken() As String
                Get
                    Return NStr(Me("Todofuken"))
                End Get
                Set(ByVal value As String)
                    Me("Todofuken") = value
                End Set
            End Property

            Public Property ToriatsukaiShichoName() As String
                Get
                    Return NStr(Me("ToriatsukaiShichoName"))
                End Get
                Set(ByVal value As String)
                    Me("ToriatsukaiShichoName") = value
                End Set
            End Property

            ''' <summary>
            ''' The getter and setter both use the literal column name, so it must stay the same as
            ''' the Columns.Add call above.
            ''' </summary>
            Public Property ToriatsukaiShichoCode() As String
                Get
                    Return NStr(Me("ToriatsukaiShichoCode"))
                End Get
                Set(ByVal value As String)
                    Me("ToriatsukaiShichoCode") = value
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

            Public Property Tel() As String
                Get
                    Return NStr(Me("Tel"))
                End Get
                Set(ByVal value As String)
                    Me("Tel") = value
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

            ''' <summary>
            ''' The Byte() cast has no null handling. A new row holds DBNull here until RowVersion
            ''' is set, and reading it throws InvalidCastException.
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
            ''' LastUpdateTime is cast straight to Date, so reading it before it is set throws
            ''' InvalidCastException. The setter cannot store DBNull.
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
