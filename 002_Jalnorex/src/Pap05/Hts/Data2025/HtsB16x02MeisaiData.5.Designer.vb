Imports Jalnorex.Pap05.Framework.Library.NullReplace

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB16x02MeisaiData
    Inherits Global.System.Data.DataSet

    Partial Public Class M_HtsB16x02MeisaiRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChokaZenkiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ChokaZenkiKurikoshiGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x02Meisai.ChokaZenkiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChokaZenkiKurikoshiGaku() As Decimal
            Get
                Try
                    Return CType(NDec(Me(Me.tableM_HtsB16x02Meisai.ChokaZenkiKurikoshiGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ChokaZenkiKurikoshiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x02Meisai.ChokaZenkiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
       Public Property NChokaTokiNinyoFusokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ChokaTokiNinyoFusokuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x02Meisai.ChokaTokiNinyoFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChokaTokiNinyoFusokuGaku() As Decimal
            Get
                Try
                    Return CType(NDec(Me(Me.tableM_HtsB16x02Meisai.ChokaTokiNinyoFusokuGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ChokaTokiNinyoFusokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x02Meisai.ChokaTokiNinyoFusokuGakuColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChokaTokiNinyoTsumitateGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ChokaTokiNinyoTsumitateGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x02Meisai.ChokaTokiNinyoTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChokaTokiNinyoTsumitateGaku() As Decimal
            Get
                Try
                    Return CType(NDec(Me(Me.tableM_HtsB16x02Meisai.ChokaTokiNinyoTsumitateGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ChokaTokiNinyoTsumitateGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x02Meisai.ChokaTokiNinyoTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChokaYokukiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ChokaYokukiKurikoshiGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x02Meisai.ChokaYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChokaYokukiKurikoshiGaku() As Decimal
            Get
                Try
                    Return CType(NDec(Me(Me.tableM_HtsB16x02Meisai.ChokaYokukiKurikoshiGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ChokaYokukiKurikoshiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x02Meisai.ChokaYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusokuYokukiKurikoshiFusokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiFusokuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property FusokuYokukiKurikoshiFusokuGaku() As Decimal
            Get
                Try
                    Return CType(NDec(Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiFusokuGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'FusokuYokukiKurikoshiFusokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiFusokuGakuColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusokuTokiRoundGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.FusokuTokiRoundGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x02Meisai.FusokuTokiRoundGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property FusokuTokiRoundGaku() As Decimal
            Get
                Try
                    Return CType(NDec(Me(Me.tableM_HtsB16x02Meisai.FusokuTokiRoundGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'FusokuTokiRoundGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x02Meisai.FusokuTokiRoundGakuColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusokuYokukiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property FusokuYokukiKurikoshiGaku() As Decimal
            Get
                Try
                    Return CType(NDec(Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'FusokuYokukiKurikoshiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusokuYokukiKurikoshiZenkiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiZenkiGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiZenkiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property FusokuYokukiKurikoshiZenkiGaku() As Decimal
            Get
                Try
                    Return CType(NDec(Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiZenkiGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'FusokuYokukiKurikoshiZenkiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiZenkiGakuColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusokuYokukiKurikoshiTokiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiTokiGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiTokiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property FusokuYokukiKurikoshiTokiGaku() As Decimal
            Get
                Try
                    Return CType(NDec(Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiTokiGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'FusokuYokukiKurikoshiTokiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiTokiGakuColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusokuYokukiKurikoshiTokiGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiTokiGakuKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiTokiGakuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property FusokuYokukiKurikoshiTokiGakuKbn() As Boolean
            Get
                Try
                    Return CType(NBool(Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiTokiGakuKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'FusokuYokukiKurikoshiTokiGakuKbn' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiTokiGakuKbnColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMergerSpecialShokyakuFusokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.MergerSpecialShokyakuFusokuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x02Meisai.MergerSpecialShokyakuFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property MergerSpecialShokyakuFusokuGaku() As Decimal
            Get
                Try
                    Return CType(NDec(Me(Me.tableM_HtsB16x02Meisai.MergerSpecialShokyakuFusokuGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'MergerSpecialShokyakuFusokuGaku' の値は D" & _
                            "BNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x02Meisai.MergerSpecialShokyakuFusokuGakuColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTekiyo() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.TekiyoColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x02Meisai.TekiyoColumn.ColumnName) = value
            End Set
        End Property

        Public Property Tekiyo() As String
            Get
                Try
                    Return CType(NStr(Me(Me.tableM_HtsB16x02Meisai.TekiyoColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'Tekiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsB16x02Meisai.TekiyoColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.RowVersionColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x02Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB16x02Meisai.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Byte())
                Me(Me.tableM_HtsB16x02Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x02Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return CType(NStr(Me(Me.tableM_HtsB16x02Meisai.LastUpdateUserIDColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsB16x02Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x02Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB16x02Meisai.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableM_HtsB16x02Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsInputMethodKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.InputMethodKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetInputMethodKbnNull()
            Me(Me.tableM_HtsB16x02Meisai.InputMethodKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTokiSanshutsuGakuRoundKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.TokiSanshutsuGakuRoundKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTokiSanshutsuGakuRoundKbnNull()
            Me(Me.tableM_HtsB16x02Meisai.TokiSanshutsuGakuRoundKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShisanShuruiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.ShisanShuruiColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShisanShuruiNull()
            Me(Me.tableM_HtsB16x02Meisai.ShisanShuruiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShisanKouzouNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.ShisanKouzouColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShisanKouzouNull()
            Me(Me.tableM_HtsB16x02Meisai.ShisanKouzouColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShisanSaimokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.ShisanSaimokuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShisanSaimokuNull()
            Me(Me.tableM_HtsB16x02Meisai.ShisanSaimokuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShutokuDateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.ShutokuDateColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShutokuDateNull()
            Me(Me.tableM_HtsB16x02Meisai.ShutokuDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsJyogyoDateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.JyogyoDateColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetJyogyoDateNull()
            Me(Me.tableM_HtsB16x02Meisai.JyogyoDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTokiShokyakuTsukiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.TokiShokyakuTsukiColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTokiShokyakuTsukiNull()
            Me(Me.tableM_HtsB16x02Meisai.TokiShokyakuTsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTokiShokyakuTsukiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.TokiShokyakuTsukiKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTokiShokyakuTsukiKbnNull()
            Me(Me.tableM_HtsB16x02Meisai.TokiShokyakuTsukiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTaiyoNensuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.TaiyoNensuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTaiyoNensuNull()
            Me(Me.tableM_HtsB16x02Meisai.TaiyoNensuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShutokuGakuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.ShutokuGakuSotoColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShutokuGakuSotoNull()
            Me(Me.tableM_HtsB16x02Meisai.ShutokuGakuSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShutokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.ShutokuGakuColumn.ColumnName)
        End Function

    End Class

End Class
End Namespace
