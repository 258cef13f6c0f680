Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmShikuchosonYakuba, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmShikuchosonYakubaData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' The constructor adds the single table up front, so the M_CmmShikuchosonYakuba property
        ''' finds it as soon as the set exists.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmShikuchosonYakubaData")
            Me.Tables.Add(New M_CmmShikuchosonYakubaDataTable())
        End Sub

        ''' <summary>
        ''' The table is fetched by name on each call. If this string drifts from the name the table
        ''' constructor gives its base, the lookup yields Nothing and the cast passes that through.
        ''' </summary>
        Public ReadOnly Property M_CmmShikuchosonYakuba() As M_CmmShikuchosonYakubaDataTable
            Get
                Return CType(Me.Tables("M_CmmShikuchosonYakuba"), M_CmmShikuchosonYakubaDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_CmmShikuchosonYakubaDataTable
            Inherits TypedDataTable(Of M_CmmShikuchosonYakubaRow)

            ''' <summary>
            ''' Columns are added in the order that positional access such as ItemArray sees. The
            ''' row properties reach them by name, and a name missing here makes the matching
            ''' property throw ArgumentException.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_CmmShikuchosonYakuba")
                Me.Columns.Add("Todofuken", GetType(String))
                Me.Columns.Add("ShikuchosonYakubaName", GetType(String))
                Me.Columns.Add("ShikuchosonYakubaCode", GetType(String))
                Me.Columns.Add("ZipCode", GetType(String))
                Me.Columns.Add("Address", GetType(String))
                Me.Columns.Add("Tel", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' The new row is detached and carries this schema. It only joins the table when
            ''' AddM_CmmShikuchosonYakubaRow is called. The cast needs the base table to build
            ''' M_CmmShikuchosonYakubaRow objects, or it throws InvalidCastException.
            ''' </summary>
            Public Function NewM_CmmShikuchosonYakubaRow() As M_CmmShikuchosonYakubaRow
                Return CType(Me.NewRow(), M_CmmShikuchosonYakubaRow)
            End Function

            ''' <summary>
            ''' Adding a row that is already in a table throws ArgumentException. The constructor
            ''' above sets no key, so matching rows are not turned away by it.
            ''' </summary>
            Public Sub AddM_CmmShikuchosonYakubaRow(ByVal row As M_CmmShikuchosonYakubaRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_CmmShikuchosonYakubaRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend keeps row creation inside the assembly, and a DataRowBuilder only comes from
            ''' the table, so callers go through NewM_CmmShikuchosonYakubaRow.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Like every string property here, the getter passes the cell through NStr, so the
            ''' value seen for DBNull is whatever that helper gives.
            ''' </summary>
            Public Property Todofuken() As String
                Get
                    Return NStr(Me("Todofuken"))
                End Get
                Set(ByVal value As String)
                    Me("Todofuken") = value
                End Set
            End Property

            Public Property ShikuchosonYakubaName() As String
                Get
                    Return NStr(Me("ShikuchosonYakubaName"))
                End Get
                Set(ByVal value As String)
                    Me("ShikuchosonYakubaName") = value
                End Set
            End Property

            ''' <summary>
            ''' The getter and setter both use the column name, so a rename has to reach the
            ''' Columns.Add call too.
            ''' </summary>
            Public Property ShikuchosonYakubaCode() As String
                Get
                    Return NStr(Me("ShikuchosonYakubaCode"))
                End Get
                Set(ByVal value As String)
                    Me("ShikuchosonYakubaCode") = value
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

            ''' <summary>
            ''' A row that was never given a RowVersion holds DBNull, and the direct Byte() cast
            ''' throws InvalidCastException on it; check IsNull("RowVersion") before reading.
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
            ''' No null-tolerant helper wraps this read, so a DBNull LastUpdateTime throws
            ''' InvalidCastException instead of returning a default Date.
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
