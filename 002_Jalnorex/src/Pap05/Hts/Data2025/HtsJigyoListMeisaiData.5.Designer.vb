Namespace Pap05.Hts.Data2025
Partial Public Class HtsJigyoListMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsJigyoListMeisaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoDofuNofuGaku() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuNofuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoDofuNofuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuNofuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'JigyoDofuNofuGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoDofuChukanNofu() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuChukanNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuChukanNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoDofuChukanNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuChukanNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'JigyoDofuChukanNofu' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuChukanNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoDofuShinkokuNofuUp() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuShinkokuNofuUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuShinkokuNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoDofuShinkokuNofuUp() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuShinkokuNofuUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'JigyoDofuShinkokuNofuUp' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuShinkokuNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoDofuShinkokuNofuDown() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuShinkokuNofuDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuShinkokuNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoDofuShinkokuNofuDown() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuShinkokuNofuDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'JigyoDofuShinkokuNofuDown' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuShinkokuNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoDofuMikomiNofu() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuMikomiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuMikomiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoDofuMikomiNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuMikomiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'JigyoDofuMikomiNofu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuMikomiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoDofuSashihikiNofuUp() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuSashihikiNofuUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuSashihikiNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoDofuSashihikiNofuUp() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuSashihikiNofuUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'JigyoDofuSashihikiNofuUp' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuSashihikiNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoDofuSashihikiNofuDown() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuSashihikiNofuDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuSashihikiNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoDofuSashihikiNofuDown() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuSashihikiNofuDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'JigyoDofuSashihikiNofuDown' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuSashihikiNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoDofuRaikiyoteiNofu() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuRaikiyoteiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuRaikiyoteiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoDofuRaikiyoteiNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuRaikiyoteiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'JigyoDofuRaikiyoteiNofu' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoDofuRaikiyoteiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsJigyoListMeisai.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'RowVersion' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsJigyoListMeisai.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'LastUpdateUserID' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsJigyoListMeisai.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'LastUpdateTime' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTodofukenCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.TodofukenCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTodofukenCodeNull()
            Me(Me.tableM_HtsJigyoListMeisai.TodofukenCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTodofukenNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.TodofukenNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTodofukenNameNull()
            Me(Me.tableM_HtsJigyoListMeisai.TodofukenNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoNofuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.JigyoNofuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoNofuGakuNull()
            Me(Me.tableM_HtsJigyoListMeisai.JigyoNofuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoChukanNofuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.JigyoChukanNofuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoChukanNofuNull()
            Me(Me.tableM_HtsJigyoListMeisai.JigyoChukanNofuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShinkokuNofuUpNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.JigyoShinkokuNofuUpColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShinkokuNofuUpNull()
            Me(Me.tableM_HtsJigyoListMeisai.JigyoShinkokuNofuUpColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShinkokuNofuDownNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.JigyoShinkokuNofuDownColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShinkokuNofuDownNull()
            Me(Me.tableM_HtsJigyoListMeisai.JigyoShinkokuNofuDownColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoMikomiNofuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.JigyoMikomiNofuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoMikomiNofuNull()
            Me(Me.tableM_HtsJigyoListMeisai.JigyoMikomiNofuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoSashihikiNofuUpNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.JigyoSashihikiNofuUpColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoSashihikiNofuUpNull()
            Me(Me.tableM_HtsJigyoListMeisai.JigyoSashihikiNofuUpColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoSashihikiNofuDownNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.JigyoSashihikiNofuDownColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoSashihikiNofuDownNull()
            Me(Me.tableM_HtsJigyoListMeisai.JigyoSashihikiNofuDownColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoRaikiyoteiNofuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.JigyoRaikiyoteiNofuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoRaikiyoteiNofuNull()
            Me(Me.tableM_HtsJigyoListMeisai.JigyoRaikiyoteiNofuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoRaikiyoteiNofuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.JigyoRaikiyoteiNofuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoRaikiyoteiNofuKbnNull()
            Me(Me.tableM_HtsJigyoListMeisai.JigyoRaikiyoteiNofuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChihohojinNofuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.ChihohojinNofuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChihohojinNofuGakuNull()
            Me(Me.tableM_HtsJigyoListMeisai.ChihohojinNofuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChihohojinChukanNofuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.ChihohojinChukanNofuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChihohojinChukanNofuNull()
            Me(Me.tableM_HtsJigyoListMeisai.ChihohojinChukanNofuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChihohojinShinkokuNofuUpNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.ChihohojinShinkokuNofuUpColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChihohojinShinkokuNofuUpNull()
            Me(Me.tableM_HtsJigyoListMeisai.ChihohojinShinkokuNofuUpColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChihohojinShinkokuNofuDownNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.ChihohojinShinkokuNofuDownColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChihohojinShinkokuNofuDownNull()
            Me(Me.tableM_HtsJigyoListMeisai.ChihohojinShinkokuNofuDownColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChihohojinMikomiNofuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.ChihohojinMikomiNofuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChihohojinMikomiNofuNull()
            Me(Me.tableM_HtsJigyoListMeisai.ChihohojinMikomiNofuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChihohojinSashihikiNofuUpNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.ChihohojinSashihikiNofuUpColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChihohojinSashihikiNofuUpNull()
            Me(Me.tableM_HtsJigyoListMeisai.ChihohojinSashihikiNofuUpColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChihohojinSashihikiNofuDownNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.ChihohojinSashihikiNofuDownColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChihohojinSashihikiNofuDownNull()
            Me(Me.tableM_HtsJigyoListMeisai.ChihohojinSashihikiNofuDownColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChihohojinRaikiyoteiNofuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.ChihohojinRaikiyoteiNofuColumn.ColumnName)
        End Function
        
    End Class
    
End Class
End Namespace
