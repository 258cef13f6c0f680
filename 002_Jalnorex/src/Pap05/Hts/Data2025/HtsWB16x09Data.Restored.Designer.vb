' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB16x09Data

    Public Const TypeDataSetId As String = "HtsWB16x09Data"

    Private tableM_HtsWB16x09 As M_HtsWB16x09DataTable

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
            If (Not (ds.Tables("M_HtsWB16x09")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsWB16x09DataTable(ds.Tables("M_HtsWB16x09")))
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
    Public ReadOnly Property M_HtsWB16x09() As M_HtsWB16x09DataTable
        Get
            Return Me.tableM_HtsWB16x09
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsWB16x09Data = CType(MyBase.Clone,HtsWB16x09Data)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsWB16x09 = CType(MyBase.Tables("M_HtsWB16x09"),M_HtsWB16x09DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsWB16x09) Is Nothing) Then
                Me.tableM_HtsWB16x09.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsWB16x09Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsWB16x09 = New M_HtsWB16x09DataTable()
        MyBase.Tables.Add(Me.tableM_HtsWB16x09)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsWB16x09DataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsWB16x09"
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

        Public ReadOnly Property No17_FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo17_From
            End Get
        End Property

        Public ReadOnly Property No17_ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo17_To
            End Get
        End Property

        Public ReadOnly Property No25_TsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo25_Tsukisu
            End Get
        End Property

        Public ReadOnly Property M1_No01_JyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No01_Jyo
            End Get
        End Property

        Public ReadOnly Property M1_No01_KouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No01_Kou
            End Get
        End Property

        Public ReadOnly Property M1_No01_GouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No01_Gou
            End Get
        End Property

        Public ReadOnly Property M1_No02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No02
            End Get
        End Property

        Public ReadOnly Property M1_No03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No03
            End Get
        End Property

        Public ReadOnly Property M1_No04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No04
            End Get
        End Property

        Public ReadOnly Property M1_No05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No05
            End Get
        End Property

        Public ReadOnly Property M1_No06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No06
            End Get
        End Property

        Public ReadOnly Property M1_No07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No07
            End Get
        End Property

        Public ReadOnly Property M1_No08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No08
            End Get
        End Property

        Public ReadOnly Property M1_No09_U_MojiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No09_U_Moji
            End Get
        End Property

        Public ReadOnly Property M1_No09_UColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No09_U
            End Get
        End Property

        Public ReadOnly Property M1_No09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No09
            End Get
        End Property

        Public ReadOnly Property M1_No10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No10
            End Get
        End Property

        Public ReadOnly Property M1_No11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No11
            End Get
        End Property

        Public ReadOnly Property M1_No12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No12
            End Get
        End Property

        Public ReadOnly Property M1_No13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No13
            End Get
        End Property

        Public ReadOnly Property M1_No14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No14
            End Get
        End Property

        Public ReadOnly Property M1_No15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No15
            End Get
        End Property

        Public ReadOnly Property M1_No16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No16
            End Get
        End Property

        Public ReadOnly Property M1_No17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No17
            End Get
        End Property

        Public ReadOnly Property M1_No18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No18
            End Get
        End Property

        Public ReadOnly Property M1_No19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No19
            End Get
        End Property

        Public ReadOnly Property M1_No20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No20
            End Get
        End Property

        Public ReadOnly Property M1_No21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No21
            End Get
        End Property

        Public ReadOnly Property M1_No22_FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No22_From
            End Get
        End Property

        Public ReadOnly Property M1_No22_ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No22_To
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

        Public ReadOnly Property M1_No27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No27
            End Get
        End Property

        Public ReadOnly Property M1_No28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No28
            End Get
        End Property

        Public ReadOnly Property M2_No01_JyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No01_Jyo
            End Get
        End Property

        Public ReadOnly Property M2_No01_KouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No01_Kou
            End Get
        End Property

        Public ReadOnly Property M2_No01_GouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No01_Gou
            End Get
        End Property

        Public ReadOnly Property M2_No02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No02
            End Get
        End Property

        Public ReadOnly Property M2_No03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No03
            End Get
        End Property

        Public ReadOnly Property M2_No04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No04
            End Get
        End Property

        Public ReadOnly Property M2_No05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No05
            End Get
        End Property

        Public ReadOnly Property M2_No06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No06
            End Get
        End Property

        Public ReadOnly Property M2_No07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No07
            End Get
        End Property

        Public ReadOnly Property M2_No08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No08
            End Get
        End Property

        Public ReadOnly Property M2_No09_U_MojiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No09_U_Moji
            End Get
        End Property

        Public ReadOnly Property M2_No09_UColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No09_U
            End Get
        End Property

        Public ReadOnly Property M2_No09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No09
            End Get
        End Property

        Public ReadOnly Property M2_No10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No10
            End Get
        End Property

        Public ReadOnly Property M2_No11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No11
            End Get
        End Property

        Public ReadOnly Property M2_No12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No12
            End Get
        End Property

        Public ReadOnly Property M2_No13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No13
            End Get
        End Property

        Public ReadOnly Property M2_No14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No14
            End Get
        End Property

        Public ReadOnly Property M2_No15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No15
            End Get
        End Property

        Public ReadOnly Property M2_No16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No16
            End Get
        End Property

        Public ReadOnly Property M2_No17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No17
            End Get
        End Property

        Public ReadOnly Property M2_No18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No18
            End Get
        End Property

        Public ReadOnly Property M2_No19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No19
            End Get
        End Property

        Public ReadOnly Property M2_No20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No20
            End Get
        End Property

        Public ReadOnly Property M2_No21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No21
            End Get
        End Property

        Public ReadOnly Property M2_No22_FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No22_From
            End Get
        End Property

        Public ReadOnly Property M2_No22_ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No22_To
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

        Public ReadOnly Property M2_No28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No28
            End Get
        End Property

        Public ReadOnly Property M3_No01_JyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No01_Jyo
            End Get
        End Property

        Public ReadOnly Property M3_No01_KouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No01_Kou
            End Get
        End Property

        Public ReadOnly Property M3_No01_GouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No01_Gou
            End Get
        End Property

        Public ReadOnly Property M3_No02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No02
            End Get
        End Property

        Public ReadOnly Property M3_No03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No03
            End Get
        End Property

        Public ReadOnly Property M3_No04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No04
            End Get
        End Property

        Public ReadOnly Property M3_No05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No05
            End Get
        End Property

        Public ReadOnly Property M3_No06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No06
            End Get
        End Property

        Public ReadOnly Property M3_No07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No07
            End Get
        End Property

        Public ReadOnly Property M3_No08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No08
            End Get
        End Property

        Public ReadOnly Property M3_No09_U_MojiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No09_U_Moji
            End Get
        End Property

        Public ReadOnly Property M3_No09_UColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No09_U
            End Get
        End Property

        Public ReadOnly Property M3_No09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No09
            End Get
        End Property

        Public ReadOnly Property M3_No10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No10
            End Get
        End Property

        Public ReadOnly Property M3_No11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No11
            End Get
        End Property

        Public ReadOnly Property M3_No12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No12
            End Get
        End Property

        Public ReadOnly Property M3_No13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No13
            End Get
        End Property

        Public ReadOnly Property M3_No14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No14
            End Get
        End Property

        Public ReadOnly Property M3_No15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No15
            End Get
        End Property

        Public ReadOnly Property M3_No16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No16
            End Get
        End Property

        Public ReadOnly Property M3_No17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No17
            End Get
        End Property

        Public ReadOnly Property M3_No18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No18
            End Get
        End Property

        Public ReadOnly Property M3_No19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No19
            End Get
        End Property

        Public ReadOnly Property M3_No20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No20
            End Get
        End Property

        Public ReadOnly Property M3_No21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No21
            End Get
        End Property

        Public ReadOnly Property M3_No22_FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No22_From
            End Get
        End Property

        Public ReadOnly Property M3_No22_ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No22_To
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

        Public ReadOnly Property M3_No28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No28
            End Get
        End Property

        Public ReadOnly Property M4_No07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No07
            End Get
        End Property

        Public ReadOnly Property M4_No08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No08
            End Get
        End Property

        Public ReadOnly Property M4_No09_U_MojiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No09_U_Moji
            End Get
        End Property

        Public ReadOnly Property M4_No09_UColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No09_U
            End Get
        End Property

        Public ReadOnly Property M4_No09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No09
            End Get
        End Property

        Public ReadOnly Property M4_No10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No10
            End Get
        End Property

        Public ReadOnly Property M4_No11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No11
            End Get
        End Property

        Public ReadOnly Property M4_No12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No12
            End Get
        End Property

        Public ReadOnly Property M4_No13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No13
            End Get
        End Property

        Public ReadOnly Property M4_No14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No14
            End Get
        End Property

        Public ReadOnly Property M4_No15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No15
            End Get
        End Property

        Public ReadOnly Property M4_No16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No16
            End Get
        End Property

        Public ReadOnly Property M4_No17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No17
            End Get
        End Property

        Public ReadOnly Property M4_No18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No18
            End Get
        End Property

        Public ReadOnly Property M4_No19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No19
            End Get
        End Property

        Public ReadOnly Property M4_No20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No20
            End Get
        End Property

        Public ReadOnly Property M4_No21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No21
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

        Public ReadOnly Property M4_No28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No28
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsWB16x09Row
            Get
                Return CType(Me.Rows(index),M_HtsWB16x09Row)
            End Get
        End Property

        Public Event M_HtsWB16x09RowChanging As M_HtsWB16x09RowChangeEventHandler

        Public Event M_HtsWB16x09RowChanged As M_HtsWB16x09RowChangeEventHandler
    End Class

    Partial Public Class M_HtsWB16x09Row
        Public Function IsM1_No02Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB16x09.M1_No02Column)
        End Function

        Public Sub SetM1_No02Null()
            Me(Me.tableM_HtsWB16x09.M1_No02Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM1_No03Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB16x09.M1_No03Column)
        End Function

        Public Sub SetM1_No03Null()
            Me(Me.tableM_HtsWB16x09.M1_No03Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM1_No04Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB16x09.M1_No04Column)
        End Function

        Public Sub SetM1_No04Null()
            Me(Me.tableM_HtsWB16x09.M1_No04Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM1_No05Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB16x09.M1_No05Column)
        End Function

        Public Sub SetM1_No05Null()
            Me(Me.tableM_HtsWB16x09.M1_No05Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM1_No06Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB16x09.M1_No06Column)
        End Function

        Public Sub SetM1_No06Null()
            Me(Me.tableM_HtsWB16x09.M1_No06Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM1_No07Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB16x09.M1_No07Column)
        End Function

        Public Sub SetM1_No07Null()
            Me(Me.tableM_HtsWB16x09.M1_No07Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM1_No08Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB16x09.M1_No08Column)
        End Function

        Public Sub SetM1_No08Null()
            Me(Me.tableM_HtsWB16x09.M1_No08Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM2_No02Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB16x09.M2_No02Column)
        End Function

        Public Sub SetM2_No02Null()
            Me(Me.tableM_HtsWB16x09.M2_No02Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM2_No03Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB16x09.M2_No03Column)
        End Function

        Public Sub SetM2_No03Null()
            Me(Me.tableM_HtsWB16x09.M2_No03Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM2_No04Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB16x09.M2_No04Column)
        End Function

        Public Sub SetM2_No04Null()
            Me(Me.tableM_HtsWB16x09.M2_No04Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM3_No02Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB16x09.M3_No02Column)
        End Function

        Public Sub SetM3_No02Null()
            Me(Me.tableM_HtsWB16x09.M3_No02Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM3_No03Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB16x09.M3_No03Column)
        End Function

        Public Sub SetM3_No03Null()
            Me(Me.tableM_HtsWB16x09.M3_No03Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM3_No04Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB16x09.M3_No04Column)
        End Function

        Public Sub SetM3_No04Null()
            Me(Me.tableM_HtsWB16x09.M3_No04Column) = Global.System.Convert.DBNull
        End Sub

        Public Property M4_No20() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M4_No20Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M4_No20Column.ColumnName) = value
            End Set
        End Property

        Public Property M4_No21() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M4_No21Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M4_No21Column.ColumnName) = value
            End Set
        End Property

        Public Property M4_No23() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M4_No23Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M4_No23Column.ColumnName) = value
            End Set
        End Property

        Public Property M4_No24() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M4_No24Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M4_No24Column.ColumnName) = value
            End Set
        End Property

        Public Property M4_No25() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M4_No25Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M4_No25Column.ColumnName) = value
            End Set
        End Property

        Public Property M4_No26() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M4_No26Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M4_No26Column.ColumnName) = value
            End Set
        End Property

        Public Property M4_No27() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M4_No27Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M4_No27Column.ColumnName) = value
            End Set
        End Property

        Public Property M4_No28() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M4_No28Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M4_No28Column.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsWB16x09.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowVersion' in table 'M_HtsWB16x09' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB16x09.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsWB16x09.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB16x09.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB16x09.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsWB16x09.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsWB16x09.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdateTime' in table 'M_HtsWB16x09' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB16x09.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsWB16x09.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
