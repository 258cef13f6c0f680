Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB04Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB04DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB04Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsB04Row() As M_HtsB04Row
            Return CType(Me.NewRow,M_HtsB04Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB04Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB04Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB04RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB04RowChanged(Me, New M_HtsB04RowChangeEvent(CType(e.Row,M_HtsB04Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB04RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB04RowChanging(Me, New M_HtsB04RowChangeEvent(CType(e.Row,M_HtsB04Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB04RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB04RowDeleted(Me, New M_HtsB04RowChangeEvent(CType(e.Row,M_HtsB04Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB04RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB04RowDeleting(Me, New M_HtsB04RowChangeEvent(CType(e.Row,M_HtsB04Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB04Row(ByVal row As M_HtsB04Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB04Data = New HtsB04Data()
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
            attribute2.FixedValue = "M_HtsB04DataTable"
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
    Partial Public Class M_HtsB04Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB04 As M_HtsB04DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB04 = CType(Me.Table,M_HtsB04DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB04.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB04.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB04.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB04.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB04.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB04.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiriekiSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.TokiriekiSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.TokiriekiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiriekiSogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.TokiriekiSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'TokiriekiSogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.TokiriekiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiriekiNozeiJuto() As Object
            Get
                Return Me(Me.tableM_HtsB04.TokiriekiNozeiJutoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.TokiriekiNozeiJutoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiriekiNozeiJuto() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.TokiriekiNozeiJutoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'TokiriekiNozeiJuto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.TokiriekiNozeiJutoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiriekiRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.TokiriekiRyuhoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.TokiriekiRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiriekiRyuho() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.TokiriekiRyuhoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'TokiriekiRyuho' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.TokiriekiRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiriekiShagaiHaito() As Object
            Get
                Return Me(Me.tableM_HtsB04.TokiriekiShagaiHaitoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.TokiriekiShagaiHaitoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiriekiShagaiHaito() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.TokiriekiShagaiHaitoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'TokiriekiShagaiHaito' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.TokiriekiShagaiHaitoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiriekiShagaiOther() As Object
            Get
                Return Me(Me.tableM_HtsB04.TokiriekiShagaiOtherColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.TokiriekiShagaiOtherColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiriekiShagaiOther() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.TokiriekiShagaiOtherColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'TokiriekiShagaiOther' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.TokiriekiShagaiOtherColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonkinSannyuHojinZeiSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.SonkinSannyuHojinZeiSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinSannyuHojinZeiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonkinSannyuHojinZeiSogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.SonkinSannyuHojinZeiSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SonkinSannyuHojinZeiSogaku' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinSannyuHojinZeiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonkinSannyuHojinZeiRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.SonkinSannyuHojinZeiRyuhoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinSannyuHojinZeiRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonkinSannyuHojinZeiRyuho() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.SonkinSannyuHojinZeiRyuhoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SonkinSannyuHojinZeiRyuho' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinSannyuHojinZeiRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonkinSannyuDofukemminZeiSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.SonkinSannyuDofukemminZeiSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinSannyuDofukemminZeiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonkinSannyuDofukemminZeiSogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.SonkinSannyuDofukemminZeiSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SonkinSannyuDofukemminZeiSogaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinSannyuDofukemminZeiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonkinSannyuDofukemminZeiRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.SonkinSannyuDofukemminZeiRyuhoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinSannyuDofukemminZeiRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonkinSannyuDofukemminZeiRyuho() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.SonkinSannyuDofukemminZeiRyuhoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SonkinSannyuDofukemminZeiRyuho' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinSannyuDofukemminZeiRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonkinSannyuNozeiJutoKinSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.SonkinSannyuNozeiJutoKinSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinSannyuNozeiJutoKinSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonkinSannyuNozeiJutoKinSogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.SonkinSannyuNozeiJutoKinSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SonkinSannyuNozeiJutoKinSogaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinSannyuNozeiJutoKinSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonkinSannyuNozeiJutoKinRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.SonkinSannyuNozeiJutoKinRyuhoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinSannyuNozeiJutoKinRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonkinSannyuNozeiJutoKinRyuho() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.SonkinSannyuNozeiJutoKinRyuhoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SonkinSannyuNozeiJutoKinRyuho' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinSannyuNozeiJutoKinRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonkinSannyuFutaizeiSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.SonkinSannyuFutaizeiSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinSannyuFutaizeiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonkinSannyuFutaizeiSogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.SonkinSannyuFutaizeiSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SonkinSannyuFutaizeiSogaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinSannyuFutaizeiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonkinSannyuFutaizeiShagaiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB04.SonkinSannyuFutaizeiShagaiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinSannyuFutaizeiShagaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonkinSannyuFutaizeiShagaiKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB04.SonkinSannyuFutaizeiShagaiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SonkinSannyuFutaizeiShagaiKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinSannyuFutaizeiShagaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonkinSannyuFutaizeiShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.SonkinSannyuFutaizeiShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinSannyuFutaizeiShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonkinSannyuFutaizeiShagaiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.SonkinSannyuFutaizeiShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SonkinSannyuFutaizeiShagaiKingaku' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinSannyuFutaizeiShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShokyakuChokagakuSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.ShokyakuChokagakuSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.ShokyakuChokagakuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShokyakuChokagakuSogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.ShokyakuChokagakuSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'ShokyakuChokagakuSogaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.ShokyakuChokagakuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
