Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsYoteiDofukenSono2JiyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsYoteiDofukenSono2JiyoRow
        Inherits Global.System.Data.DataRow
        
        Public Property ZennenMeisaiSashihikiHojinzeigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiSashihikiHojinzeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'ZennenMeisaiSashihikiHojinzeigaku'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiSashihikiHojinzeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ZennenShotokuwariTotal() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShotokuwariTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShotokuwariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ZennenShotokuwariTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShotokuwariTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D1ZennenShotokuwariTotal' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShotokuwariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ZennenShotokuwariShotokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShotokuwariShotokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShotokuwariShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ZennenShotokuwariShotokuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShotokuwariShotokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D1ZennenShotokuwariShotokuGaku' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShotokuwariShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ZennenShotokuwariShotokuZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShotokuwariShotokuZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShotokuwariShotokuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ZennenShotokuwariShotokuZeigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShotokuwariShotokuZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D1ZennenShotokuwariShotokuZeigaku'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShotokuwariShotokuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ZennenFukakachiwariTotal() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenFukakachiwariTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenFukakachiwariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ZennenFukakachiwariTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenFukakachiwariTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D1ZennenFukakachiwariTotal' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenFukakachiwariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ZennenFukakachiwariKazei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenFukakachiwariKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenFukakachiwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ZennenFukakachiwariKazei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenFukakachiwariKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D1ZennenFukakachiwariKazei' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenFukakachiwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ZennenFukakachiwariZeiritsu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenFukakachiwariZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenFukakachiwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ZennenFukakachiwariZeiritsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenFukakachiwariZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D1ZennenFukakachiwariZeiritsu' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenFukakachiwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ZennenFukakachiwariZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenFukakachiwariZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenFukakachiwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ZennenFukakachiwariZeigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenFukakachiwariZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D1ZennenFukakachiwariZeigaku' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenFukakachiwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ZennenFukakachiwariZeigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenFukakachiwariZeigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenFukakachiwariZeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ZennenFukakachiwariZeigakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenFukakachiwariZeigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D1ZennenFukakachiwariZeigakuKbn' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenFukakachiwariZeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ZennenShihonwariTotal() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShihonwariTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShihonwariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ZennenShihonwariTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShihonwariTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D1ZennenShihonwariTotal' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShihonwariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ZennenShihonwariKazei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShihonwariKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShihonwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ZennenShihonwariKazei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShihonwariKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D1ZennenShihonwariKazei' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShihonwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ZennenShihonwariZeiritsu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShihonwariZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShihonwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ZennenShihonwariZeiritsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShihonwariZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D1ZennenShihonwariZeiritsu' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShihonwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ZennenShihonwariZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShihonwariZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShihonwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ZennenShihonwariZeigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShihonwariZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D1ZennenShihonwariZeigaku' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShihonwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ZennenShihonwariZeigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShihonwariZeigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShihonwariZeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ZennenShihonwariZeigakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShihonwariZeigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D1ZennenShihonwariZeigakuKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ZennenShihonwariZeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ZennenShotokuwariTotal() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShotokuwariTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShotokuwariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ZennenShotokuwariTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShotokuwariTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3ZennenShotokuwariTotal' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShotokuwariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ZennenShotokuwariShotokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShotokuwariShotokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShotokuwariShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ZennenShotokuwariShotokuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShotokuwariShotokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3ZennenShotokuwariShotokuGaku' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShotokuwariShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ZennenShotokuwariZeiritsu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShotokuwariZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShotokuwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ZennenShotokuwariZeiritsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShotokuwariZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3ZennenShotokuwariZeiritsu' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShotokuwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ZennenShotokuwariShotokuZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShotokuwariShotokuZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShotokuwariShotokuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ZennenShotokuwariShotokuZeigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShotokuwariShotokuZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3ZennenShotokuwariShotokuZeigaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShotokuwariShotokuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ZennenShotokuwariShotokuZeigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShotokuwariShotokuZeigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShotokuwariShotokuZeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ZennenShotokuwariShotokuZeigakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShotokuwariShotokuZeigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3ZennenShotokuwariShotokuZeigakuKbn'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShotokuwariShotokuZeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ZennenFukakachiwariTotal() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenFukakachiwariTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenFukakachiwariTotalColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
