Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmZeimusho, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmZeimushoData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Gives the DataSet its name and adds its only table, M_CmmZeimushoDataTable, so the typed
        ''' property below always has a table to return.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmZeimushoData")
            Me.Tables.Add(New M_CmmZeimushoDataTable())
        End Sub

        Public ReadOnly Property M_CmmZeimusho() As M_CmmZeimushoDataTable
            Get
                ' The lookup string must equal the name passed to MyBase.New in the table
                ' constructor, or this property returns Nothing.
                Return CType(Me.Tables("M_CmmZeimusho"), M_CmmZeimushoDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_CmmZeimushoDataTable
            Inherits TypedDataTable(Of M_CmmZeimushoRow)

            ''' <summary>
            ''' No key columns are declared, unlike the M_CmmZaimuInyoKomonsaki table, and this
            ''' table has no Find method. Rows are found by scanning, and a key constraint never
            ''' rejects a duplicate row.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_CmmZeimusho")
                Me.Columns.Add("Todofuken", GetType(String))
                Me.Columns.Add("ZeimushoName", GetType(String))
                Me.Columns.Add("ZeimushoCode", GetType(String))
                Me.Columns.Add("ZipCode", GetType(String))
                Me.Columns.Add("Tel", GetType(String))
                Me.Columns.Add("Address", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                ' The last three columns, RowVersion, LastUpdateUserID and LastUpdateTime, are the
                ' same ones the other tables in this namespace carry, and the row type reads them
                ' the same way.
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            Public Function NewM_CmmZeimushoRow() As M_CmmZeimushoRow
                ' Returns a detached row that belongs to this table. It joins Rows only when it is
                ' passed to AddM_CmmZeimushoRow.
                Return CType(Me.NewRow(), M_CmmZeimushoRow)
            End Function

            Public Sub AddM_CmmZeimushoRow(ByVal row As M_CmmZeimushoRow)
                ' Throws ArgumentException if the row already belongs to a table.
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_CmmZeimushoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend keeps row creation inside this assembly, through NewRow and the builder it
            ''' supplies.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property Todofuken() As String
                Get
                    Return NStr(Me("Todofuken"))
                End Get
                Set(ByVal value As String)
                    Me("Todofuken") = value
                End Set
            End Property

            Public Property ZeimushoName() As String
                Get
                    Return NStr(Me("ZeimushoName"))
                End Get
                Set(ByVal value As String)
                    Me("ZeimushoName") = value
                End Set
            End Property

            Public Property ZeimushoCode() As String
                Get
                    Return NStr(Me("ZeimushoCode"))
                End Get
                Set(ByVal value As String)
                    Me("ZeimushoCode") = value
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

            Public Property RowVersion() As Byte()
                Get
                    ' The Byte() cast fails with InvalidCastException on a DBNull cell. Check
                    ' IsNull first on rows that were built in code rather than loaded.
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
                    ' This getter also throws on DBNull, because CType cannot turn DBNull into a
                    ' Date.
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
