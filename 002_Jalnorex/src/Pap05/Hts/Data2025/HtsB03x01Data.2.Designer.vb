Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB03x01Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB03x01DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB03x01Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB03x01RowChanging As M_HtsB03x01RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB03x01RowDeleting As M_HtsB03x01RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB03x01RowDeleted As M_HtsB03x01RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB03x01RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB03x01RowChanging(Me, New M_HtsB03x01RowChangeEvent(CType(e.Row,M_HtsB03x01Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB03x01RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB03x01RowDeleted(Me, New M_HtsB03x01RowChangeEvent(CType(e.Row,M_HtsB03x01Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB03x01RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB03x01RowDeleting(Me, New M_HtsB03x01RowChangeEvent(CType(e.Row,M_HtsB03x01Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB03x01Row(ByVal row As M_HtsB03x01Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB03x01Data = New HtsB03x01Data()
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
            attribute2.FixedValue = "M_HtsB03x01DataTable"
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
    Partial Public Class M_HtsB03x01Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB03x01 As M_HtsB03x01DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB03x01 = CType(Me.Table,M_HtsB03x01DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Null置き換え(JimushoID)
        '''</summary>
        Public Property JimushoID() As String
            Get
                Return Framework.Library.NullReplace.NStr(Me.NJimushoID)
            End Get
            Set
                Me.NJimushoID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Null置き換え(NaibuID)
        '''</summary>
        Public Property NaibuID() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me.NNaibuID)
            End Get
            Set
                Me.NNaibuID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiRyuhoShotokuKin() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TokiRyuhoShotokuKinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TokiRyuhoShotokuKinColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Null置き換え(TokiRyuhoShotokuKin)
        '''</summary>
        Public Property TokiRyuhoShotokuKin() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NTokiRyuhoShotokuKin)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TokiRyuhoShotokuKin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NTokiRyuhoShotokuKin = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiRyuhoShotokuKinKbn() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TokiRyuhoShotokuKinKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TokiRyuhoShotokuKinKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Null置き換え(TokiRyuhoShotokuKinKbn)
        '''</summary>
        Public Property TokiRyuhoShotokuKinKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me.NTokiRyuhoShotokuKinKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TokiRyuhoShotokuKinKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NTokiRyuhoShotokuKinKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiRyuhoShotokuKinUchi() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TokiRyuhoShotokuKinUchiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TokiRyuhoShotokuKinUchiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Null置き換え(TokiRyuhoShotokuKinUchi)
        '''</summary>
        Public Property TokiRyuhoShotokuKinUchi() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NTokiRyuhoShotokuKinUchi)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TokiRyuhoShotokuKinUchi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NTokiRyuhoShotokuKinUchi = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiRyuhoZenkiHaito() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TokiRyuhoZenkiHaitoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TokiRyuhoZenkiHaitoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Null置き換え(TokiRyuhoZenkiHaito)
        '''</summary>
        Public Property TokiRyuhoZenkiHaito() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NTokiRyuhoZenkiHaito)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TokiRyuhoZenkiHaito' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NTokiRyuhoZenkiHaito = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiRyuhoTokiHaito() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TokiRyuhoTokiHaitoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TokiRyuhoTokiHaitoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Null置き換え(TokiRyuhoTokiHaito)
        '''</summary>
        Public Property TokiRyuhoTokiHaito() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NTokiRyuhoTokiHaito)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TokiRyuhoTokiHaito' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NTokiRyuhoTokiHaito = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TokiHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TokiHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Null置き換え(TokiHojinZei)
        '''</summary>
        Public Property TokiHojinZei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NTokiHojinZei)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TokiHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NTokiHojinZei = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiHojinZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TokiHojinZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TokiHojinZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Null置き換え(TokiHojinZeiKbn)
        '''</summary>
        Public Property TokiHojinZeiKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me.NTokiHojinZeiKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TokiHojinZeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NTokiHojinZeiKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiHojinZeiSoto() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TokiHojinZeiSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TokiHojinZeiSotoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Null置き換え(TokiHojinZeiSoto)
        '''</summary>
        Public Property TokiHojinZeiSoto() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NTokiHojinZeiSoto)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TokiHojinZeiSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NTokiHojinZeiSoto = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiBasicHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TokiBasicHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TokiBasicHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Null置き換え(TokiBasicHojinZei)
        '''</summary>
        Public Property TokiBasicHojinZei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NTokiBasicHojinZei)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TokiBasicHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NTokiBasicHojinZei = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiBasicHojinZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TokiBasicHojinZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TokiBasicHojinZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Null置き換え(TokiBasicHojinZeiKbn)
        '''</summary>
        Public Property TokiBasicHojinZeiKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me.NTokiBasicHojinZeiKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TokiBasicHojinZeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NTokiBasicHojinZeiKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiBasicHojinZeiSoto() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TokiBasicHojinZeiSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TokiBasicHojinZeiSotoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Null置き換え(TokiBasicHojinZeiSoto)
        '''</summary>
        Public Property TokiBasicHojinZeiSoto() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NTokiBasicHojinZeiSoto)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TokiBasicHojinZeiSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NTokiBasicHojinZeiSoto = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoKigyoTokiBasicHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ChushoKigyoTokiBasicHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ChushoKigyoTokiBasicHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Null置き換え(ChushoKigyoTokiBasicHojinZei)
        '''</summary>
        Public Property ChushoKigyoTokiBasicHojinZei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NChushoKigyoTokiBasicHojinZei)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ChushoKigyoTokiBasicHojinZei' の値は DBNull" &  _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me.NChushoKigyoTokiBasicHojinZei = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoKigyoTokiBasicHojinZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ChushoKigyoTokiBasicHojinZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ChushoKigyoTokiBasicHojinZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Null置き換え(ChushoKigyoTokiBasicHojinZeiKbn)
        '''</summary>
        Public Property ChushoKigyoTokiBasicHojinZeiKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me.NChushoKigyoTokiBasicHojinZeiKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ChushoKigyoTokiBasicHojinZeiKbn' の値は DBNu" &  _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me.NChushoKigyoTokiBasicHojinZeiKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoKigyoTokiBasicHojinZeiSoto() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ChushoKigyoTokiBasicHojinZeiSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ChushoKigyoTokiBasicHojinZeiSotoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Null置き換え(ChushoKigyoTokiBasicHojinZeiSoto)
        '''</summary>
        Public Property ChushoKigyoTokiBasicHojinZeiSoto() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NChushoKigyoTokiBasicHojinZeiSoto)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ChushoKigyoTokiBasicHojinZeiSoto' の値は DB" &  _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me.NChushoKigyoTokiBasicHojinZeiSoto = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiJuminZeiRate() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TokiJuminZeiRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TokiJuminZeiRateColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Null置き換え(TokiJuminZeiRate)
        '''</summary>
        Public Property TokiJuminZeiRate() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NTokiJuminZeiRate)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TokiJuminZeiRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NTokiJuminZeiRate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiJuminZei() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TokiJuminZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TokiJuminZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Null置き換え(TokiJuminZei)
        '''</summary>
        Public Property TokiJuminZei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NTokiJuminZei)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TokiJuminZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NTokiJuminZei = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
