Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB05x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB05x02Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyo2KaribaraiKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Jigyo2KaribaraiKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo2KaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Jigyo2KaribaraiKeiriNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Jigyo2KaribaraiKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Jigyo2KaribaraiKeiriNofu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo2KaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyo2SonkinKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Jigyo2SonkinKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo2SonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Jigyo2SonkinKeiriNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Jigyo2SonkinKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Jigyo2SonkinKeiriNofu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo2SonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyo2KimatsuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Jigyo2KimatsuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo2KimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Jigyo2KimatsuMinouZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Jigyo2KimatsuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Jigyo2KimatsuMinouZei' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo2KimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoChukanToukiHasseiZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.JigyoChukanToukiHasseiZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoChukanToukiHasseiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoChukanToukiHasseiZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.JigyoChukanToukiHasseiZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'JigyoChukanToukiHasseiZei' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoChukanToukiHasseiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoChukanJutoTorikuzushiNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.JigyoChukanJutoTorikuzushiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoChukanJutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoChukanJutoTorikuzushiNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.JigyoChukanJutoTorikuzushiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'JigyoChukanJutoTorikuzushiNofu' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoChukanJutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoChukanKaribaraiKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.JigyoChukanKaribaraiKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoChukanKaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoChukanKaribaraiKeiriNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.JigyoChukanKaribaraiKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'JigyoChukanKaribaraiKeiriNofu' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoChukanKaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoChukanSonkinKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.JigyoChukanSonkinKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoChukanSonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoChukanSonkinKeiriNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.JigyoChukanSonkinKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'JigyoChukanSonkinKeiriNofu' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoChukanSonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoChukanKimatsuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.JigyoChukanKimatsuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoChukanKimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoChukanKimatsuMinouZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.JigyoChukanKimatsuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'JigyoChukanKimatsuMinouZei' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoChukanKimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoTotalKishuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.JigyoTotalKishuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoTotalKishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoTotalKishuMinouZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.JigyoTotalKishuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'JigyoTotalKishuMinouZei' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoTotalKishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoTotalToukiHasseiZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.JigyoTotalToukiHasseiZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoTotalToukiHasseiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoTotalToukiHasseiZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.JigyoTotalToukiHasseiZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'JigyoTotalToukiHasseiZei' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoTotalToukiHasseiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoTotalJutoTorikuzushiNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.JigyoTotalJutoTorikuzushiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoTotalJutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoTotalJutoTorikuzushiNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.JigyoTotalJutoTorikuzushiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'JigyoTotalJutoTorikuzushiNofu' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoTotalJutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoTotalKaribaraiKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.JigyoTotalKaribaraiKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoTotalKaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoTotalKaribaraiKeiriNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.JigyoTotalKaribaraiKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'JigyoTotalKaribaraiKeiriNofu' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoTotalKaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoTotalSonkinKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.JigyoTotalSonkinKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoTotalSonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoTotalSonkinKeiriNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.JigyoTotalSonkinKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'JigyoTotalSonkinKeiriNofu' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoTotalSonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoTotalKimatsuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.JigyoTotalKimatsuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoTotalKimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoTotalKimatsuMinouZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.JigyoTotalKimatsuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'JigyoTotalKimatsuMinouZei' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoTotalKimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuRishiKishuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuRishiKishuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuRishiKishuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuRishiKishuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuRishiKishuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuRishiKishuGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuRishiKishuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuRishiToukiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuRishiToukiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuRishiToukiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuRishiToukiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuRishiToukiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuRishiToukiGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuRishiToukiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuRishiJutoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuRishiJutoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuRishiJutoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuRishiJutoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuRishiJutoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuRishiJutoGaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuRishiJutoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuRishiKaribaraiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuRishiKaribaraiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuRishiKaribaraiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuRishiKaribaraiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuRishiKaribaraiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuRishiKaribaraiGaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuRishiKaribaraiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuRishiSonkinGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuRishiSonkinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuRishiSonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuRishiSonkinGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuRishiSonkinGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuRishiSonkinGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuRishiSonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuRishiKimatsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuRishiKimatsuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuRishiKimatsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuRishiKimatsuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuRishiKimatsuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuRishiKimatsuGaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuRishiKimatsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuEntaiKishuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuEntaiKishuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuEntaiKishuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuEntaiKishuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuEntaiKishuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuEntaiKishuGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuEntaiKishuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuEntaiToukiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuEntaiToukiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuEntaiToukiGakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
