Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmKomonsakiBumonInfo, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmKomonsakiBumonInfoData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Builds the set with its one table already in place, so the M_CmmKomonsakiBumonInfo
        ''' property can be read straight after construction; the name passed to MyBase.New becomes
        ''' the DataSetName.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmKomonsakiBumonInfoData")
            Me.Tables.Add(New M_CmmKomonsakiBumonInfoDataTable())
        End Sub

        ''' <summary>
        ''' Looks the table up by name on each call. DataTableCollection returns Nothing for an
        ''' unknown name, so if the table were removed or renamed this property would yield Nothing
        ''' instead of throwing.
        ''' </summary>
        Public ReadOnly Property M_CmmKomonsakiBumonInfo() As M_CmmKomonsakiBumonInfoDataTable
            Get
                Return CType(Me.Tables("M_CmmKomonsakiBumonInfo"), M_CmmKomonsakiBumonInfoDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_CmmKomonsakiBumonInfoDataTable
            Inherits TypedDataTable(Of M_CmmKomonsakiBumonInfoRow)

            Public Sub New()
                ' This name is the key the property above looks up, so the two strings must stay
                ' identical.
                MyBase.New("M_CmmKomonsakiBumonInfo")
                ' Each column name here is also the literal that the matching row accessor indexes
                ' with, so renaming only one side makes that accessor throw ArgumentException. No
                ' default values are set, so every column of a fresh row holds DBNull until it is
                ' assigned.
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("BumonCode", GetType(String))
                Me.Columns.Add("BumonName", GetType(String))
                Me.Columns.Add("BumonLevel", GetType(Integer))
                Me.Columns.Add("CommonhiBumon", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' Hands back a detached row with this table's schema. It belongs to no Rows collection
            ''' until AddM_CmmKomonsakiBumonInfoRow is called, and the cast succeeds only while the
            ''' base table creates rows of the M_CmmKomonsakiBumonInfoRow type.
            ''' </summary>
            Public Function NewM_CmmKomonsakiBumonInfoRow() As M_CmmKomonsakiBumonInfoRow
                Return CType(Me.NewRow(), M_CmmKomonsakiBumonInfoRow)
            End Function

            Public Sub AddM_CmmKomonsakiBumonInfoRow(ByVal row As M_CmmKomonsakiBumonInfoRow)
                ' Rows.Add throws if the row already sits in this table or in another one, so each
                ' row from NewM_CmmKomonsakiBumonInfoRow can be added only once.
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_CmmKomonsakiBumonInfoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend, so code outside the assembly obtains rows only through the table, which
            ''' supplies the DataRowBuilder.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property JimushoID() As String
                Get
                    ' Text and Integer columns are read through NStr and NInt, whereas RowVersion
                    ' and LastUpdateTime below are cast directly.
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

            Public Property BumonCode() As String
                Get
                    Return NStr(Me("BumonCode"))
                End Get
                Set(ByVal value As String)
                    Me("BumonCode") = value
                End Set
            End Property

            Public Property BumonName() As String
                Get
                    Return NStr(Me("BumonName"))
                End Get
                Set(ByVal value As String)
                    Me("BumonName") = value
                End Set
            End Property

            Public Property BumonLevel() As Integer
                Get
                    Return NInt(Me("BumonLevel"))
                End Get
                Set(ByVal value As Integer)
                    Me("BumonLevel") = value
                End Set
            End Property

            Public Property CommonhiBumon() As String
                Get
                    Return NStr(Me("CommonhiBumon"))
                End Get
                Set(ByVal value As String)
                    Me("CommonhiBumon") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' A direct cast: while the column holds DBNull, as on a new row, reading this
                    ' throws InvalidCastException, so it must be assigned before it is read.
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
                    ' Same direct cast as RowVersion, so a row whose LastUpdateTime was never set
                    ' throws InvalidCastException here instead of returning a default date.
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
