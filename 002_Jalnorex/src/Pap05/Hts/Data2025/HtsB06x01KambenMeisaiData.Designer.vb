Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsB06x01KambenMeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class HtsB06x01KambenMeisaiData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsB06x01KambenMeisaiData"
    
    Private tableM_HtsB06x01KambenMeisai As M_HtsB06x01KambenMeisaiDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            If (Not (ds.Tables("M_HtsB06x01KambenMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB06x01KambenMeisaiDataTable(ds.Tables("M_HtsB06x01KambenMeisai")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M_HtsB06x01KambenMeisai() As M_HtsB06x01KambenMeisaiDataTable
        Get
            Return Me.tableM_HtsB06x01KambenMeisai
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsB06x01KambenMeisaiData = CType(MyBase.Clone,HtsB06x01KambenMeisaiData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("M_HtsB06x01KambenMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB06x01KambenMeisaiDataTable(ds.Tables("M_HtsB06x01KambenMeisai")))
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsB06x01KambenMeisai = CType(MyBase.Tables("M_HtsB06x01KambenMeisai"),M_HtsB06x01KambenMeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB06x01KambenMeisai) Is Nothing) Then
                Me.tableM_HtsB06x01KambenMeisai.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsB06x01KambenMeisai = New M_HtsB06x01KambenMeisaiDataTable()
        MyBase.Tables.Add(Me.tableM_HtsB06x01KambenMeisai)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsB06x01KambenMeisai() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As HtsB06x01KambenMeisaiData = New HtsB06x01KambenMeisaiData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub M_HtsB06x01KambenMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB06x01KambenMeisaiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class M_HtsB06x01KambenMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB06x01KambenMeisaiRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnMeisaiID As Global.System.Data.DataColumn
        
        Private columnShotokuKbn As Global.System.Data.DataColumn
        
        Private columnMeigaraName As Global.System.Data.DataColumn
        
        Private columnShunyuKin As Global.System.Data.DataColumn
        
        Private columnKazeiShotokuZei As Global.System.Data.DataColumn
        
        Private columnKimatsuGamponSu As Global.System.Data.DataColumn
        
        Private columnKishuGamponSu As Global.System.Data.DataColumn
        
        Private columnTsukiwariKbn As Global.System.Data.DataColumn
        
        Private columnPrintDelLineKbnLeft As Global.System.Data.DataColumn
        
        Private columnPrintDelLineKbnRight As Global.System.Data.DataColumn
        
        Private columnSashihikiGamponTsukiwari As Global.System.Data.DataColumn
        
        Private columnSashihikiGamponTsukiwariKbn As Global.System.Data.DataColumn
        
        Private columnShoyuKikanRate As Global.System.Data.DataColumn
        
        Private columnKojoShotokuZei As Global.System.Data.DataColumn
        
        Private columnKojoShotokuZeiKbn As Global.System.Data.DataColumn
        
        Private columnInyoKbn As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB06x01KambenMeisai"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MeisaiIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeisaiID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShotokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MeigaraNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeigaraName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShunyuKinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShunyuKin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShotokuZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShotokuZei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KimatsuGamponSuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsuGamponSu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KishuGamponSuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKishuGamponSu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukiwariKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukiwariKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrintDelLineKbnLeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintDelLineKbnLeft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrintDelLineKbnRightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintDelLineKbnRight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikiGamponTsukiwariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiGamponTsukiwari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikiGamponTsukiwariKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiGamponTsukiwariKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShoyuKikanRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShoyuKikanRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KojoShotokuZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoShotokuZei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KojoShotokuZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoShotokuZeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB06x01KambenMeisaiRow
            Get
                Return CType(Me.Rows(index),M_HtsB06x01KambenMeisaiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x01KambenMeisaiRowChanging As M_HtsB06x01KambenMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x01KambenMeisaiRowChanged As M_HtsB06x01KambenMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x01KambenMeisaiRowDeleting As M_HtsB06x01KambenMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x01KambenMeisaiRowDeleted As M_HtsB06x01KambenMeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB06x01KambenMeisaiRow(ByVal row As M_HtsB06x01KambenMeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB06x01KambenMeisaiRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal MeisaiID As Integer,  _
                    ByVal ShotokuKbn As String,  _
                    ByVal MeigaraName As String,  _
                    ByVal ShunyuKin As Decimal,  _
                    ByVal KazeiShotokuZei As Decimal,  _
                    ByVal KimatsuGamponSu As Decimal,  _
                    ByVal KishuGamponSu As Decimal,  _
                    ByVal TsukiwariKbn As String,  _
                    ByVal PrintDelLineKbnLeft As Boolean,  _
                    ByVal PrintDelLineKbnRight As Boolean,  _
                    ByVal SashihikiGamponTsukiwari As Decimal,  _
                    ByVal SashihikiGamponTsukiwariKbn As Boolean,  _
                    ByVal ShoyuKikanRate As Decimal,  _
                    ByVal KojoShotokuZei As Decimal,  _
                    ByVal KojoShotokuZeiKbn As Boolean,  _
                    ByVal InyoKbn As String,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB06x01KambenMeisaiRow
            Dim rowM_HtsB06x01KambenMeisaiRow As M_HtsB06x01KambenMeisaiRow = CType(Me.NewRow,M_HtsB06x01KambenMeisaiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, MeisaiID, ShotokuKbn, MeigaraName, ShunyuKin, KazeiShotokuZei, KimatsuGamponSu, KishuGamponSu, TsukiwariKbn, PrintDelLineKbnLeft, PrintDelLineKbnRight, SashihikiGamponTsukiwari, SashihikiGamponTsukiwariKbn, ShoyuKikanRate, KojoShotokuZei, KojoShotokuZeiKbn, InyoKbn, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB06x01KambenMeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB06x01KambenMeisaiRow)
            Return rowM_HtsB06x01KambenMeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsB06x01KambenMeisaiRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, MeisaiID}),M_HtsB06x01KambenMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB06x01KambenMeisaiDataTable = CType(MyBase.Clone,M_HtsB06x01KambenMeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB06x01KambenMeisaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnMeisaiID = MyBase.Columns("MeisaiID")
            Me.columnShotokuKbn = MyBase.Columns("ShotokuKbn")
            Me.columnMeigaraName = MyBase.Columns("MeigaraName")
            Me.columnShunyuKin = MyBase.Columns("ShunyuKin")
            Me.columnKazeiShotokuZei = MyBase.Columns("KazeiShotokuZei")
            Me.columnKimatsuGamponSu = MyBase.Columns("KimatsuGamponSu")
            Me.columnKishuGamponSu = MyBase.Columns("KishuGamponSu")
            Me.columnTsukiwariKbn = MyBase.Columns("TsukiwariKbn")
            Me.columnPrintDelLineKbnLeft = MyBase.Columns("PrintDelLineKbnLeft")
            Me.columnPrintDelLineKbnRight = MyBase.Columns("PrintDelLineKbnRight")
            Me.columnSashihikiGamponTsukiwari = MyBase.Columns("SashihikiGamponTsukiwari")
            Me.columnSashihikiGamponTsukiwariKbn = MyBase.Columns("SashihikiGamponTsukiwariKbn")
            Me.columnShoyuKikanRate = MyBase.Columns("ShoyuKikanRate")
            Me.columnKojoShotokuZei = MyBase.Columns("KojoShotokuZei")
            Me.columnKojoShotokuZeiKbn = MyBase.Columns("KojoShotokuZeiKbn")
            Me.columnInyoKbn = MyBase.Columns("InyoKbn")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnMeisaiID = New Global.System.Data.DataColumn("MeisaiID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeisaiID)
            Me.columnShotokuKbn = New Global.System.Data.DataColumn("ShotokuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotokuKbn)
            Me.columnMeigaraName = New Global.System.Data.DataColumn("MeigaraName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeigaraName)
            Me.columnShunyuKin = New Global.System.Data.DataColumn("ShunyuKin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShunyuKin)
            Me.columnKazeiShotokuZei = New Global.System.Data.DataColumn("KazeiShotokuZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShotokuZei)
            Me.columnKimatsuGamponSu = New Global.System.Data.DataColumn("KimatsuGamponSu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKimatsuGamponSu)
            Me.columnKishuGamponSu = New Global.System.Data.DataColumn("KishuGamponSu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKishuGamponSu)
            Me.columnTsukiwariKbn = New Global.System.Data.DataColumn("TsukiwariKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukiwariKbn)
            Me.columnPrintDelLineKbnLeft = New Global.System.Data.DataColumn("PrintDelLineKbnLeft", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintDelLineKbnLeft)
            Me.columnPrintDelLineKbnRight = New Global.System.Data.DataColumn("PrintDelLineKbnRight", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintDelLineKbnRight)
            Me.columnSashihikiGamponTsukiwari = New Global.System.Data.DataColumn("SashihikiGamponTsukiwari", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiGamponTsukiwari)
            Me.columnSashihikiGamponTsukiwariKbn = New Global.System.Data.DataColumn("SashihikiGamponTsukiwariKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiGamponTsukiwariKbn)
            Me.columnShoyuKikanRate = New Global.System.Data.DataColumn("ShoyuKikanRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoyuKikanRate)
            Me.columnKojoShotokuZei = New Global.System.Data.DataColumn("KojoShotokuZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoShotokuZei)
            Me.columnKojoShotokuZeiKbn = New Global.System.Data.DataColumn("KojoShotokuZeiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoShotokuZeiKbn)
            Me.columnInyoKbn = New Global.System.Data.DataColumn("InyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInyoKbn)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnMeisaiID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnMeisaiID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsB06x01KambenMeisaiRow() As M_HtsB06x01KambenMeisaiRow
            Return CType(Me.NewRow,M_HtsB06x01KambenMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB06x01KambenMeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB06x01KambenMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB06x01KambenMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x01KambenMeisaiRowChanged(Me, New M_HtsB06x01KambenMeisaiRowChangeEvent(CType(e.Row,M_HtsB06x01KambenMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB06x01KambenMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x01KambenMeisaiRowChanging(Me, New M_HtsB06x01KambenMeisaiRowChangeEvent(CType(e.Row,M_HtsB06x01KambenMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB06x01KambenMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x01KambenMeisaiRowDeleted(Me, New M_HtsB06x01KambenMeisaiRowChangeEvent(CType(e.Row,M_HtsB06x01KambenMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB06x01KambenMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x01KambenMeisaiRowDeleting(Me, New M_HtsB06x01KambenMeisaiRowChangeEvent(CType(e.Row,M_HtsB06x01KambenMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB06x01KambenMeisaiRow(ByVal row As M_HtsB06x01KambenMeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB06x01KambenMeisaiData = New HtsB06x01KambenMeisaiData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M_HtsB06x01KambenMeisaiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M_HtsB06x01KambenMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB06x01KambenMeisai As M_HtsB06x01KambenMeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB06x01KambenMeisai = CType(Me.Table,M_HtsB06x01KambenMeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB06x01KambenMeisai.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_HtsB06x01KambenMeisai.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB06x01KambenMeisai.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_HtsB06x01KambenMeisai.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsB06x01KambenMeisai.MeisaiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MeisaiID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_HtsB06x01KambenMeisai.MeisaiIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x01KambenMeisai.ShotokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.ShotokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB06x01KambenMeisai.ShotokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KambenMeisai' にある列 'ShotokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.ShotokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMeigaraName() As Object
            Get
                Return Me(Me.tableM_HtsB06x01KambenMeisai.MeigaraNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.MeigaraNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MeigaraName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB06x01KambenMeisai.MeigaraNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KambenMeisai' にある列 'MeigaraName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.MeigaraNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyuKin() As Object
            Get
                Return Me(Me.tableM_HtsB06x01KambenMeisai.ShunyuKinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.ShunyuKinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShunyuKin() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x01KambenMeisai.ShunyuKinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KambenMeisai' にある列 'ShunyuKin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.ShunyuKinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShotokuZei() As Object
            Get
                Return Me(Me.tableM_HtsB06x01KambenMeisai.KazeiShotokuZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.KazeiShotokuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShotokuZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x01KambenMeisai.KazeiShotokuZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KambenMeisai' にある列 'KazeiShotokuZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.KazeiShotokuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKimatsuGamponSu() As Object
            Get
                Return Me(Me.tableM_HtsB06x01KambenMeisai.KimatsuGamponSuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.KimatsuGamponSuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KimatsuGamponSu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x01KambenMeisai.KimatsuGamponSuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KambenMeisai' にある列 'KimatsuGamponSu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.KimatsuGamponSuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKishuGamponSu() As Object
            Get
                Return Me(Me.tableM_HtsB06x01KambenMeisai.KishuGamponSuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.KishuGamponSuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KishuGamponSu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x01KambenMeisai.KishuGamponSuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KambenMeisai' にある列 'KishuGamponSu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.KishuGamponSuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukiwariKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x01KambenMeisai.TsukiwariKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.TsukiwariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukiwariKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB06x01KambenMeisai.TsukiwariKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KambenMeisai' にある列 'TsukiwariKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.TsukiwariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPrintDelLineKbnLeft() As Object
            Get
                Return Me(Me.tableM_HtsB06x01KambenMeisai.PrintDelLineKbnLeftColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.PrintDelLineKbnLeftColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property PrintDelLineKbnLeft() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB06x01KambenMeisai.PrintDelLineKbnLeftColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KambenMeisai' にある列 'PrintDelLineKbnLeft' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.PrintDelLineKbnLeftColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPrintDelLineKbnRight() As Object
            Get
                Return Me(Me.tableM_HtsB06x01KambenMeisai.PrintDelLineKbnRightColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.PrintDelLineKbnRightColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property PrintDelLineKbnRight() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB06x01KambenMeisai.PrintDelLineKbnRightColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KambenMeisai' にある列 'PrintDelLineKbnRight' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.PrintDelLineKbnRightColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiGamponTsukiwari() As Object
            Get
                Return Me(Me.tableM_HtsB06x01KambenMeisai.SashihikiGamponTsukiwariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.SashihikiGamponTsukiwariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiGamponTsukiwari() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x01KambenMeisai.SashihikiGamponTsukiwariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KambenMeisai' にある列 'SashihikiGamponTsukiwari' の値は " &
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.SashihikiGamponTsukiwariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiGamponTsukiwariKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x01KambenMeisai.SashihikiGamponTsukiwariKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.SashihikiGamponTsukiwariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiGamponTsukiwariKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB06x01KambenMeisai.SashihikiGamponTsukiwariKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KambenMeisai' にある列 'SashihikiGamponTsukiwariKbn' の値は" &
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.SashihikiGamponTsukiwariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShoyuKikanRate() As Object
            Get
                Return Me(Me.tableM_HtsB06x01KambenMeisai.ShoyuKikanRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.ShoyuKikanRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShoyuKikanRate() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x01KambenMeisai.ShoyuKikanRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KambenMeisai' にある列 'ShoyuKikanRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.ShoyuKikanRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoShotokuZei() As Object
            Get
                Return Me(Me.tableM_HtsB06x01KambenMeisai.KojoShotokuZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.KojoShotokuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoShotokuZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x01KambenMeisai.KojoShotokuZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KambenMeisai' にある列 'KojoShotokuZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.KojoShotokuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoShotokuZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x01KambenMeisai.KojoShotokuZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.KojoShotokuZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoShotokuZeiKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB06x01KambenMeisai.KojoShotokuZeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KambenMeisai' にある列 'KojoShotokuZeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.KojoShotokuZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x01KambenMeisai.InyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.InyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB06x01KambenMeisai.InyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KambenMeisai' にある列 'InyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.InyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB06x01KambenMeisai.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x01KambenMeisai.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KambenMeisai' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB06x01KambenMeisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB06x01KambenMeisai.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KambenMeisai' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB06x01KambenMeisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x01KambenMeisai.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01KambenMeisai' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x01KambenMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShotokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KambenMeisai.ShotokuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShotokuKbnNull()
            Me(Me.tableM_HtsB06x01KambenMeisai.ShotokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMeigaraNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KambenMeisai.MeigaraNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMeigaraNameNull()
            Me(Me.tableM_HtsB06x01KambenMeisai.MeigaraNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShunyuKinNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KambenMeisai.ShunyuKinColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShunyuKinNull()
            Me(Me.tableM_HtsB06x01KambenMeisai.ShunyuKinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShotokuZeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KambenMeisai.KazeiShotokuZeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShotokuZeiNull()
            Me(Me.tableM_HtsB06x01KambenMeisai.KazeiShotokuZeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKimatsuGamponSuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KambenMeisai.KimatsuGamponSuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKimatsuGamponSuNull()
            Me(Me.tableM_HtsB06x01KambenMeisai.KimatsuGamponSuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKishuGamponSuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KambenMeisai.KishuGamponSuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKishuGamponSuNull()
            Me(Me.tableM_HtsB06x01KambenMeisai.KishuGamponSuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukiwariKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KambenMeisai.TsukiwariKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukiwariKbnNull()
            Me(Me.tableM_HtsB06x01KambenMeisai.TsukiwariKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrintDelLineKbnLeftNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KambenMeisai.PrintDelLineKbnLeftColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrintDelLineKbnLeftNull()
            Me(Me.tableM_HtsB06x01KambenMeisai.PrintDelLineKbnLeftColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrintDelLineKbnRightNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KambenMeisai.PrintDelLineKbnRightColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrintDelLineKbnRightNull()
            Me(Me.tableM_HtsB06x01KambenMeisai.PrintDelLineKbnRightColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSashihikiGamponTsukiwariNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KambenMeisai.SashihikiGamponTsukiwariColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSashihikiGamponTsukiwariNull()
            Me(Me.tableM_HtsB06x01KambenMeisai.SashihikiGamponTsukiwariColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSashihikiGamponTsukiwariKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KambenMeisai.SashihikiGamponTsukiwariKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSashihikiGamponTsukiwariKbnNull()
            Me(Me.tableM_HtsB06x01KambenMeisai.SashihikiGamponTsukiwariKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShoyuKikanRateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KambenMeisai.ShoyuKikanRateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShoyuKikanRateNull()
            Me(Me.tableM_HtsB06x01KambenMeisai.ShoyuKikanRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoShotokuZeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KambenMeisai.KojoShotokuZeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoShotokuZeiNull()
            Me(Me.tableM_HtsB06x01KambenMeisai.KojoShotokuZeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoShotokuZeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KambenMeisai.KojoShotokuZeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoShotokuZeiKbnNull()
            Me(Me.tableM_HtsB06x01KambenMeisai.KojoShotokuZeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KambenMeisai.InyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInyoKbnNull()
            Me(Me.tableM_HtsB06x01KambenMeisai.InyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KambenMeisai.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB06x01KambenMeisai.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KambenMeisai.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB06x01KambenMeisai.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01KambenMeisai.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB06x01KambenMeisai.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsB06x01KambenMeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_HtsB06x01KambenMeisaiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsB06x01KambenMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsB06x01KambenMeisaiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
