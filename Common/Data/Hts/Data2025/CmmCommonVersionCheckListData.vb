Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmCommonVersionCheckList, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmCommonVersionCheckListData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the set and adds its single table, which the property below finds by name.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmCommonVersionCheckListData")
            Me.Tables.Add(New M_CmmCommonVersionCheckListDataTable())
        End Sub

        Public ReadOnly Property M_CmmCommonVersionCheckList() As M_CmmCommonVersionCheckListDataTable
            Get
                ' Returns Nothing instead of throwing if this name and the one passed in the table
                ' constructor ever differ.
                Return CType(Me.Tables("M_CmmCommonVersionCheckList"), M_CmmCommonVersionCheckListDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_CmmCommonVersionCheckListDataTable
            Inherits TypedDataTable(Of M_CmmCommonVersionCheckListRow)

            ''' <summary>
            ''' Declares eight columns and no key. Two rows with the same JimushoID, SubSystemID and
            ''' TargetAssemblyFileName are therefore both kept.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_CmmCommonVersionCheckList")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("SubSystemID", GetType(String))
                Me.Columns.Add("TargetAssemblyFileName", GetType(String))
                Me.Columns.Add("TargetAssemblyDisplayName", GetType(String))
                ' SortNumber is text, so a sort on this column orders by characters. For example,
                ' "10" comes before "9" unless the values share a fixed width, such as "09" and
                ' "10".
                Me.Columns.Add("SortNumber", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            Public Function NewM_CmmCommonVersionCheckListRow() As M_CmmCommonVersionCheckListRow
                ' The cast throws InvalidCastException unless the base table builds rows of this
                ' type. The new row stays detached until AddM_CmmCommonVersionCheckListRow.
                Return CType(Me.NewRow(), M_CmmCommonVersionCheckListRow)
            End Function

            Public Sub AddM_CmmCommonVersionCheckListRow(ByVal row As M_CmmCommonVersionCheckListRow)
                ' DataRowCollection.Add throws ArgumentException for a row that is already in this
                ' table or another one.
                Me.Rows.Add(row)
            End Sub

        End Class

        ''' <summary>
        ''' Row type with typed properties over the columns above. Each property indexes by the
        ''' column name string, so a misspelled name throws ArgumentException on access.
        ''' </summary>
        Public Class M_CmmCommonVersionCheckListRow
            Inherits Global.System.Data.DataRow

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

            Public Property SubSystemID() As String
                Get
                    Return NStr(Me("SubSystemID"))
                End Get
                Set(ByVal value As String)
                    Me("SubSystemID") = value
                End Set
            End Property

            Public Property TargetAssemblyFileName() As String
                Get
                    Return NStr(Me("TargetAssemblyFileName"))
                End Get
                Set(ByVal value As String)
                    Me("TargetAssemblyFileName") = value
                End Set
            End Property

            Public Property TargetAssemblyDisplayName() As String
                Get
                    Return NStr(Me("TargetAssemblyDisplayName"))
                End Get
                Set(ByVal value As String)
                    Me("TargetAssemblyDisplayName") = value
                End Set
            End Property

            Public Property SortNumber() As String
                Get
                    ' Returned as text through NStr. A caller that wants numeric order must
                    ' convert the value itself.
                    Return NStr(Me("SortNumber"))
                End Get
                Set(ByVal value As String)
                    Me("SortNumber") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' CType from DBNull to Byte() throws InvalidCastException, so RowVersion must
                    ' be set before it is read.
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
                    ' Reading an unset LastUpdateTime throws InvalidCastException. Assigning
                    ' Nothing to the setter stores Date.MinValue, not DBNull.
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
