Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06x05x06x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06x05x06x03Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoShiharaiKinGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.KyuyoShiharaiKinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KyuyoShiharaiKinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoShiharaiKinGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.KyuyoShiharaiKinGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'KyuyoShiharaiKinGaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KyuyoShiharaiKinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoyoAnteiJoseiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.KoyoAnteiJoseiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KoyoAnteiJoseiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoyoAnteiJoseiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.KoyoAnteiJoseiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'KoyoAnteiJoseiKingaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KoyoAnteiJoseiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoyoshaKyuyoShikyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoShikyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoyoshaKyuyoShikyuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoShikyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'KoyoshaKyuyoShikyuGaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiKoyoshaKyuyoShikyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.ChoseiKoyoshaKyuyoShikyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ChoseiKoyoshaKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseiKoyoshaKyuyoShikyuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.ChoseiKoyoshaKyuyoShikyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'ChoseiKoyoshaKyuyoShikyuGaku' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ChoseiKoyoshaKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuJigyoNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.HikakuJigyoNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikakuJigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuJigyoNendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC06x05x06x03.HikakuJigyoNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'HikakuJigyoNendoFrom' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikakuJigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuJigyoNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.HikakuJigyoNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikakuJigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuJigyoNendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC06x05x06x03.HikakuJigyoNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'HikakuJigyoNendoTo' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikakuJigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKokunaiKyuyoShikyuGakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.HikakuKokunaiKyuyoShikyuGakuSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikakuKokunaiKyuyoShikyuGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKokunaiKyuyoShikyuGakuSoto() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.HikakuKokunaiKyuyoShikyuGakuSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'HikakuKokunaiKyuyoShikyuGakuSoto'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikakuKokunaiKyuyoShikyuGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKokunaiKyuyoShikyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.HikakuKokunaiKyuyoShikyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikakuKokunaiKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKokunaiKyuyoShikyuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.HikakuKokunaiKyuyoShikyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'HikakuKokunaiKyuyoShikyuGaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikakuKokunaiKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKyuyoShiharaiKinGakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.HikakuKyuyoShiharaiKinGakuSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikakuKyuyoShiharaiKinGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKyuyoShiharaiKinGakuSoto() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.HikakuKyuyoShiharaiKinGakuSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'HikakuKyuyoShiharaiKinGakuSoto' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikakuKyuyoShiharaiKinGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKyuyoShiharaiKinGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.HikakuKyuyoShiharaiKinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikakuKyuyoShiharaiKinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKyuyoShiharaiKinGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.HikakuKyuyoShiharaiKinGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'HikakuKyuyoShiharaiKinGaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikakuKyuyoShiharaiKinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKoyoAnteiJoseiKingakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.HikakuKoyoAnteiJoseiKingakuSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikakuKoyoAnteiJoseiKingakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKoyoAnteiJoseiKingakuSoto() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.HikakuKoyoAnteiJoseiKingakuSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'HikakuKoyoAnteiJoseiKingakuSoto' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikakuKoyoAnteiJoseiKingakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKoyoAnteiJoseiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.HikakuKoyoAnteiJoseiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikakuKoyoAnteiJoseiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKoyoAnteiJoseiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.HikakuKoyoAnteiJoseiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'HikakuKoyoAnteiJoseiKingaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikakuKoyoAnteiJoseiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuJigyoTsukisu() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.HikakuJigyoTsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikakuJigyoTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuJigyoTsukisu() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x05x06x03.HikakuJigyoTsukisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'HikakuJigyoTsukisu' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikakuJigyoTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKoyoshaKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.HikakuKoyoshaKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikakuKoyoshaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKoyoshaKyuyoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.HikakuKoyoshaKyuyoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'HikakuKoyoshaKyuyoGaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikakuKoyoshaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKoyoshaKyuyoGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.HikakuKoyoshaKyuyoGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikakuKoyoshaKyuyoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKoyoshaKyuyoGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x05x06x03.HikakuKoyoshaKyuyoGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'HikakuKoyoshaKyuyoGakuKbn' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.HikakuKoyoshaKyuyoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeizokuKoyoshaHikakuKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaHikakuKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaHikakuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeizokuKoyoshaHikakuKyuyoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaHikakuKyuyoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'KeizokuKoyoshaHikakuKyuyoGaku' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaHikakuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeizokuKoyoshaHikakuKyuyoGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaHikakuKyuyoGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaHikakuKyuyoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeizokuKoyoshaHikakuKyuyoGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaHikakuKyuyoGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'KeizokuKoyoshaHikakuKyuyoGakuKbn'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaHikakuKyuyoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoKoyoshaKyuyoShikyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.TekiyoKoyoshaKyuyoShikyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TekiyoKoyoshaKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoKoyoshaKyuyoShikyuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.TekiyoKoyoshaKyuyoShikyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'TekiyoKoyoshaKyuyoShikyuGaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TekiyoKoyoshaKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoKyuyoTashaShiharaiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.TekiyoKyuyoTashaShiharaiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TekiyoKyuyoTashaShiharaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoKyuyoTashaShiharaiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.TekiyoKyuyoTashaShiharaiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'TekiyoKyuyoTashaShiharaiGaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TekiyoKyuyoTashaShiharaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoKoyoAnteiJoseiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.TekiyoKoyoAnteiJoseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TekiyoKoyoAnteiJoseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoKoyoAnteiJoseiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.TekiyoKoyoAnteiJoseiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'TekiyoKoyoAnteiJoseiGaku' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TekiyoKoyoAnteiJoseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoSashihikiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.TekiyoSashihikiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TekiyoSashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
