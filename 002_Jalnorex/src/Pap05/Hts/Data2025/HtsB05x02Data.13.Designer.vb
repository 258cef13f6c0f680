Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB05x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB05x02Row
        Inherits Global.System.Data.DataRow
        
        Public Property Shichoson1SonkinKeiriNofu() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Shichoson1SonkinKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson1SonkinKeiriNofu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1SonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson1KimatsuMinouZeiKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson1KimatsuMinouZeiKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1KimatsuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shichoson1KimatsuMinouZeiKampu() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Shichoson1KimatsuMinouZeiKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson1KimatsuMinouZeiKampu' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1KimatsuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson1KimatsuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson1KimatsuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1KimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shichoson1KimatsuMinouZei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Shichoson1KimatsuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson1KimatsuMinouZei' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1KimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson2JigyoNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson2JigyoNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shichoson2JigyoNendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB05x02.Shichoson2JigyoNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson2JigyoNendoFrom' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson2JigyoNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson2JigyoNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shichoson2JigyoNendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB05x02.Shichoson2JigyoNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson2JigyoNendoTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson2KishuMinouZeiKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson2KishuMinouZeiKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2KishuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shichoson2KishuMinouZeiKampu() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Shichoson2KishuMinouZeiKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson2KishuMinouZeiKampu' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2KishuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson2KishuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson2KishuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2KishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shichoson2KishuMinouZei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Shichoson2KishuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson2KishuMinouZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2KishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson2JutoTorikuzushiNofuKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson2JutoTorikuzushiNofuKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2JutoTorikuzushiNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shichoson2JutoTorikuzushiNofuKampu() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Shichoson2JutoTorikuzushiNofuKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson2JutoTorikuzushiNofuKampu' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2JutoTorikuzushiNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson2JutoTorikuzushiNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson2JutoTorikuzushiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2JutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shichoson2JutoTorikuzushiNofu() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Shichoson2JutoTorikuzushiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson2JutoTorikuzushiNofu' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2JutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson2KaribaraiKeiriNofuKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson2KaribaraiKeiriNofuKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2KaribaraiKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shichoson2KaribaraiKeiriNofuKampu() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Shichoson2KaribaraiKeiriNofuKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson2KaribaraiKeiriNofuKampu' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2KaribaraiKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson2KaribaraiKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson2KaribaraiKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2KaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shichoson2KaribaraiKeiriNofu() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Shichoson2KaribaraiKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson2KaribaraiKeiriNofu' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2KaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson2SonkinKeiriNofuKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson2SonkinKeiriNofuKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2SonkinKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shichoson2SonkinKeiriNofuKampu() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Shichoson2SonkinKeiriNofuKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson2SonkinKeiriNofuKampu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2SonkinKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson2SonkinKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson2SonkinKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2SonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shichoson2SonkinKeiriNofu() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Shichoson2SonkinKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson2SonkinKeiriNofu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2SonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson2KimatsuMinouZeiKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson2KimatsuMinouZeiKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2KimatsuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shichoson2KimatsuMinouZeiKampu() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Shichoson2KimatsuMinouZeiKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson2KimatsuMinouZeiKampu' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2KimatsuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson2KimatsuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson2KimatsuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2KimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shichoson2KimatsuMinouZei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Shichoson2KimatsuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson2KimatsuMinouZei' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson2KimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonChukanToukiHasseiZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.ShichosonChukanToukiHasseiZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonChukanToukiHasseiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShichosonChukanToukiHasseiZei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.ShichosonChukanToukiHasseiZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'ShichosonChukanToukiHasseiZei' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonChukanToukiHasseiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonChukanJutoTorikuzushiNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.ShichosonChukanJutoTorikuzushiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonChukanJutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShichosonChukanJutoTorikuzushiNofu() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.ShichosonChukanJutoTorikuzushiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'ShichosonChukanJutoTorikuzushiNofu' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonChukanJutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonChukanKaribaraiKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.ShichosonChukanKaribaraiKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonChukanKaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShichosonChukanKaribaraiKeiriNofu() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.ShichosonChukanKaribaraiKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'ShichosonChukanKaribaraiKeiriNofu' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonChukanKaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonChukanSonkinKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.ShichosonChukanSonkinKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonChukanSonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShichosonChukanSonkinKeiriNofu() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.ShichosonChukanSonkinKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'ShichosonChukanSonkinKeiriNofu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonChukanSonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonChukanKimatsuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.ShichosonChukanKimatsuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonChukanKimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShichosonChukanKimatsuMinouZei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.ShichosonChukanKimatsuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'ShichosonChukanKimatsuMinouZei' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonChukanKimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonKakuteiToukiHasseiKampuZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.ShichosonKakuteiToukiHasseiKampuZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonKakuteiToukiHasseiKampuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShichosonKakuteiToukiHasseiKampuZei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.ShichosonKakuteiToukiHasseiKampuZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'ShichosonKakuteiToukiHasseiKampuZei' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonKakuteiToukiHasseiKampuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonKakuteiToukiHasseiNoufuZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.ShichosonKakuteiToukiHasseiNoufuZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonKakuteiToukiHasseiNoufuZeiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
