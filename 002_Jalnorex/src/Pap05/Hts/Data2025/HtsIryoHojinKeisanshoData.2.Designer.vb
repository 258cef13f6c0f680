Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsIryoHojinKeisanshoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsIryoHojinKeisanshoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsIryoHojinKeisanshoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsIryoHojinKeisanshoData = New HtsIryoHojinKeisanshoData()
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
            attribute2.FixedValue = "M_HtsIryoHojinKeisanshoDataTable"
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
    Partial Public Class M_HtsIryoHojinKeisanshoRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsIryoHojinKeisansho As M_HtsIryoHojinKeisanshoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsIryoHojinKeisansho = CType(Me.Table,M_HtsIryoHojinKeisanshoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsIryoHojinKeisansho.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsIryoHojinKeisansho.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoYoshikiKbn() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.JigyoYoshikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.JigyoYoshikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoYoshikiKbn() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsIryoHojinKeisansho.JigyoYoshikiKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.JigyoYoshikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSoShotokuKingaku() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SoShotokuKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SoShotokuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SoShotokuKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SoShotokuKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'SoShotokuKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SoShotokuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIryohokengyoShokuKingaku() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.IryohokengyoShokuKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.IryohokengyoShokuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IryohokengyoShokuKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.IryohokengyoShokuKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'IryohokengyoShokuKingaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.IryohokengyoShokuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaShotokuKingaku() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaShotokuKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaShotokuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaShotokuKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaShotokuKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'SonotaShotokuKingaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaShotokuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTochiJoto() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.TochiJotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.TochiJotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TochiJoto() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.TochiJotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'TochiJoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.TochiJotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaihokenIryoShunyu() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaihokenIryoShunyuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaihokenIryoShunyuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaihokenIryoShunyu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaihokenIryoShunyuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaihokenIryoShunyu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaihokenIryoShunyuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIryohokengyoSoShunyu() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.IryohokengyoSoShunyuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.IryohokengyoSoShunyuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IryohokengyoSoShunyu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.IryohokengyoSoShunyuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'IryohokengyoSoShunyu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.IryohokengyoSoShunyuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaihokenShotokuKingaku() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaihokenShotokuKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaihokenShotokuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaihokenShotokuKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaihokenShotokuKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaihokenShotokuKingaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaihokenShotokuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaihokenShotokuKingakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaihokenShotokuKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaihokenShotokuKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaihokenShotokuKingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaihokenShotokuKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaihokenShotokuKingakuKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaihokenShotokuKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiShotokuKingaku() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.TokiShotokuKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.TokiShotokuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiShotokuKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.TokiShotokuKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'TokiShotokuKingaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.TokiShotokuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKurikoshikessonTokiKojogaku() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.KurikoshikessonTokiKojogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.KurikoshikessonTokiKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KurikoshikessonTokiKojogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.KurikoshikessonTokiKojogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'KurikoshikessonTokiKojogaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.KurikoshikessonTokiKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKurikoshikessonTokiKojogakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.KurikoshikessonTokiKojogakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.KurikoshikessonTokiKojogakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KurikoshikessonTokiKojogakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsIryoHojinKeisansho.KurikoshikessonTokiKojogakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'KurikoshikessonTokiKojogakuKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.KurikoshikessonTokiKojogakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeihyojunShotokukingaku() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.KazeihyojunShotokukingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.KazeihyojunShotokukingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeihyojunShotokukingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.KazeihyojunShotokukingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'KazeihyojunShotokukingaku' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.KazeihyojunShotokukingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenKenkoHoken() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKenkoHokenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKenkoHokenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenKenkoHoken() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKenkoHokenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenKenkoHoken' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKenkoHokenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenKokuminKenkoHoken() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKokuminKenkoHokenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKokuminKenkoHokenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenKokuminKenkoHoken() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKokuminKenkoHokenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenKokuminKenkoHoken' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKokuminKenkoHokenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenKoreishaIryoKakuho() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKoreishaIryoKakuhoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKoreishaIryoKakuhoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenKoreishaIryoKakuho() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKoreishaIryoKakuhoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenKoreishaIryoKakuho' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKoreishaIryoKakuhoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenSeninHoken() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenSeninHokenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenSeninHokenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenSeninHoken() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenSeninHokenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenSeninHoken' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenSeninHokenColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
