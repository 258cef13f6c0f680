Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace Pap05.Hts.Data2025
Partial Public Class HtsC07x02x01Data
    Inherits Global.System.Data.DataSet

    Partial Public Class M_HtsC07x02x01Row
        Inherits Global.System.Data.DataRow

        Public Property TotalYoyugakuZenkikurikoshigaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TotalYoyugakuZenkikurikoshigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TotalYoyugakuZenkikurikoshigaku' の値は DBNul" &
                            "l です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsC07x02x01.TotalYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NTotalYoyugakuTokiMinashigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TotalYoyugakuTokiMinashigakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsC07x02x01.TotalYoyugakuTokiMinashigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TotalYoyugakuTokiMinashigaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TotalYoyugakuTokiMinashigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TotalYoyugakuTokiMinashigaku' の値は DBNu" &
                            "ll です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsC07x02x01.TotalYoyugakuTokiMinashigakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NTotalYoyugakuYokukiKurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TotalYoyugakuYokukiKurikoshigakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsC07x02x01.TotalYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TotalYoyugakuYokukiKurikoshigaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TotalYoyugakuYokukiKurikoshigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TotalYoyugakuYokukiKurikoshigaku' の値は D" &
                            "BNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsC07x02x01.TotalYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NTokiKokuzeiYoyugakuZenkikurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TokiKokuzeiYoyugakuZenkikurikoshigakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsC07x02x01.TokiKokuzeiYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiKokuzeiYoyugakuZenkikurikoshigaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TokiKokuzeiYoyugakuZenkikurikoshigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TokiKokuzeiYoyugakuZenkikurikoshigaku' の" &
                            "値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsC07x02x01.TokiKokuzeiYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NTokiKokuzeiYoyugakuTokiKasangaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TokiKokuzeiYoyugakuTokiKasangakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsC07x02x01.TokiKokuzeiYoyugakuTokiKasangakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiKokuzeiYoyugakuTokiKasangaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TokiKokuzeiYoyugakuTokiKasangakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TokiKokuzeiYoyugakuTokiKasangaku' の値は D" &
                            "BNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsC07x02x01.TokiKokuzeiYoyugakuTokiKasangakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NTokiKokuzeiYoyugakuYokukiKurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TokiKokuzeiYoyugakuYokukiKurikoshigakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsC07x02x01.TokiKokuzeiYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiKokuzeiYoyugakuYokukiKurikoshigaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TokiKokuzeiYoyugakuYokukiKurikoshigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TokiKokuzeiYoyugakuYokukiKurikoshigaku' の" &
                            "値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsC07x02x01.TokiKokuzeiYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NTokiDofukenYoyugakuZenkikurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TokiDofukenYoyugakuZenkikurikoshigakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsC07x02x01.TokiDofukenYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiDofukenYoyugakuZenkikurikoshigaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TokiDofukenYoyugakuZenkikurikoshigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TokiDofukenYoyugakuZenkikurikoshigaku' の値は" &
                            " DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsC07x02x01.TokiDofukenYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NTokiDofukenYoyugakuTokiKasangaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TokiDofukenYoyugakuTokiKasangakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsC07x02x01.TokiDofukenYoyugakuTokiKasangakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiDofukenYoyugakuTokiKasangaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TokiDofukenYoyugakuTokiKasangakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TokiDofukenYoyugakuTokiKasangaku' の値は D" &
                            "BNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsC07x02x01.TokiDofukenYoyugakuTokiKasangakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NTokiDofukenYoyugakuYokukiKurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TokiDofukenYoyugakuYokukiKurikoshigakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsC07x02x01.TokiDofukenYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiDofukenYoyugakuYokukiKurikoshigaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TokiDofukenYoyugakuYokukiKurikoshigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TokiDofukenYoyugakuYokukiKurikoshigaku' の値" &
                            "は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsC07x02x01.TokiDofukenYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NTokiShichosonYoyugakuZenkikurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TokiShichosonYoyugakuZenkikurikoshigakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsC07x02x01.TokiShichosonYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiShichosonYoyugakuZenkikurikoshigaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TokiShichosonYoyugakuZenkikurikoshigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TokiShichosonYoyugakuZenkikurikoshigaku' の値" &
                            "は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsC07x02x01.TokiShichosonYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NTokiShichosonYoyugakuTokiKasangaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TokiShichosonYoyugakuTokiKasangakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsC07x02x01.TokiShichosonYoyugakuTokiKasangakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiShichosonYoyugakuTokiKasangaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TokiShichosonYoyugakuTokiKasangakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TokiShichosonYoyugakuTokiKasangaku' の値は " &
                            "DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsC07x02x01.TokiShichosonYoyugakuTokiKasangakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NTokiShichosonYoyugakuYokukiKurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TokiShichosonYoyugakuYokukiKurikoshigakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsC07x02x01.TokiShichosonYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiShichosonYoyugakuYokukiKurikoshigaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TokiShichosonYoyugakuYokukiKurikoshigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TokiShichosonYoyugakuYokukiKurikoshigaku' の" &
                            "値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsC07x02x01.TokiShichosonYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NTokiKojoGendogakuOverZenkikurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TokiKojoGendogakuOverZenkikurikoshigakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsC07x02x01.TokiKojoGendogakuOverZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiKojoGendogakuOverZenkikurikoshigaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TokiKojoGendogakuOverZenkikurikoshigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TokiKojoGendogakuOverZenkikurikoshigaku' の" &
                            "値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsC07x02x01.TokiKojoGendogakuOverZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NTokiKojoGendogakuOverTokiMinashigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TokiKojoGendogakuOverTokiMinashigakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsC07x02x01.TokiKojoGendogakuOverTokiMinashigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiKojoGendogakuOverTokiMinashigaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TokiKojoGendogakuOverTokiMinashigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TokiKojoGendogakuOverTokiMinashigaku' の値" &
                            "は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsC07x02x01.TokiKojoGendogakuOverTokiMinashigakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NTokiKojoGendogakuOverYokukiKurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.TokiKojoGendogakuOverYokukiKurikoshigakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsC07x02x01.TokiKojoGendogakuOverYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiKojoGendogakuOverYokukiKurikoshigaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.TokiKojoGendogakuOverYokukiKurikoshigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'TokiKojoGendogakuOverYokukiKurikoshigaku' の" &
                            "値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsC07x02x01.TokiKojoGendogakuOverYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NZen3nenKojoYoyuGakuKokuzei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.Zen3nenKojoYoyuGakuKokuzeiColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsC07x02x01.Zen3nenKojoYoyuGakuKokuzeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zen3nenKojoYoyuGakuKokuzei() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.Zen3nenKojoYoyuGakuKokuzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'Zen3nenKojoYoyuGakuKokuzei' の値は DBNul" &
                            "l です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsC07x02x01.Zen3nenKojoYoyuGakuKokuzeiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NZen3nenKojoYoyuGakuDofukenZei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.Zen3nenKojoYoyuGakuDofukenZeiColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsC07x02x01.Zen3nenKojoYoyuGakuDofukenZeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zen3nenKojoYoyuGakuDofukenZei() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.Zen3nenKojoYoyuGakuDofukenZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'Zen3nenKojoYoyuGakuDofukenZei' の値は DBNu" &
                            "ll です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsC07x02x01.Zen3nenKojoYoyuGakuDofukenZeiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NZen3nenKojoYoyuGakuShichosonZei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.Zen3nenKojoYoyuGakuShichosonZeiColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsC07x02x01.Zen3nenKojoYoyuGakuShichosonZeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zen3nenKojoYoyuGakuShichosonZei() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.Zen3nenKojoYoyuGakuShichosonZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'Zen3nenKojoYoyuGakuShichosonZei' の値は DB" &
                            "Null です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsC07x02x01.Zen3nenKojoYoyuGakuShichosonZeiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NZen3nenKojoGendogakuOverKokuzei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.Zen3nenKojoGendogakuOverKokuzeiColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsC07x02x01.Zen3nenKojoGendogakuOverKokuzeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zen3nenKojoGendogakuOverKokuzei() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.Zen3nenKojoGendogakuOverKokuzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'Zen3nenKojoGendogakuOverKokuzei' の値は D" &
                            "BNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsC07x02x01.Zen3nenKojoGendogakuOverKokuzeiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NZen3nenKojoGendogakuOverDofukenZei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.Zen3nenKojoGendogakuOverDofukenZeiColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsC07x02x01.Zen3nenKojoGendogakuOverDofukenZeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zen3nenKojoGendogakuOverDofukenZei() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.Zen3nenKojoGendogakuOverDofukenZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'Zen3nenKojoGendogakuOverDofukenZei' の値は " &
                            "DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsC07x02x01.Zen3nenKojoGendogakuOverDofukenZeiColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
End Namespace
