Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB06x05x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB06x05x02Row
        Inherits Global.System.Data.DataRow
        
        '''<summary>
        '''その他③_住所 に対するプロパティ
        '''<para>（Varchar）</para>
        '''</summary>
        Public Property Sonota_M3_Address() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.Sonota_M3_AddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M3_Address' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M3_AddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonota_M3_ShiharaiYMD() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Sonota_M3_ShiharaiYMDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M3_ShiharaiYMDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''その他③_支払い年月日 に対するプロパティ
        '''<para>（Date）</para>
        '''</summary>
        Public Property Sonota_M3_ShiharaiYMD() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB06x05x02.Sonota_M3_ShiharaiYMDColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M3_ShiharaiYMD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M3_ShiharaiYMDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonota_M3_No22() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Sonota_M3_No22Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M3_No22Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''その他③_番号 に対するプロパティ
        '''<para>（Decimal, 22,0）</para>
        '''</summary>
        Public Property Sonota_M3_No22() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Sonota_M3_No22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M3_No22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M3_No22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonota_M3_No23() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Sonota_M3_No23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M3_No23Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''その他③_番号 に対するプロパティ
        '''<para>（Decimal, 22,0）</para>
        '''</summary>
        Public Property Sonota_M3_No23() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Sonota_M3_No23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M3_No23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M3_No23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonota_M3_Sanko() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Sonota_M3_SankoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M3_SankoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''その他③_参考 に対するプロパティ
        '''<para>（Varchar）</para>
        '''</summary>
        Public Property Sonota_M3_Sanko() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.Sonota_M3_SankoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M3_Sanko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M3_SankoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonota_M4_HojinName() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Sonota_M4_HojinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M4_HojinNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''その他④_法人名 に対するプロパティ
        '''<para>（Varchar）</para>
        '''</summary>
        Public Property Sonota_M4_HojinName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.Sonota_M4_HojinNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M4_HojinName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M4_HojinNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonota_M4_Address() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Sonota_M4_AddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M4_AddressColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''その他④_住所 に対するプロパティ
        '''<para>（Varchar）</para>
        '''</summary>
        Public Property Sonota_M4_Address() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.Sonota_M4_AddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M4_Address' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M4_AddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonota_M4_ShiharaiYMD() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Sonota_M4_ShiharaiYMDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M4_ShiharaiYMDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''その他④_支払い年月日 に対するプロパティ
        '''<para>（Date）</para>
        '''</summary>
        Public Property Sonota_M4_ShiharaiYMD() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB06x05x02.Sonota_M4_ShiharaiYMDColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M4_ShiharaiYMD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M4_ShiharaiYMDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonota_M4_No22() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Sonota_M4_No22Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M4_No22Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''その他④_番号 に対するプロパティ
        '''<para>（Decimal, 22,0）</para>
        '''</summary>
        Public Property Sonota_M4_No22() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Sonota_M4_No22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M4_No22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M4_No22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonota_M4_No23() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Sonota_M4_No23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M4_No23Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''その他④_番号 に対するプロパティ
        '''<para>（Decimal, 22,0）</para>
        '''</summary>
        Public Property Sonota_M4_No23() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Sonota_M4_No23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M4_No23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M4_No23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonota_M4_Sanko() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Sonota_M4_SankoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M4_SankoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''その他④_参考 に対するプロパティ
        '''<para>（Varchar）</para>
        '''</summary>
        Public Property Sonota_M4_Sanko() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.Sonota_M4_SankoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M4_Sanko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M4_SankoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonota_M5_HojinName() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Sonota_M5_HojinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M5_HojinNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''その他⑤_法人名 に対するプロパティ
        '''<para>（Varchar）</para>
        '''</summary>
        Public Property Sonota_M5_HojinName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.Sonota_M5_HojinNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M5_HojinName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M5_HojinNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonota_M5_Address() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Sonota_M5_AddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M5_AddressColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''その他⑤_住所 に対するプロパティ
        '''<para>（Varchar）</para>
        '''</summary>
        Public Property Sonota_M5_Address() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.Sonota_M5_AddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M5_Address' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M5_AddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonota_M5_ShiharaiYMD() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Sonota_M5_ShiharaiYMDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M5_ShiharaiYMDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''その他⑤_支払い年月日 に対するプロパティ
        '''<para>（Date）</para>
        '''</summary>
        Public Property Sonota_M5_ShiharaiYMD() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB06x05x02.Sonota_M5_ShiharaiYMDColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M5_ShiharaiYMD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M5_ShiharaiYMDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonota_M5_No22() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Sonota_M5_No22Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M5_No22Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''その他⑤_番号 に対するプロパティ
        '''<para>（Decimal, 22,0）</para>
        '''</summary>
        Public Property Sonota_M5_No22() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Sonota_M5_No22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M5_No22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M5_No22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonota_M5_No23() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Sonota_M5_No23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M5_No23Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''その他⑤_番号 に対するプロパティ
        '''<para>（Decimal, 22,0）</para>
        '''</summary>
        Public Property Sonota_M5_No23() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Sonota_M5_No23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M5_No23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M5_No23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonota_M5_Sanko() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Sonota_M5_SankoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M5_SankoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''その他⑤_参考 に対するプロパティ
        '''<para>（Varchar）</para>
        '''</summary>
        Public Property Sonota_M5_Sanko() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.Sonota_M5_SankoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M5_Sanko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_M5_SankoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonota_Kei_No22() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Sonota_Kei_No22Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_Kei_No22Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''その他計_番号 に対するプロパティ
        '''<para>（Decimal, 22,0）</para>
        '''</summary>
        Public Property Sonota_Kei_No22() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Sonota_Kei_No22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_Kei_No22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_Kei_No22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonota_Kei_No23() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Sonota_Kei_No23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_Kei_No23Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''その他計_番号 に対するプロパティ
        '''<para>（Decimal, 22,0）</para>
        '''</summary>
        Public Property Sonota_Kei_No23() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Sonota_Kei_No23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_Kei_No23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Sonota_Kei_No23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''RowVersion に対するプロパティ
        '''<para>（Image, 2147483647）</para>
        '''</summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB06x05x02.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''最終更新ユーザーＩＤ に対するプロパティ
        '''<para>（Varchar）</para>
        '''</summary>
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''最終更新時間 に対するプロパティ
        '''<para>（DateTime）</para>
        '''</summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB06x05x02.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo01_01Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x05x02.No01_01Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo01_01Null()
            Me(Me.tableM_HtsWB06x05x02.No01_01Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo01_02Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x05x02.No01_02Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo01_02Null()
            Me(Me.tableM_HtsWB06x05x02.No01_02Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo01_03Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x05x02.No01_03Column.ColumnName)
        End Function
        
    End Class
    
End Class
End Namespace
