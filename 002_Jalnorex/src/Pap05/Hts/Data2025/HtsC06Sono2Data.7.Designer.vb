Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06Sono2Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06Sono2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1Shotokuwari800UnderZeiRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800UnderZeiRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800UnderZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1Shotokuwari800UnderZeiRitsuKbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800UnderZeiRitsuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1Shotokuwari800UnderZeiRitsuKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800UnderZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1Shotokuwari800UnderZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800UnderZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800UnderZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1Shotokuwari800UnderZeiGaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800UnderZeiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1Shotokuwari800UnderZeiGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800UnderZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1Shotokuwari800OverKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800OverKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800OverKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1Shotokuwari800OverKazeiGaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800OverKazeiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1Shotokuwari800OverKazeiGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800OverKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1Shotokuwari800OverZeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800OverZeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800OverZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1Shotokuwari800OverZeiRitsu() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800OverZeiRitsuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1Shotokuwari800OverZeiRitsu' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800OverZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1Shotokuwari800OverZeiRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800OverZeiRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800OverZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1Shotokuwari800OverZeiRitsuKbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800OverZeiRitsuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1Shotokuwari800OverZeiRitsuKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800OverZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1Shotokuwari800OverZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800OverZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800OverZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1Shotokuwari800OverZeiGaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800OverZeiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1Shotokuwari800OverZeiGaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800OverZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ShotokuwariKazeiTotalGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1ShotokuwariKazeiTotalGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShotokuwariKazeiTotalGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ShotokuwariKazeiTotalGaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1ShotokuwariKazeiTotalGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1ShotokuwariKazeiTotalGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShotokuwariKazeiTotalGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ShotokuwariZeiTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1ShotokuwariZeiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShotokuwariZeiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ShotokuwariZeiTotal() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1ShotokuwariZeiTotalColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1ShotokuwariZeiTotal' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShotokuwariZeiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ShotokuwariKeigenKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1ShotokuwariKeigenKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShotokuwariKeigenKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ShotokuwariKeigenKazeiGaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1ShotokuwariKeigenKazeiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1ShotokuwariKeigenKazeiGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShotokuwariKeigenKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ShotokuwariKeigenZeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1ShotokuwariKeigenZeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShotokuwariKeigenZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ShotokuwariKeigenZeiRitsu() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1ShotokuwariKeigenZeiRitsuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1ShotokuwariKeigenZeiRitsu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShotokuwariKeigenZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ShotokuwariKeigenZeiRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1ShotokuwariKeigenZeiRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShotokuwariKeigenZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ShotokuwariKeigenZeiRitsuKbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.D1ShotokuwariKeigenZeiRitsuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1ShotokuwariKeigenZeiRitsuKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShotokuwariKeigenZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ShotokuwariKeigenZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1ShotokuwariKeigenZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShotokuwariKeigenZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ShotokuwariKeigenZeiGaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1ShotokuwariKeigenZeiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1ShotokuwariKeigenZeiGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShotokuwariKeigenZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1FukakachiSogaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1FukakachiSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1FukakachiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1FukakachiSogaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1FukakachiSogakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1FukakachiSogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1FukakachiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1FukakachiKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1FukakachiKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1FukakachiKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1FukakachiKazeiGaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1FukakachiKazeiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1FukakachiKazeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1FukakachiKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1FukakachiZeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1FukakachiZeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1FukakachiZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1FukakachiZeiRitsu() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1FukakachiZeiRitsuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1FukakachiZeiRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1FukakachiZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1FukakachiZeiRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1FukakachiZeiRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1FukakachiZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1FukakachiZeiRitsuKbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.D1FukakachiZeiRitsuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1FukakachiZeiRitsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1FukakachiZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1FukakachiZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1FukakachiZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1FukakachiZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1FukakachiZeiGaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1FukakachiZeiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1FukakachiZeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1FukakachiZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ShihonSogaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1ShihonSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShihonSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ShihonSogaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1ShihonSogakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1ShihonSogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShihonSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ShihonKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1ShihonKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShihonKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ShihonKazeiGaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1ShihonKazeiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1ShihonKazeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShihonKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ShihonZeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1ShihonZeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShihonZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ShihonZeiRitsu() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1ShihonZeiRitsuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1ShihonZeiRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShihonZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ShihonZeiRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1ShihonZeiRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShihonZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ShihonZeiRitsuKbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.D1ShihonZeiRitsuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1ShihonZeiRitsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShihonZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
