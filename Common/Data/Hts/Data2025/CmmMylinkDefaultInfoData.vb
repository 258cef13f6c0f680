Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmMylinkDefaultInfo, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmMylinkDefaultInfoData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Attaches the one table at construction so the property below finds it.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmMylinkDefaultInfoData")
            Me.Tables.Add(New M_CmmMylinkDefaultInfoDataTable())
        End Sub

        ''' <summary>
        ''' Returns Nothing if no table in Tables carries this exact name.
        ''' </summary>
        Public ReadOnly Property M_CmmMylinkDefaultInfo() As M_CmmMylinkDefaultInfoDataTable
            Get
                Return CType(Me.Tables("M_CmmMylinkDefaultInfo"), M_CmmMylinkDefaultInfoDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_CmmMylinkDefaultInfoDataTable
            Inherits TypedDataTable(Of M_CmmMylinkDefaultInfoRow)

            ''' <summary>
            ''' Adds six columns: M_CmmMylink without JimushoID and UserID. A row here carries only
            ''' Renban, title, address and the update columns. No key is set, and every column
            ''' starts as DBNull.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_CmmMylinkDefaultInfo")
                Me.Columns.Add("Renban", GetType(Integer))
                Me.Columns.Add("MylinkTitle", GetType(String))
                Me.Columns.Add("MylinkHomeAddress", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' Returns a detached, all-DBNull row that is outside the table until it is added.
            ''' </summary>
            Public Function NewM_CmmMylinkDefaultInfoRow() As M_CmmMylinkDefaultInfoRow
                Return CType(Me.NewRow(), M_CmmMylinkDefaultInfoRow)
            End Function

            ''' <summary>
            ''' The row is added in the Added state. Adding a row that already belongs to a table
            ''' throws ArgumentException.
            ''' </summary>
            Public Sub AddM_CmmMylinkDefaultInfoRow(ByVal row As M_CmmMylinkDefaultInfoRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_CmmMylinkDefaultInfoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend, so rows are obtained from the table's NewRow and not constructed directly
            ''' outside this assembly.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Read through NInt, not with a direct cast.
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
            ''' A direct cast, so a row whose RowVersion is still DBNull throws InvalidCastException
            ''' here.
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
            ''' No null check before the cast, so LastUpdateTime must be assigned before it is read.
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
