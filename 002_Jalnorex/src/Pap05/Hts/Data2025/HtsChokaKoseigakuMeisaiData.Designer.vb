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
 Global.System.Xml.Serialization.XmlRootAttribute("HtsChokaKoseigakuMeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class HtsChokaKoseigakuMeisaiData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsChokaKoseigakuMeisaiData"
    
    Private tableM_HtsChokaKoseigakuMeisai As M_HtsChokaKoseigakuMeisaiDataTable
    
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
            If (Not (ds.Tables("M_HtsChokaKoseigakuMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsChokaKoseigakuMeisaiDataTable(ds.Tables("M_HtsChokaKoseigakuMeisai")))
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
    Public ReadOnly Property M_HtsChokaKoseigakuMeisai() As M_HtsChokaKoseigakuMeisaiDataTable
        Get
            Return Me.tableM_HtsChokaKoseigakuMeisai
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
        Dim cln As HtsChokaKoseigakuMeisaiData = CType(MyBase.Clone,HtsChokaKoseigakuMeisaiData)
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
            If (Not (ds.Tables("M_HtsChokaKoseigakuMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsChokaKoseigakuMeisaiDataTable(ds.Tables("M_HtsChokaKoseigakuMeisai")))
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
        Me.tableM_HtsChokaKoseigakuMeisai = CType(MyBase.Tables("M_HtsChokaKoseigakuMeisai"),M_HtsChokaKoseigakuMeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsChokaKoseigakuMeisai) Is Nothing) Then
                Me.tableM_HtsChokaKoseigakuMeisai.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "HtsChokaKoseigakuMeisaiData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsChokaKoseigakuMeisai = New M_HtsChokaKoseigakuMeisaiDataTable()
        MyBase.Tables.Add(Me.tableM_HtsChokaKoseigakuMeisai)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsChokaKoseigakuMeisai() As Boolean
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
        Dim ds As HtsChokaKoseigakuMeisaiData = New HtsChokaKoseigakuMeisaiData()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class M_HtsChokaKoseigakuMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsChokaKoseigakuMeisaiRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnChushoKikaiShutokuJigyonendoFrom1 As Global.System.Data.DataColumn
        
        Private columnChushoKikaiShutokuJigyonendoTo1 As Global.System.Data.DataColumn
        
        Private columnChushoKikaiShutokuTokiKojoKanogaku1 As Global.System.Data.DataColumn
        
        Private columnChushoKikaiShutokuChokaKoseigaku1 As Global.System.Data.DataColumn
        
        Private columnChushoKikaiShutokuJigyonendoFrom2 As Global.System.Data.DataColumn
        
        Private columnChushoKikaiShutokuJigyonendoTo2 As Global.System.Data.DataColumn
        
        Private columnChushoKikaiShutokuTokiKojoKanogaku2 As Global.System.Data.DataColumn
        
        Private columnChushoKikaiShutokuChokaKoseigaku2 As Global.System.Data.DataColumn
        
        Private columnChushoKikaiShutokuKojoKanogakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnChushoKikaiShutokuChokaKoseigakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuJigyonendoFrom1 As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuJigyonendoTo1 As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuTokiKojoKanogaku1 As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuChokaKoseigaku1 As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuJigyonendoFrom2 As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuJigyonendoTo2 As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuTokiKojoKanogaku2 As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuChokaKoseigaku2 As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuJigyonendoFrom3 As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuJigyonendoTo3 As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuTokiKojoKanogaku3 As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuChokaKoseigaku3 As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuJigyonendoFrom4 As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuJigyonendoTo4 As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuTokiKojoKanogaku4 As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuChokaKoseigaku4 As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuKojoKanogakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnOkinawaKikaishutokuChokaKoseigakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnChushoTokuteiKeieiKojoJigyonendoFrom1 As Global.System.Data.DataColumn
        
        Private columnChushoTokuteiKeieiKojoJigyonendoFrom1Kbn As Global.System.Data.DataColumn
        
        Private columnChushoTokuteiKeieiKojoJigyonendoTo1 As Global.System.Data.DataColumn
        
        Private columnChushoTokuteiKeieiKojoJigyonendoTo1Kbn As Global.System.Data.DataColumn
        
        Private columnChushoTokuteiKeieiKojoTokiKojoKanogaku1 As Global.System.Data.DataColumn
        
        Private columnChushoTokuteiKeieiKojoTokiKojoKanogaku1Kbn As Global.System.Data.DataColumn
        
        Private columnChushoTokuteiKeieiKojoChokaKoseigaku1 As Global.System.Data.DataColumn
        
        Private columnChushoTokuteiKeieiKojoJigyonendoFrom2 As Global.System.Data.DataColumn
        
        Private columnChushoTokuteiKeieiKojoJigyonendoFrom2Kbn As Global.System.Data.DataColumn
        
        Private columnChushoTokuteiKeieiKojoJigyonendoTo2 As Global.System.Data.DataColumn
        
        Private columnChushoTokuteiKeieiKojoJigyonendoTo2Kbn As Global.System.Data.DataColumn
        
        Private columnChushoTokuteiKeieiKojoTokiKojoKanogaku2 As Global.System.Data.DataColumn
        
        Private columnChushoTokuteiKeieiKojoTokiKojoKanogaku2Kbn As Global.System.Data.DataColumn
        
        Private columnChushoTokuteiKeieiKojoTokiChokaKoseigaku2 As Global.System.Data.DataColumn
        
        Private columnChushoTokuteiKeieiKojoKojoKanogakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoJigyonendoFrom1 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoJigyonendoTo1 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoKanogaku1 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoJigyonendoFrom2 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoJigyonendoTo2 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoKanogaku2 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoChokaKoseigaku2 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoJigyonendoFrom3 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoJigyonendoTo3 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoKanogaku3 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoChokaKoseigaku3 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoJigyonendoFrom4 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoJigyonendoTo4 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoKanogaku4 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoChokaKoseigaku4 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoJigyonendoFrom5 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoJigyonendoTo5 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoKanogaku5 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoChokaKoseigaku5 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoJigyonendoFrom6 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoJigyonendoTo6 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoKanogaku6 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoChokaKoseigaku6 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoJigyonendoFrom7 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoJigyonendoTo7 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoKanogaku7 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoChokaKoseigaku7 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoJigyonendoFrom8 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoJigyonendoTo8 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoKanogaku8 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoChokaKoseigaku8 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoJigyonendoFrom9 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoJigyonendoTo9 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoKanogaku9 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoChokaKoseigaku9 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoJigyonendoFrom10 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoJigyonendoTo10 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoKanogaku10 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoChokaKoseigaku10 As Global.System.Data.DataColumn
        
        Private columnKyuyoUpKojoKanogakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnKyuyoChokaKoseigakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuHandotaiJigyonendoFrom1 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuHandotaiJigyonendoTo1 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuHandotaiKojoKanogaku1 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuHandotaiChokaKoseigaku1 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuHandotaiJigyonendoFrom2 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuHandotaiJigyonendoTo2 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuHandotaiKojoKanogaku2 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuHandotaiChokaKoseigaku2 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuHandotaiJigyonendoFrom3 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuHandotaiJigyonendoTo3 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuHandotaiKojoKanogaku3 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuHandotaiChokaKoseigaku3 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiJigyonendoFrom1 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiJigyonendoTo1 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiKojoKanogaku1 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiChokaKoseigaku1 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiJigyonendoFrom2 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiJigyonendoTo2 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiKojoKanogaku2 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiChokaKoseigaku2 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiJigyonendoFrom3 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiJigyonendoTo3 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiKojoKanogaku3 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiChokaKoseigaku3 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiJigyonendoFrom4 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiJigyonendoTo4 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiKojoKanogaku4 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiChokaKoseigaku4 As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKikaiShutokuJigyonendoFrom1 As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKikaiShutokuJigyonendoTo1 As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKikaiShutokuTokiKojoKanogaku1 As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKikaiShutokuChokaKoseigaku1 As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKikaiShutokuJigyonendoFrom2 As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKikaiShutokuJigyonendoTo2 As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKikaiShutokuTokiKojoKanogaku2 As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKikaiShutokuChokaKoseigaku2 As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKikaiShutokuJigyonendoFrom3 As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKikaiShutokuJigyonendoTo3 As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKikaiShutokuTokiKojoKanogaku3 As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKikaiShutokuChokaKoseigaku3 As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKikaiShutokuJigyonendoFrom4 As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKikaiShutokuJigyonendoTo4 As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKikaiShutokuTokiKojoKanogaku4 As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKikaiShutokuChokaKoseigaku4 As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsChokaKoseigakuMeisai"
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
        Public ReadOnly Property ChushoKikaiShutokuJigyonendoFrom1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoKikaiShutokuJigyonendoFrom1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChushoKikaiShutokuJigyonendoTo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoKikaiShutokuJigyonendoTo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChushoKikaiShutokuTokiKojoKanogaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoKikaiShutokuTokiKojoKanogaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChushoKikaiShutokuChokaKoseigaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoKikaiShutokuChokaKoseigaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChushoKikaiShutokuJigyonendoFrom2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoKikaiShutokuJigyonendoFrom2
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsChokaKoseigakuMeisaiRowChanging As M_HtsChokaKoseigakuMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsChokaKoseigakuMeisaiRowChanged As M_HtsChokaKoseigakuMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsChokaKoseigakuMeisaiRowDeleting As M_HtsChokaKoseigakuMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsChokaKoseigakuMeisaiRowDeleted As M_HtsChokaKoseigakuMeisaiRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
