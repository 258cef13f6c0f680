Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsTokubetsuKojoMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsTokubetsuKojoMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsTokubetsuKojoMeisaiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsTokubetsuKojoMeisaiRow() As M_HtsTokubetsuKojoMeisaiRow
            Return CType(Me.NewRow,M_HtsTokubetsuKojoMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsTokubetsuKojoMeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsTokubetsuKojoMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsTokubetsuKojoMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsTokubetsuKojoMeisaiRowChanged(Me, New M_HtsTokubetsuKojoMeisaiRowChangeEvent(CType(e.Row,M_HtsTokubetsuKojoMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsTokubetsuKojoMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsTokubetsuKojoMeisaiRowChanging(Me, New M_HtsTokubetsuKojoMeisaiRowChangeEvent(CType(e.Row,M_HtsTokubetsuKojoMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsTokubetsuKojoMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsTokubetsuKojoMeisaiRowDeleted(Me, New M_HtsTokubetsuKojoMeisaiRowChangeEvent(CType(e.Row,M_HtsTokubetsuKojoMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsTokubetsuKojoMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsTokubetsuKojoMeisaiRowDeleting(Me, New M_HtsTokubetsuKojoMeisaiRowChangeEvent(CType(e.Row,M_HtsTokubetsuKojoMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsTokubetsuKojoMeisaiRow(ByVal row As M_HtsTokubetsuKojoMeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsTokubetsuKojoMeisaiData = New HtsTokubetsuKojoMeisaiData()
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
            attribute2.FixedValue = "M_HtsTokubetsuKojoMeisaiDataTable"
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
    Partial Public Class M_HtsTokubetsuKojoMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsTokubetsuKojoMeisai As M_HtsTokubetsuKojoMeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsTokubetsuKojoMeisai = CType(Me.Table,M_HtsTokubetsuKojoMeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsTokubetsuKojoMeisai.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsTokubetsuKojoMeisai.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKojoKanogaku() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.TokiKojoKanogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.TokiKojoKanogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiKojoKanogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.TokiKojoKanogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'TokiKojoKanogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.TokiKojoKanogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiHojinzeigaku() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.TokiHojinzeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.TokiHojinzeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiHojinzeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.TokiHojinzeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'TokiHojinzeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.TokiHojinzeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikenKenkyuKobetsuHojinzeiSpecialKojogaku() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ShikenKenkyuKobetsuHojinzeiSpecialKojogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ShikenKenkyuKobetsuHojinzeiSpecialKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikenKenkyuKobetsuHojinzeiSpecialKojogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ShikenKenkyuKobetsuHojinzeiSpecialKojogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ShikenKenkyuKobetsuHojinzeiSpecialKojogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ShikenKenkyuKobetsuHojinzeiSpecialKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiHojinzeigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.TokiHojinzeigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.TokiHojinzeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiHojinzeigakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsTokubetsuKojoMeisai.TokiHojinzeigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'TokiHojinzeigakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.TokiHojinzeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiZeigakuKijyunGaku() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.TokiZeigakuKijyunGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.TokiZeigakuKijyunGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiZeigakuKijyunGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.TokiZeigakuKijyunGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'TokiZeigakuKijyunGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.TokiZeigakuKijyunGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokubetsuKojogaku() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.TokubetsuKojogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.TokubetsuKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokubetsuKojogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.TokubetsuKojogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'TokubetsuKojogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.TokubetsuKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinzeigakuChokagaku() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.HojinzeigakuChokagakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.HojinzeigakuChokagakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinzeigakuChokagaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.HojinzeigakuChokagakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'HojinzeigakuChokagaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.HojinzeigakuChokagakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikenkenkyuhiKanogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ShikenkenkyuhiKanogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ShikenkenkyuhiKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikenkenkyuhiKanogakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ShikenkenkyuhiKanogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ShikenkenkyuhiKanogakuToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ShikenkenkyuhiKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikenkenkyuhiChokaKoseigakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ShikenkenkyuhiChokaKoseigakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ShikenkenkyuhiChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikenkenkyuhiChokaKoseigakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ShikenkenkyuhiChokaKoseigakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ShikenkenkyuhiChokaKoseigakuToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ShikenkenkyuhiChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikenkenkyuhiSpecialKojogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ShikenkenkyuhiSpecialKojogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ShikenkenkyuhiSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikenkenkyuhiSpecialKojogakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ShikenkenkyuhiSpecialKojogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ShikenkenkyuhiSpecialKojogakuToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ShikenkenkyuhiSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoShikenkenkyuhiKojoKanogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoShikenkenkyuhiKojoKanogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoShikenkenkyuhiKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChushoShikenkenkyuhiKojoKanogakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoShikenkenkyuhiKojoKanogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ChushoShikenkenkyuhiKojoKanogakuToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoShikenkenkyuhiKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoShikenkenkyuhiChokaKoseigakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoShikenkenkyuhiChokaKoseigakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoShikenkenkyuhiChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChushoShikenkenkyuhiChokaKoseigakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoShikenkenkyuhiChokaKoseigakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ChushoShikenkenkyuhiChokaKoseigakuToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoShikenkenkyuhiChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
