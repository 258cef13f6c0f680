Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsYoteiDofukenSono2Data
    Inherits Global.System.Data.DataSet
    
    
    Partial Public Class M_HtsYoteiDofukenSono2Row
        Inherits Global.System.Data.DataRow
        
        Public Property NofuJigyoChihohojintokubetsuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoChihohojintokubetsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'NofuJigyoChihohojintokubetsuKbn' の値は " &  _
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoChihohojintokubetsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoChihohojintokubetsuTotal() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoChihohojintokubetsuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoChihohojintokubetsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoChihohojintokubetsuTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoChihohojintokubetsuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'NofuJigyoChihohojintokubetsuTotal' の値は " &  _
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoChihohojintokubetsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoEntaikin() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoEntaikinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoEntaikinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoEntaikin() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoEntaikinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'NofuJigyoEntaikin' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoEntaikinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoKashoshinkokuKasan() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoKashoshinkokuKasanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoKashoshinkokuKasanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoKashoshinkokuKasan() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoKashoshinkokuKasanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'NofuJigyoKashoshinkokuKasan' の値は D" &  _
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoKashoshinkokuKasanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoFushinkokuKasan() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoFushinkokuKasanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoFushinkokuKasanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoFushinkokuKasan() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoFushinkokuKasanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'NofuJigyoFushinkokuKasan' の値は DBN" &  _
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoFushinkokuKasanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoJukasan() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoJukasanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoJukasanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoJukasan() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoJukasanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'NofuJigyoJukasan' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoJukasanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoTotal() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'NofuJigyoTotal' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotal() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.TotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Total() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2.TotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'Total' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiJimusho() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.KazeiJimushoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.KazeiJimushoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiJimusho() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.KazeiJimushoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'KazeiJimusho' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.KazeiJimushoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuBankName() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.NofuBankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NofuBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuBankName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.NofuBankNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'NofuBankName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NofuBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuShitenName() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.NofuShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NofuShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuShitenName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.NofuShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'NofuShitenName' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NofuShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuTorimatomeZipCode() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.NofuTorimatomeZipCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NofuTorimatomeZipCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuTorimatomeZipCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.NofuTorimatomeZipCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'NofuTorimatomeZipCode' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NofuTorimatomeZipCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuTorimatome() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.NofuTorimatomeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NofuTorimatomeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuTorimatome() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.NofuTorimatomeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'NofuTorimatome' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NofuTorimatomeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsYoteiDofukenSono2.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'LastUpdateUserID' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsYoteiDofukenSono2.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'LastUpdateTime' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTodofukenNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.TodofukenNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTodofukenNameNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.TodofukenNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSeiriNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.SeiriNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSeiriNumberNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.SeiriNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJimushoNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.JimushoNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJimushoNumberNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.JimushoNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojinNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.HojinNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojinNumberNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.HojinNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShinokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.ShinokuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShinokuKbnNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.ShinokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuKenzeiNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.TeishutsuKenzeiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuKenzeiNameNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.TeishutsuKenzeiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuKenzeiNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.TeishutsuKenzeiNameKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuKenzeiNameKbnNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.TeishutsuKenzeiNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEltaxChihoKokyoCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.EltaxChihoKokyoCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEltaxChihoKokyoCodeNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.EltaxChihoKokyoCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEltaxZeimuJimushoCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.EltaxZeimuJimushoCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEltaxZeimuJimushoCodeNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.EltaxZeimuJimushoCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSheitenAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.SheitenAddressColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSheitenAddressNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.SheitenAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSheitenAddressJigyosyoRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.SheitenAddressJigyosyoRendoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSheitenAddressJigyosyoRendoNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.SheitenAddressJigyosyoRendoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
