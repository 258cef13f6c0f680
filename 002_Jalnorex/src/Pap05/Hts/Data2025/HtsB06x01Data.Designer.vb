Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsB06x01Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class HtsB06x01Data
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsB06x01Data"
    
    Private tableM_HtsB06x01 As M_HtsB06x01DataTable
    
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
            If (Not (ds.Tables("M_HtsB06x01")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB06x01DataTable(ds.Tables("M_HtsB06x01")))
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
    Public ReadOnly Property M_HtsB06x01() As M_HtsB06x01DataTable
        Get
            Return Me.tableM_HtsB06x01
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
        Dim cln As HtsB06x01Data = CType(MyBase.Clone,HtsB06x01Data)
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
            If (Not (ds.Tables("M_HtsB06x01")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB06x01DataTable(ds.Tables("M_HtsB06x01")))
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
        Me.tableM_HtsB06x01 = CType(MyBase.Tables("M_HtsB06x01"),M_HtsB06x01DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB06x01) Is Nothing) Then
                Me.tableM_HtsB06x01.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "HtsB06x01Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsB06x01 = New M_HtsB06x01DataTable()
        MyBase.Tables.Add(Me.tableM_HtsB06x01)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsB06x01() As Boolean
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
        Dim ds As HtsB06x01Data = New HtsB06x01Data()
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
    Public Delegate Sub M_HtsB06x01RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB06x01RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class M_HtsB06x01DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB06x01Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnKoshasaiYochokinShunyuKin1 As Global.System.Data.DataColumn
        
        Private columnKoshasaiYochokinKazeiShotokuZei1 As Global.System.Data.DataColumn
        
        Private columnKoshasaiYochokinKojoShotokuZei1 As Global.System.Data.DataColumn
        
        Private columnReikiHaitoShunyu1 As Global.System.Data.DataColumn
        
        Private columnReikiHaitoShunyu1Kbn As Global.System.Data.DataColumn
        
        Private columnReikiHaitoKazeiShotoku1 As Global.System.Data.DataColumn
        
        Private columnReikiHaitoKazeiShotoku1Kbn As Global.System.Data.DataColumn
        
        Private columnReikiHaitoKojoShotoku1 As Global.System.Data.DataColumn
        
        Private columnReikiHaitoKojoShotoku1Kbn As Global.System.Data.DataColumn
        
        Private columnShintakuShuekiShunyuUchi1 As Global.System.Data.DataColumn
        
        Private columnShintakuShuekiShunyuUchi1Kbn As Global.System.Data.DataColumn
        
        Private columnShintakuShuekiShunyu1 As Global.System.Data.DataColumn
        
        Private columnShintakuShuekiShunyu1Kbn As Global.System.Data.DataColumn
        
        Private columnShintakuShuekiKazeiShotokuUchi1 As Global.System.Data.DataColumn
        
        Private columnShintakuShuekiKazeiShotokuUchi1Kbn As Global.System.Data.DataColumn
        
        Private columnShintakuShuekiKazeiShotoku1 As Global.System.Data.DataColumn
        
        Private columnShintakuShuekiKazeiShotoku1Kbn As Global.System.Data.DataColumn
        
        Private columnShintakuShuekiKojoShotokuUchi1 As Global.System.Data.DataColumn
        
        Private columnShintakuShuekiKojoShotokuUchi1Kbn As Global.System.Data.DataColumn
        
        Private columnShintakuShuekiKojoShotoku1 As Global.System.Data.DataColumn
        
        Private columnShintakuShuekiKojoShotoku1Kbn As Global.System.Data.DataColumn
        
        Private columnWaribikisaiShunyu1 As Global.System.Data.DataColumn
        
        Private columnWaribikisaiShunyu1Kbn As Global.System.Data.DataColumn
        
        Private columnWaribikisaiKazeiShotoku1 As Global.System.Data.DataColumn
        
        Private columnWaribikisaiKazeiShotoku1Kbn As Global.System.Data.DataColumn
        
        Private columnWaribikisaiKojoShotoku1 As Global.System.Data.DataColumn
        
        Private columnWaribikisaiKojoShotoku1Kbn As Global.System.Data.DataColumn
        
        Private columnOtherShunyu1 As Global.System.Data.DataColumn
        
        Private columnOtherShunyu1Kbn As Global.System.Data.DataColumn
        
        Private columnOtherKazeiShotoku1 As Global.System.Data.DataColumn
        
        Private columnOtherKazeiShotoku1Kbn As Global.System.Data.DataColumn
        
        Private columnOtherKojoShotoku1 As Global.System.Data.DataColumn
        
        Private columnOtherKojoShotoku1Kbn As Global.System.Data.DataColumn
        
        Private columnShunyuTotal1 As Global.System.Data.DataColumn
        
        Private columnKazeiShotokuTotal1 As Global.System.Data.DataColumn
        
        Private columnKojoShotokuTotal1Uchi As Global.System.Data.DataColumn
        
        Private columnKojoShotokuTotal1 As Global.System.Data.DataColumn
        
        Private columnOtherMeisaiShunyuTotal1 As Global.System.Data.DataColumn
        
        Private columnOtherShotokuTotal1 As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB06x01"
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
        Public ReadOnly Property KoshasaiYochokinShunyuKin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoshasaiYochokinShunyuKin1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoshasaiYochokinKazeiShotokuZei1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoshasaiYochokinKazeiShotokuZei1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoshasaiYochokinKojoShotokuZei1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoshasaiYochokinKojoShotokuZei1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReikiHaitoShunyu1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReikiHaitoShunyu1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReikiHaitoShunyu1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReikiHaitoShunyu1Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReikiHaitoKazeiShotoku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReikiHaitoKazeiShotoku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReikiHaitoKazeiShotoku1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReikiHaitoKazeiShotoku1Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReikiHaitoKojoShotoku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReikiHaitoKojoShotoku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReikiHaitoKojoShotoku1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReikiHaitoKojoShotoku1Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShintakuShuekiShunyuUchi1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShintakuShuekiShunyuUchi1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShintakuShuekiShunyuUchi1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShintakuShuekiShunyuUchi1Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShintakuShuekiShunyu1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShintakuShuekiShunyu1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShintakuShuekiShunyu1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShintakuShuekiShunyu1Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShintakuShuekiKazeiShotokuUchi1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShintakuShuekiKazeiShotokuUchi1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShintakuShuekiKazeiShotokuUchi1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShintakuShuekiKazeiShotokuUchi1Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShintakuShuekiKazeiShotoku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShintakuShuekiKazeiShotoku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShintakuShuekiKazeiShotoku1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShintakuShuekiKazeiShotoku1Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShintakuShuekiKojoShotokuUchi1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShintakuShuekiKojoShotokuUchi1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShintakuShuekiKojoShotokuUchi1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShintakuShuekiKojoShotokuUchi1Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShintakuShuekiKojoShotoku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShintakuShuekiKojoShotoku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShintakuShuekiKojoShotoku1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShintakuShuekiKojoShotoku1Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WaribikisaiShunyu1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaribikisaiShunyu1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WaribikisaiShunyu1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaribikisaiShunyu1Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WaribikisaiKazeiShotoku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaribikisaiKazeiShotoku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WaribikisaiKazeiShotoku1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaribikisaiKazeiShotoku1Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WaribikisaiKojoShotoku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaribikisaiKojoShotoku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WaribikisaiKojoShotoku1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaribikisaiKojoShotoku1Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherShunyu1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherShunyu1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherShunyu1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherShunyu1Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherKazeiShotoku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherKazeiShotoku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherKazeiShotoku1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherKazeiShotoku1Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherKojoShotoku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherKojoShotoku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherKojoShotoku1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherKojoShotoku1Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShunyuTotal1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShunyuTotal1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShotokuTotal1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShotokuTotal1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KojoShotokuTotal1UchiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoShotokuTotal1Uchi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KojoShotokuTotal1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoShotokuTotal1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherMeisaiShunyuTotal1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherMeisaiShunyuTotal1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherShotokuTotal1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherShotokuTotal1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB06x01Row
            Get
                Return CType(Me.Rows(index),M_HtsB06x01Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x01RowChanging As M_HtsB06x01RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x01RowChanged As M_HtsB06x01RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x01RowDeleting As M_HtsB06x01RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x01RowDeleted As M_HtsB06x01RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB06x01Row(ByVal row As M_HtsB06x01Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB06x01Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal KoshasaiYochokinShunyuKin1 As Decimal,  _
                    ByVal KoshasaiYochokinKazeiShotokuZei1 As Decimal,  _
                    ByVal KoshasaiYochokinKojoShotokuZei1 As Decimal,  _
                    ByVal ReikiHaitoShunyu1 As Decimal,  _
                    ByVal ReikiHaitoShunyu1Kbn As Boolean,  _
                    ByVal ReikiHaitoKazeiShotoku1 As Decimal,  _
                    ByVal ReikiHaitoKazeiShotoku1Kbn As Boolean,  _
                    ByVal ReikiHaitoKojoShotoku1 As Decimal,  _
                    ByVal ReikiHaitoKojoShotoku1Kbn As Boolean,  _
                    ByVal ShintakuShuekiShunyuUchi1 As Decimal,  _
                    ByVal ShintakuShuekiShunyuUchi1Kbn As Boolean,  _
                    ByVal ShintakuShuekiShunyu1 As Decimal,  _
                    ByVal ShintakuShuekiShunyu1Kbn As Boolean,  _
                    ByVal ShintakuShuekiKazeiShotokuUchi1 As Decimal,  _
                    ByVal ShintakuShuekiKazeiShotokuUchi1Kbn As Boolean,  _
                    ByVal ShintakuShuekiKazeiShotoku1 As Decimal,  _
                    ByVal ShintakuShuekiKazeiShotoku1Kbn As Boolean,  _
                    ByVal ShintakuShuekiKojoShotokuUchi1 As Decimal,  _
                    ByVal ShintakuShuekiKojoShotokuUchi1Kbn As Boolean,  _
                    ByVal ShintakuShuekiKojoShotoku1 As Decimal,  _
                    ByVal ShintakuShuekiKojoShotoku1Kbn As Boolean,  _
                    ByVal WaribikisaiShunyu1 As Decimal,  _
                    ByVal WaribikisaiShunyu1Kbn As Boolean,  _
                    ByVal WaribikisaiKazeiShotoku1 As Decimal,  _
                    ByVal WaribikisaiKazeiShotoku1Kbn As Boolean,  _
                    ByVal WaribikisaiKojoShotoku1 As Decimal,  _
                    ByVal WaribikisaiKojoShotoku1Kbn As Boolean,  _
                    ByVal OtherShunyu1 As Decimal,  _
                    ByVal OtherShunyu1Kbn As Boolean,  _
                    ByVal OtherKazeiShotoku1 As Decimal,  _
                    ByVal OtherKazeiShotoku1Kbn As Boolean,  _
                    ByVal OtherKojoShotoku1 As Decimal,  _
                    ByVal OtherKojoShotoku1Kbn As Boolean,  _
                    ByVal ShunyuTotal1 As Decimal,  _
                    ByVal KazeiShotokuTotal1 As Decimal,  _
                    ByVal KojoShotokuTotal1Uchi As Decimal,  _
                    ByVal KojoShotokuTotal1 As Decimal,  _
                    ByVal OtherMeisaiShunyuTotal1 As Decimal,  _
                    ByVal OtherShotokuTotal1 As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB06x01Row
            Dim rowM_HtsB06x01Row As M_HtsB06x01Row = CType(Me.NewRow,M_HtsB06x01Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, KoshasaiYochokinShunyuKin1, KoshasaiYochokinKazeiShotokuZei1, KoshasaiYochokinKojoShotokuZei1, ReikiHaitoShunyu1, ReikiHaitoShunyu1Kbn, ReikiHaitoKazeiShotoku1, ReikiHaitoKazeiShotoku1Kbn, ReikiHaitoKojoShotoku1, ReikiHaitoKojoShotoku1Kbn, ShintakuShuekiShunyuUchi1, ShintakuShuekiShunyuUchi1Kbn, ShintakuShuekiShunyu1, ShintakuShuekiShunyu1Kbn, ShintakuShuekiKazeiShotokuUchi1, ShintakuShuekiKazeiShotokuUchi1Kbn, ShintakuShuekiKazeiShotoku1, ShintakuShuekiKazeiShotoku1Kbn, ShintakuShuekiKojoShotokuUchi1, ShintakuShuekiKojoShotokuUchi1Kbn, ShintakuShuekiKojoShotoku1, ShintakuShuekiKojoShotoku1Kbn, WaribikisaiShunyu1, WaribikisaiShunyu1Kbn, WaribikisaiKazeiShotoku1, WaribikisaiKazeiShotoku1Kbn, WaribikisaiKojoShotoku1, WaribikisaiKojoShotoku1Kbn, OtherShunyu1, OtherShunyu1Kbn, OtherKazeiShotoku1, OtherKazeiShotoku1Kbn, OtherKojoShotoku1, OtherKojoShotoku1Kbn, ShunyuTotal1, KazeiShotokuTotal1, KojoShotokuTotal1Uchi, KojoShotokuTotal1, OtherMeisaiShunyuTotal1, OtherShotokuTotal1, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB06x01Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB06x01Row)
            Return rowM_HtsB06x01Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB06x01Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsB06x01Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB06x01DataTable = CType(MyBase.Clone,M_HtsB06x01DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB06x01DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKoshasaiYochokinShunyuKin1 = MyBase.Columns("KoshasaiYochokinShunyuKin1")
            Me.columnKoshasaiYochokinKazeiShotokuZei1 = MyBase.Columns("KoshasaiYochokinKazeiShotokuZei1")
            Me.columnKoshasaiYochokinKojoShotokuZei1 = MyBase.Columns("KoshasaiYochokinKojoShotokuZei1")
            Me.columnReikiHaitoShunyu1 = MyBase.Columns("ReikiHaitoShunyu1")
            Me.columnReikiHaitoShunyu1Kbn = MyBase.Columns("ReikiHaitoShunyu1Kbn")
            Me.columnReikiHaitoKazeiShotoku1 = MyBase.Columns("ReikiHaitoKazeiShotoku1")
            Me.columnReikiHaitoKazeiShotoku1Kbn = MyBase.Columns("ReikiHaitoKazeiShotoku1Kbn")
            Me.columnReikiHaitoKojoShotoku1 = MyBase.Columns("ReikiHaitoKojoShotoku1")
            Me.columnReikiHaitoKojoShotoku1Kbn = MyBase.Columns("ReikiHaitoKojoShotoku1Kbn")
            Me.columnShintakuShuekiShunyuUchi1 = MyBase.Columns("ShintakuShuekiShunyuUchi1")
            Me.columnShintakuShuekiShunyuUchi1Kbn = MyBase.Columns("ShintakuShuekiShunyuUchi1Kbn")
            Me.columnShintakuShuekiShunyu1 = MyBase.Columns("ShintakuShuekiShunyu1")
            Me.columnShintakuShuekiShunyu1Kbn = MyBase.Columns("ShintakuShuekiShunyu1Kbn")
            Me.columnShintakuShuekiKazeiShotokuUchi1 = MyBase.Columns("ShintakuShuekiKazeiShotokuUchi1")
            Me.columnShintakuShuekiKazeiShotokuUchi1Kbn = MyBase.Columns("ShintakuShuekiKazeiShotokuUchi1Kbn")
            Me.columnShintakuShuekiKazeiShotoku1 = MyBase.Columns("ShintakuShuekiKazeiShotoku1")
            Me.columnShintakuShuekiKazeiShotoku1Kbn = MyBase.Columns("ShintakuShuekiKazeiShotoku1Kbn")
            Me.columnShintakuShuekiKojoShotokuUchi1 = MyBase.Columns("ShintakuShuekiKojoShotokuUchi1")
            Me.columnShintakuShuekiKojoShotokuUchi1Kbn = MyBase.Columns("ShintakuShuekiKojoShotokuUchi1Kbn")
            Me.columnShintakuShuekiKojoShotoku1 = MyBase.Columns("ShintakuShuekiKojoShotoku1")
            Me.columnShintakuShuekiKojoShotoku1Kbn = MyBase.Columns("ShintakuShuekiKojoShotoku1Kbn")
            Me.columnWaribikisaiShunyu1 = MyBase.Columns("WaribikisaiShunyu1")
            Me.columnWaribikisaiShunyu1Kbn = MyBase.Columns("WaribikisaiShunyu1Kbn")
            Me.columnWaribikisaiKazeiShotoku1 = MyBase.Columns("WaribikisaiKazeiShotoku1")
            Me.columnWaribikisaiKazeiShotoku1Kbn = MyBase.Columns("WaribikisaiKazeiShotoku1Kbn")
            Me.columnWaribikisaiKojoShotoku1 = MyBase.Columns("WaribikisaiKojoShotoku1")
            Me.columnWaribikisaiKojoShotoku1Kbn = MyBase.Columns("WaribikisaiKojoShotoku1Kbn")
            Me.columnOtherShunyu1 = MyBase.Columns("OtherShunyu1")
            Me.columnOtherShunyu1Kbn = MyBase.Columns("OtherShunyu1Kbn")
            Me.columnOtherKazeiShotoku1 = MyBase.Columns("OtherKazeiShotoku1")
            Me.columnOtherKazeiShotoku1Kbn = MyBase.Columns("OtherKazeiShotoku1Kbn")
            Me.columnOtherKojoShotoku1 = MyBase.Columns("OtherKojoShotoku1")
            Me.columnOtherKojoShotoku1Kbn = MyBase.Columns("OtherKojoShotoku1Kbn")
            Me.columnShunyuTotal1 = MyBase.Columns("ShunyuTotal1")
            Me.columnKazeiShotokuTotal1 = MyBase.Columns("KazeiShotokuTotal1")
            Me.columnKojoShotokuTotal1Uchi = MyBase.Columns("KojoShotokuTotal1Uchi")
            Me.columnKojoShotokuTotal1 = MyBase.Columns("KojoShotokuTotal1")
            Me.columnOtherMeisaiShunyuTotal1 = MyBase.Columns("OtherMeisaiShunyuTotal1")
            Me.columnOtherShotokuTotal1 = MyBase.Columns("OtherShotokuTotal1")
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
            Me.columnKoshasaiYochokinShunyuKin1 = New Global.System.Data.DataColumn("KoshasaiYochokinShunyuKin1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoshasaiYochokinShunyuKin1)
            Me.columnKoshasaiYochokinKazeiShotokuZei1 = New Global.System.Data.DataColumn("KoshasaiYochokinKazeiShotokuZei1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoshasaiYochokinKazeiShotokuZei1)
            Me.columnKoshasaiYochokinKojoShotokuZei1 = New Global.System.Data.DataColumn("KoshasaiYochokinKojoShotokuZei1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoshasaiYochokinKojoShotokuZei1)
            Me.columnReikiHaitoShunyu1 = New Global.System.Data.DataColumn("ReikiHaitoShunyu1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReikiHaitoShunyu1)
            Me.columnReikiHaitoShunyu1Kbn = New Global.System.Data.DataColumn("ReikiHaitoShunyu1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReikiHaitoShunyu1Kbn)
            Me.columnReikiHaitoKazeiShotoku1 = New Global.System.Data.DataColumn("ReikiHaitoKazeiShotoku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReikiHaitoKazeiShotoku1)
            Me.columnReikiHaitoKazeiShotoku1Kbn = New Global.System.Data.DataColumn("ReikiHaitoKazeiShotoku1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReikiHaitoKazeiShotoku1Kbn)
            Me.columnReikiHaitoKojoShotoku1 = New Global.System.Data.DataColumn("ReikiHaitoKojoShotoku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReikiHaitoKojoShotoku1)
            Me.columnReikiHaitoKojoShotoku1Kbn = New Global.System.Data.DataColumn("ReikiHaitoKojoShotoku1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReikiHaitoKojoShotoku1Kbn)
            Me.columnShintakuShuekiShunyuUchi1 = New Global.System.Data.DataColumn("ShintakuShuekiShunyuUchi1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShintakuShuekiShunyuUchi1)
            Me.columnShintakuShuekiShunyuUchi1Kbn = New Global.System.Data.DataColumn("ShintakuShuekiShunyuUchi1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShintakuShuekiShunyuUchi1Kbn)
            Me.columnShintakuShuekiShunyu1 = New Global.System.Data.DataColumn("ShintakuShuekiShunyu1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShintakuShuekiShunyu1)
            Me.columnShintakuShuekiShunyu1Kbn = New Global.System.Data.DataColumn("ShintakuShuekiShunyu1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShintakuShuekiShunyu1Kbn)
            Me.columnShintakuShuekiKazeiShotokuUchi1 = New Global.System.Data.DataColumn("ShintakuShuekiKazeiShotokuUchi1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShintakuShuekiKazeiShotokuUchi1)
            Me.columnShintakuShuekiKazeiShotokuUchi1Kbn = New Global.System.Data.DataColumn("ShintakuShuekiKazeiShotokuUchi1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShintakuShuekiKazeiShotokuUchi1Kbn)
            Me.columnShintakuShuekiKazeiShotoku1 = New Global.System.Data.DataColumn("ShintakuShuekiKazeiShotoku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShintakuShuekiKazeiShotoku1)
            Me.columnShintakuShuekiKazeiShotoku1Kbn = New Global.System.Data.DataColumn("ShintakuShuekiKazeiShotoku1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShintakuShuekiKazeiShotoku1Kbn)
            Me.columnShintakuShuekiKojoShotokuUchi1 = New Global.System.Data.DataColumn("ShintakuShuekiKojoShotokuUchi1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShintakuShuekiKojoShotokuUchi1)
            Me.columnShintakuShuekiKojoShotokuUchi1Kbn = New Global.System.Data.DataColumn("ShintakuShuekiKojoShotokuUchi1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShintakuShuekiKojoShotokuUchi1Kbn)
            Me.columnShintakuShuekiKojoShotoku1 = New Global.System.Data.DataColumn("ShintakuShuekiKojoShotoku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShintakuShuekiKojoShotoku1)
            Me.columnShintakuShuekiKojoShotoku1Kbn = New Global.System.Data.DataColumn("ShintakuShuekiKojoShotoku1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShintakuShuekiKojoShotoku1Kbn)
            Me.columnWaribikisaiShunyu1 = New Global.System.Data.DataColumn("WaribikisaiShunyu1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaribikisaiShunyu1)
            Me.columnWaribikisaiShunyu1Kbn = New Global.System.Data.DataColumn("WaribikisaiShunyu1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaribikisaiShunyu1Kbn)
            Me.columnWaribikisaiKazeiShotoku1 = New Global.System.Data.DataColumn("WaribikisaiKazeiShotoku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaribikisaiKazeiShotoku1)
            Me.columnWaribikisaiKazeiShotoku1Kbn = New Global.System.Data.DataColumn("WaribikisaiKazeiShotoku1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaribikisaiKazeiShotoku1Kbn)
            Me.columnWaribikisaiKojoShotoku1 = New Global.System.Data.DataColumn("WaribikisaiKojoShotoku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaribikisaiKojoShotoku1)
            Me.columnWaribikisaiKojoShotoku1Kbn = New Global.System.Data.DataColumn("WaribikisaiKojoShotoku1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaribikisaiKojoShotoku1Kbn)
            Me.columnOtherShunyu1 = New Global.System.Data.DataColumn("OtherShunyu1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherShunyu1)
            Me.columnOtherShunyu1Kbn = New Global.System.Data.DataColumn("OtherShunyu1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherShunyu1Kbn)
            Me.columnOtherKazeiShotoku1 = New Global.System.Data.DataColumn("OtherKazeiShotoku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherKazeiShotoku1)
            Me.columnOtherKazeiShotoku1Kbn = New Global.System.Data.DataColumn("OtherKazeiShotoku1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherKazeiShotoku1Kbn)
            Me.columnOtherKojoShotoku1 = New Global.System.Data.DataColumn("OtherKojoShotoku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherKojoShotoku1)
            Me.columnOtherKojoShotoku1Kbn = New Global.System.Data.DataColumn("OtherKojoShotoku1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherKojoShotoku1Kbn)
            Me.columnShunyuTotal1 = New Global.System.Data.DataColumn("ShunyuTotal1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShunyuTotal1)
            Me.columnKazeiShotokuTotal1 = New Global.System.Data.DataColumn("KazeiShotokuTotal1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShotokuTotal1)
            Me.columnKojoShotokuTotal1Uchi = New Global.System.Data.DataColumn("KojoShotokuTotal1Uchi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoShotokuTotal1Uchi)
            Me.columnKojoShotokuTotal1 = New Global.System.Data.DataColumn("KojoShotokuTotal1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoShotokuTotal1)
            Me.columnOtherMeisaiShunyuTotal1 = New Global.System.Data.DataColumn("OtherMeisaiShunyuTotal1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherMeisaiShunyuTotal1)
            Me.columnOtherShotokuTotal1 = New Global.System.Data.DataColumn("OtherShotokuTotal1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherShotokuTotal1)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsB06x01Row() As M_HtsB06x01Row
            Return CType(Me.NewRow,M_HtsB06x01Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB06x01Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB06x01Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB06x01RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x01RowChanged(Me, New M_HtsB06x01RowChangeEvent(CType(e.Row,M_HtsB06x01Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB06x01RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x01RowChanging(Me, New M_HtsB06x01RowChangeEvent(CType(e.Row,M_HtsB06x01Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB06x01RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x01RowDeleted(Me, New M_HtsB06x01RowChangeEvent(CType(e.Row,M_HtsB06x01Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB06x01RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x01RowDeleting(Me, New M_HtsB06x01RowChangeEvent(CType(e.Row,M_HtsB06x01Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB06x01Row(ByVal row As M_HtsB06x01Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB06x01Data = New HtsB06x01Data()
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
            attribute2.FixedValue = "M_HtsB06x01DataTable"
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
    Partial Public Class M_HtsB06x01Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB06x01 As M_HtsB06x01DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB06x01 = CType(Me.Table,M_HtsB06x01DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me.NJimushoID),String)
            End Get
            Set
                Me.NJimushoID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me.NNaibuID),Integer)
            End Get
            Set
                Me.NNaibuID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoshasaiYochokinShunyuKin1() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.KoshasaiYochokinShunyuKin1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.KoshasaiYochokinShunyuKin1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KoshasaiYochokinShunyuKin1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NKoshasaiYochokinShunyuKin1),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'KoshasaiYochokinShunyuKin1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me.NKoshasaiYochokinShunyuKin1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoshasaiYochokinKazeiShotokuZei1() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.KoshasaiYochokinKazeiShotokuZei1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.KoshasaiYochokinKazeiShotokuZei1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KoshasaiYochokinKazeiShotokuZei1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NKoshasaiYochokinKazeiShotokuZei1),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'KoshasaiYochokinKazeiShotokuZei1' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me.NKoshasaiYochokinKazeiShotokuZei1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoshasaiYochokinKojoShotokuZei1() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.KoshasaiYochokinKojoShotokuZei1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.KoshasaiYochokinKojoShotokuZei1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KoshasaiYochokinKojoShotokuZei1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NKoshasaiYochokinKojoShotokuZei1),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'KoshasaiYochokinKojoShotokuZei1' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me.NKoshasaiYochokinKojoShotokuZei1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReikiHaitoShunyu1() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.ReikiHaitoShunyu1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.ReikiHaitoShunyu1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ReikiHaitoShunyu1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NReikiHaitoShunyu1),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'ReikiHaitoShunyu1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NReikiHaitoShunyu1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReikiHaitoShunyu1Kbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.ReikiHaitoShunyu1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.ReikiHaitoShunyu1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ReikiHaitoShunyu1Kbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me.NReikiHaitoShunyu1Kbn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'ReikiHaitoShunyu1Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NReikiHaitoShunyu1Kbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReikiHaitoKazeiShotoku1() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.ReikiHaitoKazeiShotoku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.ReikiHaitoKazeiShotoku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ReikiHaitoKazeiShotoku1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NReikiHaitoKazeiShotoku1),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'ReikiHaitoKazeiShotoku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NReikiHaitoKazeiShotoku1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReikiHaitoKazeiShotoku1Kbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.ReikiHaitoKazeiShotoku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.ReikiHaitoKazeiShotoku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ReikiHaitoKazeiShotoku1Kbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me.NReikiHaitoKazeiShotoku1Kbn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'ReikiHaitoKazeiShotoku1Kbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me.NReikiHaitoKazeiShotoku1Kbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReikiHaitoKojoShotoku1() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.ReikiHaitoKojoShotoku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.ReikiHaitoKojoShotoku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ReikiHaitoKojoShotoku1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NReikiHaitoKojoShotoku1),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'ReikiHaitoKojoShotoku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NReikiHaitoKojoShotoku1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReikiHaitoKojoShotoku1Kbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.ReikiHaitoKojoShotoku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.ReikiHaitoKojoShotoku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ReikiHaitoKojoShotoku1Kbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me.NReikiHaitoKojoShotoku1Kbn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'ReikiHaitoKojoShotoku1Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NReikiHaitoKojoShotoku1Kbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShintakuShuekiShunyuUchi1() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.ShintakuShuekiShunyuUchi1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.ShintakuShuekiShunyuUchi1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShintakuShuekiShunyuUchi1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NShintakuShuekiShunyuUchi1),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'ShintakuShuekiShunyuUchi1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NShintakuShuekiShunyuUchi1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShintakuShuekiShunyuUchi1Kbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.ShintakuShuekiShunyuUchi1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.ShintakuShuekiShunyuUchi1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShintakuShuekiShunyuUchi1Kbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me.NShintakuShuekiShunyuUchi1Kbn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'ShintakuShuekiShunyuUchi1Kbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me.NShintakuShuekiShunyuUchi1Kbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShintakuShuekiShunyu1() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.ShintakuShuekiShunyu1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.ShintakuShuekiShunyu1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShintakuShuekiShunyu1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NShintakuShuekiShunyu1),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'ShintakuShuekiShunyu1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NShintakuShuekiShunyu1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShintakuShuekiShunyu1Kbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.ShintakuShuekiShunyu1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.ShintakuShuekiShunyu1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShintakuShuekiShunyu1Kbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me.NShintakuShuekiShunyu1Kbn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'ShintakuShuekiShunyu1Kbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me.NShintakuShuekiShunyu1Kbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShintakuShuekiKazeiShotokuUchi1() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.ShintakuShuekiKazeiShotokuUchi1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.ShintakuShuekiKazeiShotokuUchi1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShintakuShuekiKazeiShotokuUchi1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NShintakuShuekiKazeiShotokuUchi1),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'ShintakuShuekiKazeiShotokuUchi1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me.NShintakuShuekiKazeiShotokuUchi1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShintakuShuekiKazeiShotokuUchi1Kbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.ShintakuShuekiKazeiShotokuUchi1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.ShintakuShuekiKazeiShotokuUchi1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShintakuShuekiKazeiShotokuUchi1Kbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me.NShintakuShuekiKazeiShotokuUchi1Kbn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'ShintakuShuekiKazeiShotokuUchi1Kbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me.NShintakuShuekiKazeiShotokuUchi1Kbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShintakuShuekiKazeiShotoku1() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.ShintakuShuekiKazeiShotoku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.ShintakuShuekiKazeiShotoku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShintakuShuekiKazeiShotoku1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NShintakuShuekiKazeiShotoku1),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'ShintakuShuekiKazeiShotoku1' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me.NShintakuShuekiKazeiShotoku1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShintakuShuekiKazeiShotoku1Kbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.ShintakuShuekiKazeiShotoku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.ShintakuShuekiKazeiShotoku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShintakuShuekiKazeiShotoku1Kbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me.NShintakuShuekiKazeiShotoku1Kbn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'ShintakuShuekiKazeiShotoku1Kbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me.NShintakuShuekiKazeiShotoku1Kbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShintakuShuekiKojoShotokuUchi1() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.ShintakuShuekiKojoShotokuUchi1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.ShintakuShuekiKojoShotokuUchi1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShintakuShuekiKojoShotokuUchi1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NShintakuShuekiKojoShotokuUchi1),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'ShintakuShuekiKojoShotokuUchi1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me.NShintakuShuekiKojoShotokuUchi1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShintakuShuekiKojoShotokuUchi1Kbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.ShintakuShuekiKojoShotokuUchi1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.ShintakuShuekiKojoShotokuUchi1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShintakuShuekiKojoShotokuUchi1Kbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me.NShintakuShuekiKojoShotokuUchi1Kbn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'ShintakuShuekiKojoShotokuUchi1Kbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me.NShintakuShuekiKojoShotokuUchi1Kbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShintakuShuekiKojoShotoku1() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.ShintakuShuekiKojoShotoku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.ShintakuShuekiKojoShotoku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShintakuShuekiKojoShotoku1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NShintakuShuekiKojoShotoku1),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'ShintakuShuekiKojoShotoku1' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me.NShintakuShuekiKojoShotoku1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShintakuShuekiKojoShotoku1Kbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.ShintakuShuekiKojoShotoku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.ShintakuShuekiKojoShotoku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShintakuShuekiKojoShotoku1Kbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me.NShintakuShuekiKojoShotoku1Kbn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'ShintakuShuekiKojoShotoku1Kbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me.NShintakuShuekiKojoShotoku1Kbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NWaribikisaiShunyu1() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.WaribikisaiShunyu1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.WaribikisaiShunyu1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property WaribikisaiShunyu1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NWaribikisaiShunyu1),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'WaribikisaiShunyu1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NWaribikisaiShunyu1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NWaribikisaiShunyu1Kbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.WaribikisaiShunyu1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.WaribikisaiShunyu1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property WaribikisaiShunyu1Kbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me.NWaribikisaiShunyu1Kbn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'WaribikisaiShunyu1Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NWaribikisaiShunyu1Kbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NWaribikisaiKazeiShotoku1() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.WaribikisaiKazeiShotoku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.WaribikisaiKazeiShotoku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property WaribikisaiKazeiShotoku1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NWaribikisaiKazeiShotoku1),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'WaribikisaiKazeiShotoku1' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me.NWaribikisaiKazeiShotoku1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NWaribikisaiKazeiShotoku1Kbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.WaribikisaiKazeiShotoku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.WaribikisaiKazeiShotoku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property WaribikisaiKazeiShotoku1Kbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me.NWaribikisaiKazeiShotoku1Kbn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'WaribikisaiKazeiShotoku1Kbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me.NWaribikisaiKazeiShotoku1Kbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NWaribikisaiKojoShotoku1() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.WaribikisaiKojoShotoku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.WaribikisaiKojoShotoku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property WaribikisaiKojoShotoku1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NWaribikisaiKojoShotoku1),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'WaribikisaiKojoShotoku1' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me.NWaribikisaiKojoShotoku1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NWaribikisaiKojoShotoku1Kbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.WaribikisaiKojoShotoku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.WaribikisaiKojoShotoku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property WaribikisaiKojoShotoku1Kbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me.NWaribikisaiKojoShotoku1Kbn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'WaribikisaiKojoShotoku1Kbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me.NWaribikisaiKojoShotoku1Kbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherShunyu1() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.OtherShunyu1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.OtherShunyu1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherShunyu1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NOtherShunyu1),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'OtherShunyu1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NOtherShunyu1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherShunyu1Kbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.OtherShunyu1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.OtherShunyu1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherShunyu1Kbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me.NOtherShunyu1Kbn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'OtherShunyu1Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NOtherShunyu1Kbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherKazeiShotoku1() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.OtherKazeiShotoku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.OtherKazeiShotoku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherKazeiShotoku1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NOtherKazeiShotoku1),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'OtherKazeiShotoku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NOtherKazeiShotoku1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherKazeiShotoku1Kbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.OtherKazeiShotoku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.OtherKazeiShotoku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherKazeiShotoku1Kbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me.NOtherKazeiShotoku1Kbn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'OtherKazeiShotoku1Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NOtherKazeiShotoku1Kbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherKojoShotoku1() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.OtherKojoShotoku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.OtherKojoShotoku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherKojoShotoku1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NOtherKojoShotoku1),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'OtherKojoShotoku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NOtherKojoShotoku1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherKojoShotoku1Kbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.OtherKojoShotoku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.OtherKojoShotoku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherKojoShotoku1Kbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me.NOtherKojoShotoku1Kbn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'OtherKojoShotoku1Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NOtherKojoShotoku1Kbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyuTotal1() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.ShunyuTotal1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.ShunyuTotal1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShunyuTotal1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NShunyuTotal1),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'ShunyuTotal1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NShunyuTotal1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShotokuTotal1() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.KazeiShotokuTotal1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.KazeiShotokuTotal1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShotokuTotal1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NKazeiShotokuTotal1),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'KazeiShotokuTotal1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiShotokuTotal1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoShotokuTotal1Uchi() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.KojoShotokuTotal1UchiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.KojoShotokuTotal1UchiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoShotokuTotal1Uchi() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NKojoShotokuTotal1Uchi),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'KojoShotokuTotal1Uchi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKojoShotokuTotal1Uchi = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoShotokuTotal1() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.KojoShotokuTotal1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.KojoShotokuTotal1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoShotokuTotal1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NKojoShotokuTotal1),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'KojoShotokuTotal1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKojoShotokuTotal1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherMeisaiShunyuTotal1() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.OtherMeisaiShunyuTotal1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.OtherMeisaiShunyuTotal1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherMeisaiShunyuTotal1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NOtherMeisaiShunyuTotal1),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'OtherMeisaiShunyuTotal1' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me.NOtherMeisaiShunyuTotal1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherShotokuTotal1() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.OtherShotokuTotal1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.OtherShotokuTotal1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherShotokuTotal1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NOtherShotokuTotal1),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'OtherShotokuTotal1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NOtherShotokuTotal1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x01.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x01.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me.NLastUpdateUserID),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NLastUpdateUserID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB06x01.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x01.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x01.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x01' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x01.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoshasaiYochokinShunyuKin1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.KoshasaiYochokinShunyuKin1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoshasaiYochokinShunyuKin1Null()
            Me(Me.tableM_HtsB06x01.KoshasaiYochokinShunyuKin1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoshasaiYochokinKazeiShotokuZei1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.KoshasaiYochokinKazeiShotokuZei1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoshasaiYochokinKazeiShotokuZei1Null()
            Me(Me.tableM_HtsB06x01.KoshasaiYochokinKazeiShotokuZei1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoshasaiYochokinKojoShotokuZei1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.KoshasaiYochokinKojoShotokuZei1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoshasaiYochokinKojoShotokuZei1Null()
            Me(Me.tableM_HtsB06x01.KoshasaiYochokinKojoShotokuZei1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReikiHaitoShunyu1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.ReikiHaitoShunyu1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReikiHaitoShunyu1Null()
            Me(Me.tableM_HtsB06x01.ReikiHaitoShunyu1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReikiHaitoShunyu1KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.ReikiHaitoShunyu1KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReikiHaitoShunyu1KbnNull()
            Me(Me.tableM_HtsB06x01.ReikiHaitoShunyu1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReikiHaitoKazeiShotoku1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.ReikiHaitoKazeiShotoku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReikiHaitoKazeiShotoku1Null()
            Me(Me.tableM_HtsB06x01.ReikiHaitoKazeiShotoku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReikiHaitoKazeiShotoku1KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.ReikiHaitoKazeiShotoku1KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReikiHaitoKazeiShotoku1KbnNull()
            Me(Me.tableM_HtsB06x01.ReikiHaitoKazeiShotoku1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReikiHaitoKojoShotoku1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.ReikiHaitoKojoShotoku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReikiHaitoKojoShotoku1Null()
            Me(Me.tableM_HtsB06x01.ReikiHaitoKojoShotoku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReikiHaitoKojoShotoku1KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.ReikiHaitoKojoShotoku1KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReikiHaitoKojoShotoku1KbnNull()
            Me(Me.tableM_HtsB06x01.ReikiHaitoKojoShotoku1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShintakuShuekiShunyuUchi1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.ShintakuShuekiShunyuUchi1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShintakuShuekiShunyuUchi1Null()
            Me(Me.tableM_HtsB06x01.ShintakuShuekiShunyuUchi1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShintakuShuekiShunyuUchi1KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.ShintakuShuekiShunyuUchi1KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShintakuShuekiShunyuUchi1KbnNull()
            Me(Me.tableM_HtsB06x01.ShintakuShuekiShunyuUchi1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShintakuShuekiShunyu1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.ShintakuShuekiShunyu1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShintakuShuekiShunyu1Null()
            Me(Me.tableM_HtsB06x01.ShintakuShuekiShunyu1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShintakuShuekiShunyu1KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.ShintakuShuekiShunyu1KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShintakuShuekiShunyu1KbnNull()
            Me(Me.tableM_HtsB06x01.ShintakuShuekiShunyu1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShintakuShuekiKazeiShotokuUchi1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.ShintakuShuekiKazeiShotokuUchi1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShintakuShuekiKazeiShotokuUchi1Null()
            Me(Me.tableM_HtsB06x01.ShintakuShuekiKazeiShotokuUchi1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShintakuShuekiKazeiShotokuUchi1KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.ShintakuShuekiKazeiShotokuUchi1KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShintakuShuekiKazeiShotokuUchi1KbnNull()
            Me(Me.tableM_HtsB06x01.ShintakuShuekiKazeiShotokuUchi1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShintakuShuekiKazeiShotoku1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.ShintakuShuekiKazeiShotoku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShintakuShuekiKazeiShotoku1Null()
            Me(Me.tableM_HtsB06x01.ShintakuShuekiKazeiShotoku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShintakuShuekiKazeiShotoku1KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.ShintakuShuekiKazeiShotoku1KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShintakuShuekiKazeiShotoku1KbnNull()
            Me(Me.tableM_HtsB06x01.ShintakuShuekiKazeiShotoku1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShintakuShuekiKojoShotokuUchi1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.ShintakuShuekiKojoShotokuUchi1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShintakuShuekiKojoShotokuUchi1Null()
            Me(Me.tableM_HtsB06x01.ShintakuShuekiKojoShotokuUchi1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShintakuShuekiKojoShotokuUchi1KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.ShintakuShuekiKojoShotokuUchi1KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShintakuShuekiKojoShotokuUchi1KbnNull()
            Me(Me.tableM_HtsB06x01.ShintakuShuekiKojoShotokuUchi1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShintakuShuekiKojoShotoku1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.ShintakuShuekiKojoShotoku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShintakuShuekiKojoShotoku1Null()
            Me(Me.tableM_HtsB06x01.ShintakuShuekiKojoShotoku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShintakuShuekiKojoShotoku1KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.ShintakuShuekiKojoShotoku1KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShintakuShuekiKojoShotoku1KbnNull()
            Me(Me.tableM_HtsB06x01.ShintakuShuekiKojoShotoku1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWaribikisaiShunyu1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.WaribikisaiShunyu1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWaribikisaiShunyu1Null()
            Me(Me.tableM_HtsB06x01.WaribikisaiShunyu1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWaribikisaiShunyu1KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.WaribikisaiShunyu1KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWaribikisaiShunyu1KbnNull()
            Me(Me.tableM_HtsB06x01.WaribikisaiShunyu1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWaribikisaiKazeiShotoku1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.WaribikisaiKazeiShotoku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWaribikisaiKazeiShotoku1Null()
            Me(Me.tableM_HtsB06x01.WaribikisaiKazeiShotoku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWaribikisaiKazeiShotoku1KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.WaribikisaiKazeiShotoku1KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWaribikisaiKazeiShotoku1KbnNull()
            Me(Me.tableM_HtsB06x01.WaribikisaiKazeiShotoku1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWaribikisaiKojoShotoku1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.WaribikisaiKojoShotoku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWaribikisaiKojoShotoku1Null()
            Me(Me.tableM_HtsB06x01.WaribikisaiKojoShotoku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWaribikisaiKojoShotoku1KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.WaribikisaiKojoShotoku1KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWaribikisaiKojoShotoku1KbnNull()
            Me(Me.tableM_HtsB06x01.WaribikisaiKojoShotoku1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOtherShunyu1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.OtherShunyu1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOtherShunyu1Null()
            Me(Me.tableM_HtsB06x01.OtherShunyu1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOtherShunyu1KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.OtherShunyu1KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOtherShunyu1KbnNull()
            Me(Me.tableM_HtsB06x01.OtherShunyu1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOtherKazeiShotoku1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.OtherKazeiShotoku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOtherKazeiShotoku1Null()
            Me(Me.tableM_HtsB06x01.OtherKazeiShotoku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOtherKazeiShotoku1KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.OtherKazeiShotoku1KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOtherKazeiShotoku1KbnNull()
            Me(Me.tableM_HtsB06x01.OtherKazeiShotoku1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOtherKojoShotoku1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.OtherKojoShotoku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOtherKojoShotoku1Null()
            Me(Me.tableM_HtsB06x01.OtherKojoShotoku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOtherKojoShotoku1KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.OtherKojoShotoku1KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOtherKojoShotoku1KbnNull()
            Me(Me.tableM_HtsB06x01.OtherKojoShotoku1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShunyuTotal1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.ShunyuTotal1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShunyuTotal1Null()
            Me(Me.tableM_HtsB06x01.ShunyuTotal1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShotokuTotal1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.KazeiShotokuTotal1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShotokuTotal1Null()
            Me(Me.tableM_HtsB06x01.KazeiShotokuTotal1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoShotokuTotal1UchiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.KojoShotokuTotal1UchiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoShotokuTotal1UchiNull()
            Me(Me.tableM_HtsB06x01.KojoShotokuTotal1UchiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoShotokuTotal1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.KojoShotokuTotal1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoShotokuTotal1Null()
            Me(Me.tableM_HtsB06x01.KojoShotokuTotal1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOtherMeisaiShunyuTotal1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.OtherMeisaiShunyuTotal1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOtherMeisaiShunyuTotal1Null()
            Me(Me.tableM_HtsB06x01.OtherMeisaiShunyuTotal1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOtherShotokuTotal1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.OtherShotokuTotal1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOtherShotokuTotal1Null()
            Me(Me.tableM_HtsB06x01.OtherShotokuTotal1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB06x01.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB06x01.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x01.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB06x01.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsB06x01RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_HtsB06x01Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsB06x01Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsB06x01Row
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
