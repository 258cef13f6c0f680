Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_DssELtaxChihoKokyo, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class DssELtaxChihoKokyoData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Names the DataSet and adds its only table, so the typed property can return it right
        ''' after construction.
        ''' </summary>
        Public Sub New()
            MyBase.New("DssELtaxChihoKokyoData")
            Me.Tables.Add(New M_DssELtaxChihoKokyoDataTable())
        End Sub

        Public ReadOnly Property M_DssELtaxChihoKokyo() As M_DssELtaxChihoKokyoDataTable
            Get
                ' The name string must equal the one that M_DssELtaxChihoKokyoDataTable passes to
                ' its base, or this returns Nothing.
                Return CType(Me.Tables("M_DssELtaxChihoKokyo"), M_DssELtaxChihoKokyoDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_DssELtaxChihoKokyoDataTable
            Inherits TypedDataTable(Of M_DssELtaxChihoKokyoRow)

            ''' <summary>
            ''' Seven columns, with no key declared, even though JimushoID and ChihoKokyoCode are
            ''' present. There is no Find method, so lookups scan Rows.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_DssELtaxChihoKokyo")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("ChihoKokyoCode", GetType(String))
                Me.Columns.Add("TodofukenCode", GetType(String))
                Me.Columns.Add("ShikuchosonName", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            Public Function NewM_DssELtaxChihoKokyoRow() As M_DssELtaxChihoKokyoRow
                ' Relies on the base table building M_DssELtaxChihoKokyoRow. The new row joins
                ' Rows only through AddM_DssELtaxChihoKokyoRow.
                Return CType(Me.NewRow(), M_DssELtaxChihoKokyoRow)
            End Function

            Public Sub AddM_DssELtaxChihoKokyoRow(ByVal row As M_DssELtaxChihoKokyoRow)
                ' Adding a row that already belongs to a table throws ArgumentException.
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_DssELtaxChihoKokyoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend means rows come only from this assembly, by way of NewRow.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property JimushoID() As String
                Get
                    ' All four code and name columns are Strings read through NStr, so codes keep
                    ' any leading zeros the stored text has, and setters store them as given.
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            Public Property ChihoKokyoCode() As String
                Get
                    Return NStr(Me("ChihoKokyoCode"))
                End Get
                Set(ByVal value As String)
                    Me("ChihoKokyoCode") = value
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

            Public Property ShikuchosonName() As String
                Get
                    Return NStr(Me("ShikuchosonName"))
                End Get
                Set(ByVal value As String)
                    Me("ShikuchosonName") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' Throws InvalidCastException if RowVersion is DBNull. Check IsNull on rows
                    ' created in code.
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
                    ' Throws on a DBNull cell, because CType cannot turn DBNull into a Date. The
                    ' setter only takes a Date.
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
