Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmMylink, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmMylinkData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the set with its single table already added, and names the set through the base
        ''' constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmMylinkData")
            Me.Tables.Add(New M_CmmMylinkDataTable())
        End Sub

        ''' <summary>
        ''' The lookup by name relies on this literal matching the name the table constructor gives
        ''' its base. A mismatch makes the property return Nothing.
        ''' </summary>
        Public ReadOnly Property M_CmmMylink() As M_CmmMylinkDataTable
            Get
                Return CType(Me.Tables("M_CmmMylink"), M_CmmMylinkDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_CmmMylinkDataTable
            Inherits TypedDataTable(Of M_CmmMylinkRow)

            ''' <summary>
            ''' Adds eight columns with no primary key, so two rows with the same JimushoID, UserID
            ''' and Renban are accepted. Each column starts as DBNull.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_CmmMylink")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("UserID", GetType(String))
                ' Renban is the only Integer column, and its getter reads it through NInt.
                Me.Columns.Add("Renban", GetType(Integer))
                Me.Columns.Add("MylinkTitle", GetType(String))
                Me.Columns.Add("MylinkHomeAddress", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' The new row is detached and all DBNull until AddM_CmmMylinkRow is called.
            ''' </summary>
            Public Function NewM_CmmMylinkRow() As M_CmmMylinkRow
                Return CType(Me.NewRow(), M_CmmMylinkRow)
            End Function

            ''' <summary>
            ''' Rows.Add marks the row Added and throws ArgumentException for a row already in a
            ''' table.
            ''' </summary>
            Public Sub AddM_CmmMylinkRow(ByVal row As M_CmmMylinkRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_CmmMylinkRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend constructor. Rows reach outside code only through the table's NewRow.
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

            Public Property UserID() As String
                Get
                    Return NStr(Me("UserID"))
                End Get
                Set(ByVal value As String)
                    Me("UserID") = value
                End Set
            End Property

            ''' <summary>
            ''' Reads through NInt. The setter boxes the Integer into the cell.
            ''' </summary>
            Public Property Renban() As Integer
                Get
                    Return NInt(Me("Renban"))
                End Get
                Set(ByVal value As Integer)
                    Me("Renban") = value
                End Set
            End Property

            Public Property MylinkTitle() As String
                Get
                    Return NStr(Me("MylinkTitle"))
                End Get
                Set(ByVal value As String)
                    Me("MylinkTitle") = value
                End Set
            End Property

            Public Property MylinkHomeAddress() As String
                Get
                    Return NStr(Me("MylinkHomeAddress"))
                End Get
                Set(ByVal value As String)
                    Me("MylinkHomeAddress") = value
                End Set
            End Property

            ''' <summary>
            ''' Cast straight to Byte() with no null check, so an unassigned RowVersion throws
            ''' InvalidCastException.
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
            ''' Cast straight to Date, so DBNull here throws InvalidCastException. Test
            ''' IsNull("LastUpdateTime") before reading.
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
