Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC07x02x01Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC07x02x01Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuDofukenZei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.KojoGendogakuDofukenZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoGendogakuDofukenZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuDofukenZei() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.KojoGendogakuDofukenZeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'KojoGendogakuDofukenZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoGendogakuDofukenZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuDofukenZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.KojoGendogakuDofukenZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoGendogakuDofukenZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuDofukenZeiKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_HtsC07x02x01.KojoGendogakuDofukenZeiKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'KojoGendogakuDofukenZeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoGendogakuDofukenZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuShichosonZei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.KojoGendogakuShichosonZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoGendogakuShichosonZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuShichosonZei() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.KojoGendogakuShichosonZeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'KojoGendogakuShichosonZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoGendogakuShichosonZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuShichosonZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.KojoGendogakuShichosonZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoGendogakuShichosonZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuShichosonZeiKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_HtsC07x02x01.KojoGendogakuShichosonZeiKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'KojoGendogakuShichosonZeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoGendogakuShichosonZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuKei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.KojoGendogakuKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoGendogakuKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuKei() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.KojoGendogakuKeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'KojoGendogakuKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoGendogakuKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoForeignZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.KojoForeignZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoForeignZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoForeignZeigaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.KojoForeignZeigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'KojoForeignZeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoForeignZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoYoyuGakuKokuzei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.KojoYoyuGakuKokuzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoYoyuGakuKokuzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoYoyuGakuKokuzei() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.KojoYoyuGakuKokuzeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'KojoYoyuGakuKokuzei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoYoyuGakuKokuzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoYoyuGakuDofukenZei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.KojoYoyuGakuDofukenZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoYoyuGakuDofukenZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoYoyuGakuDofukenZei() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.KojoYoyuGakuDofukenZeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'KojoYoyuGakuDofukenZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoYoyuGakuDofukenZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoYoyuGakuShichosonZei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.KojoYoyuGakuShichosonZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoYoyuGakuShichosonZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoYoyuGakuShichosonZei() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.KojoYoyuGakuShichosonZeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'KojoYoyuGakuShichosonZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoYoyuGakuShichosonZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoYoyuGakuKei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.KojoYoyuGakuKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoYoyuGakuKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoYoyuGakuKei() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.KojoYoyuGakuKeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'KojoYoyuGakuKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoYoyuGakuKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuOver() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.KojoGendogakuOverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoGendogakuOverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuOver() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.KojoGendogakuOverColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'KojoGendogakuOver' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoGendogakuOverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalKokuzeiYoyugakuZenkikurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TotalKokuzeiYoyugakuZenkikurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.TotalKokuzeiYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalKokuzeiYoyugakuZenkikurikoshigaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TotalKokuzeiYoyugakuZenkikurikoshigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TotalKokuzeiYoyugakuZenkikurikoshigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.TotalKokuzeiYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalKokuzeiYoyugakuTokiKasangaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TotalKokuzeiYoyugakuTokiKasangakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.TotalKokuzeiYoyugakuTokiKasangakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalKokuzeiYoyugakuTokiKasangaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TotalKokuzeiYoyugakuTokiKasangakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TotalKokuzeiYoyugakuTokiKasangaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.TotalKokuzeiYoyugakuTokiKasangakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalKokuzeiYoyugakuYokukiKurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TotalKokuzeiYoyugakuYokukiKurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.TotalKokuzeiYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalKokuzeiYoyugakuYokukiKurikoshigaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TotalKokuzeiYoyugakuYokukiKurikoshigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TotalKokuzeiYoyugakuYokukiKurikoshigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.TotalKokuzeiYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalDofukenYoyugakuZenkikurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TotalDofukenYoyugakuZenkikurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.TotalDofukenYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalDofukenYoyugakuZenkikurikoshigaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TotalDofukenYoyugakuZenkikurikoshigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TotalDofukenYoyugakuZenkikurikoshigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.TotalDofukenYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalDofukenYoyugakuTokiKasangaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TotalDofukenYoyugakuTokiKasangakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.TotalDofukenYoyugakuTokiKasangakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalDofukenYoyugakuTokiKasangaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TotalDofukenYoyugakuTokiKasangakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TotalDofukenYoyugakuTokiKasangaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.TotalDofukenYoyugakuTokiKasangakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalDofukenYoyugakuYokukiKurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TotalDofukenYoyugakuYokukiKurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.TotalDofukenYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalDofukenYoyugakuYokukiKurikoshigaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TotalDofukenYoyugakuYokukiKurikoshigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TotalDofukenYoyugakuYokukiKurikoshigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.TotalDofukenYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalShichosonYoyugakuZenkikurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TotalShichosonYoyugakuZenkikurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.TotalShichosonYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalShichosonYoyugakuZenkikurikoshigaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TotalShichosonYoyugakuZenkikurikoshigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TotalShichosonYoyugakuZenkikurikoshigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.TotalShichosonYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalShichosonYoyugakuTokiKasangaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TotalShichosonYoyugakuTokiKasangakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.TotalShichosonYoyugakuTokiKasangakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalShichosonYoyugakuTokiKasangaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TotalShichosonYoyugakuTokiKasangakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TotalShichosonYoyugakuTokiKasangaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.TotalShichosonYoyugakuTokiKasangakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalShichosonYoyugakuYokukiKurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TotalShichosonYoyugakuYokukiKurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.TotalShichosonYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalShichosonYoyugakuYokukiKurikoshigaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TotalShichosonYoyugakuYokukiKurikoshigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TotalShichosonYoyugakuYokukiKurikoshigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.TotalShichosonYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalYoyugakuZenkikurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TotalYoyugakuZenkikurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.TotalYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
