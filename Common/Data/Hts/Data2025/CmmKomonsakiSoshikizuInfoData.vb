Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmKomonsakiSoshikizuInfo, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmKomonsakiSoshikizuInfoData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the set with its single table, which the accessor below finds by name.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmKomonsakiSoshikizuInfoData")
            Me.Tables.Add(New M_CmmKomonsakiSoshikizuInfoDataTable())
        End Sub

        ''' <summary>
        ''' Looks up and casts by name. A mismatch gives Nothing rather than an error at this point.
        ''' </summary>
        Public ReadOnly Property M_CmmKomonsakiSoshikizuInfo() As M_CmmKomonsakiSoshikizuInfoDataTable
            Get
                Return CType(Me.Tables("M_CmmKomonsakiSoshikizuInfo"), M_CmmKomonsakiSoshikizuInfoDataTable)
            End Get
        End Property

        ''' <summary>
        ''' No key is set, so the same BumonCode can appear more than once for one JimushoID and
        ''' NaibuID unless the code that fills the table prevents it.
        ''' </summary>
        <Serializable()>
        Public Class M_CmmKomonsakiSoshikizuInfoDataTable
            Inherits TypedDataTable(Of M_CmmKomonsakiSoshikizuInfoRow)

            ''' <summary>
            ''' Seven nullable columns. BumonCode is ItemArray(2) and KoBumon is ItemArray(3), and
            ''' the three update columns follow.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_CmmKomonsakiSoshikizuInfo")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("BumonCode", GetType(String))
                Me.Columns.Add("KoBumon", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' Gives a detached row with every cell DBNull. It joins the table only through the add
            ''' method below.
            ''' </summary>
            Public Function NewM_CmmKomonsakiSoshikizuInfoRow() As M_CmmKomonsakiSoshikizuInfoRow
                Return CType(Me.NewRow(), M_CmmKomonsakiSoshikizuInfoRow)
            End Function

            ''' <summary>
            ''' Rows.Add throws ArgumentException if the row is already in a table, so each row is
            ''' added once.
            ''' </summary>
            Public Sub AddM_CmmKomonsakiSoshikizuInfoRow(ByVal row As M_CmmKomonsakiSoshikizuInfoRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        ''' <summary>
        ''' Text columns are read through NStr, while RowVersion and LastUpdateTime use direct casts
        ''' that throw on DBNull.
        ''' </summary>
        Public Class M_CmmKomonsakiSoshikizuInfoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend constructor, reached only through the table's NewRow and its DataRowBuilder.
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
            ''' BumonCode and KoBumon are both plain strings. Nothing here checks that a KoBumon
            ''' value matches a BumonCode in another row.
            ''' </summary>
            Public Property BumonCode() As String
                Get
                    Return NStr(Me("BumonCode"))
                End Get
                Set(ByVal value As String)
                    Me("BumonCode") = value
                End Set
            End Property

            Public Property KoBumon() As String
                Get
                    Return NStr(Me("KoBumon"))
                End Get
                Set(ByVal value As String)
                    Me("KoBumon") = value
                End Set
            End Property

            ''' <summary>
            ''' Returns the stored array by reference, so edits to it change the cell. An empty cell
            ''' throws on read.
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
            ''' Direct cast: reading before the time is set throws InvalidCastException.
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
