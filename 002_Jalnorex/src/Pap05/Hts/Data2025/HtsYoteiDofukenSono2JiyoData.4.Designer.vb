Namespace Pap05.Hts.Data2025
Partial Public Class HtsYoteiDofukenSono2JiyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsYoteiDofukenSono2JiyoRow
        Inherits Global.System.Data.DataRow
        
        Public Property D3ZennenFukakachiwariTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenFukakachiwariTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3ZennenFukakachiwariTotal' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenFukakachiwariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ZennenFukakachiwariKazei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenFukakachiwariKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenFukakachiwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ZennenFukakachiwariKazei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenFukakachiwariKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3ZennenFukakachiwariKazei' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenFukakachiwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ZennenFukakachiwariZeiritsu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenFukakachiwariZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenFukakachiwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ZennenFukakachiwariZeiritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenFukakachiwariZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3ZennenFukakachiwariZeiritsu' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenFukakachiwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ZennenFukakachiwariZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenFukakachiwariZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenFukakachiwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ZennenFukakachiwariZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenFukakachiwariZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3ZennenFukakachiwariZeigaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenFukakachiwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ZennenFukakachiwariZeigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenFukakachiwariZeigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenFukakachiwariZeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ZennenFukakachiwariZeigakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenFukakachiwariZeigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3ZennenFukakachiwariZeigakuKbn' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenFukakachiwariZeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ZennenShihonwariTotal() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShihonwariTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShihonwariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ZennenShihonwariTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShihonwariTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3ZennenShihonwariTotal' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShihonwariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ZennenShihonwariKazei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShihonwariKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShihonwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ZennenShihonwariKazei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShihonwariKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3ZennenShihonwariKazei' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShihonwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ZennenShihonwariZeiritsu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShihonwariZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShihonwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ZennenShihonwariZeiritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShihonwariZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3ZennenShihonwariZeiritsu' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShihonwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ZennenShihonwariZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShihonwariZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShihonwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ZennenShihonwariZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShihonwariZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3ZennenShihonwariZeigaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShihonwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ZennenShihonwariZeigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShihonwariZeigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShihonwariZeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ZennenShihonwariZeigakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShihonwariZeigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3ZennenShihonwariZeigakuKbn' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShihonwariZeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ZennenShunyuwariTotal() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShunyuwariTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShunyuwariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ZennenShunyuwariTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShunyuwariTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3ZennenShunyuwariTotal' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShunyuwariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ZennenShunyuwariKazei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShunyuwariKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShunyuwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ZennenShunyuwariKazei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShunyuwariKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3ZennenShunyuwariKazei' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShunyuwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ZennenShunyuwariZeiritsu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShunyuwariZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShunyuwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ZennenShunyuwariZeiritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShunyuwariZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3ZennenShunyuwariZeiritsu' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShunyuwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ZennenShunyuwariZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShunyuwariZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShunyuwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ZennenShunyuwariZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShunyuwariZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3ZennenShunyuwariZeigaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShunyuwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ZennenShunyuwariZeigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShunyuwariZeigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShunyuwariZeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ZennenShunyuwariZeigakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShunyuwariZeigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3ZennenShunyuwariZeigakuKbn' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ZennenShunyuwariZeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenTotalJigyozei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenTotalJigyozeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenTotalJigyozeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenTotalJigyozei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenTotalJigyozeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'ZennenTotalJigyozei' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenTotalJigyozeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenJigyoTokuteiKifuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenJigyoTokuteiKifuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenJigyoTokuteiKifuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenJigyoTokuteiKifuKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenJigyoTokuteiKifuKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'ZennenJigyoTokuteiKifuKojoGaku' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenJigyoTokuteiKifuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenKasouKeiri() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenKasouKeiriColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenKasouKeiriColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenKasouKeiri() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenKasouKeiriColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'ZennenKasouKeiri' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenKasouKeiriColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenSozeiJoyaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenSozeiJoyakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenSozeiJoyakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenSozeiJoyaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenSozeiJoyakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'ZennenSozeiJoyaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenSozeiJoyakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenNofuJigyozei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenNofuJigyozeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenNofuJigyozeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenNofuJigyozei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenNofuJigyozeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'ZennenNofuJigyozei' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenNofuJigyozeiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
