Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB01Data
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class M_HtsB01DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB01Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As HtsB01Data = New HtsB01Data
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M_HtsB01DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class M_HtsB01Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB01 As M_HtsB01DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB01 = CType(Me.Table,M_HtsB01DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB01.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB01.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB01.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB01.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB01.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB01.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB01.ShotokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.ShotokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ShotokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsB01.HojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.HojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.HojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'HojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.HojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinZeiSpecialKojo() As Object
            Get
                Return Me(Me.tableM_HtsB01.HojinZeiSpecialKojoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.HojinZeiSpecialKojoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinZeiSpecialKojo() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.HojinZeiSpecialKojoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'HojinZeiSpecialKojo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.HojinZeiSpecialKojoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinZeiSpecialKojoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB01.HojinZeiSpecialKojoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.HojinZeiSpecialKojoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinZeiSpecialKojoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB01.HojinZeiSpecialKojoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'HojinZeiSpecialKojoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.HojinZeiSpecialKojoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiTochiRiekiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB01.KazeiTochiRiekiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.KazeiTochiRiekiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiTochiRiekiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.KazeiTochiRiekiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'KazeiTochiRiekiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.KazeiTochiRiekiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiTochiRiekiZei() As Object
            Get
                Return Me(Me.tableM_HtsB01.KazeiTochiRiekiZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.KazeiTochiRiekiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiTochiRiekiZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.KazeiTochiRiekiZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'KazeiTochiRiekiZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.KazeiTochiRiekiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiRyuhoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB01.KazeiRyuhoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.KazeiRyuhoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiRyuhoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.KazeiRyuhoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'KazeiRyuhoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.KazeiRyuhoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiRyuhoZei() As Object
            Get
                Return Me(Me.tableM_HtsB01.KazeiRyuhoZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.KazeiRyuhoZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiRyuhoZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.KazeiRyuhoZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'KazeiRyuhoZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.KazeiRyuhoZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinZeiTotalSoto() As Object
            Get
                Return Me(Me.tableM_HtsB01.HojinZeiTotalSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.HojinZeiTotalSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinZeiTotalSoto() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.HojinZeiTotalSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'HojinZeiTotalSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.HojinZeiTotalSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinZeiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB01.HojinZeiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.HojinZeiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinZeiTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.HojinZeiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'HojinZeiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.HojinZeiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignShotokuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB01.ForeignShotokuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ForeignShotokuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignShotokuKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.ForeignShotokuKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ForeignShotokuKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ForeignShotokuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasoKeiriKojoZei() As Object
            Get
                Return Me(Me.tableM_HtsB01.KasoKeiriKojoZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.KasoKeiriKojoZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasoKeiriKojoZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.KasoKeiriKojoZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'KasoKeiriKojoZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.KasoKeiriKojoZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoZei() As Object
            Get
                Return Me(Me.tableM_HtsB01.KojoZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.KojoZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.KojoZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'KojoZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.KojoZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiShotokuZei() As Object
            Get
                Return Me(Me.tableM_HtsB01.SashihikiShotokuZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.SashihikiShotokuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiShotokuZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.SashihikiShotokuZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'SashihikiShotokuZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.SashihikiShotokuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChukanHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsB01.ChukanHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChukanHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChukanHojinZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.ChukanHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChukanHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ChukanHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsB01.KakuteiHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.KakuteiHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiHojinZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.KakuteiHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'KakuteiHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.KakuteiHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuZei() As Object
            Get
                Return Me(Me.tableM_HtsB01.ShotokuZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ShotokuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.ShotokuZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ShotokuZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ShotokuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignZei() As Object
            Get
                Return Me(Me.tableM_HtsB01.ForeignZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.ForeignZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ForeignZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB01.ForeignZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ForeignZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignZeiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB01.ForeignZeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ForeignZeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ForeignZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
