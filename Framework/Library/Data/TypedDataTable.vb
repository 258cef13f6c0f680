Imports System.Reflection

Namespace Pap05.Framework.Data

    ''' <summary>
    ''' The plumbing of a typed DataTable written by hand (the suite's data classes that no generated
    ''' file holds): its rows are made as TRow, read by index or by primary key, and counted.
    ''' The table adds its columns and key in its own constructor.
    ''' </summary>
    <Serializable()>
    Public MustInherit Class TypedDataTable(Of TRow As Global.System.Data.DataRow)
        Inherits Global.System.Data.TypedTableBase(Of TRow)

        Protected Sub New(ByVal tableName As String)
            MyBase.New()
            Me.TableName = tableName
        End Sub

        ''' <summary>Makes the named columns the table's primary key.</summary>
        Protected Sub SetPrimaryKey(ByVal ParamArray columnNames As String())
            Me.PrimaryKey = columnNames.Select(Function(n) Me.Columns(n)).ToArray()
        End Sub

        <Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As TRow
            Get
                Return CType(Me.Rows(index), TRow)
            End Get
        End Property

        ''' <summary>The row whose primary key holds these values, or Nothing.</summary>
        Protected Function FindRow(ByVal ParamArray keys As Object()) As TRow
            Return CType(Me.Rows.Find(keys), TRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return CType(Activator.CreateInstance(GetType(TRow), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic, Nothing, New Object() {builder}, Nothing), TRow)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(TRow)
        End Function

    End Class

End Namespace
