Imports Jalnorex.Pap05.Framework.Library


Namespace Pap05.Hts.Data2025
Partial Public Class HtsC20x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC20x03Row
        Inherits Global.System.Data.DataRow
        
        Public Property ShuseiShinkokuHojinzeiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC20x03.ShuseiShinkokuHojinzeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'ShuseiShinkokuHojinzeiGaku' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.ShuseiShinkokuHojinzeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''得られない値を表します。
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NHojinzeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.HojinzeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.HojinzeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinzeiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC20x03.HojinzeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'HojinzeiGaku' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.HojinzeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''得られない値を表します。
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NKintoWarigakuJimushoTsukisu() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.KintoWarigakuJimushoTsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.KintoWarigakuJimushoTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoWarigakuJimushoTsukisu() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC20x03.KintoWarigakuJimushoTsukisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'KintoWarigakuJimushoTsukisu' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.KintoWarigakuJimushoTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''得られない値を表します。
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NKintoWarigakuKingaku() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.KintoWarigakuKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.KintoWarigakuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoWarigakuKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC20x03.KintoWarigakuKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'KintoWarigakuKingaku' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.KintoWarigakuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''得られない値を表します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoWarigakuKingakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.KintoWarigakuKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.KintoWarigakuKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoWarigakuKingakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC20x03.KintoWarigakuKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'KintoWarigakuKingakuKbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.KintoWarigakuKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''得られない値を表します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoWarigakuKingakuTekiyou() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.KintoWarigakuKingakuTekiyouColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.KintoWarigakuKingakuTekiyouColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoWarigakuKingakuTekiyou() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC20x03.KintoWarigakuKingakuTekiyouColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'KintoWarigakuKingakuTekiyou' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.KintoWarigakuKingakuTekiyouColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''得られない値を表します。
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NShichousonminzei() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ShichousonminzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.ShichousonminzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shichousonminzei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC20x03.ShichousonminzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'Shichousonminzei' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.ShichousonminzeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''得られない値を表します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoJigyoushoName1() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.JimushoJigyoushoName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoJigyoushoName1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC20x03.JimushoJigyoushoName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'JimushoJigyoushoName1' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoName1Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''得られない値を表します。
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NJimushoJigyoushoName1JigyosyoRendo() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.JimushoJigyoushoName1JigyosyoRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoName1JigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoJigyoushoName1JigyosyoRendo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC20x03.JimushoJigyoushoName1JigyosyoRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'JimushoJigyoushoName1JigyosyoRendo' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoName1JigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''得られない値を表します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoJigyoushoName1Kbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.JimushoJigyoushoName1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoName1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoJigyoushoName1Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC20x03.JimushoJigyoushoName1KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'JimushoJigyoushoName1Kbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoName1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''得られない値を表します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoJigyoushoAddress1() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoJigyoushoAddress1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'JimushoJigyoushoAddress1' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress1Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''得られない値を表します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoJigyoushoAddress1JigyosyoRendo() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress1JigyosyoRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress1JigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoJigyoushoAddress1JigyosyoRendo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress1JigyosyoRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'JimushoJigyoushoAddress1JigyosyoRendo' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress1JigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''得られない値を表します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoJigyoushoAddress1Kbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoJigyoushoAddress1Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress1KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'JimushoJigyoushoAddress1Kbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''得られない値を表します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoJigyoushoJugyoin1() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.JimushoJigyoushoJugyoin1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoJugyoin1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoJigyoushoJugyoin1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC20x03.JimushoJigyoushoJugyoin1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'JimushoJigyoushoJugyoin1' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoJugyoin1Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''得られない値を表します。
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NJimushoJigyoushoName2() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.JimushoJigyoushoName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoJigyoushoName2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC20x03.JimushoJigyoushoName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'JimushoJigyoushoName2' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoName2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''得られない値を表します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoJigyoushoName2JigyosyoRendo() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.JimushoJigyoushoName2JigyosyoRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoName2JigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoJigyoushoName2JigyosyoRendo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC20x03.JimushoJigyoushoName2JigyosyoRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'JimushoJigyoushoName2JigyosyoRendo' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoName2JigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''得られない値を表します。
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NJimushoJigyoushoName2Kbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.JimushoJigyoushoName2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoName2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoJigyoushoName2Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC20x03.JimushoJigyoushoName2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'JimushoJigyoushoName2Kbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoName2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''得られない値を表します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoJigyoushoAddress2() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoJigyoushoAddress2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'JimushoJigyoushoAddress2' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''得られない値を表します。
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NJimushoJigyoushoAddress2JigyosyoRendo() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress2JigyosyoRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress2JigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoJigyoushoAddress2JigyosyoRendo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress2JigyosyoRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'JimushoJigyoushoAddress2JigyosyoRendo' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress2JigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''得られない値を表します。
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NJimushoJigyoushoAddress2Kbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoJigyoushoAddress2Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'JimushoJigyoushoAddress2Kbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''得られない値を表します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoJigyoushoJugyoin2() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.JimushoJigyoushoJugyoin2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoJugyoin2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoJigyoushoJugyoin2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC20x03.JimushoJigyoushoJugyoin2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'JimushoJigyoushoJugyoin2' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoJugyoin2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''得られない値を表します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoJigyoushoJugyoinTotal() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.JimushoJigyoushoJugyoinTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoJugyoinTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoJigyoushoJugyoinTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC20x03.JimushoJigyoushoJugyoinTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'JimushoJigyoushoJugyoinTotal' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.JimushoJigyoushoJugyoinTotalColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
