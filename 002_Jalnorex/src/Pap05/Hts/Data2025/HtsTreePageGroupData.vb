Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsTreePageGroup, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsTreePageGroupData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the set with a single table that carries its own columns and key.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsTreePageGroupData")
            Me.Tables.Add(New M_HtsTreePageGroupDataTable())
        End Sub

        Public ReadOnly Property M_HtsTreePageGroup() As M_HtsTreePageGroupDataTable
            Get
                ' Returns Nothing if no table named M_HtsTreePageGroup is present, so this name
                ' must stay in step with the table constructor.
                Return CType(Me.Tables("M_HtsTreePageGroup"), M_HtsTreePageGroupDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsTreePageGroupDataTable
            Inherits TypedDataTable(Of M_HtsTreePageGroupRow)

            ''' <summary>
            ''' Declares eight columns in a fixed order. For example, GroupName is ordinal 2, which
            ''' matters to any code that uses ordinals or ItemArray.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsTreePageGroup")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("GroupName", GetType(String))
                Me.Columns.Add("BeppyoName", GetType(String))
                Me.Columns.Add("TreeBeppyoName", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' True marks (JimushoID, MeisaiID) as the primary key. Unlike the other sets,
                ' NaibuID is not part of it, so two rows with the same JimushoID and MeisaiID are
                ' rejected on add, and neither column accepts DBNull.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("MeisaiID")}, True))
            End Sub

            Public Function NewM_HtsTreePageGroupRow() As M_HtsTreePageGroupRow
                ' The cast depends on the base table creating rows of the typed class. The new row
                ' is detached until it is added.
                Return CType(Me.NewRow(), M_HtsTreePageGroupRow)
            End Function

            Public Sub AddM_HtsTreePageGroupRow(ByVal row As M_HtsTreePageGroupRow)
                ' The primary-key constraint is enforced here, when the row joins the table.
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_HtsTreePageGroupRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Rows are created only through the table because user code cannot obtain a
            ''' DataRowBuilder.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' First key part. Changing it on an attached row re-checks the row against the primary
            ''' key.
            ''' </summary>
            Public Property JimushoID() As String
                Get
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            Public Property MeisaiID() As Integer
                Get
                    ' Second key part, read through NInt and typed Integer.
                    Return NInt(Me("MeisaiID"))
                End Get
                Set(ByVal value As Integer)
                    Me("MeisaiID") = value
                End Set
            End Property

            Public Property GroupName() As String
                Get
                    Return NStr(Me("GroupName"))
                End Get
                Set(ByVal value As String)
                    Me("GroupName") = value
                End Set
            End Property

            Public Function IsGroupNameNull() As Boolean
                Return Me.IsNull("GroupName")
            End Function

            ''' <summary>
            ''' Writes DBNull.Value, after which IsGroupNameNull returns True.
            ''' </summary>
            Public Sub SetGroupNameNull()
                Me("GroupName") = Global.System.Convert.DBNull
            End Sub

            Public Property BeppyoName() As String
                Get
                    Return NStr(Me("BeppyoName"))
                End Get
                Set(ByVal value As String)
                    Me("BeppyoName") = value
                End Set
            End Property

            Public Function IsBeppyoNameNull() As Boolean
                Return Me.IsNull("BeppyoName")
            End Function

            Public Sub SetBeppyoNameNull()
                Me("BeppyoName") = Global.System.Convert.DBNull
            End Sub

            Public Property TreeBeppyoName() As String
                Get
                    ' TreeBeppyoName is read through NStr like the other name columns.
                    Return NStr(Me("TreeBeppyoName"))
                End Get
                Set(ByVal value As String)
                    Me("TreeBeppyoName") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' Direct cast to Byte(), so check IsRowVersionNull first on rows where
                    ' RowVersion was never set.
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
                    ' Direct cast to Date, which throws on DBNull, so IsLastUpdateTimeNull must be
                    ' checked on rows that have not been stamped.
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
                Me("LastUpdateTime") = Global.System.Convert.DBNull
            End Sub

        End Class

    End Class

End Namespace
