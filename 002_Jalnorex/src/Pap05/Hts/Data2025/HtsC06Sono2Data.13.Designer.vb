Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06Sono2Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06Sono2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1NofuJigyoZeiShihonGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShihonGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShihonGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1NofuJigyoZeiShihonGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShihonGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1NofuJigyoZeiShihonGakuKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShihonGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1NofuJigyoZeiShunyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShunyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1NofuJigyoZeiShunyuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShunyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1NofuJigyoZeiShunyuGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1NofuJigyoZeiShunyuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShunyuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShunyuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1NofuJigyoZeiShunyuGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShunyuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1NofuJigyoZeiShunyuGakuKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShunyuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3NofuJigyoZeiShotokuwariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShotokuwariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShotokuwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3NofuJigyoZeiShotokuwariGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShotokuwariGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3NofuJigyoZeiShotokuwariGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShotokuwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3NofuJigyoZeiShotokuwariGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShotokuwariGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShotokuwariGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3NofuJigyoZeiShotokuwariGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShotokuwariGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3NofuJigyoZeiShotokuwariGakuKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShotokuwariGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3NofuJigyoZeiFukakachiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiFukakachiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiFukakachiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3NofuJigyoZeiFukakachiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiFukakachiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3NofuJigyoZeiFukakachiGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiFukakachiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3NofuJigyoZeiFukakachiGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiFukakachiGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiFukakachiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3NofuJigyoZeiFukakachiGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiFukakachiGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3NofuJigyoZeiFukakachiGakuKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiFukakachiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3NofuJigyoZeiShihonGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShihonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShihonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3NofuJigyoZeiShihonGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShihonGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3NofuJigyoZeiShihonGaku' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShihonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3NofuJigyoZeiShihonGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShihonGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShihonGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3NofuJigyoZeiShihonGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShihonGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3NofuJigyoZeiShihonGakuKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShihonGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3NofuJigyoZeiShunyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShunyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3NofuJigyoZeiShunyuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShunyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3NofuJigyoZeiShunyuGaku' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3NofuJigyoZeiShunyuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShunyuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShunyuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3NofuJigyoZeiShunyuGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShunyuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3NofuJigyoZeiShunyuGakuKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3NofuJigyoZeiShunyuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoZeiMikomiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuJigyoZeiMikomiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoZeiMikomiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoZeiMikomiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.NofuJigyoZeiMikomiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuJigyoZeiMikomiGaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoZeiMikomiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiJigyoZei() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.SashihikiJigyoZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.SashihikiJigyoZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiJigyoZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.SashihikiJigyoZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'SashihikiJigyoZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.SashihikiJigyoZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwariKazei() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.ShotokuwariKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ShotokuwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuwariKazei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.ShotokuwariKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'ShotokuwariKazei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ShotokuwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwariZeiritsu() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.ShotokuwariZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ShotokuwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuwariZeiritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.ShotokuwariZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'ShotokuwariZeiritsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ShotokuwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwariZeiritsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.ShotokuwariZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ShotokuwariZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuwariZeiritsuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.ShotokuwariZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'ShotokuwariZeiritsuKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ShotokuwariZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwariZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.ShotokuwariZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ShotokuwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuwariZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.ShotokuwariZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'ShotokuwariZeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ShotokuwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyuwariKazei() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.ShunyuwariKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ShunyuwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShunyuwariKazei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.ShunyuwariKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'ShunyuwariKazei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ShunyuwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyuwariZeiritsu() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.ShunyuwariZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ShunyuwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShunyuwariZeiritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.ShunyuwariZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'ShunyuwariZeiritsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ShunyuwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyuwariZeiritsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.ShunyuwariZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ShunyuwariZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShunyuwariZeiritsuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.ShunyuwariZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'ShunyuwariZeiritsuKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ShunyuwariZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyuwariZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.ShunyuwariZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ShunyuwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShunyuwariZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.ShunyuwariZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'ShunyuwariZeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ShunyuwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
