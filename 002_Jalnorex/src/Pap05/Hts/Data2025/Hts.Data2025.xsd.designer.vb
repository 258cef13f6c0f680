Option Strict Off
Option Explicit On

Imports System

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC07x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC07x02Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShichosonKojoForeignZei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.SpecialShichosonKojoForeignZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialShichosonKojoForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialShichosonKojoForeignZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.SpecialShichosonKojoForeignZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'SpecialShichosonKojoForeignZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialShichosonKojoForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalTodofukenJugyoshaSu() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TotalTodofukenJugyoshaSuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TotalTodofukenJugyoshaSuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalTodofukenJugyoshaSu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TotalTodofukenJugyoshaSuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TotalTodofukenJugyoshaSu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TotalTodofukenJugyoshaSuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalShichosonJugyoshaSu() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TotalShichosonJugyoshaSuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TotalShichosonJugyoshaSuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalShichosonJugyoshaSu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TotalShichosonJugyoshaSuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TotalShichosonJugyoshaSu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TotalShichosonJugyoshaSuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalTodofukenKojoSubekiForeignZei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TotalTodofukenKojoSubekiForeignZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TotalTodofukenKojoSubekiForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalTodofukenKojoSubekiForeignZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TotalTodofukenKojoSubekiForeignZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TotalTodofukenKojoSubekiForeignZei' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TotalTodofukenKojoSubekiForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalShichosonKojoSubekiForeignZei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TotalShichosonKojoSubekiForeignZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TotalShichosonKojoSubekiForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalShichosonKojoSubekiForeignZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TotalShichosonKojoSubekiForeignZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TotalShichosonKojoSubekiForeignZei' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TotalShichosonKojoSubekiForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalTodofukenHojinzeiWarigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TotalTodofukenHojinzeiWarigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TotalTodofukenHojinzeiWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalTodofukenHojinzeiWarigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TotalTodofukenHojinzeiWarigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TotalTodofukenHojinzeiWarigaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TotalTodofukenHojinzeiWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalShichosonHojinzeiWarigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TotalShichosonHojinzeiWarigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TotalShichosonHojinzeiWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalShichosonHojinzeiWarigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TotalShichosonHojinzeiWarigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TotalShichosonHojinzeiWarigaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TotalShichosonHojinzeiWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalTodofukenKojoForeignZei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TotalTodofukenKojoForeignZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TotalTodofukenKojoForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalTodofukenKojoForeignZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TotalTodofukenKojoForeignZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TotalTodofukenKojoForeignZei' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TotalTodofukenKojoForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalShichosonKojoForeignZei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TotalShichosonKojoForeignZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TotalShichosonKojoForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalShichosonKojoForeignZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TotalShichosonKojoForeignZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TotalShichosonKojoForeignZei' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TotalShichosonKojoForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoMisaiKurikoshigakuTodofuken() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.KojoMisaiKurikoshigakuTodofukenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.KojoMisaiKurikoshigakuTodofukenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoMisaiKurikoshigakuTodofuken() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.KojoMisaiKurikoshigakuTodofukenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'KojoMisaiKurikoshigakuTodofuken' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.KojoMisaiKurikoshigakuTodofukenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoMisaiKurikoshigakuShichoson() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.KojoMisaiKurikoshigakuShichosonColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.KojoMisaiKurikoshigakuShichosonColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoMisaiKurikoshigakuShichoson() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.KojoMisaiKurikoshigakuShichosonColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'KojoMisaiKurikoshigakuShichoson' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.KojoMisaiKurikoshigakuShichosonColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC07x02.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC07x02.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC07x02.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSeireiDofukenTekiyoUmuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02.SeireiDofukenTekiyoUmuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSeireiDofukenTekiyoUmuNull()
            Me(Me.tableM_HtsC07x02.SeireiDofukenTekiyoUmuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSeireiShichosonTekiyoUmuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02.SeireiShichosonTekiyoUmuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSeireiShichosonTekiyoUmuNull()
            Me(Me.tableM_HtsC07x02.SeireiShichosonTekiyoUmuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoTaishoTokiKojoForeignZeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02.KojoTaishoTokiKojoForeignZeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoTaishoTokiKojoForeignZeiNull()
            Me(Me.tableM_HtsC07x02.KojoTaishoTokiKojoForeignZeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoTaishoGendoChokaForeignZeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02.KojoTaishoGendoChokaForeignZeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoTaishoGendoChokaForeignZeiNull()
            Me(Me.tableM_HtsC07x02.KojoTaishoGendoChokaForeignZeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoTaishoKeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02.KojoTaishoKeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoTaishoKeiNull()
            Me(Me.tableM_HtsC07x02.KojoTaishoKeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiKokuzeiKojoGendogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02.TokiKokuzeiKojoGendogakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiKokuzeiKojoGendogakuNull()
            Me(Me.tableM_HtsC07x02.TokiKokuzeiKojoGendogakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiChokaForeignZeiJodanNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02.TokiChokaForeignZeiJodanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiChokaForeignZeiJodanNull()
            Me(Me.tableM_HtsC07x02.TokiChokaForeignZeiJodanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiChokaForeignZeiGedanNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02.TokiChokaForeignZeiGedanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiChokaForeignZeiGedanNull()
            Me(Me.tableM_HtsC07x02.TokiChokaForeignZeiGedanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiDofukenKojoGendogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02.TokiDofukenKojoGendogakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiDofukenKojoGendogakuNull()
            Me(Me.tableM_HtsC07x02.TokiDofukenKojoGendogakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiShichosonKojoGendogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02.TokiShichosonKojoGendogakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiShichosonKojoGendogakuNull()
            Me(Me.tableM_HtsC07x02.TokiShichosonKojoGendogakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiKojoYoyugakuJodanNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02.TokiKojoYoyugakuJodanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiKojoYoyugakuJodanNull()
            Me(Me.tableM_HtsC07x02.TokiKojoYoyugakuJodanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiKojoYoyugakuGedanNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02.TokiKojoYoyugakuGedanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiKojoYoyugakuGedanNull()
            Me(Me.tableM_HtsC07x02.TokiKojoYoyugakuGedanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiKeiJodanNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02.TokiKeiJodanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiKeiJodanNull()
            Me(Me.tableM_HtsC07x02.TokiKeiJodanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiKeiGedanNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02.TokiKeiGedanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiKeiGedanNull()
            Me(Me.tableM_HtsC07x02.TokiKeiGedanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
