Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsYoteiDofukenData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsYoteiDofukenRow
        Inherits Global.System.Data.DataRow
        
        Public Property TominzeiNoufuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.TominzeiNoufuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'TominzeiNoufuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TominzeiNoufuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiHojinzeiKobetu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiHojinzeiKobetuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiHojinzeiKobetuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenMeisaiHojinzeiKobetu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiHojinzeiKobetuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenMeisaiHojinzeiKobetu' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiHojinzeiKobetuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiHojinzeiKobetuKakko() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiHojinzeiKobetuKakkoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiHojinzeiKobetuKakkoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenMeisaiHojinzeiKobetuKakko() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiHojinzeiKobetuKakkoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenMeisaiHojinzeiKobetuKakko' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiHojinzeiKobetuKakkoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiHojinzeiWarigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiHojinzeiWarigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiHojinzeiWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenMeisaiHojinzeiWarigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiHojinzeiWarigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenMeisaiHojinzeiWarigaku' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiHojinzeiWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiTodofukenKifuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiTodofukenKifuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiTodofukenKifuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenMeisaiTodofukenKifuKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiTodofukenKifuKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenMeisaiTodofukenKifuKojoGaku' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiTodofukenKifuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiForeignShotokuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiForeignShotokuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiForeignShotokuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenMeisaiForeignShotokuKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiForeignShotokuKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenMeisaiForeignShotokuKojoGaku' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiForeignShotokuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiGaikokuHojinKojo() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiGaikokuHojinKojoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiGaikokuHojinKojoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenMeisaiGaikokuHojinKojo() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiGaikokuHojinKojoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenMeisaiGaikokuHojinKojo' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiGaikokuHojinKojoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiKasouKeiri() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiKasouKeiriColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiKasouKeiriColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenMeisaiKasouKeiri() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiKasouKeiriColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenMeisaiKasouKeiri' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiKasouKeiriColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiSozeiJoyaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiSozeiJoyakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiSozeiJoyakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenMeisaiSozeiJoyaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiSozeiJoyakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenMeisaiSozeiJoyaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiSozeiJoyakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiNoufuHojinzei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiNoufuHojinzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiNoufuHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenMeisaiNoufuHojinzei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiNoufuHojinzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenMeisaiNoufuHojinzei' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiNoufuHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiNoufuHojinzeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiNoufuHojinzeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiNoufuHojinzeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenMeisaiNoufuHojinzeiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiNoufuHojinzeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenMeisaiNoufuHojinzeiKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiNoufuHojinzeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiLeaseHojinzei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiLeaseHojinzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiLeaseHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenMeisaiLeaseHojinzei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiLeaseHojinzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenMeisaiLeaseHojinzei' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiLeaseHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiSashihikiHojinzeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiSashihikiHojinzeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiSashihikiHojinzeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenMeisaiSashihikiHojinzeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiSashihikiHojinzeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenMeisaiSashihikiHojinzeigaku' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenMeisaiSashihikiHojinzeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwariKazei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ShotokuwariKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShotokuwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuwariKazei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ShotokuwariKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ShotokuwariKazei' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShotokuwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwariZeiritsu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ShotokuwariZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShotokuwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuwariZeiritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ShotokuwariZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ShotokuwariZeiritsu' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShotokuwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwariZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ShotokuwariZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShotokuwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuwariZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ShotokuwariZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ShotokuwariZeigaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShotokuwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyuwariKazei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ShunyuwariKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShunyuwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShunyuwariKazei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ShunyuwariKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ShunyuwariKazei' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShunyuwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyuwariZeiritsu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ShunyuwariZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShunyuwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShunyuwariZeiritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ShunyuwariZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ShunyuwariZeiritsu' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShunyuwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyuwariZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ShunyuwariZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShunyuwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShunyuwariZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ShunyuwariZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ShunyuwariZeigaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShunyuwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalChihoHojin() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.TotalChihoHojinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TotalChihoHojinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalChihoHojin() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.TotalChihoHojinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'TotalChihoHojin' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TotalChihoHojinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasokeiriKojogaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.KasokeiriKojogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.KasokeiriKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasokeiriKojogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.KasokeiriKojogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'KasokeiriKojogaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.KasokeiriKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSozeiKojogaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.SozeiKojogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.SozeiKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
