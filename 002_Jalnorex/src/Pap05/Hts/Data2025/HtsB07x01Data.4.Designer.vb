Option Strict Off
Option Explicit On


Namespace Pap05.Hts.Data2025
Partial Public Class HtsB07x01Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB07x01Row
        Inherits Global.System.Data.DataRow
        
        Public Property SashihikiKoteiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01.SashihikiKoteiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'SashihikiKoteiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.SashihikiKoteiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.SashihikiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.SashihikiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01.SashihikiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'SashihikiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.SashihikiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuSaigaiSonshitsuTanaoroshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.KampuSaigaiSonshitsuTanaoroshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.KampuSaigaiSonshitsuTanaoroshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuSaigaiSonshitsuTanaoroshiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01.KampuSaigaiSonshitsuTanaoroshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'KampuSaigaiSonshitsuTanaoroshiGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.KampuSaigaiSonshitsuTanaoroshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuSaigaiSonshitsuKoteiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.KampuSaigaiSonshitsuKoteiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.KampuSaigaiSonshitsuKoteiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuSaigaiSonshitsuKoteiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01.KampuSaigaiSonshitsuKoteiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'KampuSaigaiSonshitsuKoteiGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.KampuSaigaiSonshitsuKoteiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuSaigaiSonshitsuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.KampuSaigaiSonshitsuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.KampuSaigaiSonshitsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuSaigaiSonshitsuTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01.KampuSaigaiSonshitsuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'KampuSaigaiSonshitsuTotal' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.KampuSaigaiSonshitsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChukanSaigaiSonshitsuKurimodoshiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.ChukanSaigaiSonshitsuKurimodoshiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.ChukanSaigaiSonshitsuKurimodoshiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChukanSaigaiSonshitsuKurimodoshiTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01.ChukanSaigaiSonshitsuKurimodoshiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'ChukanSaigaiSonshitsuKurimodoshiTotal' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.ChukanSaigaiSonshitsuKurimodoshiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKurimodoshiSaigaiSonshitsuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.KurimodoshiSaigaiSonshitsuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.KurimodoshiSaigaiSonshitsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KurimodoshiSaigaiSonshitsuTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01.KurimodoshiSaigaiSonshitsuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'KurimodoshiSaigaiSonshitsuTotal' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.KurimodoshiSaigaiSonshitsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKurikoshiKojoSonshitsuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.KurikoshiKojoSonshitsuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.KurikoshiKojoSonshitsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KurikoshiKojoSonshitsuTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01.KurikoshiKojoSonshitsuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'KurikoshiKojoSonshitsuTotal' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.KurikoshiKojoSonshitsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB07x01.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB07x01.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB07x01.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessonkinSonkinSannyuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.KessonkinSonkinSannyuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessonkinSonkinSannyuKbnNull()
            Me(Me.tableM_HtsB07x01.KessonkinSonkinSannyuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoMaeShotokuKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.KojoMaeShotokuKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoMaeShotokuKingakuNull()
            Me(Me.tableM_HtsB07x01.KojoMaeShotokuKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoMaeShotokuKingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.KojoMaeShotokuKingakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoMaeShotokuKingakuKbnNull()
            Me(Me.tableM_HtsB07x01.KojoMaeShotokuKingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShotokuKojoGendoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.ShotokuKojoGendoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShotokuKojoGendoGakuNull()
            Me(Me.tableM_HtsB07x01.ShotokuKojoGendoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShotokuKojoGendoWariaiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.ShotokuKojoGendoWariaiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShotokuKojoGendoWariaiKbnNull()
            Me(Me.tableM_HtsB07x01.ShotokuKojoGendoWariaiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShotokuKojoGendoWariaiKbnUwagakiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.ShotokuKojoGendoWariaiKbnUwagakiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShotokuKojoGendoWariaiKbnUwagakiKbnNull()
            Me(Me.tableM_HtsB07x01.ShotokuKojoGendoWariaiKbnUwagakiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMisumiKessonGakuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.MisumiKessonGakuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMisumiKessonGakuTotalNull()
            Me(Me.tableM_HtsB07x01.MisumiKessonGakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiKojoGakuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.TokiKojoGakuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiKojoGakuTotalNull()
            Me(Me.tableM_HtsB07x01.TokiKojoGakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiKojoGakuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.YokukiKojoGakuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiKojoGakuTotalNull()
            Me(Me.tableM_HtsB07x01.YokukiKojoGakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiKessonGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.TokiKessonGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiKessonGakuNull()
            Me(Me.tableM_HtsB07x01.TokiKessonGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiSaigaiKojoMisumiKessonGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.TokiSaigaiKojoMisumiKessonGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiSaigaiKojoMisumiKessonGakuNull()
            Me(Me.tableM_HtsB07x01.TokiSaigaiKojoMisumiKessonGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiSaigaiKojoMisumiKessonGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.TokiSaigaiKojoMisumiKessonGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiSaigaiKojoMisumiKessonGakuKbnNull()
            Me(Me.tableM_HtsB07x01.TokiSaigaiKojoMisumiKessonGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiSaigaiKurimodoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.TokiSaigaiKurimodoshiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiSaigaiKurimodoshiGakuNull()
            Me(Me.tableM_HtsB07x01.TokiSaigaiKurimodoshiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiSaigaiKurimodoshiGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.TokiSaigaiKurimodoshiGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiSaigaiKurimodoshiGakuKbnNull()
            Me(Me.tableM_HtsB07x01.TokiSaigaiKurimodoshiGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiSaigaiYokukiKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.TokiSaigaiYokukiKojoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiSaigaiYokukiKojoGakuNull()
            Me(Me.tableM_HtsB07x01.TokiSaigaiYokukiKojoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiAoiroKojoMisumiKessonGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.TokiAoiroKojoMisumiKessonGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiAoiroKojoMisumiKessonGakuNull()
            Me(Me.tableM_HtsB07x01.TokiAoiroKojoMisumiKessonGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiAoiroKojoMisumiKessonGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.TokiAoiroKojoMisumiKessonGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiAoiroKojoMisumiKessonGakuKbnNull()
            Me(Me.tableM_HtsB07x01.TokiAoiroKojoMisumiKessonGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiAoiroKurimodoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.TokiAoiroKurimodoshiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiAoiroKurimodoshiGakuNull()
            Me(Me.tableM_HtsB07x01.TokiAoiroKurimodoshiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiAoiroKurimodoshiGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.TokiAoiroKurimodoshiGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiAoiroKurimodoshiGakuKbnNull()
            Me(Me.tableM_HtsB07x01.TokiAoiroKurimodoshiGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiAoiroYokukiKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.TokiAoiroYokukiKojoGakuColumn.ColumnName)
        End Function
        
    End Class
    
End Class
End Namespace
