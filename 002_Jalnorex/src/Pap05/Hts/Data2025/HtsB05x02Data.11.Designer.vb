Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB05x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB05x02Row
        Inherits Global.System.Data.DataRow
        
        Public Property TorikuzushiHojinZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.TorikuzushiHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'TorikuzushiHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.TorikuzushiHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTorikuzushiHojinZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.TorikuzushiHojinZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.TorikuzushiHojinZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TorikuzushiHojinZeiKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB05x02.TorikuzushiHojinZeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'TorikuzushiHojinZeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.TorikuzushiHojinZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTorikuzushiJigyoZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.TorikuzushiJigyoZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.TorikuzushiJigyoZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TorikuzushiJigyoZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.TorikuzushiJigyoZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'TorikuzushiJigyoZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.TorikuzushiJigyoZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTorikuzushiJigyoZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.TorikuzushiJigyoZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.TorikuzushiJigyoZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TorikuzushiJigyoZeiKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB05x02.TorikuzushiJigyoZeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'TorikuzushiJigyoZeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.TorikuzushiJigyoZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTorikuzushiOtherSonkinSannyu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.TorikuzushiOtherSonkinSannyuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.TorikuzushiOtherSonkinSannyuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TorikuzushiOtherSonkinSannyu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.TorikuzushiOtherSonkinSannyuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'TorikuzushiOtherSonkinSannyu' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.TorikuzushiOtherSonkinSannyuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTorikuzushiOtherSonkinSannyuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.TorikuzushiOtherSonkinSannyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.TorikuzushiOtherSonkinSannyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TorikuzushiOtherSonkinSannyuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB05x02.TorikuzushiOtherSonkinSannyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'TorikuzushiOtherSonkinSannyuKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.TorikuzushiOtherSonkinSannyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTorikuzushiOtherSonkinFusannyu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.TorikuzushiOtherSonkinFusannyuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.TorikuzushiOtherSonkinFusannyuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TorikuzushiOtherSonkinFusannyu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.TorikuzushiOtherSonkinFusannyuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'TorikuzushiOtherSonkinFusannyu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.TorikuzushiOtherSonkinFusannyuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTorikuzushiOtherSonkinFusannyuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.TorikuzushiOtherSonkinFusannyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.TorikuzushiOtherSonkinFusannyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TorikuzushiOtherSonkinFusannyuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB05x02.TorikuzushiOtherSonkinFusannyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'TorikuzushiOtherSonkinFusannyuKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.TorikuzushiOtherSonkinFusannyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTorikuzushiOtherKamoku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.TorikuzushiOtherKamokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.TorikuzushiOtherKamokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TorikuzushiOtherKamoku() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB05x02.TorikuzushiOtherKamokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'TorikuzushiOtherKamoku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.TorikuzushiOtherKamokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTorikuzushiOtherKin() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.TorikuzushiOtherKinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.TorikuzushiOtherKinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TorikuzushiOtherKin() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.TorikuzushiOtherKinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'TorikuzushiOtherKin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.TorikuzushiOtherKinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTorikuzushiOtherKaribarai() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.TorikuzushiOtherKaribaraiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.TorikuzushiOtherKaribaraiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TorikuzushiOtherKaribarai() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.TorikuzushiOtherKaribaraiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'TorikuzushiOtherKaribarai' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.TorikuzushiOtherKaribaraiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTorikuzushiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.TorikuzushiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.TorikuzushiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TorikuzushiTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.TorikuzushiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'TorikuzushiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.TorikuzushiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKimatsuNozeiJutoKin() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.KimatsuNozeiJutoKinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.KimatsuNozeiJutoKinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KimatsuNozeiJutoKin() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.KimatsuNozeiJutoKinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'KimatsuNozeiJutoKin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.KimatsuNozeiJutoKinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.JigyoZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.JigyoZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'JigyoZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JigyoZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB05x02.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB05x02.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB05x02.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojin1JigyoNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Hojin1JigyoNendoFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojin1JigyoNendoFromNull()
            Me(Me.tableM_HtsB05x02.Hojin1JigyoNendoFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojin1JigyoNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Hojin1JigyoNendoToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojin1JigyoNendoToNull()
            Me(Me.tableM_HtsB05x02.Hojin1JigyoNendoToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojin1KishuMinouZeiKampuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Hojin1KishuMinouZeiKampuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojin1KishuMinouZeiKampuNull()
            Me(Me.tableM_HtsB05x02.Hojin1KishuMinouZeiKampuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojin1KishuMinouZeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Hojin1KishuMinouZeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojin1KishuMinouZeiNull()
            Me(Me.tableM_HtsB05x02.Hojin1KishuMinouZeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojin1JutoTorikuzushiNofuKampuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Hojin1JutoTorikuzushiNofuKampuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojin1JutoTorikuzushiNofuKampuNull()
            Me(Me.tableM_HtsB05x02.Hojin1JutoTorikuzushiNofuKampuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojin1JutoTorikuzushiNofuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Hojin1JutoTorikuzushiNofuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojin1JutoTorikuzushiNofuNull()
            Me(Me.tableM_HtsB05x02.Hojin1JutoTorikuzushiNofuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojin1KaribaraiKeiriNofuKampuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Hojin1KaribaraiKeiriNofuKampuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojin1KaribaraiKeiriNofuKampuNull()
            Me(Me.tableM_HtsB05x02.Hojin1KaribaraiKeiriNofuKampuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojin1KaribaraiKeiriNofuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Hojin1KaribaraiKeiriNofuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojin1KaribaraiKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.Hojin1KaribaraiKeiriNofuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojin1SonkinKeiriNofuKampuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Hojin1SonkinKeiriNofuKampuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojin1SonkinKeiriNofuKampuNull()
            Me(Me.tableM_HtsB05x02.Hojin1SonkinKeiriNofuKampuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojin1SonkinKeiriNofuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Hojin1SonkinKeiriNofuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojin1SonkinKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.Hojin1SonkinKeiriNofuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
