Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmKomonsakiShohizeiTodokeInfo, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmKomonsakiShohizeiTodokeInfoData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the set and its single table. The typed accessor below relies on the table being
        ''' named M_CmmKomonsakiShohizeiTodokeInfo.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmKomonsakiShohizeiTodokeInfoData")
            Me.Tables.Add(New M_CmmKomonsakiShohizeiTodokeInfoDataTable())
        End Sub

        ''' <summary>
        ''' Casts the table found by name. If no table has that name, the result is Nothing rather
        ''' than an exception.
        ''' </summary>
        Public ReadOnly Property M_CmmKomonsakiShohizeiTodokeInfo() As M_CmmKomonsakiShohizeiTodokeInfoDataTable
            Get
                Return CType(Me.Tables("M_CmmKomonsakiShohizeiTodokeInfo"), M_CmmKomonsakiShohizeiTodokeInfoDataTable)
            End Get
        End Property

        ''' <summary>
        ''' No key is defined, so the table itself does not stop two rows from sharing JimushoID,
        ''' NaibuID and Renban. Keeping Renban distinct per JimushoID and NaibuID is left to the
        ''' code that fills the table.
        ''' </summary>
        <Serializable()>
        Public Class M_CmmKomonsakiShohizeiTodokeInfoDataTable
            Inherits TypedDataTable(Of M_CmmKomonsakiShohizeiTodokeInfoRow)

            ''' <summary>
            ''' Eleven nullable columns whose order fixes ItemArray positions. For example, Renban
            ''' is ItemArray(2), and TeishutsuDate and TekiyoDate are ItemArray(4) and ItemArray(5).
            ''' </summary>
            Public Sub New()
                MyBase.New("M_CmmKomonsakiShohizeiTodokeInfo")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("Renban", GetType(Integer))
                Me.Columns.Add("TodokedeName", GetType(String))
                Me.Columns.Add("TeishutsuDate", GetType(Date))
                Me.Columns.Add("TekiyoDate", GetType(Date))
                Me.Columns.Add("TantoshaName", GetType(String))
                Me.Columns.Add("KakuninshaName", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' Hands out a detached row carrying this table's columns. The cast to the typed row
            ''' depends on the base table's row creation producing this class.
            ''' </summary>
            Public Function NewM_CmmKomonsakiShohizeiTodokeInfoRow() As M_CmmKomonsakiShohizeiTodokeInfoRow
                Return CType(Me.NewRow(), M_CmmKomonsakiShohizeiTodokeInfoRow)
            End Function

            ''' <summary>
            ''' Rows.Add puts the row into the table and throws ArgumentException if the row is
            ''' already attached somewhere.
            ''' </summary>
            Public Sub AddM_CmmKomonsakiShohizeiTodokeInfoRow(ByVal row As M_CmmKomonsakiShohizeiTodokeInfoRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        ''' <summary>
        ''' String and Integer getters go through NStr and NInt. The two Date columns, RowVersion
        ''' and LastUpdateTime use direct casts that throw when the cell is DBNull.
        ''' </summary>
        Public Class M_CmmKomonsakiShohizeiTodokeInfoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend constructor, reached through the table's NewRow with the builder that fits
            ''' the row to the table's columns.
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

            ''' <summary>
            ''' Renban is read through NInt. The Integer setter always writes a number, so a Renban
            ''' cell cannot be emptied again through this property.
            ''' </summary>
            Public Property Renban() As Integer
                Get
                    Return NInt(Me("Renban"))
                End Get
                Set(ByVal value As Integer)
                    Me("Renban") = value
                End Set
            End Property

            Public Property TodokedeName() As String
                Get
                    Return NStr(Me("TodokedeName"))
                End Get
                Set(ByVal value As String)
                    Me("TodokedeName") = value
                End Set
            End Property

            ''' <summary>
            ''' Throws InvalidCastException for an empty cell. A notice without a submission date
            ''' must be checked with IsNull before this is read.
            ''' </summary>
            Public Property TeishutsuDate() As Date
                Get
                    Return CType(Me("TeishutsuDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("TeishutsuDate") = value
                End Set
            End Property

            ''' <summary>
            ''' Same rule as TeishutsuDate: TekiyoDate must be set before it can be read through
            ''' this property.
            ''' </summary>
            Public Property TekiyoDate() As Date
                Get
                    Return CType(Me("TekiyoDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("TekiyoDate") = value
                End Set
            End Property

            Public Property TantoshaName() As String
                Get
                    Return NStr(Me("TantoshaName"))
                End Get
                Set(ByVal value As String)
                    Me("TantoshaName") = value
                End Set
            End Property

            ''' <summary>
            ''' KakuninshaName is separate from TantoshaName. Both are plain strings with no link to
            ''' any other table here.
            ''' </summary>
            Public Property KakuninshaName() As String
                Get
                    Return NStr(Me("KakuninshaName"))
                End Get
                Set(ByVal value As String)
                    Me("KakuninshaName") = value
                End Set
            End Property

            ''' <summary>
            ''' Returns the stored array by reference. A DBNull cell, as on a fresh row, throws
            ''' InvalidCastException.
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
            ''' Direct cast: an unset LastUpdateTime throws instead of returning a default date.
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
