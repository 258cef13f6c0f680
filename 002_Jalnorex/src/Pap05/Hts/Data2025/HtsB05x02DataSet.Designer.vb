Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB05x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB05x02Row
        Inherits Global.System.Data.DataRow
        
        Public Property Hojin2KishuMinouZeiKampu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Hojin2KishuMinouZeiKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin2KishuMinouZeiKampu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2KishuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin2KishuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin2KishuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2KishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Hojin2KishuMinouZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Hojin2KishuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin2KishuMinouZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2KishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin2JutoTorikuzushiNofuKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin2JutoTorikuzushiNofuKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2JutoTorikuzushiNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        '法人-第2表_充当取崩し納付額
        Public Property Hojin2JutoTorikuzushiNofuKampu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Hojin2JutoTorikuzushiNofuKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin2JutoTorikuzushiNofuKampu' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2JutoTorikuzushiNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin2JutoTorikuzushiNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin2JutoTorikuzushiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2JutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        '法人-第2表_充当取崩し納付額(計)
        Public Property Hojin2JutoTorikuzushiNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Hojin2JutoTorikuzushiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin2JutoTorikuzushiNofu' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2JutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin2KaribaraiKeiriNofuKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin2KaribaraiKeiriNofuKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2KaribaraiKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        '法人-第2表_仮払経理納付額
        Public Property Hojin2KaribaraiKeiriNofuKampu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Hojin2KaribaraiKeiriNofuKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin2KaribaraiKeiriNofuKampu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2KaribaraiKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin2KaribaraiKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin2KaribaraiKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2KaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        '法人-第2表_仮払経理納付額(計)
        Public Property Hojin2KaribaraiKeiriNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Hojin2KaribaraiKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin2KaribaraiKeiriNofu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2KaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin2SonkinKeiriNofuKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin2SonkinKeiriNofuKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2SonkinKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        '法人-第2表_損金経理納付額
        Public Property Hojin2SonkinKeiriNofuKampu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Hojin2SonkinKeiriNofuKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin2SonkinKeiriNofuKampu' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2SonkinKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin2SonkinKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin2SonkinKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2SonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        '法人-第2表_損金経理納付額(計)
        Public Property Hojin2SonkinKeiriNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Hojin2SonkinKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin2SonkinKeiriNofu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2SonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin2KimatsuMinouZeiKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin2KimatsuMinouZeiKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2KimatsuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Hojin2KimatsuMinouZeiKampu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Hojin2KimatsuMinouZeiKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin2KimatsuMinouZeiKampu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2KimatsuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin2KimatsuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin2KimatsuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2KimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '法人-第2表_期末未納付法人税額（計） 
        Public Property Hojin2KimatsuMinouZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Hojin2KimatsuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin2KimatsuMinouZei' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2KimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinChukanToukiHasseiZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinChukanToukiHasseiZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinChukanToukiHasseiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '法人-中間_当期発生税額（税額計）
        Public Property HojinChukanToukiHasseiZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.HojinChukanToukiHasseiZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinChukanToukiHasseiZei' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinChukanToukiHasseiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinChukanToukiHasseiZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinChukanToukiHasseiZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinChukanToukiHasseiZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '法人-中間_当期発生税額（税額計）区分
        Public Property HojinChukanToukiHasseiZeiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB05x02.HojinChukanToukiHasseiZeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinChukanToukiHasseiZeiKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinChukanToukiHasseiZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinChukanToukiHasseiZeiHojin() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinChukanToukiHasseiZeiHojinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinChukanToukiHasseiZeiHojinColumn.ColumnName) = value
            End Set
        End Property
        
        '法人-中間_当期発生税額（うち法人税額）
        Public Property HojinChukanToukiHasseiZeiHojin() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.HojinChukanToukiHasseiZeiHojinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinChukanToukiHasseiZeiHojin' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinChukanToukiHasseiZeiHojinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinChukanToukiHasseiZeiChihoHojin() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinChukanToukiHasseiZeiChihoHojinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinChukanToukiHasseiZeiChihoHojinColumn.ColumnName) = value
            End Set
        End Property
        
        '法人-中間_当期発生税額（うち地方法人税額）
        Public Property HojinChukanToukiHasseiZeiChihoHojin() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.HojinChukanToukiHasseiZeiChihoHojinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinChukanToukiHasseiZeiChihoHojin' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinChukanToukiHasseiZeiChihoHojinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinChukanJutoTorikuzushiNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinChukanJutoTorikuzushiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinChukanJutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        '法人-中間_充当取崩し納付額
        Public Property HojinChukanJutoTorikuzushiNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.HojinChukanJutoTorikuzushiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinChukanJutoTorikuzushiNofu' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinChukanJutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinChukanKaribaraiKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinChukanKaribaraiKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinChukanKaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        '法人-中間_仮払経理納付額
        Public Property HojinChukanKaribaraiKeiriNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.HojinChukanKaribaraiKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinChukanKaribaraiKeiriNofu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinChukanKaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinChukanSonkinKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinChukanSonkinKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinChukanSonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        '法人-中間_損金経理納付額
        Public Property HojinChukanSonkinKeiriNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.HojinChukanSonkinKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinChukanSonkinKeiriNofu' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinChukanSonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinChukanKimatsuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinChukanKimatsuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinChukanKimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '法人-中間_期末未納付税額差引額 
        Public Property HojinChukanKimatsuMinouZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.HojinChukanKimatsuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinChukanKimatsuMinouZei' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinChukanKimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinKakuteiToukiHasseiZeiKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        '法人-確定_当期発生税額（税額計）
        Public Property HojinKakuteiToukiHasseiZeiKampu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinKakuteiToukiHasseiZeiKampu' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinKakuteiToukiHasseiZeiKampuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiKampuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiKampuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '法人-確定_当期発生税額（税額計）区分
        Public Property HojinKakuteiToukiHasseiZeiKampuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiKampuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinKakuteiToukiHasseiZeiKampuKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiKampuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinKakuteiToukiHasseiZeiHojinKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiHojinKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiHojinKampuColumn.ColumnName) = value
            End Set
        End Property
        
        '法人-確定_当期発生税額（うち法人税額）
        Public Property HojinKakuteiToukiHasseiZeiHojinKampu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiHojinKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'HojinKakuteiToukiHasseiZeiHojinKampu' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiHojinKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinKakuteiToukiHasseiZeiChihoHojinKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiChihoHojinKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiChihoHojinKampuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
