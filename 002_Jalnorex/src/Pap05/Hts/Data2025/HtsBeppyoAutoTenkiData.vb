Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsBeppyoAutoTenki, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsBeppyoAutoTenkiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Gives the DataSet its name and creates its one table, so M_HtsBeppyoAutoTenki can be
        ''' filled right after New without any schema load.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsBeppyoAutoTenkiData")
            ' The property below finds this table only by the name passed to the table's base
            ' constructor, so both strings must change together or the property returns Nothing.
            Me.Tables.Add(New M_HtsBeppyoAutoTenkiDataTable())
        End Sub

        Public ReadOnly Property M_HtsBeppyoAutoTenki() As M_HtsBeppyoAutoTenkiDataTable
            Get
                ' The Tables indexer returns Nothing when no table has this name. A table of
                ' another class stored under the name makes CType throw InvalidCastException.
                Return CType(Me.Tables("M_HtsBeppyoAutoTenki"), M_HtsBeppyoAutoTenkiDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsBeppyoAutoTenkiDataTable
            Inherits TypedDataTable(Of M_HtsBeppyoAutoTenkiRow)

            Public Sub New()
                MyBase.New("M_HtsBeppyoAutoTenki")
                ' The order of these calls fixes the column ordinals that ItemArray and
                ' index-based access use. Here the three key columns sit in the middle of the
                ' list, not first.
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                Me.Columns.Add("TenkiKbn", GetType(Boolean))
                Me.Columns.Add("ShotokuCalcName", GetType(String))
                Me.Columns.Add("RiekiTsumitateName", GetType(String))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("KomokuName", GetType(String))
                Me.Columns.Add("ShotokuCalcKagenKbn", GetType(String))
                Me.Columns.Add("ShotokuCalcShoriKbn", GetType(String))
                Me.Columns.Add("ShotokuCalcKbn", GetType(String))
                Me.Columns.Add("RiekiTsumitateShoriKbn", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                ' The key columns are given in the order JimushoID, NaibuID, MeisaiID.
                ' FindByJimushoIDNaibuIDMeisaiID passes its values to FindRow in that same order,
                ' so reordering one list means reordering the other.
                Me.SetPrimaryKey("JimushoID", "NaibuID", "MeisaiID")
            End Sub

            Public Function NewM_HtsBeppyoAutoTenkiRow() As M_HtsBeppyoAutoTenkiRow
                ' The cast holds only while the TypedDataTable base builds M_HtsBeppyoAutoTenkiRow
                ' instances; otherwise it throws InvalidCastException. The row stays detached
                ' until AddM_HtsBeppyoAutoTenkiRow is called.
                Return CType(Me.NewRow(), M_HtsBeppyoAutoTenkiRow)
            End Function

            Public Sub AddM_HtsBeppyoAutoTenkiRow(ByVal row As M_HtsBeppyoAutoTenkiRow)
                ' Rows.Add applies the constraints the table holds at that moment. A row made by
                ' another table's NewRow is refused with ArgumentException.
                Me.Rows.Add(row)
            End Sub

            Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsBeppyoAutoTenkiRow
                ' For example, FindByJimushoIDNaibuIDMeisaiID("J1", 2, 5) looks up the row whose
                ' three key cells are "J1", 2 and 5. What comes back when none matches is decided
                ' by FindRow.
                Return Me.FindRow(JimushoID, NaibuID, MeisaiID)
            End Function

        End Class

        Public Class M_HtsBeppyoAutoTenkiRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' This constructor is Friend because rows come from the table's NewRow, which supplies
            ''' the DataRowBuilder. Code outside the assembly cannot create a row directly.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property LastUpdateUserID() As String
                Get
                    ' String getters read through NStr, so what a DBNull cell reads back as is up
                    ' to NStr. IsLastUpdateUserIDNull is the direct test for DBNull.
                    Return NStr(Me("LastUpdateUserID"))
                End Get
                Set(ByVal value As String)
                    Me("LastUpdateUserID") = value
                End Set
            End Property

            Public Function IsLastUpdateUserIDNull() As Boolean
                Return Me.IsNull("LastUpdateUserID")
            End Function

            Public Sub SetLastUpdateUserIDNull()
                Me("LastUpdateUserID") = Global.System.Convert.DBNull
            End Sub

            Public Property LastUpdateTime() As Date
                Get
                    ' This getter uses a plain CType with no helper, so reading it while the cell
                    ' holds DBNull throws InvalidCastException. Call IsLastUpdateTimeNull first on
                    ' rows that may lack a time.
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

            Public Function IsLastUpdateTimeNull() As Boolean
                Return Me.IsNull("LastUpdateTime")
            End Function

            Public Sub SetLastUpdateTimeNull()
                Me("LastUpdateTime") = Global.System.Convert.DBNull
            End Sub

            Public Property TenkiKbn() As Boolean
                Get
                    ' TenkiKbn reads through NBool. When a stored DBNull must be told apart from a
                    ' real flag, check IsTenkiKbnNull before reading.
                    Return NBool(Me("TenkiKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("TenkiKbn") = value
                End Set
            End Property

            Public Function IsTenkiKbnNull() As Boolean
                Return Me.IsNull("TenkiKbn")
            End Function

            Public Sub SetTenkiKbnNull()
                Me("TenkiKbn") = Global.System.Convert.DBNull
            End Sub

            Public Property ShotokuCalcName() As String
                Get
                    Return NStr(Me("ShotokuCalcName"))
                End Get
                Set(ByVal value As String)
                    Me("ShotokuCalcName") = value
                End Set
            End Property

            ''' <summary>
            ''' This Object twin of ShotokuCalcName returns the raw cell, DBNull.Value included.
            ''' Assigning DBNull.Value through it clears the cell.
            ''' </summary>
            Public Property NShotokuCalcName() As Object
                Get
                    Return Me("ShotokuCalcName")
                End Get
                Set(ByVal value As Object)
                    Me("ShotokuCalcName") = value
                End Set
            End Property

            Public Property RiekiTsumitateName() As String
                Get
                    Return NStr(Me("RiekiTsumitateName"))
                End Get
                Set(ByVal value As String)
                    Me("RiekiTsumitateName") = value
                End Set
            End Property

            ''' <summary>
            ''' Like NShotokuCalcName, this twin lets a caller read or write DBNull for
            ''' RiekiTsumitateName without going through NStr.
            ''' </summary>
            Public Property NRiekiTsumitateName() As Object
                Get
                    Return Me("RiekiTsumitateName")
                End Get
                Set(ByVal value As Object)
                    Me("RiekiTsumitateName") = value
                End Set
            End Property

            ''' <summary>
            ''' JimushoID, NaibuID and MeisaiID are the three columns handed to SetPrimaryKey.
            ''' Changing any of them changes the triple that FindByJimushoIDNaibuIDMeisaiID must be
            ''' given to reach this row.
            ''' </summary>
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
                    ' NaibuID and MeisaiID read through NInt, unlike LastUpdateTime and
                    ' RowVersion, which cast directly.
                    Return NInt(Me("NaibuID"))
                End Get
                Set(ByVal value As Integer)
                    Me("NaibuID") = value
                End Set
            End Property

            Public Property MeisaiID() As Integer
                Get
                    Return NInt(Me("MeisaiID"))
                End Get
                Set(ByVal value As Integer)
                    Me("MeisaiID") = value
                End Set
            End Property

            Public Property KomokuName() As String
                Get
                    Return NStr(Me("KomokuName"))
                End Get
                Set(ByVal value As String)
                    Me("KomokuName") = value
                End Set
            End Property

            Public Property ShotokuCalcKagenKbn() As String
                Get
                    Return NStr(Me("ShotokuCalcKagenKbn"))
                End Get
                Set(ByVal value As String)
                    Me("ShotokuCalcKagenKbn") = value
                End Set
            End Property

            Public Property ShotokuCalcShoriKbn() As String
                Get
                    Return NStr(Me("ShotokuCalcShoriKbn"))
                End Get
                Set(ByVal value As String)
                    Me("ShotokuCalcShoriKbn") = value
                End Set
            End Property

            Public Property ShotokuCalcKbn() As String
                Get
                    Return NStr(Me("ShotokuCalcKbn"))
                End Get
                Set(ByVal value As String)
                    Me("ShotokuCalcKbn") = value
                End Set
            End Property

            Public Property RiekiTsumitateShoriKbn() As String
                Get
                    Return NStr(Me("RiekiTsumitateShoriKbn"))
                End Get
                Set(ByVal value As String)
                    Me("RiekiTsumitateShoriKbn") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' CType to Byte() throws InvalidCastException while the cell is DBNull, as on
                    ' a row never given a RowVersion. IsRowVersionNull guards the read.
                    Return CType(Me("RowVersion"), Byte())
                End Get
                Set(ByVal value As Byte())
                    Me("RowVersion") = value
                End Set
            End Property

            Public Function IsRowVersionNull() As Boolean
                Return Me.IsNull("RowVersion")
            End Function

            Public Sub SetRowVersionNull()
                ' After this, IsRowVersionNull returns True and the RowVersion getter throws until
                ' an array is assigned again.
                Me("RowVersion") = Global.System.Convert.DBNull
            End Sub

        End Class

    End Class

End Namespace
