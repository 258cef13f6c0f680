Namespace Pap05.Hts.Data2025
Partial Public Class HtsY06x04x03Data
    Inherits Global.System.Data.DataSet

    Partial Public Class M_HtsY06x04x03Row
        Inherits Global.System.Data.DataRow

        Public Property HaishiAddress() As String
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.HaishiAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'HaishiAddress' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.HaishiAddressColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOldDate() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.OldDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.OldDateColumn.ColumnName) = value
            End Set
        End Property

        Public Property OldDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsY06x04x03.OldDateColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'OldDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.OldDateColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOldTsuki() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.OldTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.OldTsukiColumn.ColumnName) = value
            End Set
        End Property

        Public Property OldTsuki() As Integer
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.OldTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'OldTsuki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.OldTsukiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOldName() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.OldNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.OldNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property OldName() As String
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.OldNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'OldName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.OldNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOldAddress() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.OldAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.OldAddressColumn.ColumnName) = value
            End Set
        End Property

        Public Property OldAddress() As String
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.OldAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'OldAddress' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.OldAddressColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShuOverNengaku() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.SpecialShuOverNengakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuOverNengakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialShuOverNengaku() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.SpecialShuOverNengakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'SpecialShuOverNengaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuOverNengakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShuOverNengakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.SpecialShuOverNengakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuOverNengakuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialShuOverNengakuKbn() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsY06x04x03.SpecialShuOverNengakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'SpecialShuOverNengakuKbn' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuOverNengakuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShuOverTsukiUp() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.SpecialShuOverTsukiUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuOverTsukiUpColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialShuOverTsukiUp() As Integer
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.SpecialShuOverTsukiUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'SpecialShuOverTsukiUp' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuOverTsukiUpColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShuOverCalcUp() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.SpecialShuOverCalcUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuOverCalcUpColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialShuOverCalcUp() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.SpecialShuOverCalcUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'SpecialShuOverCalcUp' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuOverCalcUpColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShuOverCalcUpKbn() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.SpecialShuOverCalcUpKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuOverCalcUpKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialShuOverCalcUpKbn() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsY06x04x03.SpecialShuOverCalcUpKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'SpecialShuOverCalcUpKbn' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuOverCalcUpKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShuOverTsukiDown() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.SpecialShuOverTsukiDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuOverTsukiDownColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialShuOverTsukiDown() As Integer
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.SpecialShuOverTsukiDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'SpecialShuOverTsukiDown' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuOverTsukiDownColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShuOverCalcDown() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.SpecialShuOverCalcDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuOverCalcDownColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialShuOverCalcDown() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.SpecialShuOverCalcDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'SpecialShuOverCalcDown' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuOverCalcDownColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShuOverCalcDownKbn() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.SpecialShuOverCalcDownKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuOverCalcDownKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialShuOverCalcDownKbn() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsY06x04x03.SpecialShuOverCalcDownKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'SpecialShuOverCalcDownKbn' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuOverCalcDownKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShuUnderNengaku() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.SpecialShuUnderNengakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuUnderNengakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialShuUnderNengaku() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.SpecialShuUnderNengakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'SpecialShuUnderNengaku' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuUnderNengakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShuUnderNengakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.SpecialShuUnderNengakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuUnderNengakuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialShuUnderNengakuKbn() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsY06x04x03.SpecialShuUnderNengakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'SpecialShuUnderNengakuKbn' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuUnderNengakuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShuUnderTsukiUp() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.SpecialShuUnderTsukiUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuUnderTsukiUpColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialShuUnderTsukiUp() As Integer
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.SpecialShuUnderTsukiUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'SpecialShuUnderTsukiUp' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuUnderTsukiUpColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShuUnderCalcUp() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.SpecialShuUnderCalcUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuUnderCalcUpColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialShuUnderCalcUp() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.SpecialShuUnderCalcUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'SpecialShuUnderCalcUp' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuUnderCalcUpColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShuUnderCalcUpKbn() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.SpecialShuUnderCalcUpKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuUnderCalcUpKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialShuUnderCalcUpKbn() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsY06x04x03.SpecialShuUnderCalcUpKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'SpecialShuUnderCalcUpKbn' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuUnderCalcUpKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShuUnderTsukiDown() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.SpecialShuUnderTsukiDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuUnderTsukiDownColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialShuUnderTsukiDown() As Integer
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.SpecialShuUnderTsukiDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'SpecialShuUnderTsukiDown' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuUnderTsukiDownColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShuUnderCalcDown() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.SpecialShuUnderCalcDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuUnderCalcDownColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialShuUnderCalcDown() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.SpecialShuUnderCalcDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'SpecialShuUnderCalcDown' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuUnderCalcDownColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShuUnderCalcDownKbn() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.SpecialShuUnderCalcDownKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuUnderCalcDownKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialShuUnderCalcDownKbn() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsY06x04x03.SpecialShuUnderCalcDownKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'SpecialShuUnderCalcDownKbn' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialShuUnderCalcDownKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialJuOverNengaku() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.SpecialJuOverNengakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialJuOverNengakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialJuOverNengaku() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.SpecialJuOverNengakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'SpecialJuOverNengaku' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialJuOverNengakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialJuOverNengakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.SpecialJuOverNengakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SpecialJuOverNengakuKbnColumn.ColumnName) = value
            End Set
        End Property
    End Class

End Class
End Namespace
