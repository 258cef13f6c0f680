Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB05x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB05x02Row
        Inherits Global.System.Data.DataRow
        
        Public Property OtherSannyuEntaiToukiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuEntaiToukiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuEntaiToukiGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuEntaiToukiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuEntaiJutoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuEntaiJutoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuEntaiJutoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuEntaiJutoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuEntaiJutoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuEntaiJutoGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuEntaiJutoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuEntaiKaribaraiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuEntaiKaribaraiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuEntaiKaribaraiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuEntaiKaribaraiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuEntaiKaribaraiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuEntaiKaribaraiGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuEntaiKaribaraiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuEntaiSonkinGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuEntaiSonkinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuEntaiSonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuEntaiSonkinGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuEntaiSonkinGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuEntaiSonkinGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuEntaiSonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuEntaiKimatsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuEntaiKimatsuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuEntaiKimatsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuEntaiKimatsuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuEntaiKimatsuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuEntaiKimatsuGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuEntaiKimatsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuZeimoku1Name() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1NameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1NameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuZeimoku1Name() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1NameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuZeimoku1Name' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1NameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuZeimoku1KishuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1KishuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1KishuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuZeimoku1KishuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1KishuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuZeimoku1KishuGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1KishuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuZeimoku1ToukiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1ToukiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1ToukiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuZeimoku1ToukiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1ToukiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuZeimoku1ToukiGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1ToukiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuZeimoku1JutoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1JutoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1JutoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuZeimoku1JutoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1JutoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuZeimoku1JutoGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1JutoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuZeimoku1KaribaraiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1KaribaraiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1KaribaraiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuZeimoku1KaribaraiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1KaribaraiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuZeimoku1KaribaraiGaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1KaribaraiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuZeimoku1SonkinGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1SonkinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1SonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuZeimoku1SonkinGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1SonkinGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuZeimoku1SonkinGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1SonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuZeimoku1KimatsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1KimatsuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1KimatsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuZeimoku1KimatsuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1KimatsuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuZeimoku1KimatsuGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1KimatsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuZeimoku2Name() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2NameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2NameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuZeimoku2Name() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2NameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuZeimoku2Name' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2NameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuZeimoku2KishuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2KishuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2KishuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuZeimoku2KishuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2KishuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuZeimoku2KishuGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2KishuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuZeimoku2ToukiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2ToukiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2ToukiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuZeimoku2ToukiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2ToukiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuZeimoku2ToukiGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2ToukiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuZeimoku2JutoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2JutoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2JutoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuZeimoku2JutoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2JutoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuZeimoku2JutoGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2JutoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuZeimoku2KaribaraiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2KaribaraiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2KaribaraiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuZeimoku2KaribaraiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2KaribaraiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuZeimoku2KaribaraiGaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2KaribaraiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuZeimoku2SonkinGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2SonkinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2SonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuZeimoku2SonkinGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2SonkinGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuZeimoku2SonkinGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2SonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSannyuZeimoku2KimatsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2KimatsuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2KimatsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSannyuZeimoku2KimatsuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2KimatsuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherSannyuZeimoku2KimatsuGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2KimatsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherFusannyuKasanKishuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuKasanKishuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuKasanKishuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherFusannyuKasanKishuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuKasanKishuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuKasanKishuGaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuKasanKishuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherFusannyuKasanToukiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuKasanToukiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuKasanToukiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherFusannyuKasanToukiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuKasanToukiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuKasanToukiGaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuKasanToukiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherFusannyuKasanJutoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuKasanJutoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuKasanJutoGakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
