Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB12x13Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB12x13Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM33_No33() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M33_No33Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M33_No33Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M33_No33() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M33_No33Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M33_No33' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M33_No33Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM33_No39() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M33_No39Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M33_No39Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M33_No39() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M33_No39Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M33_No39' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M33_No39Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM33_No41() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M33_No41Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M33_No41Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M33_No41() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M33_No41Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M33_No41' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M33_No41Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM33_No42() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M33_No42Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M33_No42Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M33_No42() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M33_No42Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M33_No42' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M33_No42Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKei_No30() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.Kei_No30Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No30Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kei_No30() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.Kei_No30Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'Kei_No30' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No30Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKei_No31() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.Kei_No31Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No31Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kei_No31() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.Kei_No31Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'Kei_No31' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No31Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKei_No32() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.Kei_No32Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No32Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kei_No32() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.Kei_No32Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'Kei_No32' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No32Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKei_No33() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.Kei_No33Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No33Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kei_No33() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.Kei_No33Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'Kei_No33' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No33Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKei_No34() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.Kei_No34Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No34Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kei_No34() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.Kei_No34Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'Kei_No34' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No34Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKei_No35() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.Kei_No35Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No35Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kei_No35() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.Kei_No35Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'Kei_No35' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No35Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKei_No36() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.Kei_No36Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No36Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kei_No36() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.Kei_No36Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'Kei_No36' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No36Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKei_No37() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.Kei_No37Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No37Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kei_No37() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.Kei_No37Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'Kei_No37' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No37Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKei_No38() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.Kei_No38Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No38Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kei_No38() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.Kei_No38Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'Kei_No38' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No38Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKei_No39() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.Kei_No39Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No39Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kei_No39() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.Kei_No39Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'Kei_No39' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No39Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKei_No40() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.Kei_No40Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No40Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kei_No40() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.Kei_No40Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'Kei_No40' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No40Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKei_No42() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.Kei_No42Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No42Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kei_No42() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.Kei_No42Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'Kei_No42' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No42Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB12x13.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB12x13.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB12x13.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo01Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.No01Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo01Null()
            Me(Me.tableM_HtsWB12x13.No01Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo02Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.No02Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo02Null()
            Me(Me.tableM_HtsWB12x13.No02Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo03Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.No03Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo03Null()
            Me(Me.tableM_HtsWB12x13.No03Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo04Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.No04Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo04Null()
            Me(Me.tableM_HtsWB12x13.No04Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo05Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.No05Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo05Null()
            Me(Me.tableM_HtsWB12x13.No05Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo06Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.No06Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo06Null()
            Me(Me.tableM_HtsWB12x13.No06Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo07Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.No07Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo07Null()
            Me(Me.tableM_HtsWB12x13.No07Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo08Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.No08Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo08Null()
            Me(Me.tableM_HtsWB12x13.No08Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo09Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.No09Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo09Null()
            Me(Me.tableM_HtsWB12x13.No09Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo10Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.No10Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo10Null()
            Me(Me.tableM_HtsWB12x13.No10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo11Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB12x13.No11Column.ColumnName)
        End Function
        
    End Class
    
End Class
End Namespace
