Namespace Pap05.Hts.Data2025
Partial Public Class HtsB03x01Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB03x01Row
        Inherits Global.System.Data.DataRow
        
        Public Property ShotokuSubTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ShotokuSubTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuSubTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuSubTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuKijunGakuRate() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuKijunGakuRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuKijunGakuRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuKijunGakuRate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ShotokuKijunGakuRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuKijunGakuRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuKijunGakuRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuKijunGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuKijunGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuKijunGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuKijunGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ShotokuKijunGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuKijunGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuKijunGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRyuhoKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.RyuhoKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.RyuhoKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RyuhoKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.RyuhoKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'RyuhoKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.RyuhoKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiRyuhoKin() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.KazeiRyuhoKinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoKinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiRyuhoKin() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.KazeiRyuhoKinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'KazeiRyuhoKin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoKinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiRyuhoKin3000UnderGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.KazeiRyuhoKin3000UnderGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoKin3000UnderGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiRyuhoKin3000UnderGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.KazeiRyuhoKin3000UnderGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'KazeiRyuhoKin3000UnderGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoKin3000UnderGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiRyuhoKinOkuUnderGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.KazeiRyuhoKinOkuUnderGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoKinOkuUnderGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiRyuhoKinOkuUnderGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.KazeiRyuhoKinOkuUnderGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'KazeiRyuhoKinOkuUnderGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoKinOkuUnderGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiRyuhoKinOkuOverGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.KazeiRyuhoKinOkuOverGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoKinOkuOverGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiRyuhoKinOkuOverGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.KazeiRyuhoKinOkuOverGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'KazeiRyuhoKinOkuOverGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoKinOkuOverGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiRyuhoKinTotal() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.KazeiRyuhoKinTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoKinTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiRyuhoKinTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.KazeiRyuhoKinTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'KazeiRyuhoKinTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoKinTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiRyuhoZei3000UnderRate() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.KazeiRyuhoZei3000UnderRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoZei3000UnderRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiRyuhoZei3000UnderRate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.KazeiRyuhoZei3000UnderRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'KazeiRyuhoZei3000UnderRate' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoZei3000UnderRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiRyuhoZei3000UnderPercentGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.KazeiRyuhoZei3000UnderPercentGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoZei3000UnderPercentGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiRyuhoZei3000UnderPercentGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.KazeiRyuhoZei3000UnderPercentGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'KazeiRyuhoZei3000UnderPercentGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoZei3000UnderPercentGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiRyuhoZeiOkuUnderRate() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.KazeiRyuhoZeiOkuUnderRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoZeiOkuUnderRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiRyuhoZeiOkuUnderRate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.KazeiRyuhoZeiOkuUnderRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'KazeiRyuhoZeiOkuUnderRate' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoZeiOkuUnderRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiRyuhoZeiOkuUnderPercentGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.KazeiRyuhoZeiOkuUnderPercentGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoZeiOkuUnderPercentGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiRyuhoZeiOkuUnderPercentGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.KazeiRyuhoZeiOkuUnderPercentGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'KazeiRyuhoZeiOkuUnderPercentGaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoZeiOkuUnderPercentGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiRyuhoZeiOkuOverRate() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.KazeiRyuhoZeiOkuOverRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoZeiOkuOverRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiRyuhoZeiOkuOverRate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.KazeiRyuhoZeiOkuOverRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'KazeiRyuhoZeiOkuOverRate' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoZeiOkuOverRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiRyuhoZeiOkuOverPercentGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.KazeiRyuhoZeiOkuOverPercentGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoZeiOkuOverPercentGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiRyuhoZeiOkuOverPercentGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.KazeiRyuhoZeiOkuOverPercentGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'KazeiRyuhoZeiOkuOverPercentGaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoZeiOkuOverPercentGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiRyuhoZeiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.KazeiRyuhoZeiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoZeiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiRyuhoZeiTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.KazeiRyuhoZeiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'KazeiRyuhoZeiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.KazeiRyuhoZeiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB03x01.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB03x01.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB03x01.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiRyuhoShotokuKinNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB03x01.TokiRyuhoShotokuKinColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiRyuhoShotokuKinNull()
            Me(Me.tableM_HtsB03x01.TokiRyuhoShotokuKinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiRyuhoShotokuKinKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB03x01.TokiRyuhoShotokuKinKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiRyuhoShotokuKinKbnNull()
            Me(Me.tableM_HtsB03x01.TokiRyuhoShotokuKinKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiRyuhoShotokuKinUchiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB03x01.TokiRyuhoShotokuKinUchiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiRyuhoShotokuKinUchiNull()
            Me(Me.tableM_HtsB03x01.TokiRyuhoShotokuKinUchiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiRyuhoZenkiHaitoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB03x01.TokiRyuhoZenkiHaitoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiRyuhoZenkiHaitoNull()
            Me(Me.tableM_HtsB03x01.TokiRyuhoZenkiHaitoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiRyuhoTokiHaitoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB03x01.TokiRyuhoTokiHaitoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiRyuhoTokiHaitoNull()
            Me(Me.tableM_HtsB03x01.TokiRyuhoTokiHaitoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiHojinZeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB03x01.TokiHojinZeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiHojinZeiNull()
            Me(Me.tableM_HtsB03x01.TokiHojinZeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
