Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06Sono2Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06Sono2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ShihonZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1ShihonZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShihonZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ShihonZeiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1ShihonZeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1ShihonZeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShihonZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShotokuwariSogaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3ShotokuwariSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShotokuwariSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ShotokuwariSogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3ShotokuwariSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3ShotokuwariSogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShotokuwariSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShotokuwariKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3ShotokuwariKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShotokuwariKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ShotokuwariKazeiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3ShotokuwariKazeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3ShotokuwariKazeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShotokuwariKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShotokuwariZeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3ShotokuwariZeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShotokuwariZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ShotokuwariZeiRitsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3ShotokuwariZeiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3ShotokuwariZeiRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShotokuwariZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShotokuwariZeiRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3ShotokuwariZeiRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShotokuwariZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ShotokuwariZeiRitsuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.D3ShotokuwariZeiRitsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3ShotokuwariZeiRitsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShotokuwariZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShotokuwariZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3ShotokuwariZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShotokuwariZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ShotokuwariZeiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3ShotokuwariZeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3ShotokuwariZeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShotokuwariZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3FukakachiSogaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3FukakachiSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3FukakachiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3FukakachiSogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3FukakachiSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3FukakachiSogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3FukakachiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3FukakachiKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3FukakachiKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3FukakachiKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3FukakachiKazeiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3FukakachiKazeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3FukakachiKazeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3FukakachiKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3FukakachiZeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3FukakachiZeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3FukakachiZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3FukakachiZeiRitsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3FukakachiZeiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3FukakachiZeiRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3FukakachiZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3FukakachiZeiRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3FukakachiZeiRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3FukakachiZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3FukakachiZeiRitsuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.D3FukakachiZeiRitsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3FukakachiZeiRitsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3FukakachiZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3FukakachiZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3FukakachiZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3FukakachiZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3FukakachiZeiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3FukakachiZeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3FukakachiZeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3FukakachiZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShihonSogaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3ShihonSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShihonSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ShihonSogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3ShihonSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3ShihonSogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShihonSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShihonKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3ShihonKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShihonKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ShihonKazeiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3ShihonKazeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3ShihonKazeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShihonKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShihonZeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3ShihonZeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShihonZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ShihonZeiRitsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3ShihonZeiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3ShihonZeiRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShihonZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShihonZeiRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3ShihonZeiRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShihonZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ShihonZeiRitsuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.D3ShihonZeiRitsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3ShihonZeiRitsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShihonZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShihonZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3ShihonZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShihonZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ShihonZeiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3ShihonZeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3ShihonZeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShihonZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShunyuSogaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3ShunyuSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShunyuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ShunyuSogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3ShunyuSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3ShunyuSogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShunyuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShunyuKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3ShunyuKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShunyuKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ShunyuKazeiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3ShunyuKazeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3ShunyuKazeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShunyuKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShunyuZeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3ShunyuZeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShunyuZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ShunyuZeiRitsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3ShunyuZeiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3ShunyuZeiRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShunyuZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShunyuZeiRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3ShunyuZeiRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShunyuZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ShunyuZeiRitsuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.D3ShunyuZeiRitsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3ShunyuZeiRitsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShunyuZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShunyuZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3ShunyuZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShunyuZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ShunyuZeiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3ShunyuZeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3ShunyuZeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ShunyuZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoZeiTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.JigyoZeiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.JigyoZeiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoZeiTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.JigyoZeiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'JigyoZeiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.JigyoZeiTotalColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
