Imports Jalnorex.Pap05.Framework.Library.NullReplace

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB16x02Data
    Inherits DataSet




#Region "M_HtsB16x02Row"

    Partial Public Class M_HtsB16x02Row
        Inherits DataRow

        Public Property KaiteiShutokuGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x02.KaiteiShutokuGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x02' にある列 'KaiteiShutokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x02.KaiteiShutokuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKaiteiShokyakuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.KaiteiShokyakuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x02.KaiteiShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KaiteiShokyakuGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x02.KaiteiShokyakuGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x02' にある列 'KaiteiShokyakuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x02.KaiteiShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.ZokaGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x02.ZokaGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZokaGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x02.ZokaGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x02' にある列 'ZokaGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x02.ZokaGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNormalShokyakuLimit() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.NormalShokyakuLimitColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x02.NormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property

        Public Property NormalShokyakuLimit() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x02.NormalShokyakuLimitColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x02' にある列 'NormalShokyakuLimit' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x02.NormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiNormalShokyakuLimit() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.TokiNormalShokyakuLimitColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x02.TokiNormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiNormalShokyakuLimit() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x02.TokiNormalShokyakuLimitColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x02' にある列 'TokiNormalShokyakuLimit' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x02.TokiNormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSpecialShokyakuLimitSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.SpecialShokyakuLimitSotoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x02.SpecialShokyakuLimitSotoColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialShokyakuLimitSoto() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x02.SpecialShokyakuLimitSotoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x02' にある列 'SpecialShokyakuLimitSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x02.SpecialShokyakuLimitSotoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSpecialShokyakuLimit() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.SpecialShokyakuLimitColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x02.SpecialShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialShokyakuLimit() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x02.SpecialShokyakuLimitColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x02' にある列 'SpecialShokyakuLimit' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x02.SpecialShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZenkiFusokuGakuUchi() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.ZenkiFusokuGakuUchiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x02.ZenkiFusokuGakuUchiColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZenkiFusokuGakuUchi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x02.ZenkiFusokuGakuUchiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x02' にある列 'ZenkiFusokuGakuUchi' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x02.ZenkiFusokuGakuUchiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZenkiFusokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.ZenkiFusokuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x02.ZenkiFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZenkiFusokuGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x02.ZenkiFusokuGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x02' にある列 'ZenkiFusokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x02.ZenkiFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiAllShokyakuLimitTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.TokiAllShokyakuLimitTotalColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x02.TokiAllShokyakuLimitTotalColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiAllShokyakuLimitTotal() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x02.TokiAllShokyakuLimitTotalColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x02' にある列 'TokiAllShokyakuLimitTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x02.TokiAllShokyakuLimitTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiShokyakuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.TokiShokyakuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x02.TokiShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiShokyakuGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x02.TokiShokyakuGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x02' にある列 'TokiShokyakuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x02.TokiShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSashihikiShokyakuGakuFusoku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.SashihikiShokyakuGakuFusokuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x02.SashihikiShokyakuGakuFusokuColumn.ColumnName) = value
            End Set
        End Property

        Public Property SashihikiShokyakuGakuFusoku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x02.SashihikiShokyakuGakuFusokuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x02' にある列 'SashihikiShokyakuGakuFusoku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x02.SashihikiShokyakuGakuFusokuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSashihikiShokyakuGakuChoka() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.SashihikiShokyakuGakuChokaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x02.SashihikiShokyakuGakuChokaColumn.ColumnName) = value
            End Set
        End Property

        Public Property SashihikiShokyakuGakuChoka() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x02.SashihikiShokyakuGakuChokaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x02' にある列 'SashihikiShokyakuGakuChoka' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x02.SashihikiShokyakuGakuChokaColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChokaZenkiKurikoshiGakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x02.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChokaZenkiKurikoshiGakuSoto() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x02.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x02' にある列 'ChokaZenkiKurikoshiGakuSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x02.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChokaZenkiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.ChokaZenkiKurikoshiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x02.ChokaZenkiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChokaZenkiKurikoshiGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x02.ChokaZenkiKurikoshiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x02' にある列 'ChokaZenkiKurikoshiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x02.ChokaZenkiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChokaTokiNinyoFusokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.ChokaTokiNinyoFusokuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x02.ChokaTokiNinyoFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChokaTokiNinyoFusokuGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x02.ChokaTokiNinyoFusokuGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x02' にある列 'ChokaTokiNinyoFusokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x02.ChokaTokiNinyoFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChokaTokiNinyoTsumitateGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.ChokaTokiNinyoTsumitateGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x02.ChokaTokiNinyoTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChokaTokiNinyoTsumitateGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x02.ChokaTokiNinyoTsumitateGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x02' にある列 'ChokaTokiNinyoTsumitateGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x02.ChokaTokiNinyoTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChokaYokukiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.ChokaYokukiKurikoshiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x02.ChokaYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChokaYokukiKurikoshiGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x02.ChokaYokukiKurikoshiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x02' にある列 'ChokaYokukiKurikoshiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x02.ChokaYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusokuYokukiKurikoshiFusokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiFusokuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property FusokuYokukiKurikoshiFusokuGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiFusokuGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x02' にある列 'FusokuYokukiKurikoshiFusokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusokuTokiRoundGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.FusokuTokiRoundGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x02.FusokuTokiRoundGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property FusokuTokiRoundGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x02.FusokuTokiRoundGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x02' にある列 'FusokuTokiRoundGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x02.FusokuTokiRoundGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusokuYokukiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property FusokuYokukiKurikoshiGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x02' にある列 'FusokuYokukiKurikoshiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusokuYokukiKurikoshiZenkiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiZenkiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiZenkiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property FusokuYokukiKurikoshiZenkiGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiZenkiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsB16x02' にある列 'FusokuYokukiKurikoshiZenkiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiZenkiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusokuYokukiKurikoshiTokiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiTokiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiTokiGakuColumn.ColumnName) = value
            End Set
        End Property

    End Class

#End Region


End Class
End Namespace
