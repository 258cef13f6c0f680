Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB07x01Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB07x01Row
        Inherits Global.System.Data.DataRow
        
        Public Property ShotokuKojoGendoGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB07x01.ShotokuKojoGendoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'ShotokuKojoGendoGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.ShotokuKojoGendoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuKojoGendoWariaiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.ShotokuKojoGendoWariaiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.ShotokuKojoGendoWariaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuKojoGendoWariaiKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB07x01.ShotokuKojoGendoWariaiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'ShotokuKojoGendoWariaiKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.ShotokuKojoGendoWariaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuKojoGendoWariaiKbnUwagakiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.ShotokuKojoGendoWariaiKbnUwagakiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.ShotokuKojoGendoWariaiKbnUwagakiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuKojoGendoWariaiKbnUwagakiKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB07x01.ShotokuKojoGendoWariaiKbnUwagakiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'ShotokuKojoGendoWariaiKbnUwagakiKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.ShotokuKojoGendoWariaiKbnUwagakiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMisumiKessonGakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.MisumiKessonGakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.MisumiKessonGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MisumiKessonGakuTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB07x01.MisumiKessonGakuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'MisumiKessonGakuTotal' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.MisumiKessonGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKojoGakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.TokiKojoGakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiKojoGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiKojoGakuTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB07x01.TokiKojoGakuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'TokiKojoGakuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiKojoGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiKojoGakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.YokukiKojoGakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.YokukiKojoGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokukiKojoGakuTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB07x01.YokukiKojoGakuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'YokukiKojoGakuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.YokukiKojoGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKessonGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.TokiKessonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiKessonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiKessonGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB07x01.TokiKessonGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'TokiKessonGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiKessonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiSaigaiKojoMisumiKessonGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.TokiSaigaiKojoMisumiKessonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiSaigaiKojoMisumiKessonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiSaigaiKojoMisumiKessonGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB07x01.TokiSaigaiKojoMisumiKessonGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'TokiSaigaiKojoMisumiKessonGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiSaigaiKojoMisumiKessonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiSaigaiKojoMisumiKessonGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.TokiSaigaiKojoMisumiKessonGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiSaigaiKojoMisumiKessonGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiSaigaiKojoMisumiKessonGakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB07x01.TokiSaigaiKojoMisumiKessonGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'TokiSaigaiKojoMisumiKessonGakuKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiSaigaiKojoMisumiKessonGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiSaigaiKurimodoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.TokiSaigaiKurimodoshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiSaigaiKurimodoshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiSaigaiKurimodoshiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB07x01.TokiSaigaiKurimodoshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'TokiSaigaiKurimodoshiGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiSaigaiKurimodoshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiSaigaiKurimodoshiGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.TokiSaigaiKurimodoshiGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiSaigaiKurimodoshiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiSaigaiKurimodoshiGakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB07x01.TokiSaigaiKurimodoshiGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'TokiSaigaiKurimodoshiGakuKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiSaigaiKurimodoshiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiSaigaiYokukiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.TokiSaigaiYokukiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiSaigaiYokukiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiSaigaiYokukiKojoGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB07x01.TokiSaigaiYokukiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'TokiSaigaiYokukiKojoGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiSaigaiYokukiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiAoiroKojoMisumiKessonGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.TokiAoiroKojoMisumiKessonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiAoiroKojoMisumiKessonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiAoiroKojoMisumiKessonGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB07x01.TokiAoiroKojoMisumiKessonGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'TokiAoiroKojoMisumiKessonGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiAoiroKojoMisumiKessonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiAoiroKojoMisumiKessonGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.TokiAoiroKojoMisumiKessonGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiAoiroKojoMisumiKessonGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiAoiroKojoMisumiKessonGakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB07x01.TokiAoiroKojoMisumiKessonGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'TokiAoiroKojoMisumiKessonGakuKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiAoiroKojoMisumiKessonGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiAoiroKurimodoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.TokiAoiroKurimodoshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiAoiroKurimodoshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiAoiroKurimodoshiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB07x01.TokiAoiroKurimodoshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'TokiAoiroKurimodoshiGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiAoiroKurimodoshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiAoiroKurimodoshiGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.TokiAoiroKurimodoshiGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiAoiroKurimodoshiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiAoiroKurimodoshiGakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB07x01.TokiAoiroKurimodoshiGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'TokiAoiroKurimodoshiGakuKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiAoiroKurimodoshiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiAoiroYokukiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.TokiAoiroYokukiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiAoiroYokukiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiAoiroYokukiKojoGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB07x01.TokiAoiroYokukiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'TokiAoiroYokukiKojoGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiAoiroYokukiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiKurikoshiSoTotal() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.YokukiKurikoshiSoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.YokukiKurikoshiSoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokukiKurikoshiSoTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB07x01.YokukiKurikoshiSoTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'YokukiKurikoshiSoTotal' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.YokukiKurikoshiSoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaigaiShuruiName() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.SaigaiShuruiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.SaigaiShuruiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaigaiShuruiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB07x01.SaigaiShuruiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'SaigaiShuruiName' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.SaigaiShuruiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaigaiStopDate() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.SaigaiStopDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.SaigaiStopDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaigaiStopDate() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsB07x01.SaigaiStopDateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'SaigaiStopDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.SaigaiStopDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKessonTotal() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.TokiKessonTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiKessonTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiKessonTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB07x01.TokiKessonTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'TokiKessonTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.TokiKessonTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMesshitsuTanaoroshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.MesshitsuTanaoroshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.MesshitsuTanaoroshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MesshitsuTanaoroshiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB07x01.MesshitsuTanaoroshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'MesshitsuTanaoroshiGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.MesshitsuTanaoroshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
