Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB05x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB05x02Row
        Inherits Global.System.Data.DataRow
        
        Public Property Dofuken1KaribaraiKeiriNofuKampu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Dofuken1KaribaraiKeiriNofuKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken1KaribaraiKeiriNofuKampu' の値" & _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1KaribaraiKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken1KaribaraiKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken1KaribaraiKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1KaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofuken1KaribaraiKeiriNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Dofuken1KaribaraiKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken1KaribaraiKeiriNofu' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1KaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken1SonkinKeiriNofuKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken1SonkinKeiriNofuKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1SonkinKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofuken1SonkinKeiriNofuKampu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Dofuken1SonkinKeiriNofuKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken1SonkinKeiriNofuKampu' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1SonkinKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken1SonkinKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken1SonkinKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1SonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofuken1SonkinKeiriNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Dofuken1SonkinKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken1SonkinKeiriNofu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1SonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken1KimatsuMinouZeiKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken1KimatsuMinouZeiKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1KimatsuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofuken1KimatsuMinouZeiKampu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Dofuken1KimatsuMinouZeiKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken1KimatsuMinouZeiKampu' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1KimatsuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken1KimatsuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken1KimatsuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1KimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofuken1KimatsuMinouZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Dofuken1KimatsuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken1KimatsuMinouZei' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1KimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken2JigyoNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken2JigyoNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofuken2JigyoNendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB05x02.Dofuken2JigyoNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken2JigyoNendoFrom' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken2JigyoNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken2JigyoNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofuken2JigyoNendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB05x02.Dofuken2JigyoNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken2JigyoNendoTo' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken2KishuMinouZeiKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken2KishuMinouZeiKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2KishuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofuken2KishuMinouZeiKampu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Dofuken2KishuMinouZeiKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken2KishuMinouZeiKampu' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2KishuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken2KishuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken2KishuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2KishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofuken2KishuMinouZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Dofuken2KishuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken2KishuMinouZei' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2KishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken2JutoTorikuzushiNofuKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken2JutoTorikuzushiNofuKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2JutoTorikuzushiNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofuken2JutoTorikuzushiNofuKampu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Dofuken2JutoTorikuzushiNofuKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken2JutoTorikuzushiNofuKampu' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2JutoTorikuzushiNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken2JutoTorikuzushiNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken2JutoTorikuzushiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2JutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofuken2JutoTorikuzushiNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Dofuken2JutoTorikuzushiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken2JutoTorikuzushiNofu' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2JutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken2KaribaraiKeiriNofuKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken2KaribaraiKeiriNofuKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2KaribaraiKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofuken2KaribaraiKeiriNofuKampu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Dofuken2KaribaraiKeiriNofuKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken2KaribaraiKeiriNofuKampu' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2KaribaraiKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken2KaribaraiKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken2KaribaraiKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2KaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofuken2KaribaraiKeiriNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Dofuken2KaribaraiKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken2KaribaraiKeiriNofu' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2KaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken2SonkinKeiriNofuKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken2SonkinKeiriNofuKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2SonkinKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofuken2SonkinKeiriNofuKampu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Dofuken2SonkinKeiriNofuKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken2SonkinKeiriNofuKampu' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2SonkinKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken2SonkinKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken2SonkinKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2SonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofuken2SonkinKeiriNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Dofuken2SonkinKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken2SonkinKeiriNofu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2SonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken2KimatsuMinouZeiKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken2KimatsuMinouZeiKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2KimatsuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofuken2KimatsuMinouZeiKampu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Dofuken2KimatsuMinouZeiKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken2KimatsuMinouZeiKampu' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2KimatsuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken2KimatsuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken2KimatsuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2KimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofuken2KimatsuMinouZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Dofuken2KimatsuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken2KimatsuMinouZei' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken2KimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukenChukanToukiHasseiZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.DofukenChukanToukiHasseiZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenChukanToukiHasseiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DofukenChukanToukiHasseiZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.DofukenChukanToukiHasseiZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'DofukenChukanToukiHasseiZei' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenChukanToukiHasseiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukenChukanJutoTorikuzushiNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.DofukenChukanJutoTorikuzushiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenChukanJutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DofukenChukanJutoTorikuzushiNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.DofukenChukanJutoTorikuzushiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'DofukenChukanJutoTorikuzushiNofu' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenChukanJutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukenChukanKaribaraiKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.DofukenChukanKaribaraiKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenChukanKaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DofukenChukanKaribaraiKeiriNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.DofukenChukanKaribaraiKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'DofukenChukanKaribaraiKeiriNofu' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenChukanKaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukenChukanSonkinKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.DofukenChukanSonkinKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenChukanSonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
