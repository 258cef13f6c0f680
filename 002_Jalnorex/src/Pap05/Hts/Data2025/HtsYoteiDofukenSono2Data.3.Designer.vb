Namespace Pap05.Hts.Data2025
Partial Public Class HtsYoteiDofukenSono2Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsYoteiDofukenSono2Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsYoteiDofukenSono2 As M_HtsYoteiDofukenSono2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelShinai() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelShinaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelShinaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTelShinai() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelShinaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'NozeichiTelShinai' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelShinaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelBango() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelBangoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelBangoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTelBango() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelBangoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'NozeichiTelBango' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelBangoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTelKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'NozeichiTelKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelShigaiRendo() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelShigaiRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelShigaiRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTelShigaiRendo() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelShigaiRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'NozeichiTelShigaiRendo' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelShigaiRendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelShinaiRendo() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelShinaiRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelShinaiRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTelShinaiRendo() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelShinaiRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'NozeichiTelShinaiRendo' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelShinaiRendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelBangoRendo() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelBangoRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelBangoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTelBangoRendo() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelBangoRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'NozeichiTelBangoRendo' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelBangoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinName() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.HojinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.HojinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.HojinNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'HojinName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.HojinNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.HojinNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.HojinNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2.HojinNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'HojinNameKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.HojinNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinFurigana() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.HojinFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.HojinFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinFurigana() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.HojinFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'HojinFurigana' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.HojinFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinFuriganaKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.HojinFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.HojinFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinFuriganaKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2.HojinFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'HojinFuriganaKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.HojinFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaName() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.DaihyoshaNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.DaihyoshaNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'DaihyoshaName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.DaihyoshaNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2.DaihyoshaNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'DaihyoshaNameKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaFurigana() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.DaihyoshaFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaFurigana() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.DaihyoshaFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'DaihyoshaFurigana' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaFuriganaKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.DaihyoshaFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaFuriganaKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2.DaihyoshaFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'DaihyoshaFuriganaKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiriSekininshaName() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.KeiriSekininshaNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.KeiriSekininshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeiriSekininshaName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.KeiriSekininshaNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'KeiriSekininshaName' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.KeiriSekininshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiriSekininshaNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.KeiriSekininshaNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.KeiriSekininshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeiriSekininshaNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2.KeiriSekininshaNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'KeiriSekininshaNameKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.KeiriSekininshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiriSekininshaFurigana() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.KeiriSekininshaFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.KeiriSekininshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeiriSekininshaFurigana() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.KeiriSekininshaFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'KeiriSekininshaFurigana' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.KeiriSekininshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiriSekininshaFuriganaKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.KeiriSekininshaFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.KeiriSekininshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeiriSekininshaFuriganaKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2.KeiriSekininshaFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'KeiriSekininshaFuriganaKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.KeiriSekininshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShumoku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.JigyoShumokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.JigyoShumokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShumoku() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.JigyoShumokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'JigyoShumoku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.JigyoShumokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShumokuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.JigyoShumokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.JigyoShumokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShumokuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2.JigyoShumokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'JigyoShumokuKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.JigyoShumokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTominzeiZennenHojinwari() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiZennenHojinwariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiZennenHojinwariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TominzeiZennenHojinwari() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiZennenHojinwariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'TominzeiZennenHojinwari' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiZennenHojinwariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTominzeiYoteiShinkoku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiYoteiShinkokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiYoteiShinkokuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
