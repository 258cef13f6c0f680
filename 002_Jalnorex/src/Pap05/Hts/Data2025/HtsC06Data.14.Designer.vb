Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC06Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsC06Row() As M_HtsC06Row
            Return CType(Me.NewRow,M_HtsC06Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsC06Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsC06Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M_HtsC06RowChanged(Me, New M_HtsC06RowChangeEvent(CType(e.Row,M_HtsC06Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M_HtsC06RowChanging(Me, New M_HtsC06RowChangeEvent(CType(e.Row,M_HtsC06Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M_HtsC06RowDeleted(Me, New M_HtsC06RowChangeEvent(CType(e.Row,M_HtsC06Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M_HtsC06RowDeleting(Me, New M_HtsC06RowChangeEvent(CType(e.Row,M_HtsC06Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsC06Row(ByVal row As M_HtsC06Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsC06Data = New HtsC06Data()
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
            attribute2.FixedValue = "M_HtsC06DataTable"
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
    Partial Public Class M_HtsC06Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsC06 As M_HtsC06DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsC06 = CType(Me.Table,M_HtsC06DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsC06.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC06.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsC06.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC06.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTodofukenCode() As Object
            Get
                Return Me(Me.tableM_HtsC06.TodofukenCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.TodofukenCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TodofukenCode() As String
            Get
                Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.TodofukenCodeColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC06.TodofukenCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTodofukenName() As Object
            Get
                Return Me(Me.tableM_HtsC06.TodofukenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.TodofukenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TodofukenName() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.TodofukenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'TodofukenName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.TodofukenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChohyoSakuseiAutoHandanKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.ChohyoSakuseiAutoHandanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ChohyoSakuseiAutoHandanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChohyoSakuseiAutoHandanKbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.ChohyoSakuseiAutoHandanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ChohyoSakuseiAutoHandanKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ChohyoSakuseiAutoHandanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChohyoSakuseiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.ChohyoSakuseiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ChohyoSakuseiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChohyoSakuseiKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06.ChohyoSakuseiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ChohyoSakuseiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ChohyoSakuseiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSeiriNumber() As Object
            Get
                Return Me(Me.tableM_HtsC06.SeiriNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.SeiriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SeiriNumber() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.SeiriNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'SeiriNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.SeiriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoNumber() As Object
            Get
                Return Me(Me.tableM_HtsC06.JimushoNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.JimushoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoNumber() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.JimushoNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'JimushoNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.JimushoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinNumber() As Object
            Get
                Return Me(Me.tableM_HtsC06.HojinNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.HojinNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinNumber() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.HojinNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'HojinNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.HojinNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinokuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShinokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShinokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinokuKbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.ShinokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShinokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShinokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuKenzeiName() As Object
            Get
                Return Me(Me.tableM_HtsC06.TeishutsuKenzeiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.TeishutsuKenzeiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuKenzeiName() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.TeishutsuKenzeiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'TeishutsuKenzeiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.TeishutsuKenzeiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuKenzeiNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.TeishutsuKenzeiNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.TeishutsuKenzeiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuKenzeiNameKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06.TeishutsuKenzeiNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'TeishutsuKenzeiNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.TeishutsuKenzeiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEltaxChihoKokyoCode() As Object
            Get
                Return Me(Me.tableM_HtsC06.EltaxChihoKokyoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.EltaxChihoKokyoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property EltaxChihoKokyoCode() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.EltaxChihoKokyoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'EltaxChihoKokyoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.EltaxChihoKokyoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEltaxZeimuJimushoCode() As Object
            Get
                Return Me(Me.tableM_HtsC06.EltaxZeimuJimushoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.EltaxZeimuJimushoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property EltaxZeimuJimushoCode() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.EltaxZeimuJimushoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'EltaxZeimuJimushoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.EltaxZeimuJimushoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitenAddress() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShitenAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShitenAddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenAddress() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.ShitenAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShitenAddress' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShitenAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitenAddressJigyosyoRendo() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShitenAddressJigyosyoRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShitenAddressJigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenAddressJigyosyoRendo() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.ShitenAddressJigyosyoRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShitenAddressJigyosyoRendo' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShitenAddressJigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitenAddressKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShitenAddressKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShitenAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenAddressKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06.ShitenAddressKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShitenAddressKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShitenAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHontenAddress() As Object
            Get
                Return Me(Me.tableM_HtsC06.HontenAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.HontenAddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HontenAddress() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.HontenAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'HontenAddress' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.HontenAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHontenAddressJigyosyoRendo() As Object
            Get
                Return Me(Me.tableM_HtsC06.HontenAddressJigyosyoRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.HontenAddressJigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
