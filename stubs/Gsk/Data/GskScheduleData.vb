' Stand-in for the depreciation program's schedule data sets (Jalnorex.Pap05.Gsk.Data): the common form of the C_Gsk16x* data sets, whose rows the citing screens read column by column.
Imports System.Dynamic

Namespace Data

    ''' <summary>A data set holding one table of a schedule 16 form, with the columns its spec names.</summary>
    Public MustInherit Class GskScheduleData
        Inherits DataSet

        ''' <summary>
        ''' columns: "Name:Kind" entries separated by commas. Kind D is an amount (summed in totals and groups),
        ''' R a rate or ratio, I a whole number, S text, T a date, B a flag.
        ''' </summary>
        Protected Sub New(ByVal tableName As String, ByVal columns As String)
            Tables.Add(New GskScheduleTable(tableName, columns))
        End Sub

        Protected ReadOnly Property Schedule As GskScheduleTable
            Get
                Return CType(Tables(0), GskScheduleTable)
            End Get
        End Property

    End Class

    ''' <summary>A schedule's table; an item is its row as GskRow, read by column name.</summary>
    Public Class GskScheduleTable
        Inherits DataTable

        Private Shared ReadOnly Kinds As New Dictionary(Of Char, Type) From {
            {"D"c, GetType(Decimal)}, {"R"c, GetType(Decimal)}, {"I"c, GetType(Integer)},
            {"S"c, GetType(String)}, {"T"c, GetType(Date)}, {"B"c, GetType(Boolean)}}

        Friend Sub New(ByVal tableName As String, ByVal columns As String)
            MyBase.New(tableName)
            For Each spec In columns.Split(","c)
                Dim parts = spec.Trim().Split(":"c)
                Dim column = Me.Columns.Add(parts(0), Kinds(parts(1)(0)))
                column.ExtendedProperties("Amount") = (parts(1) = "D")
            Next
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As Object
            Get
                Return New GskRow(Rows(index))
            End Get
        End Property

    End Class

    ''' <summary>
    ''' A schedule row as the screens read it (late bound): row.Name gives the column's value and row.IsNameNull()
    ''' whether it is empty; reading an empty column fails like a typed row's.
    ''' </summary>
    Public Class GskRow
        Inherits DynamicObject

        Private ReadOnly _row As DataRow

        Friend Sub New(ByVal row As DataRow)
            _row = row
        End Sub

        Public Overrides Function TryGetMember(ByVal binder As GetMemberBinder, ByRef result As Object) As Boolean
            result = Member(binder.Name)
            Return True
        End Function

        ''' <summary>Visual Basic reads late-bound members as calls, with or without parentheses.</summary>
        Public Overrides Function TryInvokeMember(ByVal binder As InvokeMemberBinder, ByVal args() As Object, ByRef result As Object) As Boolean
            result = Member(binder.Name)
            Return True
        End Function

        Private Function Member(ByVal name As String) As Object
            Dim columns = _row.Table.Columns
            If Not columns.Contains(name) AndAlso name.StartsWith("Is") AndAlso name.EndsWith("Null") AndAlso columns.Contains(name.Substring(2, name.Length - 6)) Then
                Return _row.IsNull(name.Substring(2, name.Length - 6))
            End If
            If Not columns.Contains(name) Then Throw New MissingMemberException(_row.Table.TableName, name)
            If _row.IsNull(name) Then Throw New StrongTypingException(String.Format("The value for column '{0}' in table '{1}' is DBNull.", name, _row.Table.TableName))
            Return _row(name)
        End Function

    End Class

End Namespace
