Imports Jalnorex.Pap05.Framework.Library
Namespace Pap05.Hts.Data2025
Partial Public Class HtsB05x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB05x02Row
        Inherits Global.System.Data.DataRow
        
        Public Property HojinKakuteiToukiHasseiZeiChihoHojinKampu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec((Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiChihoHojinKampuColumn.ColumnName)))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinKakuteiToukiHasseiZeiChihoHojinKampu' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiChihoHojinKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinKakuteiToukiHasseiZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinKakuteiToukiHasseiZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec((Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiColumn.ColumnName)))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinKakuteiToukiHasseiZei' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinKakuteiToukiHasseiZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinKakuteiToukiHasseiZeiKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool((Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiKbnColumn.ColumnName)))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinKakuteiToukiHasseiZeiKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinKakuteiToukiHasseiZeiHojin() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiHojinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiHojinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinKakuteiToukiHasseiZeiHojin() As Decimal
            Get
                Try 
                    Return NullReplace.NDec((Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiHojinColumn.ColumnName)))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinKakuteiToukiHasseiZeiHojin' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiHojinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinKakuteiToukiHasseiZeiChihoHojin() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiChihoHojinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiChihoHojinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinKakuteiToukiHasseiZeiChihoHojin() As Decimal
            Get
                Try 
                    Return NullReplace.NDec((Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiChihoHojinColumn.ColumnName)))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinKakuteiToukiHasseiZeiChihoHojin' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiChihoHojinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinKakuteiKimatsuMinouZeiKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinKakuteiKimatsuMinouZeiKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiKimatsuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinKakuteiKimatsuMinouZeiKampu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec((Me(Me.tableM_HtsB05x02.HojinKakuteiKimatsuMinouZeiKampuColumn.ColumnName)))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinKakuteiKimatsuMinouZeiKampu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiKimatsuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinKakuteiKimatsuMinouZeiKampuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinKakuteiKimatsuMinouZeiKampuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiKimatsuMinouZeiKampuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinKakuteiKimatsuMinouZeiKampuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool((Me(Me.tableM_HtsB05x02.HojinKakuteiKimatsuMinouZeiKampuKbnColumn.ColumnName)))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinKakuteiKimatsuMinouZeiKampuKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiKimatsuMinouZeiKampuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinKakuteiKimatsuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinKakuteiKimatsuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiKimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinKakuteiKimatsuMinouZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec((Me(Me.tableM_HtsB05x02.HojinKakuteiKimatsuMinouZeiColumn.ColumnName)))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinKakuteiKimatsuMinouZei' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiKimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinKakuteiKimatsuMinouZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinKakuteiKimatsuMinouZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiKimatsuMinouZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinKakuteiKimatsuMinouZeiKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool((Me(Me.tableM_HtsB05x02.HojinKakuteiKimatsuMinouZeiKbnColumn.ColumnName)))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinKakuteiKimatsuMinouZeiKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiKimatsuMinouZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinTotalKishuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinTotalKishuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinTotalKishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinTotalKishuMinouZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec((Me(Me.tableM_HtsB05x02.HojinTotalKishuMinouZeiColumn.ColumnName)))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinTotalKishuMinouZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinTotalKishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinTotalToukiHasseiZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinTotalToukiHasseiZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinTotalToukiHasseiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinTotalToukiHasseiZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec((Me(Me.tableM_HtsB05x02.HojinTotalToukiHasseiZeiColumn.ColumnName)))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinTotalToukiHasseiZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinTotalToukiHasseiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinTotalJutoTorikuzushiNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinTotalJutoTorikuzushiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinTotalJutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinTotalJutoTorikuzushiNofu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec((Me(Me.tableM_HtsB05x02.HojinTotalJutoTorikuzushiNofuColumn.ColumnName)))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinTotalJutoTorikuzushiNofu' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinTotalJutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinTotalKaribaraiKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinTotalKaribaraiKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinTotalKaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinTotalKaribaraiKeiriNofu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec((Me(Me.tableM_HtsB05x02.HojinTotalKaribaraiKeiriNofuColumn.ColumnName)))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinTotalKaribaraiKeiriNofu' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinTotalKaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinTotalSonkinKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinTotalSonkinKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinTotalSonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinTotalSonkinKeiriNofu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec((Me(Me.tableM_HtsB05x02.HojinTotalSonkinKeiriNofuColumn.ColumnName)))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinTotalSonkinKeiriNofu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinTotalSonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinTotalKimatsuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinTotalKimatsuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinTotalKimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinTotalKimatsuMinouZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec((Me(Me.tableM_HtsB05x02.HojinTotalKimatsuMinouZeiColumn.ColumnName)))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinTotalKimatsuMinouZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinTotalKimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken1JigyoNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken1JigyoNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofuken1JigyoNendoFrom() As Date
            Get
                Try 
                    Return CType((Me(Me.tableM_HtsB05x02.Dofuken1JigyoNendoFromColumn.ColumnName)),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken1JigyoNendoFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken1JigyoNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken1JigyoNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofuken1JigyoNendoTo() As Date
            Get
                Try 
                    Return CType((Me(Me.tableM_HtsB05x02.Dofuken1JigyoNendoToColumn.ColumnName)),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken1JigyoNendoTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken1KishuMinouZeiKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken1KishuMinouZeiKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1KishuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofuken1KishuMinouZeiKampu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec((Me(Me.tableM_HtsB05x02.Dofuken1KishuMinouZeiKampuColumn.ColumnName)))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken1KishuMinouZeiKampu' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1KishuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken1KishuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken1KishuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1KishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofuken1KishuMinouZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec((Me(Me.tableM_HtsB05x02.Dofuken1KishuMinouZeiColumn.ColumnName)))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken1KishuMinouZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1KishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken1JutoTorikuzushiNofuKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken1JutoTorikuzushiNofuKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1JutoTorikuzushiNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofuken1JutoTorikuzushiNofuKampu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec((Me(Me.tableM_HtsB05x02.Dofuken1JutoTorikuzushiNofuKampuColumn.ColumnName)))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken1JutoTorikuzushiNofuKampu' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1JutoTorikuzushiNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken1JutoTorikuzushiNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken1JutoTorikuzushiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1JutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofuken1JutoTorikuzushiNofu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec((Me(Me.tableM_HtsB05x02.Dofuken1JutoTorikuzushiNofuColumn.ColumnName)))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Dofuken1JutoTorikuzushiNofu' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1JutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuken1KaribaraiKeiriNofuKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Dofuken1KaribaraiKeiriNofuKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Dofuken1KaribaraiKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
