Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsY06x04x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsY06x04x03Row
        Inherits Global.System.Data.DataRow
        
        Public Property JugyoshaTotal20() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.JugyoshaTotal20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JugyoshaTotal20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName21() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoName21Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName21() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.JimushoName21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoName21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoKasho21() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoKasho21Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoKasho21() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.JimushoKasho21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoKasho21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki21() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.Tsuki21Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki21() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.Tsuki21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'Tsuki21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaTotal21() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JugyoshaTotal21Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JugyoshaTotal21() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.JugyoshaTotal21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JugyoshaTotal21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName22() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoName22Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName22() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.JimushoName22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoName22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoKasho22() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoKasho22Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoKasho22() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.JimushoKasho22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoKasho22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki22() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.Tsuki22Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki22() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.Tsuki22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'Tsuki22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaTotal22() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JugyoshaTotal22Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JugyoshaTotal22() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.JugyoshaTotal22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JugyoshaTotal22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName23() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoName23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName23() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.JimushoName23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoName23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoKasho23() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoKasho23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoKasho23() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.JimushoKasho23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoKasho23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki23() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.Tsuki23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki23() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.Tsuki23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'Tsuki23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaTotal23() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JugyoshaTotal23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JugyoshaTotal23() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.JugyoshaTotal23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JugyoshaTotal23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaSumTotal() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JugyoshaSumTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaSumTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JugyoshaSumTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.JugyoshaSumTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JugyoshaSumTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaSumTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJuName() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JuName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.JuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJuJimushoKasho() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JuJimushoKashoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JuJimushoKashoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JuJimushoKasho() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.JuJimushoKashoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JuJimushoKasho' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JuJimushoKashoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJuKbn() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.JuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJuAddress() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JuAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JuAddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JuAddress() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.JuAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JuAddress' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JuAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJuAddressSub() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JuAddressSubColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JuAddressSubColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JuAddressSub() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.JuAddressSubColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JuAddressSub' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JuAddressSubColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSecchiDate() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.SecchiDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SecchiDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SecchiDate() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsY06x04x03.SecchiDateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'SecchiDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SecchiDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSecchiName() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.SecchiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SecchiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SecchiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.SecchiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'SecchiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SecchiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSecchiAddress() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.SecchiAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SecchiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SecchiAddress() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.SecchiAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'SecchiAddress' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.SecchiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaishiDate() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.HaishiDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.HaishiDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaishiDate() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsY06x04x03.HaishiDateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'HaishiDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.HaishiDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaishiName() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.HaishiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.HaishiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaishiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.HaishiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'HaishiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.HaishiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaishiAddress() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.HaishiAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.HaishiAddressColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
