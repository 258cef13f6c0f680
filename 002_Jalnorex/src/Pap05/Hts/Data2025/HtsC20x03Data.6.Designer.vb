Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC20x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC20x03Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKanyusya() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NofuKanyusyaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuKanyusyaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuKanyusya() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.NofuKanyusyaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NofuKanyusya' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuKanyusyaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuShoriJiko() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NofuShoriJikoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuShoriJikoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuShoriJiko() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.NofuShoriJikoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NofuShoriJiko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuShoriJikoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKanriNumber() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NofuKanriNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuKanriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuKanriNumber() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.NofuKanriNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NofuKanriNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuKanriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKanriNumberKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NofuKanriNumberKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuKanriNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuKanriNumberKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20x03.NofuKanriNumberKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NofuKanriNumberKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuKanriNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuHojinzei() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NofuHojinzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuHojinzei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20x03.NofuHojinzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NofuHojinzei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuHojinzeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NofuHojinzeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuHojinzeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuHojinzeiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20x03.NofuHojinzeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NofuHojinzeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuHojinzeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKintowari() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NofuKintowariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuKintowariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuKintowari() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20x03.NofuKintowariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NofuKintowari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuKintowariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKintowariKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NofuKintowariKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuKintowariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuKintowariKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20x03.NofuKintowariKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NofuKintowariKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuKintowariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuChienkin() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NofuChienkinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuChienkinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuChienkin() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20x03.NofuChienkinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NofuChienkin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuChienkinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuMei() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NofuMeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuMeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuMei() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.NofuMeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NofuMei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuMeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKoban() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NofuKobanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuKobanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuKoban() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.NofuKobanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NofuKoban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuKobanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKingaku() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NofuKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20x03.NofuKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NofuKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuTotal() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NofuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20x03.NofuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NofuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuBankName() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NofuBankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuBankName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.NofuBankNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NofuBankName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuShitenName() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NofuShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuShitenName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.NofuShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NofuShitenName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuTorimatomeZipCode() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NofuTorimatomeZipCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuTorimatomeZipCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuTorimatomeZipCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.NofuTorimatomeZipCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NofuTorimatomeZipCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuTorimatomeZipCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuTorimatome() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NofuTorimatomeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuTorimatomeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuTorimatome() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.NofuTorimatomeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NofuTorimatome' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuTorimatomeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuShikuchosonCode() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NofuShikuchosonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuShikuchosonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuShikuchosonCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.NofuShikuchosonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NofuShikuchosonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuShikuchosonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuShikuchosonCodeKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NofuShikuchosonCodeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuShikuchosonCodeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuShikuchosonCodeKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20x03.NofuShikuchosonCodeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NofuShikuchosonCodeKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuShikuchosonCodeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuShichosonName() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NofuShichosonNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuShichosonNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuShichosonName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.NofuShichosonNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NofuShichosonName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuShichosonNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuShichosonNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NofuShichosonNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuShichosonNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuShichosonNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20x03.NofuShichosonNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NofuShichosonNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuShichosonNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC20x03.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20x03.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC20x03.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
