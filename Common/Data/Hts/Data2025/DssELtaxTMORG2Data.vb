Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_DssELtaxTMORG2, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class DssELtaxTMORG2Data
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Builds the set with exactly one table. The M_DssELtaxTMORG2 property below only looks
        ''' that table up and never creates it.
        ''' </summary>
        Public Sub New()
            ' The name given here becomes DataSetName, which is the root element name when the set
            ' is written as XML.
            MyBase.New("DssELtaxTMORG2Data")
            Me.Tables.Add(New M_DssELtaxTMORG2DataTable())
        End Sub

        ''' <summary>
        ''' Finds the table by the name that the table's own constructor passes to its base. If the
        ''' two names ever differ, the lookup by name finds nothing, so this property returns
        ''' Nothing rather than throwing.
        ''' </summary>
        Public ReadOnly Property M_DssELtaxTMORG2() As M_DssELtaxTMORG2DataTable
            Get
                Return CType(Me.Tables("M_DssELtaxTMORG2"), M_DssELtaxTMORG2DataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_DssELtaxTMORG2DataTable
            Inherits TypedDataTable(Of M_DssELtaxTMORG2Row)

            ''' <summary>
            ''' The order in which columns are added here is the order of each row's ItemArray, so
            ''' any values passed by position must follow it. Columns added this way allow DBNull,
            ''' so a new row holds DBNull in every column until that column is set.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_DssELtaxTMORG2")
                ' No primary key or unique constraint is declared. The table itself therefore
                ' accepts two rows with the same ChihoKokyoCode, ZeimuJimushoCode and ShozokuCode.
                Me.Columns.Add("ChihoKokyoCode", GetType(String))
                Me.Columns.Add("ZeimuJimushoCode", GetType(String))
                Me.Columns.Add("ShozokuCode", GetType(String))
                ' YukoKigenFrom and YukoKigenTo are independent Date columns. Nothing in the table
                ' checks that From comes before To.
                Me.Columns.Add("YukoKigenFrom", GetType(Date))
                Me.Columns.Add("YukoKigenTo", GetType(Date))
                Me.Columns.Add("ORGKbn", GetType(Boolean))
                Me.Columns.Add("ORG2Name", GetType(String))
                Me.Columns.Add("ORG2NameKana", GetType(String))
                Me.Columns.Add("ORGName1", GetType(String))
                Me.Columns.Add("ORGName2", GetType(String))
                Me.Columns.Add("ORGName", GetType(String))
                Me.Columns.Add("ZipCode", GetType(String))
                Me.Columns.Add("Address", GetType(String))
                Me.Columns.Add("Tel", GetType(String))
                Me.Columns.Add("ORG3Name", GetType(String))
                Me.Columns.Add("RptFlg", GetType(Boolean))
                Me.Columns.Add("UpdateDay", GetType(Integer))
                Me.Columns.Add("DeleteFlg", GetType(Boolean))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' NewRow gives a detached row with this table's schema. The cast succeeds only if the
            ''' base table builds rows of type M_DssELtaxTMORG2Row. The row joins the table only
            ''' when it is passed to AddM_DssELtaxTMORG2Row.
            ''' </summary>
            Public Function NewM_DssELtaxTMORG2Row() As M_DssELtaxTMORG2Row
                Return CType(Me.NewRow(), M_DssELtaxTMORG2Row)
            End Function

            ''' <summary>
            ''' Rows.Add throws an ArgumentException if the row already belongs to a table. So each
            ''' row from NewM_DssELtaxTMORG2Row can be added only once.
            ''' </summary>
            Public Sub AddM_DssELtaxTMORG2Row(ByVal row As M_DssELtaxTMORG2Row)
                Me.Rows.Add(row)
            End Sub

        End Class

        ''' <summary>
        ''' A row keeps no fields of its own. Each property reads and writes the column with the
        ''' same name, so a property whose column name no longer matches fails at run time when it
        ''' is used.
        ''' </summary>
        Public Class M_DssELtaxTMORG2Row
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend, and it needs a DataRowBuilder, so code outside the assembly can get rows
            ''' only through the table's NewM_DssELtaxTMORG2Row.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property ChihoKokyoCode() As String
                Get
                    ' The string, Boolean and Integer getters pass the stored value through NStr,
                    ' NBool or NInt. The Date and Byte() getters below use a plain cast instead.
                    Return NStr(Me("ChihoKokyoCode"))
                End Get
                Set(ByVal value As String)
                    ' The value is stored as given. The table does not check the length or format
                    ' of the code.
                    Me("ChihoKokyoCode") = value
                End Set
            End Property

            Public Property ZeimuJimushoCode() As String
                Get
                    Return NStr(Me("ZeimuJimushoCode"))
                End Get
                Set(ByVal value As String)
                    Me("ZeimuJimushoCode") = value
                End Set
            End Property

            Public Property ShozokuCode() As String
                Get
                    Return NStr(Me("ShozokuCode"))
                End Get
                Set(ByVal value As String)
                    Me("ShozokuCode") = value
                End Set
            End Property

            Public Property YukoKigenFrom() As Date
                Get
                    ' CType of DBNull to Date throws InvalidCastException. So YukoKigenFrom may be
                    ' read only once it has been loaded or set, and the same holds for YukoKigenTo
                    ' and LastUpdateTime.
                    Return CType(Me("YukoKigenFrom"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("YukoKigenFrom") = value
                End Set
            End Property

            Public Property YukoKigenTo() As Date
                Get
                    Return CType(Me("YukoKigenTo"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("YukoKigenTo") = value
                End Set
            End Property

            Public Property ORGKbn() As Boolean
                Get
                    Return NBool(Me("ORGKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("ORGKbn") = value
                End Set
            End Property

            Public Property ORG2Name() As String
                Get
                    Return NStr(Me("ORG2Name"))
                End Get
                Set(ByVal value As String)
                    Me("ORG2Name") = value
                End Set
            End Property

            Public Property ORG2NameKana() As String
                Get
                    Return NStr(Me("ORG2NameKana"))
                End Get
                Set(ByVal value As String)
                    Me("ORG2NameKana") = value
                End Set
            End Property

            Public Property ORGName1() As String
                Get
                    Return NStr(Me("ORGName1"))
                End Get
                Set(ByVal value As String)
                    Me("ORGName1") = value
                End Set
            End Property

            Public Property ORGName2() As String
                Get
                    Return NStr(Me("ORGName2"))
                End Get
                Set(ByVal value As String)
                    Me("ORGName2") = value
                End Set
            End Property

            Public Property ORGName() As String
                Get
                    Return NStr(Me("ORGName"))
                End Get
                Set(ByVal value As String)
                    Me("ORGName") = value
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

            Public Property ORG3Name() As String
                Get
                    Return NStr(Me("ORG3Name"))
                End Get
                Set(ByVal value As String)
                    Me("ORG3Name") = value
                End Set
            End Property

            Public Property RptFlg() As Boolean
                Get
                    Return NBool(Me("RptFlg"))
                End Get
                Set(ByVal value As Boolean)
                    Me("RptFlg") = value
                End Set
            End Property

            Public Property UpdateDay() As Integer
                Get
                    Return NInt(Me("UpdateDay"))
                End Get
                Set(ByVal value As Integer)
                    Me("UpdateDay") = value
                End Set
            End Property

            Public Property DeleteFlg() As Boolean
                Get
                    Return NBool(Me("DeleteFlg"))
                End Get
                Set(ByVal value As Boolean)
                    Me("DeleteFlg") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' A row that has not been loaded or set holds DBNull in RowVersion. This cast
                    ' then throws instead of returning Nothing.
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
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
