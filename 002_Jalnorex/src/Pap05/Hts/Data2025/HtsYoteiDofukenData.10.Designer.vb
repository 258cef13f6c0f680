Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsYoteiDofukenData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsYoteiDofukenRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenShotoku400To800Kazei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenShotoku400To800KazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotoku400To800KazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenShotoku400To800Kazei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenShotoku400To800KazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenShotoku400To800Kazei' の値は " &  _
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotoku400To800KazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenShotoku400To800ZeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenShotoku400To800ZeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotoku400To800ZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenShotoku400To800ZeiRitsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenShotoku400To800ZeiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenShotoku400To800ZeiRitsu' の値は " &  _
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotoku400To800ZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenShotoku400To800Zeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenShotoku400To800ZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotoku400To800ZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenShotoku400To800Zeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenShotoku400To800ZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenShotoku400To800Zeigaku' の値は " &  _
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotoku400To800ZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenShotokuOver400Kazei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuOver400KazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuOver400KazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenShotokuOver400Kazei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuOver400KazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenShotokuOver400Kazei' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuOver400KazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenShotokuOver400ZeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuOver400ZeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuOver400ZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenShotokuOver400ZeiRitsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuOver400ZeiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenShotokuOver400ZeiRitsu' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuOver400ZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenShotokuOver400Zeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuOver400ZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuOver400ZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenShotokuOver400Zeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuOver400ZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenShotokuOver400Zeigaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuOver400ZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenShotokuTotalazei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuTotalazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuTotalazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenShotokuTotalazei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuTotalazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenShotokuTotalazei' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuTotalazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenShotokuTotalZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuTotalZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuTotalZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenShotokuTotalZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuTotalZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenShotokuTotalZeigaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuTotalZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenShotokuKeigenZeiritsuKazei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuKeigenZeiritsuKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuKeigenZeiritsuKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenShotokuKeigenZeiritsuKazei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuKeigenZeiritsuKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenShotokuKeigenZeiritsuKazei' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuKeigenZeiritsuKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenShotokuKeigenZeiritsuZeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuKeigenZeiritsuZeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuKeigenZeiritsuZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenShotokuKeigenZeiritsuZeiRitsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuKeigenZeiritsuZeiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenShotokuKeigenZeiritsuZeiRitsu' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuKeigenZeiritsuZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenShotokuKeigenZeiritsuZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuKeigenZeiritsuZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuKeigenZeiritsuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenShotokuKeigenZeiritsuZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuKeigenZeiritsuZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenShotokuKeigenZeiritsuZeigaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuKeigenZeiritsuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenFukakachiwariTotal() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenFukakachiwariTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenFukakachiwariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenFukakachiwariTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenFukakachiwariTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenFukakachiwariTotal' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenFukakachiwariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenFukakachiwariKazei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenFukakachiwariKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenFukakachiwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenFukakachiwariKazei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenFukakachiwariKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenFukakachiwariKazei' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenFukakachiwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenFukakachiwariZeiritsu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenFukakachiwariZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenFukakachiwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenFukakachiwariZeiritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenFukakachiwariZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenFukakachiwariZeiritsu' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenFukakachiwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenFukakachiwariZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenFukakachiwariZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenFukakachiwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenFukakachiwariZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenFukakachiwariZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenFukakachiwariZeigaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenFukakachiwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenShihonwariTotal() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenShihonwariTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShihonwariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenShihonwariTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenShihonwariTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenShihonwariTotal' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShihonwariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenShihonwariKazei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenShihonwariKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShihonwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenShihonwariKazei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenShihonwariKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenShihonwariKazei' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShihonwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenShihonwariZeiritsu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenShihonwariZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShihonwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenShihonwariZeiritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenShihonwariZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenShihonwariZeiritsu' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShihonwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenShihonwariZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenShihonwariZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShihonwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenShihonwariZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenShihonwariZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenShihonwariZeigaku' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShihonwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenShunyuwariTotal() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenShunyuwariTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShunyuwariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenShunyuwariTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenShunyuwariTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenShunyuwariTotal' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShunyuwariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenShunyuwariKazei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenShunyuwariKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShunyuwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenShunyuwariKazei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenShunyuwariKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenShunyuwariKazei' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShunyuwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
