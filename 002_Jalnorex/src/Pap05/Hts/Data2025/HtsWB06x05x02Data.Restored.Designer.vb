' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB06x05x02Data

    Public Const TypeDataSetId As String = "HtsWB06x05x02Data"

    Private tableM_HtsWB06x05x02 As M_HtsWB06x05x02DataTable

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
            If (Not (ds.Tables("M_HtsWB06x05x02")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsWB06x05x02DataTable(ds.Tables("M_HtsWB06x05x02")))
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
    Public ReadOnly Property M_HtsWB06x05x02() As M_HtsWB06x05x02DataTable
        Get
            Return Me.tableM_HtsWB06x05x02
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsWB06x05x02Data = CType(MyBase.Clone,HtsWB06x05x02Data)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsWB06x05x02 = CType(MyBase.Tables("M_HtsWB06x05x02"),M_HtsWB06x05x02DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsWB06x05x02) Is Nothing) Then
                Me.tableM_HtsWB06x05x02.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsWB06x05x02Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsWB06x05x02 = New M_HtsWB06x05x02DataTable()
        MyBase.Tables.Add(Me.tableM_HtsWB06x05x02)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsWB06x05x02DataTable
        Private columnJimushoID As Global.System.Data.DataColumn

        Private columnNaibuID As Global.System.Data.DataColumn

        Private columnPageNumber As Global.System.Data.DataColumn

        Private columnNo01_01 As Global.System.Data.DataColumn

        Private columnNo01_02 As Global.System.Data.DataColumn

        Private columnNo01_03 As Global.System.Data.DataColumn

        Private columnNo02_01 As Global.System.Data.DataColumn

        Private columnNo02_02 As Global.System.Data.DataColumn

        Private columnNo02_03 As Global.System.Data.DataColumn

        Private columnNo03_01 As Global.System.Data.DataColumn

        Private columnNo03_02 As Global.System.Data.DataColumn

        Private columnNo03_03 As Global.System.Data.DataColumn

        Private columnNo04_01 As Global.System.Data.DataColumn

        Private columnNo04_02 As Global.System.Data.DataColumn

        Private columnNo04_03 As Global.System.Data.DataColumn

        Private columnNo05_01 As Global.System.Data.DataColumn

        Private columnNo05_02 As Global.System.Data.DataColumn

        Private columnNo05_03 As Global.System.Data.DataColumn

        Private columnNo6 As Global.System.Data.DataColumn

        Private columnNo7 As Global.System.Data.DataColumn

        Private columnNo8 As Global.System.Data.DataColumn

        Private columnKobetsu_M1_meigara As Global.System.Data.DataColumn

        Private columnKobetsu_M1_No09 As Global.System.Data.DataColumn

        Private columnKobetsu_M1_No10 As Global.System.Data.DataColumn

        Private columnKobetsu_M1_No11 As Global.System.Data.DataColumn

        Private columnKobetsu_M1_No12 As Global.System.Data.DataColumn

        Private columnKobetsu_M1_No13 As Global.System.Data.DataColumn

        Private columnKobetsu_M1_No14 As Global.System.Data.DataColumn

        Private columnKobetsu_M2_meigara As Global.System.Data.DataColumn

        Private columnKobetsu_M2_No09 As Global.System.Data.DataColumn

        Private columnKobetsu_M2_No10 As Global.System.Data.DataColumn

        Private columnKobetsu_M2_No11 As Global.System.Data.DataColumn

        Private columnKobetsu_M2_No12 As Global.System.Data.DataColumn

        Private columnKobetsu_M2_No13 As Global.System.Data.DataColumn

        Private columnKobetsu_M2_No14 As Global.System.Data.DataColumn

        Private columnKobetsu_M3_meigara As Global.System.Data.DataColumn

        Private columnKobetsu_M3_No09 As Global.System.Data.DataColumn

        Private columnKobetsu_M3_No10 As Global.System.Data.DataColumn

        Private columnKobetsu_M3_No11 As Global.System.Data.DataColumn

        Private columnKobetsu_M3_No12 As Global.System.Data.DataColumn

        Private columnKobetsu_M3_No13 As Global.System.Data.DataColumn

        Private columnKobetsu_M3_No14 As Global.System.Data.DataColumn

        Private columnKobetsu_M4_meigara As Global.System.Data.DataColumn

        Private columnKobetsu_M4_No09 As Global.System.Data.DataColumn

        Private columnKobetsu_M4_No10 As Global.System.Data.DataColumn

        Private columnKobetsu_M4_No11 As Global.System.Data.DataColumn

        Private columnKobetsu_M4_No12 As Global.System.Data.DataColumn

        Private columnKobetsu_M4_No13 As Global.System.Data.DataColumn

        Private columnKobetsu_M4_No14 As Global.System.Data.DataColumn

        Private columnKobetsu_M5_meigara As Global.System.Data.DataColumn

        Private columnKobetsu_M5_No09 As Global.System.Data.DataColumn

        Private columnKobetsu_M5_No10 As Global.System.Data.DataColumn

        Private columnKobetsu_M5_No11 As Global.System.Data.DataColumn

        Private columnKobetsu_M5_No12 As Global.System.Data.DataColumn

        Private columnKobetsu_M5_No13 As Global.System.Data.DataColumn

        Private columnKobetsu_M5_No14 As Global.System.Data.DataColumn

        Private columnKanben_No19_bumbo As Global.System.Data.DataColumn

        Private columnKanben_M1_meigara As Global.System.Data.DataColumn

        Private columnKanben_M1_No15 As Global.System.Data.DataColumn

        Private columnKanben_M1_No16 As Global.System.Data.DataColumn

        Private columnKanben_M1_No17 As Global.System.Data.DataColumn

        Private columnKanben_M1_No18 As Global.System.Data.DataColumn

        Private columnKanben_M1_No19 As Global.System.Data.DataColumn

        Private columnKanben_M1_No20 As Global.System.Data.DataColumn

        Private columnKanben_M1_No21 As Global.System.Data.DataColumn

        Private columnKanben_M2_meigara As Global.System.Data.DataColumn

        Private columnKanben_M2_No15 As Global.System.Data.DataColumn

        Private columnKanben_M2_No16 As Global.System.Data.DataColumn

        Private columnKanben_M2_No17 As Global.System.Data.DataColumn

        Private columnKanben_M2_No18 As Global.System.Data.DataColumn

        Private columnKanben_M2_No19 As Global.System.Data.DataColumn

        Private columnKanben_M2_No20 As Global.System.Data.DataColumn

        Private columnKanben_M2_No21 As Global.System.Data.DataColumn

        Private columnKanben_M3_meigara As Global.System.Data.DataColumn

        Private columnKanben_M3_No15 As Global.System.Data.DataColumn

        Private columnKanben_M3_No16 As Global.System.Data.DataColumn

        Private columnKanben_M3_No17 As Global.System.Data.DataColumn

        Private columnKanben_M3_No18 As Global.System.Data.DataColumn

        Private columnKanben_M3_No19 As Global.System.Data.DataColumn

        Private columnKanben_M3_No20 As Global.System.Data.DataColumn

        Private columnKanben_M3_No21 As Global.System.Data.DataColumn

        Private columnKanben_M4_meigara As Global.System.Data.DataColumn

        Private columnKanben_M4_No15 As Global.System.Data.DataColumn

        Private columnKanben_M4_No16 As Global.System.Data.DataColumn

        Private columnKanben_M4_No17 As Global.System.Data.DataColumn

        Private columnKanben_M4_No18 As Global.System.Data.DataColumn

        Private columnKanben_M4_No19 As Global.System.Data.DataColumn

        Private columnKanben_M4_No20 As Global.System.Data.DataColumn

        Private columnKanben_M4_No21 As Global.System.Data.DataColumn

        Private columnKanben_M5_meigara As Global.System.Data.DataColumn

        Private columnKanben_M5_No15 As Global.System.Data.DataColumn

        Private columnKanben_M5_No16 As Global.System.Data.DataColumn

        Private columnKanben_M5_No17 As Global.System.Data.DataColumn

        Private columnKanben_M5_No18 As Global.System.Data.DataColumn

        Private columnKanben_M5_No19 As Global.System.Data.DataColumn

        Private columnKanben_M5_No20 As Global.System.Data.DataColumn

        Private columnKanben_M5_No21 As Global.System.Data.DataColumn

        Private columnSonota_M1_HojinName As Global.System.Data.DataColumn

        Private columnSonota_M1_Address As Global.System.Data.DataColumn

        Private columnSonota_M1_ShiharaiYMD As Global.System.Data.DataColumn

        Private columnSonota_M1_No22 As Global.System.Data.DataColumn

        Private columnSonota_M1_No23 As Global.System.Data.DataColumn

        Private columnSonota_M1_Sanko As Global.System.Data.DataColumn

        Private columnSonota_M2_HojinName As Global.System.Data.DataColumn

        Private columnSonota_M2_Address As Global.System.Data.DataColumn

        Private columnSonota_M2_ShiharaiYMD As Global.System.Data.DataColumn

        Private columnSonota_M2_No22 As Global.System.Data.DataColumn

        Private columnSonota_M2_No23 As Global.System.Data.DataColumn

        Private columnSonota_M2_Sanko As Global.System.Data.DataColumn

        Private columnSonota_M3_HojinName As Global.System.Data.DataColumn

        Private columnSonota_M3_Address As Global.System.Data.DataColumn

        Private columnSonota_M3_ShiharaiYMD As Global.System.Data.DataColumn

        Private columnSonota_M3_No22 As Global.System.Data.DataColumn

        Private columnSonota_M3_No23 As Global.System.Data.DataColumn

        Private columnSonota_M3_Sanko As Global.System.Data.DataColumn

        Private columnSonota_M4_HojinName As Global.System.Data.DataColumn

        Private columnSonota_M4_Address As Global.System.Data.DataColumn

        Private columnSonota_M4_ShiharaiYMD As Global.System.Data.DataColumn

        Private columnSonota_M4_No22 As Global.System.Data.DataColumn

        Private columnSonota_M4_No23 As Global.System.Data.DataColumn

        Private columnSonota_M4_Sanko As Global.System.Data.DataColumn

        Private columnSonota_M5_HojinName As Global.System.Data.DataColumn

        Private columnSonota_M5_Address As Global.System.Data.DataColumn

        Private columnSonota_M5_ShiharaiYMD As Global.System.Data.DataColumn

        Private columnSonota_M5_No22 As Global.System.Data.DataColumn

        Private columnSonota_M5_No23 As Global.System.Data.DataColumn

        Private columnSonota_M5_Sanko As Global.System.Data.DataColumn

        Private columnSonota_Kei_No22 As Global.System.Data.DataColumn

        Private columnSonota_Kei_No23 As Global.System.Data.DataColumn

        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        Private columnLastUpdateTime As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsWB06x05x02"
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

        Public ReadOnly Property No01_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01_01
            End Get
        End Property

        Public ReadOnly Property No01_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01_02
            End Get
        End Property

        Public ReadOnly Property No01_03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01_03
            End Get
        End Property

        Public ReadOnly Property No02_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo02_01
            End Get
        End Property

        Public ReadOnly Property No02_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo02_02
            End Get
        End Property

        Public ReadOnly Property No02_03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo02_03
            End Get
        End Property

        Public ReadOnly Property No03_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo03_01
            End Get
        End Property

        Public ReadOnly Property No03_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo03_02
            End Get
        End Property

        Public ReadOnly Property No03_03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo03_03
            End Get
        End Property

        Public ReadOnly Property No04_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo04_01
            End Get
        End Property

        Public ReadOnly Property No04_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo04_02
            End Get
        End Property

        Public ReadOnly Property No04_03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo04_03
            End Get
        End Property

        Public ReadOnly Property No05_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo05_01
            End Get
        End Property

        Public ReadOnly Property No05_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo05_02
            End Get
        End Property

        Public ReadOnly Property No05_03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo05_03
            End Get
        End Property

        Public ReadOnly Property No6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo6
            End Get
        End Property

        Public ReadOnly Property No7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo7
            End Get
        End Property

        Public ReadOnly Property No8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo8
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M1_meigaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M1_meigara
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M1_No09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M1_No09
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M1_No10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M1_No10
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M1_No11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M1_No11
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M1_No12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M1_No12
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M1_No13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M1_No13
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M1_No14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M1_No14
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M2_meigaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M2_meigara
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M2_No09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M2_No09
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M2_No10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M2_No10
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M2_No11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M2_No11
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M2_No12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M2_No12
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M2_No13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M2_No13
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M2_No14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M2_No14
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M3_meigaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M3_meigara
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M3_No09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M3_No09
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M3_No10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M3_No10
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M3_No11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M3_No11
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M3_No12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M3_No12
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M3_No13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M3_No13
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M3_No14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M3_No14
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M4_meigaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M4_meigara
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M4_No09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M4_No09
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M4_No10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M4_No10
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M4_No11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M4_No11
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M4_No12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M4_No12
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M4_No13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M4_No13
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M4_No14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M4_No14
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M5_meigaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M5_meigara
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M5_No09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M5_No09
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M5_No10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M5_No10
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M5_No11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M5_No11
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M5_No12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M5_No12
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M5_No13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M5_No13
            End Get
        End Property

        Public ReadOnly Property Kobetsu_M5_No14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu_M5_No14
            End Get
        End Property

        Public ReadOnly Property Kanben_No19_bumboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_No19_bumbo
            End Get
        End Property

        Public ReadOnly Property Kanben_M1_meigaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M1_meigara
            End Get
        End Property

        Public ReadOnly Property Kanben_M1_No15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M1_No15
            End Get
        End Property

        Public ReadOnly Property Kanben_M1_No16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M1_No16
            End Get
        End Property

        Public ReadOnly Property Kanben_M1_No17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M1_No17
            End Get
        End Property

        Public ReadOnly Property Kanben_M1_No18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M1_No18
            End Get
        End Property

        Public ReadOnly Property Kanben_M1_No19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M1_No19
            End Get
        End Property

        Public ReadOnly Property Kanben_M1_No20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M1_No20
            End Get
        End Property

        Public ReadOnly Property Kanben_M1_No21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M1_No21
            End Get
        End Property

        Public ReadOnly Property Kanben_M2_meigaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M2_meigara
            End Get
        End Property

        Public ReadOnly Property Kanben_M2_No15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M2_No15
            End Get
        End Property

        Public ReadOnly Property Kanben_M2_No16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M2_No16
            End Get
        End Property

        Public ReadOnly Property Kanben_M2_No17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M2_No17
            End Get
        End Property

        Public ReadOnly Property Kanben_M2_No18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M2_No18
            End Get
        End Property

        Public ReadOnly Property Kanben_M2_No19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M2_No19
            End Get
        End Property

        Public ReadOnly Property Kanben_M2_No20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M2_No20
            End Get
        End Property

        Public ReadOnly Property Kanben_M2_No21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M2_No21
            End Get
        End Property

        Public ReadOnly Property Kanben_M3_meigaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M3_meigara
            End Get
        End Property

        Public ReadOnly Property Kanben_M3_No15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M3_No15
            End Get
        End Property

        Public ReadOnly Property Kanben_M3_No16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M3_No16
            End Get
        End Property

        Public ReadOnly Property Kanben_M3_No17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M3_No17
            End Get
        End Property

        Public ReadOnly Property Kanben_M3_No18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M3_No18
            End Get
        End Property

        Public ReadOnly Property Kanben_M3_No19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M3_No19
            End Get
        End Property

        Public ReadOnly Property Kanben_M3_No20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M3_No20
            End Get
        End Property

        Public ReadOnly Property Kanben_M3_No21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M3_No21
            End Get
        End Property

        Public ReadOnly Property Kanben_M4_meigaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M4_meigara
            End Get
        End Property

        Public ReadOnly Property Kanben_M4_No15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M4_No15
            End Get
        End Property

        Public ReadOnly Property Kanben_M4_No16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M4_No16
            End Get
        End Property

        Public ReadOnly Property Kanben_M4_No17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M4_No17
            End Get
        End Property

        Public ReadOnly Property Kanben_M4_No18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M4_No18
            End Get
        End Property

        Public ReadOnly Property Kanben_M4_No19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M4_No19
            End Get
        End Property

        Public ReadOnly Property Kanben_M4_No20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M4_No20
            End Get
        End Property

        Public ReadOnly Property Kanben_M4_No21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M4_No21
            End Get
        End Property

        Public ReadOnly Property Kanben_M5_meigaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M5_meigara
            End Get
        End Property

        Public ReadOnly Property Kanben_M5_No15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M5_No15
            End Get
        End Property

        Public ReadOnly Property Kanben_M5_No16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M5_No16
            End Get
        End Property

        Public ReadOnly Property Kanben_M5_No17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M5_No17
            End Get
        End Property

        Public ReadOnly Property Kanben_M5_No18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M5_No18
            End Get
        End Property

        Public ReadOnly Property Kanben_M5_No19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M5_No19
            End Get
        End Property

        Public ReadOnly Property Kanben_M5_No20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M5_No20
            End Get
        End Property

        Public ReadOnly Property Kanben_M5_No21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanben_M5_No21
            End Get
        End Property

        Public ReadOnly Property Sonota_M1_HojinNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M1_HojinName
            End Get
        End Property

        Public ReadOnly Property Sonota_M1_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M1_Address
            End Get
        End Property

        Public ReadOnly Property Sonota_M1_ShiharaiYMDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M1_ShiharaiYMD
            End Get
        End Property

        Public ReadOnly Property Sonota_M1_No22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M1_No22
            End Get
        End Property

        Public ReadOnly Property Sonota_M1_No23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M1_No23
            End Get
        End Property

        Public ReadOnly Property Sonota_M1_SankoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M1_Sanko
            End Get
        End Property

        Public ReadOnly Property Sonota_M2_HojinNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M2_HojinName
            End Get
        End Property

        Public ReadOnly Property Sonota_M2_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M2_Address
            End Get
        End Property

        Public ReadOnly Property Sonota_M2_ShiharaiYMDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M2_ShiharaiYMD
            End Get
        End Property

        Public ReadOnly Property Sonota_M2_No22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M2_No22
            End Get
        End Property

        Public ReadOnly Property Sonota_M2_No23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M2_No23
            End Get
        End Property

        Public ReadOnly Property Sonota_M2_SankoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M2_Sanko
            End Get
        End Property

        Public ReadOnly Property Sonota_M3_HojinNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M3_HojinName
            End Get
        End Property

        Public ReadOnly Property Sonota_M3_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M3_Address
            End Get
        End Property

        Public ReadOnly Property Sonota_M3_ShiharaiYMDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M3_ShiharaiYMD
            End Get
        End Property

        Public ReadOnly Property Sonota_M3_No22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M3_No22
            End Get
        End Property

        Public ReadOnly Property Sonota_M3_No23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M3_No23
            End Get
        End Property

        Public ReadOnly Property Sonota_M3_SankoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M3_Sanko
            End Get
        End Property

        Public ReadOnly Property Sonota_M4_HojinNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M4_HojinName
            End Get
        End Property

        Public ReadOnly Property Sonota_M4_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M4_Address
            End Get
        End Property

        Public ReadOnly Property Sonota_M4_ShiharaiYMDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M4_ShiharaiYMD
            End Get
        End Property

        Public ReadOnly Property Sonota_M4_No22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M4_No22
            End Get
        End Property

        Public ReadOnly Property Sonota_M4_No23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M4_No23
            End Get
        End Property

        Public ReadOnly Property Sonota_M4_SankoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M4_Sanko
            End Get
        End Property

        Public ReadOnly Property Sonota_M5_HojinNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M5_HojinName
            End Get
        End Property

        Public ReadOnly Property Sonota_M5_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M5_Address
            End Get
        End Property

        Public ReadOnly Property Sonota_M5_ShiharaiYMDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M5_ShiharaiYMD
            End Get
        End Property

        Public ReadOnly Property Sonota_M5_No22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M5_No22
            End Get
        End Property
    End Class

    Partial Public Class M_HtsWB06x05x02Row
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x05x02.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsWB06x05x02.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x05x02.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsWB06x05x02.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x05x02.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsWB06x05x02.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
