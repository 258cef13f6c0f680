Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsChihoBasicInfoData
    Inherits Global.System.Data.DataSet
	
    Partial Public Class M_HtsChihoBasicInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsChihoBasicInfoRow)
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsChihoBasicInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsChihoBasicInfoRowChanged(Me, New M_HtsChihoBasicInfoRowChangeEvent(CType(e.Row,M_HtsChihoBasicInfoRow), e.Action))
            End If
        End Sub
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsChihoBasicInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsChihoBasicInfoRowChanging(Me, New M_HtsChihoBasicInfoRowChangeEvent(CType(e.Row,M_HtsChihoBasicInfoRow), e.Action))
            End If
        End Sub
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsChihoBasicInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsChihoBasicInfoRowDeleted(Me, New M_HtsChihoBasicInfoRowChangeEvent(CType(e.Row,M_HtsChihoBasicInfoRow), e.Action))
            End If
        End Sub
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsChihoBasicInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsChihoBasicInfoRowDeleting(Me, New M_HtsChihoBasicInfoRowChangeEvent(CType(e.Row,M_HtsChihoBasicInfoRow), e.Action))
            End If
        End Sub
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsChihoBasicInfoRow(ByVal row As M_HtsChihoBasicInfoRow)
            Me.Rows.Remove(row)
        End Sub
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsChihoBasicInfoData = New HtsChihoBasicInfoData()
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
            attribute2.FixedValue = "M_HtsChihoBasicInfoDataTable"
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
    Partial Public Class M_HtsChihoBasicInfoRow
        Inherits Global.System.Data.DataRow
		
        Private tableM_HtsChihoBasicInfo As M_HtsChihoBasicInfoDataTable
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsChihoBasicInfo = CType(Me.Table,M_HtsChihoBasicInfoDataTable)
        End Sub
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
		
        Public Property JimushoID() As String
            Get
                Return CType(NullReplace.NStr(Me(Me.tableM_HtsChihoBasicInfo.JimushoIDColumn.ColumnName)),String)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
		
        Public Property NaibuID() As Integer
            Get
                Return CType(NullReplace.NInt(Me(Me.tableM_HtsChihoBasicInfo.NaibuIDColumn.ColumnName)),Integer)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKimatsuShihonto() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.KimatsuShihontoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KimatsuShihontoColumn.ColumnName) = value
            End Set
        End Property
		
        Public Property KimatsuShihonto() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.KimatsuShihontoColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'KimatsuShihonto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KimatsuShihontoColumn.ColumnName) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKimatsuShihontoKbn() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.KimatsuShihontoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KimatsuShihontoKbnColumn.ColumnName) = value
            End Set
        End Property
		
        Public Property KimatsuShihontoKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_HtsChihoBasicInfo.KimatsuShihontoKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'KimatsuShihontoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KimatsuShihontoKbnColumn.ColumnName) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.ShotokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
		
        Public Property ShotokuGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.ShotokuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'ShotokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.ShotokuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShotokuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
		
        Public Property ShotokuGakuKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_HtsChihoBasicInfo.ShotokuGakuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'ShotokuGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShotokuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuKasanShotokuZei() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.ShotokuKasanShotokuZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShotokuKasanShotokuZeiColumn.ColumnName) = value
            End Set
        End Property
		
        Public Property ShotokuKasanShotokuZei() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.ShotokuKasanShotokuZeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'ShotokuKasanShotokuZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShotokuKasanShotokuZeiColumn.ColumnName) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuToshiKuriireGaku() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.ShotokuToshiKuriireGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShotokuToshiKuriireGakuColumn.ColumnName) = value
            End Set
        End Property
		
        Public Property ShotokuToshiKuriireGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.ShotokuToshiKuriireGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'ShotokuToshiKuriireGaku' の値は DBNull " &
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShotokuToshiKuriireGakuColumn.ColumnName) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuToshiModoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.ShotokuToshiModoshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShotokuToshiModoshiGakuColumn.ColumnName) = value
            End Set
        End Property
		
        Public Property ShotokuToshiModoshiGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.ShotokuToshiModoshiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'ShotokuToshiModoshiGaku' の値は DBNull " &
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShotokuToshiModoshiGakuColumn.ColumnName) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuGaikokuHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.ShotokuGaikokuHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShotokuGaikokuHojinZeiColumn.ColumnName) = value
            End Set
        End Property
		
        Public Property ShotokuGaikokuHojinZei() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.ShotokuGaikokuHojinZeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'ShotokuGaikokuHojinZei' の値は DBNull で" &
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShotokuGaikokuHojinZeiColumn.ColumnName) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuGaikokuHojinZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.ShotokuGaikokuHojinZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShotokuGaikokuHojinZeiKbnColumn.ColumnName) = value
            End Set
        End Property
		
        Public Property ShotokuGaikokuHojinZeiKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_HtsChihoBasicInfo.ShotokuGaikokuHojinZeiKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'ShotokuGaikokuHojinZeiKbn' の値は DBNu" &
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShotokuGaikokuHojinZeiKbnColumn.ColumnName) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuToukiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.ShotokuToukiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShotokuToukiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
		
        Public Property ShotokuToukiKojoGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.ShotokuToukiKojoGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'ShotokuToukiKojoGaku' の値は DBNull で" &
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShotokuToukiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuToukiKojoGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.ShotokuToukiKojoGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShotokuToukiKojoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
		
        Public Property ShotokuToukiKojoGakuKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_HtsChihoBasicInfo.ShotokuToukiKojoGakuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'ShotokuToukiKojoGakuKbn' の値は DBNul" &
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShotokuToukiKojoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuSashihikiTotal() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.ShotokuSashihikiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShotokuSashihikiTotalColumn.ColumnName) = value
            End Set
        End Property
		
        Public Property ShotokuSashihikiTotal() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.ShotokuSashihikiTotalColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'ShotokuSashihikiTotal' の値は DBNull で" &
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShotokuSashihikiTotalColumn.ColumnName) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiStandardZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardZeigakuColumn.ColumnName) = value
            End Set
        End Property
		
        Public Property KazeiStandardZeigaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardZeigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'KazeiStandardZeigaku' の値は DBNull で" &
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardZeigakuColumn.ColumnName) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiStandardShitohitokuZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardShitohitokuZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardShitohitokuZeigakuColumn.ColumnName) = value
            End Set
        End Property
		
        Public Property KazeiStandardShitohitokuZeigaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardShitohitokuZeigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'KazeiStandardShitohitokuZeigaku' の値は" &
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardShitohitokuZeigakuColumn.ColumnName) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiStandardSpecialKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardSpecialKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardSpecialKojoGakuColumn.ColumnName) = value
            End Set
        End Property
		
    End Class
	
End Class
End Namespace
