Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmZaimuInyoKomonsaki, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmZaimuInyoKomonsakiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' The DataSet name goes to the base constructor, and the one table is added at once, so
        ''' the M_CmmZaimuInyoKomonsaki property finds it as soon as the object exists.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmZaimuInyoKomonsakiData")
            Me.Tables.Add(New M_CmmZaimuInyoKomonsakiDataTable())
        End Sub

        Public ReadOnly Property M_CmmZaimuInyoKomonsaki() As M_CmmZaimuInyoKomonsakiDataTable
            Get
                ' Finds the table by the same name string that the table constructor passes to its
                ' base. If the two strings ever differ, Tables returns Nothing, and so does this
                ' property, without an exception.
                Return CType(Me.Tables("M_CmmZaimuInyoKomonsaki"), M_CmmZaimuInyoKomonsakiDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_CmmZaimuInyoKomonsakiDataTable
            Inherits TypedDataTable(Of M_CmmZaimuInyoKomonsakiRow)

            ''' <summary>
            ''' The order of the Columns.Add calls fixes each column's ordinal for code that reads
            ''' cells by index. Each name string must match the string that the row property of the
            ''' same name uses.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_CmmZaimuInyoKomonsaki")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("Renban", GetType(Integer))
                Me.Columns.Add("PapwinID", GetType(String))
                Me.Columns.Add("PapwinUnit", GetType(String))
                Me.Columns.Add("KomonsakiName", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' The three columns named here are the ones that FindByJimushoIDNaibuIDRenban
                ' passes to FindRow, in the same order. Renaming or reordering one of them means
                ' changing both places.
                Me.SetPrimaryKey("JimushoID", "NaibuID", "Renban")
            End Sub

            Public Function NewM_CmmZaimuInyoKomonsakiRow() As M_CmmZaimuInyoKomonsakiRow
                ' The cast works only if the base table builds rows of type
                ' M_CmmZaimuInyoKomonsakiRow. The row stays detached until it is passed to
                ' AddM_CmmZaimuInyoKomonsakiRow, so set its key columns first.
                Return CType(Me.NewRow(), M_CmmZaimuInyoKomonsakiRow)
            End Function

            Public Sub AddM_CmmZaimuInyoKomonsakiRow(ByVal row As M_CmmZaimuInyoKomonsakiRow)
                ' DataRowCollection.Add throws ArgumentException if the row already belongs to a
                ' table, so adding the same row twice fails.
                Me.Rows.Add(row)
            End Sub

            Public Function FindByJimushoIDNaibuIDRenban(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal Renban As Integer) As M_CmmZaimuInyoKomonsakiRow
                ' Arguments are passed by position as JimushoID, NaibuID, Renban. For example,
                ' ("A01", 5, 2) searches for NaibuID 5 and Renban 2. Swapping the two Integers
                ' still compiles but searches for NaibuID 2 and Renban 5.
                Return Me.FindRow(JimushoID, NaibuID, Renban)
            End Function

        End Class

        Public Class M_CmmZaimuInyoKomonsakiRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend limits construction to this assembly. Callers get rows through
            ''' NewM_CmmZaimuInyoKomonsakiRow, which supplies the DataRowBuilder.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property JimushoID() As String
                Get
                    ' The String getters read through NStr instead of casting directly, unlike
                    ' RowVersion and LastUpdateTime below. Each setter stores the value as given.
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            Public Property NaibuID() As Integer
                Get
                    ' The Integer key parts are read through NInt, and both setters write the
                    ' Integer straight into the cell.
                    Return NInt(Me("NaibuID"))
                End Get
                Set(ByVal value As Integer)
                    Me("NaibuID") = value
                End Set
            End Property

            Public Property Renban() As Integer
                Get
                    Return NInt(Me("Renban"))
                End Get
                Set(ByVal value As Integer)
                    Me("Renban") = value
                End Set
            End Property

            Public Property PapwinID() As String
                Get
                    Return NStr(Me("PapwinID"))
                End Get
                Set(ByVal value As String)
                    Me("PapwinID") = value
                End Set
            End Property

            Public Property PapwinUnit() As String
                Get
                    Return NStr(Me("PapwinUnit"))
                End Get
                Set(ByVal value As String)
                    Me("PapwinUnit") = value
                End Set
            End Property

            Public Property KomonsakiName() As String
                Get
                    Return NStr(Me("KomonsakiName"))
                End Get
                Set(ByVal value As String)
                    Me("KomonsakiName") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' CType throws InvalidCastException when the cell holds DBNull.Value, so call
                    ' IsNull("RowVersion") first on a row whose version has not been loaded.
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
                    ' The Date getter follows the same rule and throws while the cell is DBNull.
                    ' The setter takes a Date, so it cannot put DBNull back.
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
