Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsChihoOutputSettei, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsChihoOutputSetteiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Builds the set with its single table already attached, so the typed property can return
        ''' it at once without any creation step.
        ''' </summary>
        Public Sub New()
            ' This string becomes DataSetName, the root element name ADO.NET uses when the set is
            ' written to or read from XML.
            MyBase.New("HtsChihoOutputSetteiData")
            Me.Tables.Add(New M_HtsChihoOutputSetteiDataTable())
        End Sub

        Public ReadOnly Property M_HtsChihoOutputSettei() As M_HtsChihoOutputSetteiDataTable
            Get
                ' The lookup string must match the name the table passes to its base constructor;
                ' on a mismatch Tables returns Nothing, and so does this property.
                Return CType(Me.Tables("M_HtsChihoOutputSettei"), M_HtsChihoOutputSetteiDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsChihoOutputSetteiDataTable
            Inherits TypedDataTable(Of M_HtsChihoOutputSetteiRow)

            ''' <summary>
            ''' Declares fifteen columns, and their ordinals follow this list: MeisaiID sits at 2
            ''' even though it is last in the key, and RowVersion is at 14. Code reading ItemArray
            ''' or indexing columns by number depends on this order.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsChihoOutputSettei")
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("GroupCode", GetType(String))
                Me.Columns.Add("TodofukenCode", GetType(String))
                Me.Columns.Add("ShikuchosonCode", GetType(String))
                Me.Columns.Add("TeishutsuBusu", GetType(Decimal))
                Me.Columns.Add("HikaeBusu", GetType(Decimal))
                Me.Columns.Add("JimushoHikaeBusu", GetType(Decimal))
                Me.Columns.Add("JumenBusu", GetType(Decimal))
                Me.Columns.Add("Etc1Busu", GetType(Decimal))
                Me.Columns.Add("Etc2Busu", GetType(Decimal))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                ' The True argument makes JimushoID, NaibuID and MeisaiID the primary key, so
                ' those columns reject DBNull and each triple may occur once. Rows.Find takes the
                ' values in key order, not column order: pass JimushoID, then NaibuID, then
                ' MeisaiID, even though MeisaiID is declared first among the three.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("MeisaiID")}, True))
            End Sub

            ''' <summary>
            ''' The row constructor is Friend and needs the DataRowBuilder that NewRow provides, so
            ''' new rows come from here. The result is detached, with every column DBNull until set.
            ''' </summary>
            Public Function NewM_HtsChihoOutputSetteiRow() As M_HtsChihoOutputSetteiRow
                Return CType(Me.NewRow(), M_HtsChihoOutputSetteiRow)
            End Function

            ''' <summary>
            ''' Attaching runs the key check, so the three key columns must be filled first. A
            ''' duplicate or DBNull key raises an exception, and the row is not added.
            ''' </summary>
            Public Sub AddM_HtsChihoOutputSetteiRow(ByVal row As M_HtsChihoOutputSetteiRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Remove detaches the row at once, which in ADO.NET equals Delete followed by
            ''' AcceptChanges. No Deleted row remains, so a DataAdapter update of this table issues
            ''' no delete for it. To have a deletion sent, call Delete on the row instead.
            ''' </summary>
            Public Sub RemoveM_HtsChihoOutputSetteiRow(ByVal row As M_HtsChihoOutputSetteiRow)
                Me.Rows.Remove(row)
            End Sub

        End Class

        ''' <summary>
        ''' Each property maps to the column of the same name through the DataRow indexer. A setter
        ''' on an attached, Unchanged row moves its RowState to Modified.
        ''' </summary>
        Public Class M_HtsChihoOutputSetteiRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Because this constructor is Friend, code outside the assembly can get rows only from
            ''' NewM_HtsChihoOutputSetteiRow or by reading them out of the table.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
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
                    ' CType of DBNull to Date throws InvalidCastException, so a row whose time was
                    ' never set has to be checked with IsLastUpdateTimeNull before this getter is
                    ' used.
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

            Public Property MeisaiID() As Integer
                Get
                    Return NInt(Me("MeisaiID"))
                End Get
                Set(ByVal value As Integer)
                    Me("MeisaiID") = value
                End Set
            End Property

            ''' <summary>
            ''' Key column: on an attached row, a value that duplicates another row's key triple
            ''' throws ConstraintException, unless the row is inside BeginEdit, where the check is
            ''' deferred to EndEdit.
            ''' </summary>
            Public Property JimushoID() As String
                Get
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            Public Property NaibuID() As Integer
                Get
                    Return NInt(Me("NaibuID"))
                End Get
                Set(ByVal value As Integer)
                    Me("NaibuID") = value
                End Set
            End Property

            ''' <summary>
            ''' GroupCode has no IsNull or SetNull pair. Where DBNull matters, use the row's own
            ''' IsNull and assign DBNull through the indexer.
            ''' </summary>
            Public Property GroupCode() As String
                Get
                    Return NStr(Me("GroupCode"))
                End Get
                Set(ByVal value As String)
                    Me("GroupCode") = value
                End Set
            End Property

            Public Property TodofukenCode() As String
                Get
                    Return NStr(Me("TodofukenCode"))
                End Get
                Set(ByVal value As String)
                    Me("TodofukenCode") = value
                End Set
            End Property

            Public Function IsTodofukenCodeNull() As Boolean
                Return Me.IsNull("TodofukenCode")
            End Function

            Public Sub SetTodofukenCodeNull()
                Me("TodofukenCode") = Global.System.Convert.DBNull
            End Sub

            Public Property ShikuchosonCode() As String
                Get
                    Return NStr(Me("ShikuchosonCode"))
                End Get
                Set(ByVal value As String)
                    Me("ShikuchosonCode") = value
                End Set
            End Property

            Public Function IsShikuchosonCodeNull() As Boolean
                Return Me.IsNull("ShikuchosonCode")
            End Function

            Public Sub SetShikuchosonCodeNull()
                Me("ShikuchosonCode") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' None of the six Busu Decimal columns, TeishutsuBusu through Etc2Busu, offers an
            ''' IsNull or SetNull method. A cell left DBNull can only be told apart through the
            ''' DataRow's IsNull.
            ''' </summary>
            Public Property TeishutsuBusu() As Decimal
                Get
                    Return NDec(Me("TeishutsuBusu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("TeishutsuBusu") = value
                End Set
            End Property

            Public Property HikaeBusu() As Decimal
                Get
                    Return NDec(Me("HikaeBusu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("HikaeBusu") = value
                End Set
            End Property

            Public Property JimushoHikaeBusu() As Decimal
                Get
                    Return NDec(Me("JimushoHikaeBusu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JimushoHikaeBusu") = value
                End Set
            End Property

            Public Property JumenBusu() As Decimal
                Get
                    Return NDec(Me("JumenBusu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JumenBusu") = value
                End Set
            End Property

            Public Property Etc1Busu() As Decimal
                Get
                    Return NDec(Me("Etc1Busu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Etc1Busu") = value
                End Set
            End Property

            Public Property Etc2Busu() As Decimal
                Get
                    Return NDec(Me("Etc2Busu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Etc2Busu") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' A new row holds DBNull here, and this cast then throws InvalidCastException,
                    ' so check IsRowVersionNull first.
                    Return CType(Me("RowVersion"), Byte())
                End Get
                Set(ByVal value As Byte())
                    Me("RowVersion") = value
                End Set
            End Property

            Public Function IsRowVersionNull() As Boolean
                Return Me.IsNull("RowVersion")
            End Function

            ''' <summary>
            ''' Once cleared, IsRowVersionNull returns True and the getter throws until an array is
            ''' assigned again.
            ''' </summary>
            Public Sub SetRowVersionNull()
                Me("RowVersion") = Global.System.Convert.DBNull
            End Sub

        End Class

    End Class

End Namespace
