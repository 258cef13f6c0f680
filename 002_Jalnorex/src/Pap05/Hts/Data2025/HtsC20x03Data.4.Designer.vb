Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC20x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC20x03Row
        Inherits Global.System.Data.DataRow
        
        Public Property NozeichiTelBango() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.NozeichiTelBangoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NozeichiTelBango' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NozeichiTelBangoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NozeichiTelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTelKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20x03.NozeichiTelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NozeichiTelKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelShigaiRendo() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NozeichiTelShigaiRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NozeichiTelShigaiRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTelShigaiRendo() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.NozeichiTelShigaiRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NozeichiTelShigaiRendo' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NozeichiTelShigaiRendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelShinaiRendo() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NozeichiTelShinaiRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NozeichiTelShinaiRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTelShinaiRendo() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.NozeichiTelShinaiRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NozeichiTelShinaiRendo' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NozeichiTelShinaiRendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelBangoRendo() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NozeichiTelBangoRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NozeichiTelBangoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTelBangoRendo() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.NozeichiTelBangoRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NozeichiTelBangoRendo' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NozeichiTelBangoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinName() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.HojinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.HojinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.HojinNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'HojinName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.HojinNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.HojinNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.HojinNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20x03.HojinNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'HojinNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.HojinNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinFurigana() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.HojinFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.HojinFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinFurigana() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.HojinFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'HojinFurigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.HojinFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinFuriganaKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.HojinFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.HojinFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinFuriganaKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20x03.HojinFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'HojinFuriganaKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.HojinFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaFurigana() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.DaihyoshaFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaFurigana() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.DaihyoshaFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'DaihyoshaFurigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaFuriganaKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.DaihyoshaFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaFuriganaKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20x03.DaihyoshaFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'DaihyoshaFuriganaKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaName() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.DaihyoshaNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.DaihyoshaNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'DaihyoshaName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.DaihyoshaNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20x03.DaihyoshaNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'DaihyoshaNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiriSekininshaName() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.KeiriSekininshaNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.KeiriSekininshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeiriSekininshaName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.KeiriSekininshaNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'KeiriSekininshaName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.KeiriSekininshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiriSekininshaNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.KeiriSekininshaNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.KeiriSekininshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeiriSekininshaNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20x03.KeiriSekininshaNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'KeiriSekininshaNameKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.KeiriSekininshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiriSekininshaFurigana() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.KeiriSekininshaFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.KeiriSekininshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeiriSekininshaFurigana() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.KeiriSekininshaFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'KeiriSekininshaFurigana' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.KeiriSekininshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiriSekininshaFuriganaKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.KeiriSekininshaFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.KeiriSekininshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeiriSekininshaFuriganaKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20x03.KeiriSekininshaFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'KeiriSekininshaFuriganaKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.KeiriSekininshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShumoku() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.JigyoShumokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JigyoShumokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShumoku() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.JigyoShumokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'JigyoShumoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JigyoShumokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShumokuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.JigyoShumokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JigyoShumokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShumokuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20x03.JigyoShumokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'JigyoShumokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JigyoShumokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenHojinWarigaku() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ZennenHojinWarigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.ZennenHojinWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenHojinWarigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20x03.ZennenHojinWarigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'ZennenHojinWarigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.ZennenHojinWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenTsukisu() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ZenTsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.ZenTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenTsukisu() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.ZenTsukisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'ZenTsukisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.ZenTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoteiShinkokuZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.YoteiShinkokuZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.YoteiShinkokuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YoteiShinkokuZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20x03.YoteiShinkokuZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'YoteiShinkokuZeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.YoteiShinkokuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoteiShinkokuZeigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.YoteiShinkokuZeigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.YoteiShinkokuZeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YoteiShinkokuZeigakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20x03.YoteiShinkokuZeigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'YoteiShinkokuZeigakuKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.YoteiShinkokuZeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShuseiShinkokuHojinzeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ShuseiShinkokuHojinzeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.ShuseiShinkokuHojinzeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
