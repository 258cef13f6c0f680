Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsChokaKoseigakuMeisaiData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M_HtsChokaKoseigakuMeisaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuJigyonendoTo3() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoTo3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoTo3Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of DataColumn.
        '''</summary>
        Public Property FukkoSangyoKikaiShutokuJigyonendoTo3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoTo3Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'FukkoSangyoKikaiShutokuJigyonen"& _ 
                            "doTo3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoTo3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuTokiKojoKanogaku3() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuTokiKojoKanogaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuTokiKojoKanogaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property FukkoSangyoKikaiShutokuTokiKojoKanogaku3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuTokiKojoKanogaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'FukkoSangyoKikaiShutokuTokiKojoKan"& _ 
                            "ogaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuTokiKojoKanogaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuChokaKoseigaku3() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property FukkoSangyoKikaiShutokuChokaKoseigaku3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'FukkoSangyoKikaiShutokuChokaKoseig"& _ 
                            "aku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuJigyonendoFrom4() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoFrom4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoFrom4Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of DataColumn.
        '''</summary>
        Public Property FukkoSangyoKikaiShutokuJigyonendoFrom4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoFrom4Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'FukkoSangyoKikaiShutokuJigyonen"& _ 
                            "doFrom4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoFrom4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuJigyonendoTo4() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoTo4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoTo4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property FukkoSangyoKikaiShutokuJigyonendoTo4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoTo4Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'FukkoSangyoKikaiShutokuJigyonen"& _ 
                            "doTo4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoTo4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuTokiKojoKanogaku4() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuTokiKojoKanogaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuTokiKojoKanogaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property FukkoSangyoKikaiShutokuTokiKojoKanogaku4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuTokiKojoKanogaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'FukkoSangyoKikaiShutokuTokiKojoKan"& _ 
                            "ogaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuTokiKojoKanogaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuChokaKoseigaku4() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property FukkoSangyoKikaiShutokuChokaKoseigaku4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'FukkoSangyoKikaiShutokuChokaKoseig"& _ 
                            "aku4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'FukkoSangyoKikaiShutokuKojoKanogak"& _ 
                            "uZenkiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'FukkoSangyoKikaiShutokuChokaKoseigak"& _ 
                            "uZenkiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of DataColumn.
        '''</summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of DataColumn.
        '''</summary>
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsChokaKoseigakuMeisai.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'LastUpdateUserID' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'LastUpdateTime' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChushoKikaiShutokuJigyonendoFrom1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoFrom1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChushoKikaiShutokuJigyonendoFrom1Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoFrom1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChushoKikaiShutokuJigyonendoTo1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoTo1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChushoKikaiShutokuJigyonendoTo1Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoTo1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChushoKikaiShutokuTokiKojoKanogaku1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuTokiKojoKanogaku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChushoKikaiShutokuTokiKojoKanogaku1Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuTokiKojoKanogaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChushoKikaiShutokuChokaKoseigaku1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuChokaKoseigaku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChushoKikaiShutokuChokaKoseigaku1Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuChokaKoseigaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChushoKikaiShutokuJigyonendoFrom2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoFrom2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChushoKikaiShutokuJigyonendoFrom2Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoFrom2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChushoKikaiShutokuJigyonendoTo2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoTo2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChushoKikaiShutokuJigyonendoTo2Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoTo2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChushoKikaiShutokuTokiKojoKanogaku2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuTokiKojoKanogaku2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChushoKikaiShutokuTokiKojoKanogaku2Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuTokiKojoKanogaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChushoKikaiShutokuChokaKoseigaku2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuChokaKoseigaku2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChushoKikaiShutokuChokaKoseigaku2Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuChokaKoseigaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChushoKikaiShutokuKojoKanogakuZenkiKeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuKojoKanogakuZenkiKeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChushoKikaiShutokuKojoKanogakuZenkiKeiNull()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuKojoKanogakuZenkiKeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChushoKikaiShutokuChokaKoseigakuZenkiKeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuChokaKoseigakuZenkiKeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChushoKikaiShutokuChokaKoseigakuZenkiKeiNull()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuChokaKoseigakuZenkiKeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOkinawaKikaishutokuJigyonendoFrom1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoFrom1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOkinawaKikaishutokuJigyonendoFrom1Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoFrom1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOkinawaKikaishutokuJigyonendoTo1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoTo1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOkinawaKikaishutokuJigyonendoTo1Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoTo1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOkinawaKikaishutokuTokiKojoKanogaku1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuTokiKojoKanogaku1Column.ColumnName)
        End Function
        
    End Class
    
End Class
End Namespace
