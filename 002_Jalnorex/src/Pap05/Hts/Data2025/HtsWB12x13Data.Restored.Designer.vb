' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB12x13Data

    Public Const TypeDataSetId As String = "HtsWB12x13Data"

    Private tableM_HtsWB12x13 As M_HtsWB12x13DataTable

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
            If (Not (ds.Tables("M_HtsWB12x13")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsWB12x13DataTable(ds.Tables("M_HtsWB12x13")))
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
    Public ReadOnly Property M_HtsWB12x13() As M_HtsWB12x13DataTable
        Get
            Return Me.tableM_HtsWB12x13
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsWB12x13Data = CType(MyBase.Clone,HtsWB12x13Data)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsWB12x13 = CType(MyBase.Tables("M_HtsWB12x13"),M_HtsWB12x13DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsWB12x13) Is Nothing) Then
                Me.tableM_HtsWB12x13.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsWB12x13Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsWB12x13 = New M_HtsWB12x13DataTable()
        MyBase.Tables.Add(Me.tableM_HtsWB12x13)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsWB12x13DataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsWB12x13"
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

        Public ReadOnly Property No01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01
            End Get
        End Property

        Public ReadOnly Property No02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo02
            End Get
        End Property

        Public ReadOnly Property No03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo03
            End Get
        End Property

        Public ReadOnly Property No04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo04
            End Get
        End Property

        Public ReadOnly Property No05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo05
            End Get
        End Property

        Public ReadOnly Property No06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo06
            End Get
        End Property

        Public ReadOnly Property No07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo07
            End Get
        End Property

        Public ReadOnly Property No08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo08
            End Get
        End Property

        Public ReadOnly Property No09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo09
            End Get
        End Property

        Public ReadOnly Property No10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo10
            End Get
        End Property

        Public ReadOnly Property No11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo11
            End Get
        End Property

        Public ReadOnly Property No12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo12
            End Get
        End Property

        Public ReadOnly Property No13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo13
            End Get
        End Property

        Public ReadOnly Property No14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo14
            End Get
        End Property

        Public ReadOnly Property No15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo15
            End Get
        End Property

        Public ReadOnly Property No16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo16
            End Get
        End Property

        Public ReadOnly Property No17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo17
            End Get
        End Property

        Public ReadOnly Property No18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo18
            End Get
        End Property

        Public ReadOnly Property No19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo19
            End Get
        End Property

        Public ReadOnly Property No20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo20
            End Get
        End Property

        Public ReadOnly Property No21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo21
            End Get
        End Property

        Public ReadOnly Property M1_FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_From
            End Get
        End Property

        Public ReadOnly Property M1_ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_To
            End Get
        End Property

        Public ReadOnly Property M1_No22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No22
            End Get
        End Property

        Public ReadOnly Property M1_No23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No23
            End Get
        End Property

        Public ReadOnly Property M1_No24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No24
            End Get
        End Property

        Public ReadOnly Property M1_No25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No25
            End Get
        End Property

        Public ReadOnly Property M1_No26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No26
            End Get
        End Property

        Public ReadOnly Property M2_FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_From
            End Get
        End Property

        Public ReadOnly Property M2_ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_To
            End Get
        End Property

        Public ReadOnly Property M2_No22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No22
            End Get
        End Property

        Public ReadOnly Property M2_No23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No23
            End Get
        End Property

        Public ReadOnly Property M2_No24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No24
            End Get
        End Property

        Public ReadOnly Property M2_No25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No25
            End Get
        End Property

        Public ReadOnly Property M2_No26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No26
            End Get
        End Property

        Public ReadOnly Property M2_No27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No27
            End Get
        End Property

        Public ReadOnly Property M3_FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_From
            End Get
        End Property

        Public ReadOnly Property M3_ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_To
            End Get
        End Property

        Public ReadOnly Property M3_No22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No22
            End Get
        End Property

        Public ReadOnly Property M3_No23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No23
            End Get
        End Property

        Public ReadOnly Property M3_No24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No24
            End Get
        End Property

        Public ReadOnly Property M3_No25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No25
            End Get
        End Property

        Public ReadOnly Property M3_No26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No26
            End Get
        End Property

        Public ReadOnly Property M3_No27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No27
            End Get
        End Property

        Public ReadOnly Property M4_FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_From
            End Get
        End Property

        Public ReadOnly Property M4_ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_To
            End Get
        End Property

        Public ReadOnly Property M4_No22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No22
            End Get
        End Property

        Public ReadOnly Property M4_No23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No23
            End Get
        End Property

        Public ReadOnly Property M4_No24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No24
            End Get
        End Property

        Public ReadOnly Property M4_No25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No25
            End Get
        End Property

        Public ReadOnly Property M4_No26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No26
            End Get
        End Property

        Public ReadOnly Property M4_No27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No27
            End Get
        End Property

        Public ReadOnly Property M5_FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_From
            End Get
        End Property

        Public ReadOnly Property M5_ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_To
            End Get
        End Property

        Public ReadOnly Property M5_No22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No22
            End Get
        End Property

        Public ReadOnly Property M5_No23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No23
            End Get
        End Property

        Public ReadOnly Property M5_No24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No24
            End Get
        End Property

        Public ReadOnly Property M5_No25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No25
            End Get
        End Property

        Public ReadOnly Property M5_No26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No26
            End Get
        End Property

        Public ReadOnly Property M5_No27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No27
            End Get
        End Property

        Public ReadOnly Property M6_FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM6_From
            End Get
        End Property

        Public ReadOnly Property M6_ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM6_To
            End Get
        End Property

        Public ReadOnly Property M6_No22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM6_No22
            End Get
        End Property

        Public ReadOnly Property M6_No23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM6_No23
            End Get
        End Property

        Public ReadOnly Property M6_No24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM6_No24
            End Get
        End Property

        Public ReadOnly Property M6_No25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM6_No25
            End Get
        End Property

        Public ReadOnly Property M6_No26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM6_No26
            End Get
        End Property

        Public ReadOnly Property M6_No27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM6_No27
            End Get
        End Property

        Public ReadOnly Property Toki_No22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnToki_No22
            End Get
        End Property

        Public ReadOnly Property Toki_No27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnToki_No27
            End Get
        End Property

        Public ReadOnly Property Kei_No22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKei_No22
            End Get
        End Property

        Public ReadOnly Property Kei_No23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKei_No23
            End Get
        End Property

        Public ReadOnly Property Kei_No24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKei_No24
            End Get
        End Property

        Public ReadOnly Property Kei_No25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKei_No25
            End Get
        End Property

        Public ReadOnly Property Kei_No26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKei_No26
            End Get
        End Property

        Public ReadOnly Property Kei_No27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKei_No27
            End Get
        End Property

        Public ReadOnly Property M11_No28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM11_No28
            End Get
        End Property

        Public ReadOnly Property M11_No29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM11_No29
            End Get
        End Property

        Public ReadOnly Property M11_No30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM11_No30
            End Get
        End Property

        Public ReadOnly Property M11_No31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM11_No31
            End Get
        End Property

        Public ReadOnly Property M11_No32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM11_No32
            End Get
        End Property

        Public ReadOnly Property M11_No33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM11_No33
            End Get
        End Property

        Public ReadOnly Property M11_No39Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM11_No39
            End Get
        End Property

        Public ReadOnly Property M11_No41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM11_No41
            End Get
        End Property

        Public ReadOnly Property M11_No42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM11_No42
            End Get
        End Property

        Public ReadOnly Property M22_No28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM22_No28
            End Get
        End Property

        Public ReadOnly Property M22_No29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM22_No29
            End Get
        End Property

        Public ReadOnly Property M22_No30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM22_No30
            End Get
        End Property

        Public ReadOnly Property M22_No31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM22_No31
            End Get
        End Property

        Public ReadOnly Property M22_No32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM22_No32
            End Get
        End Property

        Public ReadOnly Property M22_No33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM22_No33
            End Get
        End Property

        Public ReadOnly Property M22_No39Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM22_No39
            End Get
        End Property

        Public ReadOnly Property M22_No41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM22_No41
            End Get
        End Property

        Public ReadOnly Property M22_No42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM22_No42
            End Get
        End Property

        Public ReadOnly Property M33_No28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM33_No28
            End Get
        End Property

        Public ReadOnly Property M33_No29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM33_No29
            End Get
        End Property

        Public ReadOnly Property M33_No30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM33_No30
            End Get
        End Property

        Public ReadOnly Property M33_No31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM33_No31
            End Get
        End Property

        Public ReadOnly Property M33_No32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM33_No32
            End Get
        End Property

        Public ReadOnly Property M33_No33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM33_No33
            End Get
        End Property

        Public ReadOnly Property M33_No39Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM33_No39
            End Get
        End Property

        Public ReadOnly Property M33_No41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM33_No41
            End Get
        End Property

        Public ReadOnly Property M33_No42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM33_No42
            End Get
        End Property

        Public ReadOnly Property Kei_No30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKei_No30
            End Get
        End Property

        Public ReadOnly Property Kei_No31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKei_No31
            End Get
        End Property

        Public ReadOnly Property Kei_No32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKei_No32
            End Get
        End Property

        Public ReadOnly Property Kei_No33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKei_No33
            End Get
        End Property

        Public ReadOnly Property Kei_No34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKei_No34
            End Get
        End Property

        Public ReadOnly Property Kei_No35Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKei_No35
            End Get
        End Property

        Public ReadOnly Property Kei_No36Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKei_No36
            End Get
        End Property

        Public ReadOnly Property Kei_No37Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKei_No37
            End Get
        End Property

        Public ReadOnly Property Kei_No38Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKei_No38
            End Get
        End Property

        Public ReadOnly Property Kei_No39Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKei_No39
            End Get
        End Property

        Public ReadOnly Property Kei_No40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKei_No40
            End Get
        End Property

        Public ReadOnly Property Kei_No42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKei_No42
            End Get
        End Property

        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsWB12x13Row
            Get
                Return CType(Me.Rows(index),M_HtsWB12x13Row)
            End Get
        End Property

        Public Event M_HtsWB12x13RowChanging As M_HtsWB12x13RowChangeEventHandler

        Public Event M_HtsWB12x13RowChanged As M_HtsWB12x13RowChangeEventHandler

        Public Event M_HtsWB12x13RowDeleting As M_HtsWB12x13RowChangeEventHandler

        Public Event M_HtsWB12x13RowDeleted As M_HtsWB12x13RowChangeEventHandler

        Public Overloads Sub AddM_HtsWB12x13Row(ByVal row As M_HtsWB12x13Row)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class M_HtsWB12x13Row
        Public Sub SetNo11Null()
            Me(Me.tableM_HtsWB12x13.No11Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo12Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.No12Column)
        End Function

        Public Sub SetNo12Null()
            Me(Me.tableM_HtsWB12x13.No12Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo13Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.No13Column)
        End Function

        Public Sub SetNo13Null()
            Me(Me.tableM_HtsWB12x13.No13Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo14Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.No14Column)
        End Function

        Public Sub SetNo14Null()
            Me(Me.tableM_HtsWB12x13.No14Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo15Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.No15Column)
        End Function

        Public Sub SetNo15Null()
            Me(Me.tableM_HtsWB12x13.No15Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo16Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.No16Column)
        End Function

        Public Sub SetNo16Null()
            Me(Me.tableM_HtsWB12x13.No16Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo17Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.No17Column)
        End Function

        Public Sub SetNo17Null()
            Me(Me.tableM_HtsWB12x13.No17Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo18Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.No18Column)
        End Function

        Public Sub SetNo18Null()
            Me(Me.tableM_HtsWB12x13.No18Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo19Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.No19Column)
        End Function

        Public Sub SetNo19Null()
            Me(Me.tableM_HtsWB12x13.No19Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo20Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.No20Column)
        End Function

        Public Sub SetNo20Null()
            Me(Me.tableM_HtsWB12x13.No20Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo21Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.No21Column)
        End Function

        Public Sub SetNo21Null()
            Me(Me.tableM_HtsWB12x13.No21Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsWB12x13.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsWB12x13.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsWB12x13.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
