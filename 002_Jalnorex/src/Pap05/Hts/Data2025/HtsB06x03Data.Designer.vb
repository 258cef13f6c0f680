Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB06x03Row
        Inherits Global.System.Data.DataRow
        
        Public Property KojoGendogakuChihoHojinzeiKbn() As Boolean
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x03.KojoGendogakuChihoHojinzeiKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'KojoGendogakuChihoHojinzeiKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuChihoHojinzeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuDofukenZeiritsu() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.KojoGendogakuDofukenZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuDofukenZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuDofukenZeiritsu() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x03.KojoGendogakuDofukenZeiritsuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'KojoGendogakuDofukenZeiritsu' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuDofukenZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuDofukenZei() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.KojoGendogakuDofukenZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuDofukenZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuDofukenZei() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x03.KojoGendogakuDofukenZeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'KojoGendogakuDofukenZei' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuDofukenZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuDofukenZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.KojoGendogakuDofukenZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuDofukenZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuDofukenZeiKbn() As Boolean
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x03.KojoGendogakuDofukenZeiKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'KojoGendogakuDofukenZeiKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuDofukenZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuShichosonZeiritsu() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.KojoGendogakuShichosonZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuShichosonZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuShichosonZeiritsu() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x03.KojoGendogakuShichosonZeiritsuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'KojoGendogakuShichosonZeiritsu' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuShichosonZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuShichosonZei() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.KojoGendogakuShichosonZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuShichosonZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuShichosonZei() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x03.KojoGendogakuShichosonZeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'KojoGendogakuShichosonZei' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuShichosonZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuShichosonZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.KojoGendogakuShichosonZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuShichosonZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuShichosonZeiKbn() As Boolean
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x03.KojoGendogakuShichosonZeiKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'KojoGendogakuShichosonZeiKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuShichosonZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.KojoGendogakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuTotal() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x03.KojoGendogakuTotalColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'KojoGendogakuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoForeignHojinZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.KojoForeignHojinZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoForeignHojinZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoForeignHojinZeigaku() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x03.KojoForeignHojinZeigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'KojoForeignHojinZeigaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoForeignHojinZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoYoyuGakuKokuzei() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.KojoYoyuGakuKokuzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoYoyuGakuKokuzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoYoyuGakuKokuzei() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x03.KojoYoyuGakuKokuzeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'KojoYoyuGakuKokuzei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoYoyuGakuKokuzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoYoyuGakuDofukenZei() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.KojoYoyuGakuDofukenZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoYoyuGakuDofukenZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoYoyuGakuDofukenZei() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x03.KojoYoyuGakuDofukenZeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'KojoYoyuGakuDofukenZei' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoYoyuGakuDofukenZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoYoyuGakuShichosonZei() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.KojoYoyuGakuShichosonZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoYoyuGakuShichosonZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoYoyuGakuShichosonZei() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x03.KojoYoyuGakuShichosonZeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'KojoYoyuGakuShichosonZei' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoYoyuGakuShichosonZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoYoyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.KojoYoyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoYoyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoYoyuGaku() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x03.KojoYoyuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'KojoYoyuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoYoyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuOver() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.KojoGendogakuOverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuOverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuOver() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x03.KojoGendogakuOverColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'KojoGendogakuOver' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuOverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalKokuzeiYoyugakuZenkikurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TotalKokuzeiYoyugakuZenkikurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalKokuzeiYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalKokuzeiYoyugakuZenkikurikoshigaku() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x03.TotalKokuzeiYoyugakuZenkikurikoshigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TotalKokuzeiYoyugakuZenkikurikoshigaku' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalKokuzeiYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalKokuzeiYoyugakuTokiShiyogaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TotalKokuzeiYoyugakuTokiShiyogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalKokuzeiYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalKokuzeiYoyugakuTokiShiyogaku() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x03.TotalKokuzeiYoyugakuTokiShiyogakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TotalKokuzeiYoyugakuTokiShiyogaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalKokuzeiYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalKokuzeiYoyugakuYokukiKurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TotalKokuzeiYoyugakuYokukiKurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalKokuzeiYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalKokuzeiYoyugakuYokukiKurikoshigaku() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x03.TotalKokuzeiYoyugakuYokukiKurikoshigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TotalKokuzeiYoyugakuYokukiKurikoshigaku'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalKokuzeiYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalDofukenYoyugakuZenkikurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TotalDofukenYoyugakuZenkikurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalDofukenYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalDofukenYoyugakuZenkikurikoshigaku() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x03.TotalDofukenYoyugakuZenkikurikoshigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TotalDofukenYoyugakuZenkikurikoshigaku'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalDofukenYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalDofukenYoyugakuTokiShiyogaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TotalDofukenYoyugakuTokiShiyogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalDofukenYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalDofukenYoyugakuTokiShiyogaku() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x03.TotalDofukenYoyugakuTokiShiyogakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TotalDofukenYoyugakuTokiShiyogaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalDofukenYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalDofukenYoyugakuYokukiKurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TotalDofukenYoyugakuYokukiKurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalDofukenYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalDofukenYoyugakuYokukiKurikoshigaku() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x03.TotalDofukenYoyugakuYokukiKurikoshigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TotalDofukenYoyugakuYokukiKurikoshigaku'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalDofukenYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalShichosonYoyugakuZenkikurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TotalShichosonYoyugakuZenkikurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalShichosonYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalShichosonYoyugakuZenkikurikoshigaku() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x03.TotalShichosonYoyugakuZenkikurikoshigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TotalShichosonYoyugakuZenkikurikoshigaku'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalShichosonYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalShichosonYoyugakuTokiShiyogaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TotalShichosonYoyugakuTokiShiyogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalShichosonYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
