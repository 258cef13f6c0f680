' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB09x02Data

    Public Const TypeDataSetId As String = "HtsWB09x02Data"

    Private tableM_HtsWB09x02 As M_HtsWB09x02DataTable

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
            If (Not (ds.Tables("M_HtsWB09x02")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsWB09x02DataTable(ds.Tables("M_HtsWB09x02")))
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
    Public ReadOnly Property M_HtsWB09x02() As M_HtsWB09x02DataTable
        Get
            Return Me.tableM_HtsWB09x02
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsWB09x02Data = CType(MyBase.Clone,HtsWB09x02Data)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsWB09x02 = CType(MyBase.Tables("M_HtsWB09x02"),M_HtsWB09x02DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsWB09x02) Is Nothing) Then
                Me.tableM_HtsWB09x02.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsWB09x02Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsWB09x02 = New M_HtsWB09x02DataTable()
        MyBase.Tables.Add(Me.tableM_HtsWB09x02)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsWB09x02DataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsWB09x02"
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

        Public ReadOnly Property No02_FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo02_From
            End Get
        End Property

        Public ReadOnly Property No02_ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo02_To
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

        Public ReadOnly Property No06_KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo06_Kbn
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

        Public ReadOnly Property No18_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo18_1
            End Get
        End Property

        Public ReadOnly Property No18_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo18_2
            End Get
        End Property

        Public ReadOnly Property No19_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo19_1
            End Get
        End Property

        Public ReadOnly Property No19_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo19_2
            End Get
        End Property

        Public ReadOnly Property No20_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo20_1
            End Get
        End Property

        Public ReadOnly Property No21_KubunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo21_Kubun
            End Get
        End Property

        Public ReadOnly Property No21_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo21_1
            End Get
        End Property

        Public ReadOnly Property No21_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo21_2
            End Get
        End Property

        Public ReadOnly Property No22_KubunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo22_Kubun
            End Get
        End Property

        Public ReadOnly Property No22_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo22_1
            End Get
        End Property

        Public ReadOnly Property No22_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo22_2
            End Get
        End Property

        Public ReadOnly Property No23_KubunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo23_Kubun
            End Get
        End Property

        Public ReadOnly Property No23_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo23_1
            End Get
        End Property

        Public ReadOnly Property No23_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo23_2
            End Get
        End Property

        Public ReadOnly Property No24_KubunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo24_Kubun
            End Get
        End Property

        Public ReadOnly Property No24_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo24_1
            End Get
        End Property

        Public ReadOnly Property No24_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo24_2
            End Get
        End Property

        Public ReadOnly Property No25_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo25_1
            End Get
        End Property

        Public ReadOnly Property No25_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo25_2
            End Get
        End Property

        Public ReadOnly Property No26_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo26_1
            End Get
        End Property

        Public ReadOnly Property No26_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo26_2
            End Get
        End Property

        Public ReadOnly Property No27_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo27_1
            End Get
        End Property

        Public ReadOnly Property No28_KubunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo28_Kubun
            End Get
        End Property

        Public ReadOnly Property No28_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo28_1
            End Get
        End Property

        Public ReadOnly Property No28_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo28_2
            End Get
        End Property

        Public ReadOnly Property No29_KubunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo29_Kubun
            End Get
        End Property

        Public ReadOnly Property No29_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo29_1
            End Get
        End Property

        Public ReadOnly Property No29_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo29_2
            End Get
        End Property

        Public ReadOnly Property No30_KubunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo30_Kubun
            End Get
        End Property

        Public ReadOnly Property No30_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo30_1
            End Get
        End Property

        Public ReadOnly Property No30_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo30_2
            End Get
        End Property

        Public ReadOnly Property No31_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo31_1
            End Get
        End Property

        Public ReadOnly Property No31_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo31_2
            End Get
        End Property

        Public ReadOnly Property No32_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo32_1
            End Get
        End Property

        Public ReadOnly Property No32_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo32_2
            End Get
        End Property

        Public ReadOnly Property No33_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo33_1
            End Get
        End Property

        Public ReadOnly Property No33_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo33_2
            End Get
        End Property

        Public ReadOnly Property No34_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo34_1
            End Get
        End Property

        Public ReadOnly Property No34_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo34_2
            End Get
        End Property

        Public ReadOnly Property No35_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo35_1
            End Get
        End Property

        Public ReadOnly Property No35_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo35_2
            End Get
        End Property

        Public ReadOnly Property No35_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo35_3
            End Get
        End Property

        Public ReadOnly Property No35_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo35_4
            End Get
        End Property

        Public ReadOnly Property No36_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo36_1
            End Get
        End Property

        Public ReadOnly Property No36_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo36_2
            End Get
        End Property

        Public ReadOnly Property No36_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo36_3
            End Get
        End Property

        Public ReadOnly Property No36_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo36_4
            End Get
        End Property

        Public ReadOnly Property No37_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo37_1
            End Get
        End Property

        Public ReadOnly Property No37_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo37_2
            End Get
        End Property

        Public ReadOnly Property No37_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo37_3
            End Get
        End Property

        Public ReadOnly Property No37_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo37_4
            End Get
        End Property

        Public ReadOnly Property No38_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo38_1
            End Get
        End Property

        Public ReadOnly Property No38_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo38_2
            End Get
        End Property

        Public ReadOnly Property No38_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo38_3
            End Get
        End Property

        Public ReadOnly Property No38_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo38_4
            End Get
        End Property

        Public ReadOnly Property No39_KubunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo39_Kubun
            End Get
        End Property

        Public ReadOnly Property No39_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo39_1
            End Get
        End Property

        Public ReadOnly Property No39_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo39_2
            End Get
        End Property

        Public ReadOnly Property No39_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo39_3
            End Get
        End Property

        Public ReadOnly Property No39_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo39_4
            End Get
        End Property

        Public ReadOnly Property No40_KubunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo40_Kubun
            End Get
        End Property

        Public ReadOnly Property No40_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo40_1
            End Get
        End Property

        Public ReadOnly Property No40_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo40_2
            End Get
        End Property

        Public ReadOnly Property No40_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo40_3
            End Get
        End Property

        Public ReadOnly Property No40_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo40_4
            End Get
        End Property

        Public ReadOnly Property No41_KubunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo41_Kubun
            End Get
        End Property

        Public ReadOnly Property No41_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo41_1
            End Get
        End Property

        Public ReadOnly Property No41_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo41_2
            End Get
        End Property

        Public ReadOnly Property No41_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo41_3
            End Get
        End Property

        Public ReadOnly Property No41_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo41_4
            End Get
        End Property

        Public ReadOnly Property No42_KubunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo42_Kubun
            End Get
        End Property

        Public ReadOnly Property No42_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo42_1
            End Get
        End Property

        Public ReadOnly Property No42_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo42_2
            End Get
        End Property

        Public ReadOnly Property No42_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo42_3
            End Get
        End Property

        Public ReadOnly Property No42_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo42_4
            End Get
        End Property

        Public ReadOnly Property No43_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo43_1
            End Get
        End Property

        Public ReadOnly Property No43_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo43_2
            End Get
        End Property

        Public ReadOnly Property No43_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo43_3
            End Get
        End Property

        Public ReadOnly Property No43_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo43_4
            End Get
        End Property

        Public ReadOnly Property No44_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo44_1
            End Get
        End Property

        Public ReadOnly Property No44_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo44_3
            End Get
        End Property

        Public ReadOnly Property No44_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo44_4
            End Get
        End Property

        Public ReadOnly Property No45_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo45_1
            End Get
        End Property

        Public ReadOnly Property No45_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo45_2
            End Get
        End Property

        Public ReadOnly Property No45_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo45_3
            End Get
        End Property

        Public ReadOnly Property No45_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo45_4
            End Get
        End Property

        Public ReadOnly Property No46_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo46_1
            End Get
        End Property

        Public ReadOnly Property No46_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo46_2
            End Get
        End Property

        Public ReadOnly Property No46_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo46_3
            End Get
        End Property

        Public ReadOnly Property No46_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo46_4
            End Get
        End Property

        Public ReadOnly Property No47_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo47_1
            End Get
        End Property

        Public ReadOnly Property No47_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo47_2
            End Get
        End Property

        Public ReadOnly Property No47_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo47_3
            End Get
        End Property

        Public ReadOnly Property No47_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo47_4
            End Get
        End Property

        Public ReadOnly Property No48_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo48_1
            End Get
        End Property

        Public ReadOnly Property No48_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo48_2
            End Get
        End Property

        Public ReadOnly Property No48_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo48_3
            End Get
        End Property

        Public ReadOnly Property No48_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo48_4
            End Get
        End Property

        Public ReadOnly Property No49_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo49_1
            End Get
        End Property

        Public ReadOnly Property No49_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo49_2
            End Get
        End Property

        Public ReadOnly Property No49_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo49_3
            End Get
        End Property

        Public ReadOnly Property No49_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo49_4
            End Get
        End Property

        Public ReadOnly Property No50_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo50_1
            End Get
        End Property

        Public ReadOnly Property No50_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo50_2
            End Get
        End Property

        Public ReadOnly Property No50_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo50_3
            End Get
        End Property

        Public ReadOnly Property No50_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo50_4
            End Get
        End Property

        Public ReadOnly Property No51_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo51_1
            End Get
        End Property

        Public ReadOnly Property No51_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo51_4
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsWB09x02Row
            Get
                Return CType(Me.Rows(index),M_HtsWB09x02Row)
            End Get
        End Property

        Public Event M_HtsWB09x02RowChanging As M_HtsWB09x02RowChangeEventHandler

        Public Event M_HtsWB09x02RowChanged As M_HtsWB09x02RowChangeEventHandler

        Public Event M_HtsWB09x02RowDeleting As M_HtsWB09x02RowChangeEventHandler
    End Class

    Partial Public Class M_HtsWB09x02Row
        Public Function IsNo01Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB09x02.No01Column)
        End Function

        Public Sub SetNo01Null()
            Me(Me.tableM_HtsWB09x02.No01Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo03Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB09x02.No03Column)
        End Function

        Public Sub SetNo03Null()
            Me(Me.tableM_HtsWB09x02.No03Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo04Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB09x02.No04Column)
        End Function

        Public Sub SetNo04Null()
            Me(Me.tableM_HtsWB09x02.No04Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo05Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB09x02.No05Column)
        End Function

        Public Sub SetNo05Null()
            Me(Me.tableM_HtsWB09x02.No05Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo06Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB09x02.No06Column)
        End Function

        Public Sub SetNo06Null()
            Me(Me.tableM_HtsWB09x02.No06Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo07Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB09x02.No07Column)
        End Function

        Public Sub SetNo07Null()
            Me(Me.tableM_HtsWB09x02.No07Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo08Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB09x02.No08Column)
        End Function

        Public Sub SetNo08Null()
            Me(Me.tableM_HtsWB09x02.No08Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo09Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB09x02.No09Column)
        End Function

        Public Sub SetNo09Null()
            Me(Me.tableM_HtsWB09x02.No09Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo10Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB09x02.No10Column)
        End Function

        Public Sub SetNo10Null()
            Me(Me.tableM_HtsWB09x02.No10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo11Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB09x02.No11Column)
        End Function

        Public Sub SetNo11Null()
            Me(Me.tableM_HtsWB09x02.No11Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo12Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB09x02.No12Column)
        End Function

        Public Sub SetNo12Null()
            Me(Me.tableM_HtsWB09x02.No12Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo13Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB09x02.No13Column)
        End Function

        Public Sub SetNo13Null()
            Me(Me.tableM_HtsWB09x02.No13Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo14Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB09x02.No14Column)
        End Function

        Public Sub SetNo14Null()
            Me(Me.tableM_HtsWB09x02.No14Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo15Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB09x02.No15Column)
        End Function

        Public Sub SetNo15Null()
            Me(Me.tableM_HtsWB09x02.No15Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo16Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB09x02.No16Column)
        End Function

        Public Sub SetNo16Null()
            Me(Me.tableM_HtsWB09x02.No16Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo17Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB09x02.No17Column)
        End Function

        Public Sub SetNo17Null()
            Me(Me.tableM_HtsWB09x02.No17Column) = Global.System.Convert.DBNull
        End Sub

        Public Property No49_4() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No49_4Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No49_4Column.ColumnName) = value
            End Set
        End Property

        Public Property No50_1() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No50_1Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No50_1Column.ColumnName) = value
            End Set
        End Property

        Public Property No50_2() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No50_2Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No50_2Column.ColumnName) = value
            End Set
        End Property

        Public Property No50_3() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No50_3Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No50_3Column.ColumnName) = value
            End Set
        End Property

        Public Property No50_4() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No50_4Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No50_4Column.ColumnName) = value
            End Set
        End Property

        Public Property No51_1() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No51_1Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No51_1Column.ColumnName) = value
            End Set
        End Property

        Public Property No51_4() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No51_4Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No51_4Column.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsWB09x02.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowVersion' in table 'M_HtsWB09x02' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB09x02.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsWB09x02.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB09x02.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB09x02.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsWB09x02.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsWB09x02.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdateTime' in table 'M_HtsWB09x02' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB09x02.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsWB09x02.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
