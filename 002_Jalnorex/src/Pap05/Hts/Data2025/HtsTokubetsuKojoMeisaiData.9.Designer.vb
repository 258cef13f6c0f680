Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsTokubetsuKojoMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsTokubetsuKojoMeisaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiChokaKoseigakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiChokaKoseigakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuTokuteiChokaKoseigakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiChokaKoseigakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'SangyoKyosoryokuTokuteiChokaKose"& _ 
                            "igakuToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiSpecialKojogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiSpecialKojogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuTokuteiSpecialKojogakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiSpecialKojogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'SangyoKyosoryokuTokuteiSpecialKojo"& _ 
                            "gakuToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'FukkoSangyoKikaiShutokuKojoKanoga"& _ 
                            "kuZenkiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'FukkoSangyoKikaiShutokuChokaKose"& _ 
                            "igakuZenkiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuSpecialKojogakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuSpecialKojogakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuSpecialKojogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukkoSangyoKikaiShutokuSpecialKojogakuZenkiKei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuSpecialKojogakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'FukkoSangyoKikaiShutokuSpecialKoj"& _ 
                            "ogakuZenkiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuSpecialKojogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuKojoKanogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuKojoKanogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukkoSangyoKikaiShutokuKojoKanogakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuKojoKanogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'FukkoSangyoKikaiShutokuKojoKanoga"& _ 
                            "kuToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuChokaKoseigakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuChokaKoseigakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukkoSangyoKikaiShutokuChokaKoseigakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuChokaKoseigakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'FukkoSangyoKikaiShutokuChokaKoseig"& _ 
                            "akuToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuSpecialKojogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuSpecialKojogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukkoSangyoKikaiShutokuSpecialKojogakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuSpecialKojogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'FukkoSangyoKikaiShutokuSpecialKojo"& _ 
                            "gakuToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKoyoKojoKanogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKoyoKojoKanogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKoyoKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukkoSangyoKoyoKojoKanogakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKoyoKojoKanogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'FukkoSangyoKoyoKojoKanogakuToki' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKoyoKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKoyoChokaKoseigakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKoyoChokaKoseigakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKoyoChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukkoSangyoKoyoChokaKoseigakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKoyoChokaKoseigakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'FukkoSangyoKoyoChokaKoseigakuToki"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKoyoChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKoyoSpecialKojogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKoyoSpecialKojogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKoyoSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukkoSangyoKoyoSpecialKojogakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKoyoSpecialKojogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'FukkoSangyoKoyoSpecialKojogakuToki"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKoyoSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalKojoKanogaku() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.TotalKojoKanogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.TotalKojoKanogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalKojoKanogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.TotalKojoKanogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'TotalKojoKanogaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.TotalKojoKanogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalChokaKoseigaku() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.TotalChokaKoseigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.TotalChokaKoseigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalChokaKoseigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.TotalChokaKoseigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'TotalChokaKoseigaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.TotalChokaKoseigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalSpecialKojogaku() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.TotalSpecialKojogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.TotalSpecialKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalSpecialKojogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.TotalSpecialKojogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'TotalSpecialKojogaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.TotalSpecialKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsTokubetsuKojoMeisai.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'RowVersion' の値は DBNull です。",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsTokubetsuKojoMeisai.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'LastUpdateUserID' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsTokubetsuKojoMeisai.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'LastUpdateTime' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiKojoKanogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTokubetsuKojoMeisai.TokiKojoKanogakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiKojoKanogakuNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.TokiKojoKanogakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiHojinzeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTokubetsuKojoMeisai.TokiHojinzeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiHojinzeigakuNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.TokiHojinzeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikenKenkyuKobetsuHojinzeiSpecialKojogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTokubetsuKojoMeisai.ShikenKenkyuKobetsuHojinzeiSpecialKojogakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikenKenkyuKobetsuHojinzeiSpecialKojogakuNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.ShikenKenkyuKobetsuHojinzeiSpecialKojogakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiHojinzeigakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTokubetsuKojoMeisai.TokiHojinzeigakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiHojinzeigakuKbnNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.TokiHojinzeigakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiZeigakuKijyunGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTokubetsuKojoMeisai.TokiZeigakuKijyunGakuColumn.ColumnName)
        End Function
        
    End Class
    
End Class
End Namespace
