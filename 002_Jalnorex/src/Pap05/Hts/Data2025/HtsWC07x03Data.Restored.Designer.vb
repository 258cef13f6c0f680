' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWC07x03Data

    Public Const TypeDataSetId As String = "HtsWC07x03Data"

    Private tableM_HtsWC07x03 As M_HtsWC07x03DataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("M_HtsWC07x03")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsWC07x03DataTable(ds.Tables("M_HtsWC07x03")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M_HtsWC07x03() As M_HtsWC07x03DataTable
        Get
            Return Me.tableM_HtsWC07x03
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsWC07x03Data = CType(MyBase.Clone,HtsWC07x03Data)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsWC07x03 = CType(MyBase.Tables("M_HtsWC07x03"),M_HtsWC07x03DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsWC07x03) Is Nothing) Then
                Me.tableM_HtsWC07x03.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsWC07x03Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsWC07x03 = New M_HtsWC07x03DataTable()
        MyBase.Tables.Add(Me.tableM_HtsWC07x03)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsWC07x03DataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsWC07x03"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property

        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property

        Public ReadOnly Property PageNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPageNumber
            End Get
        End Property

        Public ReadOnly Property TodofukenCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTodofukenCode
            End Get
        End Property

        Public ReadOnly Property TodofukenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTodofukenName
            End Get
        End Property

        Public ReadOnly Property No01_M1_Col1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01_M1_Col1
            End Get
        End Property

        Public ReadOnly Property No01_M1_Col2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01_M1_Col2
            End Get
        End Property

        Public ReadOnly Property No01_M1_Col3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01_M1_Col3
            End Get
        End Property

        Public ReadOnly Property No01_M1_Col4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01_M1_Col4
            End Get
        End Property

        Public ReadOnly Property No01_M2_Col1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01_M2_Col1
            End Get
        End Property

        Public ReadOnly Property No01_M2_Col2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01_M2_Col2
            End Get
        End Property

        Public ReadOnly Property No01_M2_Col3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01_M2_Col3
            End Get
        End Property

        Public ReadOnly Property No01_M2_Col4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01_M2_Col4
            End Get
        End Property

        Public ReadOnly Property No01_M3_Col1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01_M3_Col1
            End Get
        End Property

        Public ReadOnly Property No01_M3_Col2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01_M3_Col2
            End Get
        End Property

        Public ReadOnly Property No01_M3_Col3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01_M3_Col3
            End Get
        End Property

        Public ReadOnly Property No01_M3_Col4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01_M3_Col4
            End Get
        End Property

        Public ReadOnly Property No01_M4_Col1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01_M4_Col1
            End Get
        End Property

        Public ReadOnly Property No01_M4_Col2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01_M4_Col2
            End Get
        End Property

        Public ReadOnly Property No01_M4_Col3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01_M4_Col3
            End Get
        End Property

        Public ReadOnly Property No01_M4_Col4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01_M4_Col4
            End Get
        End Property

        Public ReadOnly Property No01_M5_Col1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01_M5_Col1
            End Get
        End Property

        Public ReadOnly Property No01_M5_Col2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01_M5_Col2
            End Get
        End Property

        Public ReadOnly Property No01_M5_Col3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01_M5_Col3
            End Get
        End Property

        Public ReadOnly Property No01_M5_Col4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01_M5_Col4
            End Get
        End Property

        Public ReadOnly Property No02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo02
            End Get
        End Property

        Public ReadOnly Property Kijun_Kbn1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKijun_Kbn1
            End Get
        End Property

        Public ReadOnly Property Kijun_Kbn2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKijun_Kbn2
            End Get
        End Property

        Public ReadOnly Property Col1_Tani_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCol1_Tani_Over
            End Get
        End Property

        Public ReadOnly Property Col1_Tani_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCol1_Tani_Under
            End Get
        End Property

        Public ReadOnly Property No03_Col1_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo03_Col1_Over
            End Get
        End Property

        Public ReadOnly Property No03_Col1_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo03_Col1_Under
            End Get
        End Property

        Public ReadOnly Property No03_Col2_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo03_Col2_Over
            End Get
        End Property

        Public ReadOnly Property No03_Col2_MiddleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo03_Col2_Middle
            End Get
        End Property

        Public ReadOnly Property No03_Col2_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo03_Col2_Under
            End Get
        End Property

        Public ReadOnly Property No03_Col3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo03_Col3
            End Get
        End Property

        Public ReadOnly Property No03_Col4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo03_Col4
            End Get
        End Property

        Public ReadOnly Property No04_Col3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo04_Col3
            End Get
        End Property

        Public ReadOnly Property No04_Col4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo04_Col4
            End Get
        End Property

        Public ReadOnly Property No05_Col3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo05_Col3
            End Get
        End Property

        Public ReadOnly Property No05_Col4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo05_Col4
            End Get
        End Property

        Public ReadOnly Property No06_Col1_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo06_Col1_Over
            End Get
        End Property

        Public ReadOnly Property No06_Col1_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo06_Col1_Under
            End Get
        End Property
    End Class

    Partial Public Class M_HtsWC07x03Row
        Public Function IsTodofukenCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.TodofukenCodeColumn)
        End Function

        Public Sub SetTodofukenCodeNull()
            Me(Me.tableM_HtsWC07x03.TodofukenCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTodofukenNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.TodofukenNameColumn)
        End Function

        Public Sub SetTodofukenNameNull()
            Me(Me.tableM_HtsWC07x03.TodofukenNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo01_M1_Col1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No01_M1_Col1Column)
        End Function

        Public Sub SetNo01_M1_Col1Null()
            Me(Me.tableM_HtsWC07x03.No01_M1_Col1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo01_M1_Col2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No01_M1_Col2Column)
        End Function

        Public Sub SetNo01_M1_Col2Null()
            Me(Me.tableM_HtsWC07x03.No01_M1_Col2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo01_M1_Col3Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No01_M1_Col3Column)
        End Function

        Public Sub SetNo01_M1_Col3Null()
            Me(Me.tableM_HtsWC07x03.No01_M1_Col3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo01_M1_Col4Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No01_M1_Col4Column)
        End Function

        Public Sub SetNo01_M1_Col4Null()
            Me(Me.tableM_HtsWC07x03.No01_M1_Col4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo01_M2_Col1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No01_M2_Col1Column)
        End Function

        Public Sub SetNo01_M2_Col1Null()
            Me(Me.tableM_HtsWC07x03.No01_M2_Col1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo01_M2_Col2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No01_M2_Col2Column)
        End Function

        Public Sub SetNo01_M2_Col2Null()
            Me(Me.tableM_HtsWC07x03.No01_M2_Col2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo01_M2_Col3Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No01_M2_Col3Column)
        End Function

        Public Sub SetNo01_M2_Col3Null()
            Me(Me.tableM_HtsWC07x03.No01_M2_Col3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo01_M2_Col4Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No01_M2_Col4Column)
        End Function

        Public Sub SetNo01_M2_Col4Null()
            Me(Me.tableM_HtsWC07x03.No01_M2_Col4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo01_M3_Col1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No01_M3_Col1Column)
        End Function

        Public Sub SetNo01_M3_Col1Null()
            Me(Me.tableM_HtsWC07x03.No01_M3_Col1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo01_M3_Col2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No01_M3_Col2Column)
        End Function

        Public Sub SetNo01_M3_Col2Null()
            Me(Me.tableM_HtsWC07x03.No01_M3_Col2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo01_M3_Col3Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No01_M3_Col3Column)
        End Function

        Public Sub SetNo01_M3_Col3Null()
            Me(Me.tableM_HtsWC07x03.No01_M3_Col3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo01_M3_Col4Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No01_M3_Col4Column)
        End Function

        Public Sub SetNo01_M3_Col4Null()
            Me(Me.tableM_HtsWC07x03.No01_M3_Col4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo01_M4_Col1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No01_M4_Col1Column)
        End Function

        Public Sub SetNo01_M4_Col1Null()
            Me(Me.tableM_HtsWC07x03.No01_M4_Col1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo01_M4_Col2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No01_M4_Col2Column)
        End Function

        Public Sub SetNo01_M4_Col2Null()
            Me(Me.tableM_HtsWC07x03.No01_M4_Col2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo01_M4_Col3Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No01_M4_Col3Column)
        End Function

        Public Sub SetNo01_M4_Col3Null()
            Me(Me.tableM_HtsWC07x03.No01_M4_Col3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo01_M4_Col4Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No01_M4_Col4Column)
        End Function

        Public Sub SetNo01_M4_Col4Null()
            Me(Me.tableM_HtsWC07x03.No01_M4_Col4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo01_M5_Col1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No01_M5_Col1Column)
        End Function

        Public Sub SetNo01_M5_Col1Null()
            Me(Me.tableM_HtsWC07x03.No01_M5_Col1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo01_M5_Col2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No01_M5_Col2Column)
        End Function

        Public Sub SetNo01_M5_Col2Null()
            Me(Me.tableM_HtsWC07x03.No01_M5_Col2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo01_M5_Col3Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No01_M5_Col3Column)
        End Function

        Public Sub SetNo01_M5_Col3Null()
            Me(Me.tableM_HtsWC07x03.No01_M5_Col3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo01_M5_Col4Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No01_M5_Col4Column)
        End Function

        Public Sub SetNo01_M5_Col4Null()
            Me(Me.tableM_HtsWC07x03.No01_M5_Col4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo02Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No02Column)
        End Function

        Public Sub SetNo02Null()
            Me(Me.tableM_HtsWC07x03.No02Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo07Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No07Column)
        End Function

        Public Sub SetNo07Null()
            Me(Me.tableM_HtsWC07x03.No07Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo08Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No08Column)
        End Function

        Public Sub SetNo08Null()
            Me(Me.tableM_HtsWC07x03.No08Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo09Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No09Column)
        End Function

        Public Sub SetNo09Null()
            Me(Me.tableM_HtsWC07x03.No09Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo10Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No10Column)
        End Function

        Public Sub SetNo10Null()
            Me(Me.tableM_HtsWC07x03.No10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo11Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No11Column)
        End Function

        Public Sub SetNo11Null()
            Me(Me.tableM_HtsWC07x03.No11Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo12Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No12Column)
        End Function

        Public Sub SetNo12Null()
            Me(Me.tableM_HtsWC07x03.No12Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo13Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No13Column)
        End Function

        Public Sub SetNo13Null()
            Me(Me.tableM_HtsWC07x03.No13Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo14Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No14Column)
        End Function

        Public Sub SetNo14Null()
            Me(Me.tableM_HtsWC07x03.No14Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo15Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No15Column)
        End Function

        Public Sub SetNo15Null()
            Me(Me.tableM_HtsWC07x03.No15Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo16Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No16Column)
        End Function

        Public Sub SetNo16Null()
            Me(Me.tableM_HtsWC07x03.No16Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo17Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No17Column)
        End Function

        Public Sub SetNo17Null()
            Me(Me.tableM_HtsWC07x03.No17Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo18Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No18Column)
        End Function

        Public Sub SetNo18Null()
            Me(Me.tableM_HtsWC07x03.No18Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo19Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No19Column)
        End Function

        Public Sub SetNo19Null()
            Me(Me.tableM_HtsWC07x03.No19Column) = Global.System.Convert.DBNull
        End Sub

        Public Property No20() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No20Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No20Column.ColumnName) = value
            End Set
        End Property

        Public Property NNo20() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No20Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No20Column.ColumnName) = value
            End Set
        End Property

        Public Function IsNo20Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.No20Column)
        End Function

        Public Sub SetNo20Null()
            Me(Me.tableM_HtsWC07x03.No20Column) = Global.System.Convert.DBNull
        End Sub

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsWC07x03.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowVersion' in table 'M_HtsWC07x03' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsWC07x03.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWC07x03.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsWC07x03.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsWC07x03.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdateTime' in table 'M_HtsWC07x03' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWC07x03.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsWC07x03.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
