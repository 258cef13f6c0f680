Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC20MeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC20MeisaiRow
        Inherits Global.System.Data.DataRow
        
        '本店_住所_事業所_連番プロパティ
        Public Property HontenAddressJigyosyoRendo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.HontenAddressJigyosyoRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'HontenAddressJigyosyoRendo' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.HontenAddressJigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        '本店住所事業所区分プロパティ
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHontenAddressKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.HontenAddressKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.HontenAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '本店住所事業所区分プロパティ
        Public Property HontenAddressKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.HontenAddressKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'HontenAddressKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.HontenAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '納税地_電話_市外プロパティ
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelShigai() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NozeichiTelShigaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NozeichiTelShigaiColumn.ColumnName) = value
            End Set
        End Property
        
        '納税地_電話_市外プロパティ
        Public Property NozeichiTelShigai() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.NozeichiTelShigaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NozeichiTelShigai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NozeichiTelShigaiColumn.ColumnName) = value
            End Set
        End Property
        
        '納税地_電話_市内プロパティ
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelShinai() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NozeichiTelShinaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NozeichiTelShinaiColumn.ColumnName) = value
            End Set
        End Property
        
        '納税地_電話_市内プロパティ
        Public Property NozeichiTelShinai() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.NozeichiTelShinaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NozeichiTelShinai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NozeichiTelShinaiColumn.ColumnName) = value
            End Set
        End Property
        
        '納税地_電話_番号プロパティ
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelBango() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NozeichiTelBangoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NozeichiTelBangoColumn.ColumnName) = value
            End Set
        End Property
        
        '納税地_電話_番号プロパティ
        Public Property NozeichiTelBango() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.NozeichiTelBangoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NozeichiTelBango' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NozeichiTelBangoColumn.ColumnName) = value
            End Set
        End Property
        
        '納税地_電話_区分プロパティ
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NozeichiTelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '納税地_電話_区分プロパティ
        Public Property NozeichiTelKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.NozeichiTelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NozeichiTelKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '納税地_電話_市外_連番プロパティ
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelShigaiRendo() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NozeichiTelShigaiRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NozeichiTelShigaiRendoColumn.ColumnName) = value
            End Set
        End Property
        
        '納税地_電話_市外_連番プロパティ
        Public Property NozeichiTelShigaiRendo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.NozeichiTelShigaiRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NozeichiTelShigaiRendo' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NozeichiTelShigaiRendoColumn.ColumnName) = value
            End Set
        End Property
        
        '納税地_電話_市内_連番プロパティ
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelShinaiRendo() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NozeichiTelShinaiRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NozeichiTelShinaiRendoColumn.ColumnName) = value
            End Set
        End Property
        
        '納税地_電話_市内_連番プロパティ
        Public Property NozeichiTelShinaiRendo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.NozeichiTelShinaiRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NozeichiTelShinaiRendo' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NozeichiTelShinaiRendoColumn.ColumnName) = value
            End Set
        End Property
        
        '納税地_電話_番号_連番プロパティ
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelBangoRendo() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NozeichiTelBangoRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NozeichiTelBangoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        '納税地_電話_番号_連番プロパティ
        Public Property NozeichiTelBangoRendo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.NozeichiTelBangoRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NozeichiTelBangoRendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NozeichiTelBangoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        '法人_名称プロパティ
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinName() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.HojinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.HojinNameColumn.ColumnName) = value
            End Set
        End Property
        
        '法人_名称プロパティ
        Public Property HojinName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.HojinNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'HojinName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.HojinNameColumn.ColumnName) = value
            End Set
        End Property
        
        '法人_名称_区分プロパティ
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.HojinNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.HojinNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '法人_名称_区分プロパティ
        Public Property HojinNameKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.HojinNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'HojinNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.HojinNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '法人_フリガナプロパティ
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinFurigana() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.HojinFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.HojinFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        '法人_フリガナプロパティ
        Public Property HojinFurigana() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.HojinFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'HojinFurigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.HojinFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        '法人_フリガナ_区分プロパティ
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinFuriganaKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.HojinFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.HojinFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '法人_フリガナ_区分プロパティ
        Public Property HojinFuriganaKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.HojinFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'HojinFuriganaKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.HojinFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '代表者_フリガナプロパティ
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaFurigana() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.DaihyoshaFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        '代表者_フリガナプロパティ
        Public Property DaihyoshaFurigana() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.DaihyoshaFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'DaihyoshaFurigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        '代表者_フリガナ_区分プロパティ
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaFuriganaKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.DaihyoshaFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '代表者_フリガナ_区分プロパティ
        Public Property DaihyoshaFuriganaKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.DaihyoshaFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'DaihyoshaFuriganaKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '代表者_名称プロパティ
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaName() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.DaihyoshaNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        '代表者_名称プロパティ
        Public Property DaihyoshaName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.DaihyoshaNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'DaihyoshaName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        '代表者_名称_区分プロパティ
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.DaihyoshaNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '代表者_名称_区分プロパティ
        Public Property DaihyoshaNameKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.DaihyoshaNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'DaihyoshaNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '経理責任者_名称プロパティ
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiriSekininshaName() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KeiriSekininshaNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KeiriSekininshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        '経理責任者_名称プロパティ
        Public Property KeiriSekininshaName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.KeiriSekininshaNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KeiriSekininshaName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KeiriSekininshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        '経理責任者_名称_区分プロパティ
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiriSekininshaNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KeiriSekininshaNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KeiriSekininshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '経理責任者_名称_区分プロパティ
        Public Property KeiriSekininshaNameKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.KeiriSekininshaNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KeiriSekininshaNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KeiriSekininshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '経理責任者_フリガナプロパティ
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiriSekininshaFurigana() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KeiriSekininshaFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KeiriSekininshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        '経理責任者_フリガナプロパティ
        Public Property KeiriSekininshaFurigana() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.KeiriSekininshaFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KeiriSekininshaFurigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KeiriSekininshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        '経理責任者_フリガナ_区分プロパティ
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiriSekininshaFuriganaKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KeiriSekininshaFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KeiriSekininshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '経理責任者_フリガナ_区分プロパティ
        Public Property KeiriSekininshaFuriganaKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.KeiriSekininshaFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KeiriSekininshaFuriganaKbn' の値は DBNull です。" & _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KeiriSekininshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShumoku() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.JigyoShumokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoShumokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShumoku() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.JigyoShumokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'JigyoShumoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoShumokuColumn.ColumnName) = value
            End Set
        End Property
        
        '事業種目_区分プロパティ
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShumokuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.JigyoShumokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoShumokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '事業種目_区分プロパティ
        Public Property JigyoShumokuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.JigyoShumokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'JigyoShumokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoShumokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
