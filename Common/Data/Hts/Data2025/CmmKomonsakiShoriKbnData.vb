Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmKomonsakiShoriKbn, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmKomonsakiShoriKbnData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the set with one table. The accessor below finds it by the name given in the
        ''' table constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmKomonsakiShoriKbnData")
            Me.Tables.Add(New M_CmmKomonsakiShoriKbnDataTable())
        End Sub

        ''' <summary>
        ''' A name lookup plus cast. If the table name changes without this string, the property
        ''' returns Nothing.
        ''' </summary>
        Public ReadOnly Property M_CmmKomonsakiShoriKbn() As M_CmmKomonsakiShoriKbnDataTable
            Get
                Return CType(Me.Tables("M_CmmKomonsakiShoriKbn"), M_CmmKomonsakiShoriKbnDataTable)
            End Get
        End Property

        ''' <summary>
        ''' No key or constraint is set, so several rows for the same JimushoID, NaibuID and
        ''' SubSystemID, including rows with overlapping FromJigyoNendo to ToJigyoNendo spans, are
        ''' all accepted by the table.
        ''' </summary>
        <Serializable()>
        Public Class M_CmmKomonsakiShoriKbnDataTable
            Inherits TypedDataTable(Of M_CmmKomonsakiShoriKbnRow)

            ''' <summary>
            ''' Unlike the sibling tables, two Date columns come first, so JimushoID is ItemArray(2)
            ''' and NaibuID is ItemArray(3). Positional code written for the other tables does not
            ''' fit this one.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_CmmKomonsakiShoriKbn")
                Me.Columns.Add("FromJigyoNendo", GetType(Date))
                Me.Columns.Add("ToJigyoNendo", GetType(Date))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("SubSystemID", GetType(String))
                Me.Columns.Add("SubSystemUseFlg", GetType(Boolean))
                Me.Columns.Add("DataVersion", GetType(Integer))
                Me.Columns.Add("ShorijokyoKbn", GetType(Boolean))
                Me.Columns.Add("ConvertKbn", GetType(Boolean))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' Returns a detached row. Its cells all start as DBNull, so reading the Date getters
            ''' before setting them throws.
            ''' </summary>
            Public Function NewM_CmmKomonsakiShoriKbnRow() As M_CmmKomonsakiShoriKbnRow
                Return CType(Me.NewRow(), M_CmmKomonsakiShoriKbnRow)
            End Function

            ''' <summary>
            ''' Adding the same row twice, or a row from another table, makes Rows.Add throw
            ''' ArgumentException.
            ''' </summary>
            Public Sub AddM_CmmKomonsakiShoriKbnRow(ByVal row As M_CmmKomonsakiShoriKbnRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        ''' <summary>
        ''' Three getter styles: NStr and NInt for text and numbers, NBool for the three flag
        ''' columns, and direct casts for the Date columns and RowVersion.
        ''' </summary>
        Public Class M_CmmKomonsakiShoriKbnRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend constructor: rows are created only through the table, which supplies the
            ''' DataRowBuilder.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Direct cast: a row with an empty FromJigyoNendo throws InvalidCastException here
            ''' instead of returning a default date.
            ''' </summary>
            Public Property FromJigyoNendo() As Date
                Get
                    Return CType(Me("FromJigyoNendo"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("FromJigyoNendo") = value
                End Set
            End Property

            ''' <summary>
            ''' Same as FromJigyoNendo. Both ends of the span must be filled before either getter is
            ''' used in a comparison.
            ''' </summary>
            Public Property ToJigyoNendo() As Date
                Get
                    Return CType(Me("ToJigyoNendo"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("ToJigyoNendo") = value
                End Set
            End Property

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

            Public Property SubSystemID() As String
                Get
                    Return NStr(Me("SubSystemID"))
                End Get
                Set(ByVal value As String)
                    Me("SubSystemID") = value
                End Set
            End Property

            ''' <summary>
            ''' NBool converts the stored cell. The Boolean setter always stores True or False, so a
            ''' flag set through this property is never DBNull afterwards.
            ''' </summary>
            Public Property SubSystemUseFlg() As Boolean
                Get
                    Return NBool(Me("SubSystemUseFlg"))
                End Get
                Set(ByVal value As Boolean)
                    Me("SubSystemUseFlg") = value
                End Set
            End Property

            ''' <summary>
            ''' DataVersion is a plain Integer read through NInt, and nothing in this class compares
            ''' it across rows.
            ''' </summary>
            Public Property DataVersion() As Integer
                Get
                    Return NInt(Me("DataVersion"))
                End Get
                Set(ByVal value As Integer)
                    Me("DataVersion") = value
                End Set
            End Property

            ''' <summary>
            ''' Flag column read through NBool like SubSystemUseFlg, and stored as a Boolean on
            ''' write.
            ''' </summary>
            Public Property ShorijokyoKbn() As Boolean
                Get
                    Return NBool(Me("ShorijokyoKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("ShorijokyoKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' Third flag column, with the same NBool read and Boolean write as the two above.
            ''' </summary>
            Public Property ConvertKbn() As Boolean
                Get
                    Return NBool(Me("ConvertKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("ConvertKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' Returns the stored array itself, and throws on a DBNull cell.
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
            ''' Throws InvalidCastException until a time has been stored in the row.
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
