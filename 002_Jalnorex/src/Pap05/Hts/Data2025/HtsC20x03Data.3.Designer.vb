Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC20x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC20x03DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC20x03Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsC20x03Data = New HtsC20x03Data()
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
            attribute2.FixedValue = "M_HtsC20x03DataTable"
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
    Partial Public Class M_HtsC20x03Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsC20x03 As M_HtsC20x03DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsC20x03 = CType(Me.Table,M_HtsC20x03DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Replace DBNull Value with Default Value
        '''</summary>
        Public Property JimushoID() As String
            Get
                Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Replace DBNull Value with Default Value
        '''</summary>
        Public Property NaibuID() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC20x03.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikuchosonCode() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ShikuchosonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.ShikuchosonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Replace DBNull Value with Default Value
        '''</summary>
        Public Property ShikuchosonCode() As String
            Get
                Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.ShikuchosonCodeColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC20x03.ShikuchosonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTodofukenName() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.TodofukenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.TodofukenNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Replace DBNull Value with Default Value
        '''</summary>
        Public Property TodofukenName() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.TodofukenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'TodofukenName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.TodofukenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonName() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ShichosonNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.ShichosonNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Replace DBNull Value with Default Value
        '''</summary>
        Public Property ShichosonName() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.ShichosonNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'ShichosonName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.ShichosonNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSeiriNumber() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.SeiriNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.SeiriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Replace DBNull Value with Default Value
        '''</summary>
        Public Property SeiriNumber() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.SeiriNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'SeiriNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.SeiriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoCode() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.JimushoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Replace DBNull Value with Default Value
        '''</summary>
        Public Property JimushoCode() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.JimushoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'JimushoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinNumber() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.HojinNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.HojinNumberColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Replace DBNull Value with Default Value
        '''</summary>
        Public Property HojinNumber() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.HojinNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'HojinNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.HojinNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinkokuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ShinkokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.ShinkokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Replace DBNull Value with Default Value
        '''</summary>
        Public Property ShinkokuKbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.ShinkokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'ShinkokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.ShinkokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsusakiName() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.TeishutsusakiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.TeishutsusakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Replace DBNull Value with Default Value
        '''</summary>
        Public Property TeishutsusakiName() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.TeishutsusakiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'TeishutsusakiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.TeishutsusakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsusakiNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.TeishutsusakiNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.TeishutsusakiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Replace DBNull Value with Default Value
        '''</summary>
        Public Property TeishutsusakiNameKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20x03.TeishutsusakiNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'TeishutsusakiNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.TeishutsusakiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEltaxChihoKokyoCode() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.EltaxChihoKokyoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.EltaxChihoKokyoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Replace DBNull Value with Default Value
        '''</summary>
        Public Property EltaxChihoKokyoCode() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.EltaxChihoKokyoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'EltaxChihoKokyoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.EltaxChihoKokyoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEltaxZeimuJimushoCode() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.EltaxZeimuJimushoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.EltaxZeimuJimushoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Replace DBNull Value with Default Value
        '''</summary>
        Public Property EltaxZeimuJimushoCode() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.EltaxZeimuJimushoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'EltaxZeimuJimushoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.EltaxZeimuJimushoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitenAddress() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ShitenAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.ShitenAddressColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Replace DBNull Value with Default Value
        '''</summary>
        Public Property ShitenAddress() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.ShitenAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'ShitenAddress' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.ShitenAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitenAddressJigyosyoRendo() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ShitenAddressJigyosyoRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.ShitenAddressJigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Replace DBNull Value with Default Value
        '''</summary>
        Public Property ShitenAddressJigyosyoRendo() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.ShitenAddressJigyosyoRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'ShitenAddressJigyosyoRendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.ShitenAddressJigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitenAddressKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ShitenAddressKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.ShitenAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Replace DBNull Value with Default Value
        '''</summary>
        Public Property ShitenAddressKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20x03.ShitenAddressKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'ShitenAddressKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.ShitenAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHontenAddress() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.HontenAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.HontenAddressColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Replace DBNull Value with Default Value
        '''</summary>
        Public Property HontenAddress() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.HontenAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'HontenAddress' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.HontenAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHontenAddressJigyosyoRendo() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.HontenAddressJigyosyoRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.HontenAddressJigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Replace DBNull Value with Default Value
        '''</summary>
        Public Property HontenAddressJigyosyoRendo() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.HontenAddressJigyosyoRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'HontenAddressJigyosyoRendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.HontenAddressJigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHontenAddressKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.HontenAddressKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.HontenAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Replace DBNull Value with Default Value
        '''</summary>
        Public Property HontenAddressKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20x03.HontenAddressKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'HontenAddressKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.HontenAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelShigai() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NozeichiTelShigaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NozeichiTelShigaiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Replace DBNull Value with Default Value
        '''</summary>
        Public Property NozeichiTelShigai() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.NozeichiTelShigaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NozeichiTelShigai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NozeichiTelShigaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelShinai() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NozeichiTelShinaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NozeichiTelShinaiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Replace DBNull Value with Default Value
        '''</summary>
        Public Property NozeichiTelShinai() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.NozeichiTelShinaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NozeichiTelShinai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NozeichiTelShinaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelBango() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NozeichiTelBangoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NozeichiTelBangoColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
