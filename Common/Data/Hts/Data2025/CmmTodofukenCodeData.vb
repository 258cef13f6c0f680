Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmTodofukenCode, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmTodofukenCodeData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' The constructor adds the one table, so the M_CmmTodofukenCode property finds it by name
        ''' as soon as the set exists.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmTodofukenCodeData")
            Me.Tables.Add(New M_CmmTodofukenCodeDataTable())
        End Sub

        ''' <summary>
        ''' The name looked up here must match the one passed to the table's base; a mismatch makes
        ''' the property return Nothing.
        ''' </summary>
        Public ReadOnly Property M_CmmTodofukenCode() As M_CmmTodofukenCodeDataTable
            Get
                Return CType(Me.Tables("M_CmmTodofukenCode"), M_CmmTodofukenCodeDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_CmmTodofukenCodeDataTable
            Inherits TypedDataTable(Of M_CmmTodofukenCodeRow)

            Public Sub New()
                MyBase.New("M_CmmTodofukenCode")
                Me.Columns.Add("TodofukenCode", GetType(String))
                Me.Columns.Add("TodofukenName", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' The row is detached until AddM_CmmTodofukenCodeRow is called. The cast throws
            ''' InvalidCastException unless the base table builds M_CmmTodofukenCodeRow objects.
            ''' </summary>
            Public Function NewM_CmmTodofukenCodeRow() As M_CmmTodofukenCodeRow
                Return CType(Me.NewRow(), M_CmmTodofukenCodeRow)
            End Function

            ''' <summary>
            ''' Rows.Add throws ArgumentException when the row is already in a table.
            ''' </summary>
            Public Sub AddM_CmmTodofukenCodeRow(ByVal row As M_CmmTodofukenCodeRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_CmmTodofukenCodeRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend keeps outside code from building rows, so rows come only from
            ''' NewM_CmmTodofukenCodeRow.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' The string value goes through NStr, so what a DBNull cell yields is up to that
            ''' helper.
            ''' </summary>
            Public Property TodofukenCode() As String
                Get
                    Return NStr(Me("TodofukenCode"))
                End Get
                Set(ByVal value As String)
                    Me("TodofukenCode") = value
                End Set
            End Property

            Public Property TodofukenName() As String
                Get
                    Return NStr(Me("TodofukenName"))
                End Get
                Set(ByVal value As String)
                    Me("TodofukenName") = value
                End Set
            End Property

            ''' <summary>
            ''' A row that has no RowVersion yet makes this Byte() cast throw InvalidCastException.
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
            ''' Reading LastUpdateTime on a row where it is DBNull throws InvalidCastException,
            ''' because no helper wraps the cast.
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
