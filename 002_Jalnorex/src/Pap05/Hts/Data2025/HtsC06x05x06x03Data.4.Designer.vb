Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06x05x06x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06x05x06x03Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRodoshaHakenHakensakiShiharaiKingakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.RodoshaHakenHakensakiShiharaiKingakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.RodoshaHakenHakensakiShiharaiKingakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RodoshaHakenHakensakiShiharaiKingakuTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.RodoshaHakenHakensakiShiharaiKingakuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'RodoshaHakenHakensakiShiharaiKingakuTota"& _ 
                            "l' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.RodoshaHakenHakensakiShiharaiKingakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRodoshaHakenShogaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.RodoshaHakenShogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.RodoshaHakenShogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RodoshaHakenShogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.RodoshaHakenShogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'RodoshaHakenShogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.RodoshaHakenShogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRodoshaHakenKojogaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.RodoshaHakenKojogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.RodoshaHakenKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RodoshaHakenKojogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.RodoshaHakenKojogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'RodoshaHakenKojogaku' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.RodoshaHakenKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiShotokukazeiJigyogaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.HikazeiShotokukazeiJigyogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikazeiShotokukazeiJigyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiShotokukazeiJigyogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.HikazeiShotokukazeiJigyogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'HikazeiShotokukazeiJigyogaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikazeiShotokukazeiJigyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiShunyukazeiJigyogaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.HikazeiShunyukazeiJigyogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikazeiShunyukazeiJigyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiShunyukazeiJigyogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.HikazeiShunyukazeiJigyogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'HikazeiShunyukazeiJigyogaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikazeiShunyukazeiJigyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiKojogaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.HikazeiKojogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikazeiKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiKojogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.HikazeiKojogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'HikazeiKojogaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikazeiKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiKojogakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.HikazeiKojogakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikazeiKojogakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiKojogakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06x05x06x03.HikazeiKojogakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'HikazeiKojogakuKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikazeiKojogakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiShotokukazeiJyugyoshasu() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.HikazeiShotokukazeiJyugyoshasuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikazeiShotokukazeiJyugyoshasuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiShotokukazeiJyugyoshasu() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x05x06x03.HikazeiShotokukazeiJyugyoshasuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'HikazeiShotokukazeiJyugyoshasu' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikazeiShotokukazeiJyugyoshasuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiShunyukazeiJyugyoshasu() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.HikazeiShunyukazeiJyugyoshasuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikazeiShunyukazeiJyugyoshasuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiShunyukazeiJyugyoshasu() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x05x06x03.HikazeiShunyukazeiJyugyoshasuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'HikazeiShunyukazeiJyugyoshasu' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikazeiShunyukazeiJyugyoshasuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiJyugyoshasu() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.HikazeiJyugyoshasuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikazeiJyugyoshasuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiJyugyoshasu() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x05x06x03.HikazeiJyugyoshasuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'HikazeiJyugyoshasu' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikazeiJyugyoshasuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHoshuKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.HoshuKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HoshuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HoshuKyuyoGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.HoshuKyuyoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'HoshuKyuyoGaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HoshuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoyoAnteiKoyoAnteiKojogaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.KoyoAnteiKoyoAnteiKojogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KoyoAnteiKoyoAnteiKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoyoAnteiKoyoAnteiKojogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.KoyoAnteiKoyoAnteiKojogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'KoyoAnteiKoyoAnteiKojogaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KoyoAnteiKoyoAnteiKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoyoAnteiKojogakuChoseiRateBunshi() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.KoyoAnteiKojogakuChoseiRateBunshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KoyoAnteiKojogakuChoseiRateBunshiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoyoAnteiKojogakuChoseiRateBunshi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.KoyoAnteiKojogakuChoseiRateBunshiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'KoyoAnteiKojogakuChoseiRateBunshi'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KoyoAnteiKojogakuChoseiRateBunshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoyoAnteiKojogakuChoseiRateBunbo() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.KoyoAnteiKojogakuChoseiRateBunboColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KoyoAnteiKojogakuChoseiRateBunboColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoyoAnteiKojogakuChoseiRateBunbo() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.KoyoAnteiKojogakuChoseiRateBunboColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'KoyoAnteiKojogakuChoseiRateBunbo' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KoyoAnteiKojogakuChoseiRateBunboColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukakachiKojogaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.FukakachiKojogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.FukakachiKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukakachiKojogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.FukakachiKojogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'FukakachiKojogaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.FukakachiKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukakachiKojogakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.FukakachiKojogakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.FukakachiKojogakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukakachiKojogakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06x05x06x03.FukakachiKojogakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'FukakachiKojogakuKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.FukakachiKojogakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC06x05x06x03.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC06x05x06x03.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'LastUpdateUserID' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsC06x05x06x03.LastUpdateTimeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'LastUpdateTime' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKimatsuShihonkinGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x06x03.KimatsuShihonkinGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKimatsuShihonkinGakuNull()
            Me(Me.tableM_HtsC06x05x06x03.KimatsuShihonkinGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKimatsuJughoinSuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x06x03.KimatsuJughoinSuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKimatsuJughoinSuNull()
            Me(Me.tableM_HtsC06x05x06x03.KimatsuJughoinSuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekiyoKahiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x06x03.TekiyoKahiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekiyoKahiKbnNull()
            Me(Me.tableM_HtsC06x05x06x03.TekiyoKahiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeizokuKoyoshaKyuyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaKyuyoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeizokuKoyoshaKyuyoGakuNull()
            Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaKyuyoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeizokuKoyoshaHikakkuKyuyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaHikakkuKyuyoGakuColumn.ColumnName)
        End Function
        
    End Class
    
End Class
End Namespace
