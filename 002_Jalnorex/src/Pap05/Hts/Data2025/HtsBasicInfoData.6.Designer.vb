Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsBasicInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsBasicInfoRow
        Inherits Global.System.Data.DataRow
        
        Public Property ReserveVarcharField1() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsBasicInfo.ReserveVarcharField1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ReserveVarcharField1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ReserveVarcharField1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReserveDecimalField1() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ReserveDecimalField1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ReserveDecimalField1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ReserveDecimalField1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsBasicInfo.ReserveDecimalField1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ReserveDecimalField1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ReserveDecimalField1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReserveBitField1() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ReserveBitField1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ReserveBitField1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ReserveBitField1() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.ReserveBitField1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ReserveBitField1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ReserveBitField1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReserveDateField1() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ReserveDateField1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ReserveDateField1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ReserveDateField1() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsBasicInfo.ReserveDateField1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ReserveDateField1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ReserveDateField1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReserveVarcharField2() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ReserveVarcharField2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ReserveVarcharField2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ReserveVarcharField2() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsBasicInfo.ReserveVarcharField2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ReserveVarcharField2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ReserveVarcharField2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReserveDecimalField2() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ReserveDecimalField2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ReserveDecimalField2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ReserveDecimalField2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsBasicInfo.ReserveDecimalField2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ReserveDecimalField2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ReserveDecimalField2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReserveBitField2() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ReserveBitField2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ReserveBitField2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ReserveBitField2() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.ReserveBitField2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ReserveBitField2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ReserveBitField2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReserveDateField2() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ReserveDateField2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ReserveDateField2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ReserveDateField2() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsBasicInfo.ReserveDateField2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ReserveDateField2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ReserveDateField2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUpdateVersion() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.UpdateVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.UpdateVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UpdateVersion() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsBasicInfo.UpdateVersionColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'UpdateVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.UpdateVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NConvertFlg() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ConvertFlgColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ConvertFlgColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ConvertFlg() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.ConvertFlgColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ConvertFlg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ConvertFlgColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NConvertFlg2() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ConvertFlg2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ConvertFlg2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ConvertFlg2() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.ConvertFlg2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ConvertFlg2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ConvertFlg2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoZeiritsuHenkoFlg() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.JigyoZeiritsuHenkoFlgColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.JigyoZeiritsuHenkoFlgColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoZeiritsuHenkoFlg() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.JigyoZeiritsuHenkoFlgColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'JigyoZeiritsuHenkoFlg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.JigyoZeiritsuHenkoFlgColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoZeiritsuHenkoFlg2() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.JigyoZeiritsuHenkoFlg2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.JigyoZeiritsuHenkoFlg2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoZeiritsuHenkoFlg2() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.JigyoZeiritsuHenkoFlg2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'JigyoZeiritsuHenkoFlg2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.JigyoZeiritsuHenkoFlg2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoZeiritsuHenkoFlg3() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.JigyoZeiritsuHenkoFlg3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.JigyoZeiritsuHenkoFlg3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoZeiritsuHenkoFlg3() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.JigyoZeiritsuHenkoFlg3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'JigyoZeiritsuHenkoFlg3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.JigyoZeiritsuHenkoFlg3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinYoshikiSelectKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.HojinYoshikiSelectKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.HojinYoshikiSelectKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinYoshikiSelectKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.HojinYoshikiSelectKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'HojinYoshikiSelectKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.HojinYoshikiSelectKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoYoshikiSelectKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ChihoYoshikiSelectKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ChihoYoshikiSelectKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoYoshikiSelectKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.ChihoYoshikiSelectKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ChihoYoshikiSelectKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ChihoYoshikiSelectKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukinitsuMessageFlg() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.FukinitsuMessageFlgColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.FukinitsuMessageFlgColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukinitsuMessageFlg() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.FukinitsuMessageFlgColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'FukinitsuMessageFlg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.FukinitsuMessageFlgColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoseikuErrorFlg() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.GyoseikuErrorFlgColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.GyoseikuErrorFlgColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoseikuErrorFlg() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.GyoseikuErrorFlgColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'GyoseikuErrorFlg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.GyoseikuErrorFlgColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAutoCreateZeiritsuHenkoFlg() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.AutoCreateZeiritsuHenkoFlgColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.AutoCreateZeiritsuHenkoFlgColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AutoCreateZeiritsuHenkoFlg() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.AutoCreateZeiritsuHenkoFlgColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'AutoCreateZeiritsuHenkoFlg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.AutoCreateZeiritsuHenkoFlgColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGaikeiKaiseiInfoFlg() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.GaikeiKaiseiInfoFlgColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.GaikeiKaiseiInfoFlgColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GaikeiKaiseiInfoFlg() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.GaikeiKaiseiInfoFlgColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'GaikeiKaiseiInfoFlg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.GaikeiKaiseiInfoFlgColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsBasicInfo.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsBasicInfo.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsBasicInfo.LastUpdateTimeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojinKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsBasicInfo.HojinKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojinKbnNull()
            Me(Me.tableM_HtsBasicInfo.HojinKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
