Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06Sono2Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06Sono2Row
        Inherits Global.System.Data.DataRow
        
        Public Property HontenAddress() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.HontenAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'HontenAddress' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.HontenAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHontenAddressJigyosyoRendo() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.HontenAddressJigyosyoRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.HontenAddressJigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HontenAddressJigyosyoRendo() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.HontenAddressJigyosyoRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'HontenAddressJigyosyoRendo' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.HontenAddressJigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHontenAddressKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.HontenAddressKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.HontenAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''本店所在地区分 
        '''</summary>
        Public Property HontenAddressKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.HontenAddressKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'HontenAddressKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.HontenAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTelShigai() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.TelShigaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TelShigaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TelShigai() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.TelShigaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'TelShigai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TelShigaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTelShinai() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.TelShinaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TelShinaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TelShinai() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.TelShinaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'TelShinai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TelShinaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTelBango() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.TelBangoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TelBangoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TelBango() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.TelBangoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'TelBango' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TelBangoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTelKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.TelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''電話区分 
        '''</summary>
        Public Property TelKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.TelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'TelKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTelShigaiRendo() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.TelShigaiRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TelShigaiRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TelShigaiRendo() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.TelShigaiRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'TelShigaiRendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TelShigaiRendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTelShinaiRendo() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.TelShinaiRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TelShinaiRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TelShinaiRendo() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.TelShinaiRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'TelShinaiRendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TelShinaiRendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTelBangoRendo() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.TelBangoRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TelBangoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TelBangoRendo() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.TelBangoRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'TelBangoRendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TelBangoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinName() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.HojinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.HojinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.HojinNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'HojinName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.HojinNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.HojinNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.HojinNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人名区分 
        '''</summary>
        Public Property HojinNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.HojinNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'HojinNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.HojinNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinFurigana() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.HojinFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.HojinFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinFurigana() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.HojinFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'HojinFurigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.HojinFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinFuriganaKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.HojinFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.HojinFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人フリガナ区分 
        '''</summary>
        Public Property HojinFuriganaKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.HojinFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'HojinFuriganaKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.HojinFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaName() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.DaihyoshaNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.DaihyoshaNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'DaihyoshaName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.DaihyoshaNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''代表者名区分 
        '''</summary>
        Public Property DaihyoshaNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.DaihyoshaNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'DaihyoshaNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaFurigana() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.DaihyoshaFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaFurigana() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.DaihyoshaFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'DaihyoshaFurigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaFuriganaKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.DaihyoshaFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''代表者フリガナ区分 
        '''</summary>
        Public Property DaihyoshaFuriganaKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.DaihyoshaFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'DaihyoshaFuriganaKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiriSekininshaName() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KeiriSekininshaNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KeiriSekininshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeiriSekininshaName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.KeiriSekininshaNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KeiriSekininshaName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KeiriSekininshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiriSekininshaNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KeiriSekininshaNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KeiriSekininshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''経理責任者氏名区分 
        '''</summary>
        Public Property KeiriSekininshaNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.KeiriSekininshaNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KeiriSekininshaNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KeiriSekininshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiriSekininshaFurigana() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KeiriSekininshaFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KeiriSekininshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeiriSekininshaFurigana() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.KeiriSekininshaFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KeiriSekininshaFurigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KeiriSekininshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiriSekininshaFuriganaKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KeiriSekininshaFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KeiriSekininshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''経理責任者フリガナ区分 
        '''</summary>
        Public Property KeiriSekininshaFuriganaKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.KeiriSekininshaFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KeiriSekininshaFuriganaKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KeiriSekininshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShumoku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.JigyoShumokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.JigyoShumokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShumoku() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.JigyoShumokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'JigyoShumoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.JigyoShumokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShumokuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.JigyoShumokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.JigyoShumokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
