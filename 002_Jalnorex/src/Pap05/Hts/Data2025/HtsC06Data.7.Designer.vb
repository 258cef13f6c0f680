Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwari800OverZeiRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.Shotokuwari800OverZeiRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari800OverZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shotokuwari800OverZeiRitsuKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06.Shotokuwari800OverZeiRitsuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'Shotokuwari800OverZeiRitsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari800OverZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwari800OverZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.Shotokuwari800OverZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari800OverZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shotokuwari800OverZeiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.Shotokuwari800OverZeiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'Shotokuwari800OverZeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.Shotokuwari800OverZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwariKazeiTotalGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShotokuwariKazeiTotalGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShotokuwariKazeiTotalGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuwariKazeiTotalGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.ShotokuwariKazeiTotalGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShotokuwariKazeiTotalGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShotokuwariKazeiTotalGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwariZeiTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShotokuwariZeiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShotokuwariZeiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuwariZeiTotal() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.ShotokuwariZeiTotalColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShotokuwariZeiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShotokuwariZeiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwariKeigenKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShotokuwariKeigenKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShotokuwariKeigenKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuwariKeigenKazeiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.ShotokuwariKeigenKazeiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShotokuwariKeigenKazeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShotokuwariKeigenKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwariKeigenZeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShotokuwariKeigenZeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShotokuwariKeigenZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuwariKeigenZeiRitsu() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.ShotokuwariKeigenZeiRitsuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShotokuwariKeigenZeiRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShotokuwariKeigenZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwariKeigenZeiRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShotokuwariKeigenZeiRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShotokuwariKeigenZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuwariKeigenZeiRitsuKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06.ShotokuwariKeigenZeiRitsuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShotokuwariKeigenZeiRitsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShotokuwariKeigenZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwariKeigenZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShotokuwariKeigenZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShotokuwariKeigenZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuwariKeigenZeiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.ShotokuwariKeigenZeiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShotokuwariKeigenZeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShotokuwariKeigenZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukakachiSogaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.FukakachiSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.FukakachiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukakachiSogaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.FukakachiSogakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'FukakachiSogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.FukakachiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukakachiKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.FukakachiKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.FukakachiKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukakachiKazeiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.FukakachiKazeiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'FukakachiKazeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.FukakachiKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukakachiZeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC06.FukakachiZeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.FukakachiZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukakachiZeiRitsu() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.FukakachiZeiRitsuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'FukakachiZeiRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.FukakachiZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukakachiZeiRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.FukakachiZeiRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.FukakachiZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukakachiZeiRitsuKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06.FukakachiZeiRitsuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'FukakachiZeiRitsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.FukakachiZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukakachiZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.FukakachiZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.FukakachiZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukakachiZeiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.FukakachiZeiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'FukakachiZeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.FukakachiZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShihonSogaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShihonSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShihonSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShihonSogaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.ShihonSogakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShihonSogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShihonSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShihonKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShihonKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShihonKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShihonKazeiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.ShihonKazeiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShihonKazeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShihonKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShihonZeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShihonZeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShihonZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShihonZeiRitsu() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.ShihonZeiRitsuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShihonZeiRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShihonZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShihonZeiRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShihonZeiRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShihonZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShihonZeiRitsuKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06.ShihonZeiRitsuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShihonZeiRitsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShihonZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShihonZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShihonZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShihonZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShihonZeiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.ShihonZeiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShihonZeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShihonZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyuKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShunyuKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShunyuKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShunyuKazeiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.ShunyuKazeiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShunyuKazeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShunyuKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyuZeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShunyuZeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShunyuZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShunyuZeiRitsu() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.ShunyuZeiRitsuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShunyuZeiRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShunyuZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyuZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShunyuZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShunyuZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShunyuZeiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.ShunyuZeiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShunyuZeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShunyuZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoZeiTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06.JigyoZeiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.JigyoZeiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoZeiTotal() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.JigyoZeiTotalColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'JigyoZeiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.JigyoZeiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoTokuteiKifuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.JigyoTokuteiKifuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.JigyoTokuteiKifuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
