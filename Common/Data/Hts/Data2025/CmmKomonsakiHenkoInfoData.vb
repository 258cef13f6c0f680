Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmKomonsakiHenkoInfo, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmKomonsakiHenkoInfoData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Names the set and attaches its single table at construction, so M_CmmKomonsakiHenkoInfo
        ''' is available immediately.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmKomonsakiHenkoInfoData")
            Me.Tables.Add(New M_CmmKomonsakiHenkoInfoDataTable())
        End Sub

        ''' <summary>
        ''' Looks the table up by name. The collection gives Nothing for a missing name, and so
        ''' would this property.
        ''' </summary>
        Public ReadOnly Property M_CmmKomonsakiHenkoInfo() As M_CmmKomonsakiHenkoInfoDataTable
            Get
                Return CType(Me.Tables("M_CmmKomonsakiHenkoInfo"), M_CmmKomonsakiHenkoInfoDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_CmmKomonsakiHenkoInfoDataTable
            Inherits TypedDataTable(Of M_CmmKomonsakiHenkoInfoRow)

            Public Sub New()
                ' Must stay equal to the name used by the property above.
                MyBase.New("M_CmmKomonsakiHenkoInfo")
                ' Column names here double as the literals the row accessors index with. Field1 to
                ' Field5 are untyped String slots: the table puts no meaning or format on them, so
                ' what each holds depends entirely on the code that fills them.
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                ' HenkoInfoKbn is a Boolean column. With no default, a fresh row holds DBNull in
                ' it, as in every other column.
                Me.Columns.Add("HenkoInfoKbn", GetType(Boolean))
                Me.Columns.Add("HenkoRirekiID", GetType(String))
                Me.Columns.Add("Field1", GetType(String))
                Me.Columns.Add("Field2", GetType(String))
                Me.Columns.Add("Field3", GetType(String))
                Me.Columns.Add("Field4", GetType(String))
                Me.Columns.Add("Field5", GetType(String))
                Me.Columns.Add("HenkoDate", GetType(Date))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' Returns a detached row with this schema; it joins the table only through
            ''' AddM_CmmKomonsakiHenkoInfoRow.
            ''' </summary>
            Public Function NewM_CmmKomonsakiHenkoInfoRow() As M_CmmKomonsakiHenkoInfoRow
                Return CType(Me.NewRow(), M_CmmKomonsakiHenkoInfoRow)
            End Function

            Public Sub AddM_CmmKomonsakiHenkoInfoRow(ByVal row As M_CmmKomonsakiHenkoInfoRow)
                ' Throws if the row already belongs to a table, so each new row is added once.
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_CmmKomonsakiHenkoInfoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend, so rows are created by the owning table and not directly by callers outside
            ''' the assembly.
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

            Public Property NaibuID() As Integer
                Get
                    Return NInt(Me("NaibuID"))
                End Get
                Set(ByVal value As Integer)
                    Me("NaibuID") = value
                End Set
            End Property

            Public Property HenkoInfoKbn() As Boolean
                Get
                    Return NBool(Me("HenkoInfoKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("HenkoInfoKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' HenkoRirekiID is text, not a number, so values order and compare as strings; for
            ''' example, "10" sorts before "9".
            ''' </summary>
            Public Property HenkoRirekiID() As String
                Get
                    Return NStr(Me("HenkoRirekiID"))
                End Get
                Set(ByVal value As String)
                    Me("HenkoRirekiID") = value
                End Set
            End Property

            ''' <summary>
            ''' Field1 to Field5 share one pattern: they are read through NStr and written as given,
            ''' and the row does not validate or cross-check them.
            ''' </summary>
            Public Property Field1() As String
                Get
                    Return NStr(Me("Field1"))
                End Get
                Set(ByVal value As String)
                    Me("Field1") = value
                End Set
            End Property

            Public Property Field2() As String
                Get
                    Return NStr(Me("Field2"))
                End Get
                Set(ByVal value As String)
                    Me("Field2") = value
                End Set
            End Property

            Public Property Field3() As String
                Get
                    Return NStr(Me("Field3"))
                End Get
                Set(ByVal value As String)
                    Me("Field3") = value
                End Set
            End Property

            Public Property Field4() As String
                Get
                    Return NStr(Me("Field4"))
                End Get
                Set(ByVal value As String)
                    Me("Field4") = value
                End Set
            End Property

            Public Property Field5() As String
                Get
                    Return NStr(Me("Field5"))
                End Get
                Set(ByVal value As String)
                    Me("Field5") = value
                End Set
            End Property

            Public Property HenkoDate() As Date
                Get
                    ' Direct cast, unlike the string accessors: reading HenkoDate while it is
                    ' DBNull throws InvalidCastException. There is no IsHenkoDateNull helper, so
                    ' callers test DataRow.IsNull("HenkoDate") themselves.
                    Return CType(Me("HenkoDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("HenkoDate") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' Same direct cast, so a new row throws here until RowVersion is assigned.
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
                    ' LastUpdateTime also throws InvalidCastException while unset, because it is
                    ' cast instead of passed through a helper.
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
