Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmKomokuGuide, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmKomokuGuideData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the set under the name CmmKomokuGuideData with its one table, which is keyed by
        ''' three columns.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmKomokuGuideData")
            Me.Tables.Add(New M_CmmKomokuGuideDataTable())
        End Sub

        Public ReadOnly Property M_CmmKomokuGuide() As M_CmmKomokuGuideDataTable
            Get
                ' The lookup name must equal the one given to MyBase.New in
                ' M_CmmKomokuGuideDataTable, or Nothing is returned.
                Return CType(Me.Tables("M_CmmKomokuGuide"), M_CmmKomokuGuideDataTable)
            End Get
        End Property

        ''' <summary>
        ''' Rows are identified by the JimushoID, KomokuGuideNumber and GuideNumber combination,
        ''' which the FindBy method below searches on. Unlike the other tables here, the audit
        ''' columns LastUpdateUserID and LastUpdateTime come first, so they hold ordinals 0 and 1.
        ''' </summary>
        <Serializable()>
        Public Class M_CmmKomokuGuideDataTable
            Inherits TypedDataTable(Of M_CmmKomokuGuideRow)

            Public Sub New()
                MyBase.New("M_CmmKomokuGuide")
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                Me.Columns.Add("KomokuGuideName", GetType(String))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("KomokuGuideNumber", GetType(String))
                Me.Columns.Add("GuideNumber", GetType(String))
                Me.Columns.Add("GuideItem", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("NarrowCode", GetType(String))
                Me.Columns.Add("NarrowName", GetType(String))
                Me.Columns.Add("Code", GetType(String))
                Me.Columns.Add("Name", GetType(String))
                ' This call comes after all twelve Add calls, so each key column it names already
                ' exists. The order of names here sets the order in which FindRow expects key
                ' values.
                Me.SetPrimaryKey("JimushoID", "KomokuGuideNumber", "GuideNumber")
            End Sub

            ''' <summary>
            ''' Returns a detached row. Set all three key columns before adding it, because the key
            ''' values are what FindByJimushoIDKomokuGuideNumberGuideNumber searches on.
            ''' </summary>
            Public Function NewM_CmmKomokuGuideRow() As M_CmmKomokuGuideRow
                Return CType(Me.NewRow(), M_CmmKomokuGuideRow)
            End Function

            Public Sub AddM_CmmKomokuGuideRow(ByVal row As M_CmmKomokuGuideRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' The arguments go to FindRow in the same order as the SetPrimaryKey columns. For
            ''' example, ("J1", "K1", "G1") is matched as JimushoID "J1", KomokuGuideNumber "K1" and
            ''' GuideNumber "G1"; passing them in another order searches the wrong columns.
            ''' </summary>
            Public Function FindByJimushoIDKomokuGuideNumberGuideNumber(ByVal JimushoID As String, ByVal KomokuGuideNumber As String, ByVal GuideNumber As String) As M_CmmKomokuGuideRow
                Return Me.FindRow(JimushoID, KomokuGuideNumber, GuideNumber)
            End Function

        End Class

        Public Class M_CmmKomokuGuideRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend, so rows come only from the table's builder via NewM_CmmKomokuGuideRow.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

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
                    ' This is a direct cast, so it throws InvalidCastException when the cell is
                    ' still DBNull.
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

            Public Property KomokuGuideName() As String
                Get
                    Return NStr(Me("KomokuGuideName"))
                End Get
                Set(ByVal value As String)
                    Me("KomokuGuideName") = value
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

            ''' <summary>
            ''' This is an Object view of the JimushoID key column. Its getter returns DBNull.Value
            ''' for a null cell instead of going through NStr, and its setter can store
            ''' DBNull.Value, leaving that part of the row's key null.
            ''' </summary>
            Public Property NJimushoID() As Object
                Get
                    Return Me("JimushoID")
                End Get
                Set(ByVal value As Object)
                    Me("JimushoID") = value
                End Set
            End Property

            Public Property KomokuGuideNumber() As String
                Get
                    Return NStr(Me("KomokuGuideNumber"))
                End Get
                Set(ByVal value As String)
                    Me("KomokuGuideNumber") = value
                End Set
            End Property

            Public Property GuideNumber() As String
                Get
                    Return NStr(Me("GuideNumber"))
                End Get
                Set(ByVal value As String)
                    Me("GuideNumber") = value
                End Set
            End Property

            Public Property GuideItem() As String
                Get
                    Return NStr(Me("GuideItem"))
                End Get
                Set(ByVal value As String)
                    Me("GuideItem") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' This is a direct cast to Byte(), so RowVersion must be loaded or set before
                    ' it is read.
                    Return CType(Me("RowVersion"), Byte())
                End Get
                Set(ByVal value As Byte())
                    Me("RowVersion") = value
                End Set
            End Property

            Public Property NarrowCode() As String
                Get
                    Return NStr(Me("NarrowCode"))
                End Get
                Set(ByVal value As String)
                    Me("NarrowCode") = value
                End Set
            End Property

            Public Property NarrowName() As String
                Get
                    Return NStr(Me("NarrowName"))
                End Get
                Set(ByVal value As String)
                    Me("NarrowName") = value
                End Set
            End Property

            ''' <summary>
            ''' Code, Name, NarrowCode and NarrowName are not key columns, so changing them does not
            ''' affect which row the FindBy method returns.
            ''' </summary>
            Public Property Code() As String
                Get
                    Return NStr(Me("Code"))
                End Get
                Set(ByVal value As String)
                    Me("Code") = value
                End Set
            End Property

            Public Property Name() As String
                Get
                    Return NStr(Me("Name"))
                End Get
                Set(ByVal value As String)
                    Me("Name") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
