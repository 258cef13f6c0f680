Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsYoteiDofukenData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsYoteiDofukenRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHontenAddressKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.HontenAddressKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.HontenAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HontenAddressKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.HontenAddressKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'HontenAddressKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.HontenAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelShigai() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NozeichiTelShigaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NozeichiTelShigaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTelShigai() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.NozeichiTelShigaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NozeichiTelShigai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NozeichiTelShigaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelShinai() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NozeichiTelShinaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NozeichiTelShinaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTelShinai() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.NozeichiTelShinaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NozeichiTelShinai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NozeichiTelShinaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelBango() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NozeichiTelBangoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NozeichiTelBangoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTelBango() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.NozeichiTelBangoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NozeichiTelBango' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NozeichiTelBangoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NozeichiTelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTelKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.NozeichiTelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NozeichiTelKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelShigaiRendo() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NozeichiTelShigaiRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NozeichiTelShigaiRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTelShigaiRendo() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.NozeichiTelShigaiRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NozeichiTelShigaiRendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NozeichiTelShigaiRendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelShinaiRendo() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NozeichiTelShinaiRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NozeichiTelShinaiRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTelShinaiRendo() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.NozeichiTelShinaiRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NozeichiTelShinaiRendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NozeichiTelShinaiRendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelBangoRendo() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NozeichiTelBangoRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NozeichiTelBangoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTelBangoRendo() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.NozeichiTelBangoRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NozeichiTelBangoRendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NozeichiTelBangoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinName() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.HojinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.HojinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.HojinNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'HojinName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.HojinNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.HojinNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.HojinNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.HojinNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'HojinNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.HojinNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinFurigana() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.HojinFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.HojinFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinFurigana() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.HojinFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'HojinFurigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.HojinFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinFuriganaKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.HojinFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.HojinFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinFuriganaKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.HojinFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'HojinFuriganaKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.HojinFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaName() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.DaihyoshaNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.DaihyoshaNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'DaihyoshaName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.DaihyoshaNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.DaihyoshaNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'DaihyoshaNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaFurigana() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.DaihyoshaFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaFurigana() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.DaihyoshaFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'DaihyoshaFurigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaFuriganaKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.DaihyoshaFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaFuriganaKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.DaihyoshaFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'DaihyoshaFuriganaKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiriSekininshaName() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.KeiriSekininshaNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.KeiriSekininshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeiriSekininshaName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.KeiriSekininshaNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'KeiriSekininshaName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.KeiriSekininshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiriSekininshaNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.KeiriSekininshaNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.KeiriSekininshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeiriSekininshaNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.KeiriSekininshaNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'KeiriSekininshaNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.KeiriSekininshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiriSekininshaFurigana() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.KeiriSekininshaFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.KeiriSekininshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeiriSekininshaFurigana() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.KeiriSekininshaFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'KeiriSekininshaFurigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.KeiriSekininshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiriSekininshaFuriganaKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.KeiriSekininshaFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.KeiriSekininshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeiriSekininshaFuriganaKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.KeiriSekininshaFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'KeiriSekininshaFuriganaKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.KeiriSekininshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShumoku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.JigyoShumokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.JigyoShumokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShumoku() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.JigyoShumokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'JigyoShumoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.JigyoShumokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShumokuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.JigyoShumokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.JigyoShumokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShumokuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.JigyoShumokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'JigyoShumokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.JigyoShumokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.JigyoZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.JigyoZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
