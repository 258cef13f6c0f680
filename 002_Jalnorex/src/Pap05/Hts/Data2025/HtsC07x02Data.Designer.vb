Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025

Partial Public Class HtsC07x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC07x02DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC07x02Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M_HtsC07x02RowDeleted(Me, New M_HtsC07x02RowChangeEvent(CType(e.Row,M_HtsC07x02Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M_HtsC07x02RowDeleting(Me, New M_HtsC07x02RowChangeEvent(CType(e.Row,M_HtsC07x02Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsC07x02Row(ByVal row As M_HtsC07x02Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsC07x02Data = New HtsC07x02Data()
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
            attribute2.FixedValue = "M_HtsC07x02DataTable"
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
    Partial Public Class M_HtsC07x02Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsC07x02 As M_HtsC07x02DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsC07x02 = CType(Me.Table,M_HtsC07x02DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC07x02.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsC07x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC07x02.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_HtsC07x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSeireiDofukenTekiyoUmu() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.SeireiDofukenTekiyoUmuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SeireiDofukenTekiyoUmuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SeireiDofukenTekiyoUmu() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC07x02.SeireiDofukenTekiyoUmuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'SeireiDofukenTekiyoUmu' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsC07x02.SeireiDofukenTekiyoUmuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSeireiShichosonTekiyoUmu() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.SeireiShichosonTekiyoUmuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SeireiShichosonTekiyoUmuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SeireiShichosonTekiyoUmu() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC07x02.SeireiShichosonTekiyoUmuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'SeireiShichosonTekiyoUmu' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsC07x02.SeireiShichosonTekiyoUmuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoTaishoTokiKojoForeignZei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.KojoTaishoTokiKojoForeignZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.KojoTaishoTokiKojoForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoTaishoTokiKojoForeignZei() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.KojoTaishoTokiKojoForeignZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'KojoTaishoTokiKojoForeignZei' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC07x02.KojoTaishoTokiKojoForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoTaishoGendoChokaForeignZei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.KojoTaishoGendoChokaForeignZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.KojoTaishoGendoChokaForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoTaishoGendoChokaForeignZei() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.KojoTaishoGendoChokaForeignZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'KojoTaishoGendoChokaForeignZei' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC07x02.KojoTaishoGendoChokaForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoTaishoKei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.KojoTaishoKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.KojoTaishoKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoTaishoKei() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.KojoTaishoKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'KojoTaishoKei' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC07x02.KojoTaishoKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKokuzeiKojoGendogaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TokiKokuzeiKojoGendogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiKokuzeiKojoGendogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiKokuzeiKojoGendogaku() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TokiKokuzeiKojoGendogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TokiKokuzeiKojoGendogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC07x02.TokiKokuzeiKojoGendogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiChokaForeignZeiJodan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TokiChokaForeignZeiJodanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiChokaForeignZeiJodanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiChokaForeignZeiJodan() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TokiChokaForeignZeiJodanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TokiChokaForeignZeiJodan' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC07x02.TokiChokaForeignZeiJodanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiChokaForeignZeiGedan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TokiChokaForeignZeiGedanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiChokaForeignZeiGedanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiChokaForeignZeiGedan() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TokiChokaForeignZeiGedanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TokiChokaForeignZeiGedan' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC07x02.TokiChokaForeignZeiGedanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiDofukenKojoGendogaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TokiDofukenKojoGendogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiDofukenKojoGendogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiDofukenKojoGendogaku() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TokiDofukenKojoGendogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TokiDofukenKojoGendogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC07x02.TokiDofukenKojoGendogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiShichosonKojoGendogaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TokiShichosonKojoGendogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiShichosonKojoGendogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiShichosonKojoGendogaku() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TokiShichosonKojoGendogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TokiShichosonKojoGendogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC07x02.TokiShichosonKojoGendogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKojoYoyugakuJodan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TokiKojoYoyugakuJodanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiKojoYoyugakuJodanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiKojoYoyugakuJodan() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TokiKojoYoyugakuJodanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TokiKojoYoyugakuJodan' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC07x02.TokiKojoYoyugakuJodanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKojoYoyugakuGedan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TokiKojoYoyugakuGedanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiKojoYoyugakuGedanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiKojoYoyugakuGedan() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TokiKojoYoyugakuGedanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TokiKojoYoyugakuGedan' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC07x02.TokiKojoYoyugakuGedanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKeiJodan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TokiKeiJodanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiKeiJodanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiKeiJodan() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TokiKeiJodanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TokiKeiJodan' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC07x02.TokiKeiJodanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKeiGedan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TokiKeiGedanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiKeiGedanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiKeiGedan() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TokiKeiGedanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TokiKeiGedan' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC07x02.TokiKeiGedanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokibunKojoForeignZeiJodan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TokibunKojoForeignZeiJodanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokibunKojoForeignZeiJodanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokibunKojoForeignZeiJodan() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TokibunKojoForeignZeiJodanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TokibunKojoForeignZeiJodan' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC07x02.TokibunKojoForeignZeiJodanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokibunKojoForeignZeiGedan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TokibunKojoForeignZeiGedanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokibunKojoForeignZeiGedanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokibunKojoForeignZeiGedan() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TokibunKojoForeignZeiGedanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TokibunKojoForeignZeiGedan' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC07x02.TokibunKojoForeignZeiGedanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToshoShinkokuZeiJodan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.ToshoShinkokuZeiJodanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.ToshoShinkokuZeiJodanColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
