Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmZeirishiInfo, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmZeirishiInfoData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Adds the single M_CmmZeirishiInfo table under the DataSet name passed to the base
        ''' constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmZeirishiInfoData")
            Me.Tables.Add(New M_CmmZeirishiInfoDataTable())
        End Sub

        Public ReadOnly Property M_CmmZeirishiInfo() As M_CmmZeirishiInfoDataTable
            Get
                ' Depends on the table name string staying equal to the one in
                ' M_CmmZeirishiInfoDataTable's constructor. Otherwise it returns Nothing rather
                ' than the table.
                Return CType(Me.Tables("M_CmmZeirishiInfo"), M_CmmZeirishiInfoDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_CmmZeirishiInfoDataTable
            Inherits TypedDataTable(Of M_CmmZeirishiInfoRow)

            ''' <summary>
            ''' JimushoID and Renban are present, but this constructor declares no key over them and
            ''' the table has no Find method. Any row lookup means iterating Rows.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_CmmZeirishiInfo")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("Renban", GetType(Integer))
                Me.Columns.Add("ShikibetsuNumber", GetType(String))
                Me.Columns.Add("ZeirishiName", GetType(String))
                Me.Columns.Add("Furigana", GetType(String))
                Me.Columns.Add("Tel", GetType(String))
                Me.Columns.Add("ZeirishiNumber", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                ' The column order here sets the ordinals. RowVersion is at index 7 and
                ' LastUpdateTime at index 9, counting from 0.
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            Public Function NewM_CmmZeirishiInfoRow() As M_CmmZeirishiInfoRow
                ' The cast relies on the base table building M_CmmZeirishiInfoRow instances. The
                ' new row is detached until AddM_CmmZeirishiInfoRow is called.
                Return CType(Me.NewRow(), M_CmmZeirishiInfoRow)
            End Function

            Public Sub AddM_CmmZeirishiInfoRow(ByVal row As M_CmmZeirishiInfoRow)
                ' DataRowCollection.Add throws ArgumentException for a row already in a table, so
                ' each new row can be added only once.
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_CmmZeirishiInfoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend stops code outside the assembly from building rows directly. They come from
            ''' NewM_CmmZeirishiInfoRow.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property JimushoID() As String
                Get
                    ' String properties read through NStr instead of a direct cast. Their setters
                    ' write whatever String they get.
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            Public Property Renban() As Integer
                Get
                    ' Renban is read through NInt, while its setter stores the Integer as is.
                    Return NInt(Me("Renban"))
                End Get
                Set(ByVal value As Integer)
                    Me("Renban") = value
                End Set
            End Property

            Public Property ShikibetsuNumber() As String
                Get
                    Return NStr(Me("ShikibetsuNumber"))
                End Get
                Set(ByVal value As String)
                    Me("ShikibetsuNumber") = value
                End Set
            End Property

            Public Property ZeirishiName() As String
                Get
                    Return NStr(Me("ZeirishiName"))
                End Get
                Set(ByVal value As String)
                    Me("ZeirishiName") = value
                End Set
            End Property

            Public Property Furigana() As String
                Get
                    Return NStr(Me("Furigana"))
                End Get
                Set(ByVal value As String)
                    Me("Furigana") = value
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

            Public Property ZeirishiNumber() As String
                Get
                    Return NStr(Me("ZeirishiNumber"))
                End Get
                Set(ByVal value As String)
                    Me("ZeirishiNumber") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' Reading RowVersion from a DBNull cell throws InvalidCastException, so rows
                    ' built in code need IsNull("RowVersion") checked before this getter is used.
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
                    ' The cell is cast straight to Date, so a DBNull LastUpdateTime throws here as
                    ' well.
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
