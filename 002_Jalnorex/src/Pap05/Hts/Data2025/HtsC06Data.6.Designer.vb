Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuDofukenminZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.NofuDofukenminZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuDofukenminZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuDofukenminZeiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06.NofuDofukenminZeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'NofuDofukenminZeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuDofukenminZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMikomiNofuZei() As Object
            Get
                Return Me(Me.tableM_HtsC06.MikomiNofuZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.MikomiNofuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MikomiNofuZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.MikomiNofuZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'MikomiNofuZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.MikomiNofuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiDofukenminZei() As Object
            Get
                Return Me(Me.tableM_HtsC06.SashihikiDofukenminZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.SashihikiDofukenminZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiDofukenminZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.SashihikiDofukenminZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'SashihikiDofukenminZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.SashihikiDofukenminZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokyoSpecialKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.TokyoSpecialKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.TokyoSpecialKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokyoSpecialKazeiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.TokyoSpecialKazeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'TokyoSpecialKazeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.TokyoSpecialKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokyoSpecialKazeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC06.TokyoSpecialKazeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.TokyoSpecialKazeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokyoSpecialKazeiRitsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.TokyoSpecialKazeiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'TokyoSpecialKazeiRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.TokyoSpecialKazeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokyoSpecialKazeiRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.TokyoSpecialKazeiRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.TokyoSpecialKazeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokyoSpecialKazeiRitsuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06.TokyoSpecialKazeiRitsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'TokyoSpecialKazeiRitsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.TokyoSpecialKazeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokyoSpecialKazeiZei() As Object
            Get
                Return Me(Me.tableM_HtsC06.TokyoSpecialKazeiZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.TokyoSpecialKazeiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokyoSpecialKazeiZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.TokyoSpecialKazeiZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'TokyoSpecialKazeiZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.TokyoSpecialKazeiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokyoshichosonKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.TokyoshichosonKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.TokyoshichosonKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokyoshichosonKazeiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.TokyoshichosonKazeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'TokyoshichosonKazeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.TokyoshichosonKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokyoshichosonlKazeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC06.TokyoshichosonlKazeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.TokyoshichosonlKazeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokyoshichosonlKazeiRitsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.TokyoshichosonlKazeiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'TokyoshichosonlKazeiRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.TokyoshichosonlKazeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokyoshichosonlKazeiRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.TokyoshichosonlKazeiRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.TokyoshichosonlKazeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokyoshichosonlKazeiRitsuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06.TokyoshichosonlKazeiRitsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'TokyoshichosonlKazeiRitsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.TokyoshichosonlKazeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokyoshichosonlKazeiZei() As Object
            Get
                Return Me(Me.tableM_HtsC06.TokyoshichosonlKazeiZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.TokyoshichosonlKazeiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokyoshichosonlKazeiZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.TokyoshichosonlKazeiZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'TokyoshichosonlKazeiZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.TokyoshichosonlKazeiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwariSogakuKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShotokuwariSogakuKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShotokuwariSogakuKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuwariSogakuKazeiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.ShotokuwariSogakuKazeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShotokuwariSogakuKazeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShotokuwariSogakuKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwari400UnderKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.Shotokuwari400UnderKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari400UnderKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shotokuwari400UnderKazeiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.Shotokuwari400UnderKazeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'Shotokuwari400UnderKazeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari400UnderKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwari400UnderZeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC06.Shotokuwari400UnderZeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari400UnderZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shotokuwari400UnderZeiRitsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.Shotokuwari400UnderZeiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'Shotokuwari400UnderZeiRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari400UnderZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwari400UnderZeiRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.Shotokuwari400UnderZeiRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari400UnderZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shotokuwari400UnderZeiRitsuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06.Shotokuwari400UnderZeiRitsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'Shotokuwari400UnderZeiRitsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari400UnderZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwari400UnderZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.Shotokuwari400UnderZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari400UnderZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shotokuwari400UnderZeiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.Shotokuwari400UnderZeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'Shotokuwari400UnderZeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari400UnderZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwari800UnderKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.Shotokuwari800UnderKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari800UnderKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shotokuwari800UnderKazeiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.Shotokuwari800UnderKazeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'Shotokuwari800UnderKazeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari800UnderKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwari800UnderZeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC06.Shotokuwari800UnderZeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari800UnderZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shotokuwari800UnderZeiRitsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.Shotokuwari800UnderZeiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'Shotokuwari800UnderZeiRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari800UnderZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwari800UnderZeiRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.Shotokuwari800UnderZeiRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari800UnderZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shotokuwari800UnderZeiRitsuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06.Shotokuwari800UnderZeiRitsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'Shotokuwari800UnderZeiRitsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari800UnderZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwari800UnderZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.Shotokuwari800UnderZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari800UnderZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shotokuwari800UnderZeiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.Shotokuwari800UnderZeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'Shotokuwari800UnderZeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari800UnderZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwari800OverKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.Shotokuwari800OverKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari800OverKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shotokuwari800OverKazeiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.Shotokuwari800OverKazeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'Shotokuwari800OverKazeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari800OverKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwari800OverZeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC06.Shotokuwari800OverZeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari800OverZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shotokuwari800OverZeiRitsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.Shotokuwari800OverZeiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'Shotokuwari800OverZeiRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari800OverZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
