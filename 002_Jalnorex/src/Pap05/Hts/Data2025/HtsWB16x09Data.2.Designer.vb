Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB16x09Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB16x09DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsWB16x09Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsWB16x09Data = New HtsWB16x09Data()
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
            attribute2.FixedValue = "M_HtsWB16x09DataTable"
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
    Partial Public Class M_HtsWB16x09Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsWB16x09 As M_HtsWB16x09DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsWB16x09 = CType(Me.Table,M_HtsWB16x09DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB16x09.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsWB16x09.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPageNumber() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.PageNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.PageNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property PageNumber() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsWB16x09.PageNumberColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.PageNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo17_From() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.No17_FromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.No17_FromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No17_From() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsWB16x09.No17_FromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'No17_From' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.No17_FromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo17_To() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.No17_ToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.No17_ToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No17_To() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsWB16x09.No17_ToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'No17_To' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.No17_ToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo25_Tsukisu() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.No25_TsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.No25_TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No25_Tsukisu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.No25_TsukisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'No25_Tsukisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.No25_TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No01_Jyo() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No01_JyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No01_JyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No01_Jyo() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M1_No01_JyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No01_Jyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No01_JyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No01_Kou() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No01_KouColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No01_KouColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No01_Kou() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M1_No01_KouColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No01_Kou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No01_KouColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No01_Gou() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No01_GouColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No01_GouColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No01_Gou() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M1_No01_GouColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No01_Gou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No01_GouColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No02() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No02Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No02Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No02() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M1_No02Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No02Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No03() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No03Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No03Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No03() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M1_No03Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No03Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No04() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No04Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No04Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No04() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M1_No04Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No04Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No05() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No05Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No05Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No05() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsWB16x09.M1_No05Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No05Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No06() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No06Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No06Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No06() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M1_No06Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No06Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No07() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No07Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No07Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No07() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M1_No07Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No07Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No08() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No08Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No08Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No08() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M1_No08Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No08Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No09_U_Moji() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No09_U_MojiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No09_U_MojiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No09_U_Moji() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M1_No09_U_MojiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No09_U_Moji' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No09_U_MojiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No09_U() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No09_UColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No09_UColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No09_U() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M1_No09_UColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No09_U' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No09_UColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No09() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No09Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No09Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No09() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M1_No09Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No09Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No10() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No10() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M1_No10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No11() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M1_No11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No12() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No12() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M1_No12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No12Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
