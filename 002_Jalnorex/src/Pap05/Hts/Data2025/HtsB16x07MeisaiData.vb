Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsB16x07Meisai, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsB16x07MeisaiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Builds the set with one detail table. The M_HtsB16x07Meisai property below retrieves it
        ''' by the same name that the table passes to its base constructor.
        ''' </summary>
        Public Sub New()
            ' The DataSetName also serves as the XML root element name, so renaming it changes the
            ' shape of any XML written or read for this set.
            MyBase.New("HtsB16x07MeisaiData")
            Me.Tables.Add(New M_HtsB16x07MeisaiDataTable())
        End Sub

        Public ReadOnly Property M_HtsB16x07Meisai() As M_HtsB16x07MeisaiDataTable
            Get
                ' The lookup is by name and must match the name used in the table constructor; a
                ' mismatch makes this property return Nothing.
                Return CType(Me.Tables("M_HtsB16x07Meisai"), M_HtsB16x07MeisaiDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsB16x07MeisaiDataTable
            Inherits TypedDataTable(Of M_HtsB16x07MeisaiRow)

            Public Sub New()
                ' The columns are added in a different order from the header table's. ItemArray
                ' and positional access follow this order, so copy values between the two tables
                ' by column name, not by index.
                MyBase.New("M_HtsB16x07Meisai")
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                Me.Columns.Add("ShisanShurui", GetType(String))
                Me.Columns.Add("ShisanKozou", GetType(String))
                Me.Columns.Add("ShisanSaimoku", GetType(String))
                Me.Columns.Add("ShutokuDate", GetType(Date))
                Me.Columns.Add("ShutokuGaku", GetType(Decimal))
                Me.Columns.Add("AsshukuHikiateGaku", GetType(Decimal))
                Me.Columns.Add("SashihikiShutokuGaku", GetType(Decimal))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                ' The True flag makes these three columns the primary key and stops them from
                ' accepting DBNull. MeisaiID separates detail lines under one JimushoID and
                ' NaibuID pair: ("A",1,1) and ("A",1,2) can coexist, but a second ("A",1,1) makes
                ' Rows.Add throw ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("MeisaiID")}, True))
            End Sub

            ''' <summary>
            ''' The new row is detached and every column is DBNull. The cast relies on the base
            ''' table building this row type. JimushoID, NaibuID and MeisaiID must be set before the
            ''' row is added.
            ''' </summary>
            Public Function NewM_HtsB16x07MeisaiRow() As M_HtsB16x07MeisaiRow
                Return CType(Me.NewRow(), M_HtsB16x07MeisaiRow)
            End Function

            ''' <summary>
            ''' The three-column key is checked here, not when the values are assigned, so a
            ''' duplicate or empty key surfaces as an exception at this call.
            ''' </summary>
            Public Sub AddM_HtsB16x07MeisaiRow(ByVal row As M_HtsB16x07MeisaiRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_HtsB16x07MeisaiRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend restricts construction to this assembly, so rows are normally obtained
            ''' through NewM_HtsB16x07MeisaiRow.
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

            Public Function IsLastUpdateUserIDNull() As Boolean
                Return Me.IsNull("LastUpdateUserID")
            End Function

            Public Sub SetLastUpdateUserIDNull()
                Me("LastUpdateUserID") = Global.System.Convert.DBNull
            End Sub

            Public Property LastUpdateTime() As Date
                Get
                    ' CType throws InvalidCastException on DBNull; call IsLastUpdateTimeNull first
                    ' when the stamp may be absent.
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

            Public Property ShisanShurui() As String
                Get
                    Return NStr(Me("ShisanShurui"))
                End Get
                Set(ByVal value As String)
                    Me("ShisanShurui") = value
                End Set
            End Property

            ''' <summary>
            ''' Gives the raw cell, so a caller can read DBNull or write DBNull.Value directly,
            ''' which the String property cannot express.
            ''' </summary>
            Public Property NShisanShurui() As Object
                Get
                    Return Me("ShisanShurui")
                End Get
                Set(ByVal value As Object)
                    Me("ShisanShurui") = value
                End Set
            End Property

            Public Function IsShisanShuruiNull() As Boolean
                Return Me.IsNull("ShisanShurui")
            End Function

            Public Sub SetShisanShuruiNull()
                Me("ShisanShurui") = Global.System.Convert.DBNull
            End Sub

            Public Property ShisanKozou() As String
                Get
                    Return NStr(Me("ShisanKozou"))
                End Get
                Set(ByVal value As String)
                    Me("ShisanKozou") = value
                End Set
            End Property

            ''' <summary>
            ''' ShisanKozou has no IsNull helper, so compare this raw value with DBNull.Value to
            ''' find an empty structure.
            ''' </summary>
            Public Property NShisanKozou() As Object
                Get
                    Return Me("ShisanKozou")
                End Get
                Set(ByVal value As Object)
                    Me("ShisanKozou") = value
                End Set
            End Property

            Public Sub SetShisanKozouNull()
                Me("ShisanKozou") = Global.System.Convert.DBNull
            End Sub

            Public Property ShisanSaimoku() As String
                Get
                    Return NStr(Me("ShisanSaimoku"))
                End Get
                Set(ByVal value As String)
                    Me("ShisanSaimoku") = value
                End Set
            End Property

            Public Property NShisanSaimoku() As Object
                Get
                    Return Me("ShisanSaimoku")
                End Get
                Set(ByVal value As Object)
                    Me("ShisanSaimoku") = value
                End Set
            End Property

            Public Function IsShisanSaimokuNull() As Boolean
                Return Me.IsNull("ShisanSaimoku")
            End Function

            Public Sub SetShisanSaimokuNull()
                Me("ShisanSaimoku") = Global.System.Convert.DBNull
            End Sub

            Public Property ShutokuDate() As Date
                Get
                    ' Unlike the amount getters, this uses CType directly and throws
                    ' InvalidCastException when the date is DBNull. Guard the read with
                    ' IsShutokuDateNull or read NShutokuDate instead.
                    Return CType(Me("ShutokuDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("ShutokuDate") = value
                End Set
            End Property

            ''' <summary>
            ''' Returns DBNull unchanged, which suits binding or copying an acquisition date that
            ''' may be missing.
            ''' </summary>
            Public Property NShutokuDate() As Object
                Get
                    Return Me("ShutokuDate")
                End Get
                Set(ByVal value As Object)
                    Me("ShutokuDate") = value
                End Set
            End Property

            Public Function IsShutokuDateNull() As Boolean
                Return Me.IsNull("ShutokuDate")
            End Function

            Public Sub SetShutokuDateNull()
                Me("ShutokuDate") = Global.System.Convert.DBNull
            End Sub

            Public Property ShutokuGaku() As Decimal
                Get
                    ' The value goes through NDec, which may hide the difference between a stored
                    ' amount and DBNull. Use IsShutokuGakuNull or NShutokuGaku when that
                    ' difference matters.
                    Return NDec(Me("ShutokuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShutokuGaku") = value
                End Set
            End Property

            Public Property NShutokuGaku() As Object
                Get
                    Return Me("ShutokuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("ShutokuGaku") = value
                End Set
            End Property

            Public Function IsShutokuGakuNull() As Boolean
                Return Me.IsNull("ShutokuGaku")
            End Function

            Public Sub SetShutokuGakuNull()
                Me("ShutokuGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property AsshukuHikiateGaku() As Decimal
                Get
                    Return NDec(Me("AsshukuHikiateGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("AsshukuHikiateGaku") = value
                End Set
            End Property

            ''' <summary>
            ''' AsshukuHikiateGaku has no IsNull helper, so test this raw value against DBNull.Value
            ''' to detect a missing amount.
            ''' </summary>
            Public Property NAsshukuHikiateGaku() As Object
                Get
                    Return Me("AsshukuHikiateGaku")
                End Get
                Set(ByVal value As Object)
                    Me("AsshukuHikiateGaku") = value
                End Set
            End Property

            Public Sub SetAsshukuHikiateGakuNull()
                Me("AsshukuHikiateGaku") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Nothing in this class derives this value from ShutokuGaku and AsshukuHikiateGaku; it
            ''' holds only what a caller or loader assigns, so any relationship between them has to
            ''' be kept by the code that fills the row.
            ''' </summary>
            Public Property SashihikiShutokuGaku() As Decimal
                Get
                    Return NDec(Me("SashihikiShutokuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SashihikiShutokuGaku") = value
                End Set
            End Property

            Public Property NSashihikiShutokuGaku() As Object
                Get
                    Return Me("SashihikiShutokuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("SashihikiShutokuGaku") = value
                End Set
            End Property

            Public Function IsSashihikiShutokuGakuNull() As Boolean
                Return Me.IsNull("SashihikiShutokuGaku")
            End Function

            Public Sub SetSashihikiShutokuGakuNull()
                Me("SashihikiShutokuGaku") = Global.System.Convert.DBNull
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

            Public Property MeisaiID() As Integer
                Get
                    ' MeisaiID is the third key part. Two detail lines under the same JimushoID
                    ' and NaibuID need different values here, or adding the second row fails.
                    Return NInt(Me("MeisaiID"))
                End Get
                Set(ByVal value As Integer)
                    Me("MeisaiID") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' CType throws InvalidCastException while the cell is still DBNull, for
                    ' example on a row built with NewM_HtsB16x07MeisaiRow that has not been loaded
                    ' from storage.
                    Return CType(Me("RowVersion"), Byte())
                End Get
                Set(ByVal value As Byte())
                    Me("RowVersion") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
