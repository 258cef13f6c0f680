Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x24Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB06x24Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoTaishoKyuyoZokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.KojoTaishoKyuyoZokaGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KojoTaishoKyuyoZokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''控除対象 額面×2～のプロパティ
        '''</summary>
        Public Property KojoTaishoKyuyoZokaGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.KojoTaishoKyuyoZokaGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'KojoTaishoKyuyoZokaGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KojoTaishoKyuyoZokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoyoshaKyuyoShikyuZokaKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.KoyoshaKyuyoShikyuZokaKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KoyoshaKyuyoShikyuZokaKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''雇用者給与等支給額が増加した場合の所得金額調整控除額のプロパティ
        '''</summary>
        Public Property KoyoshaKyuyoShikyuZokaKojoGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.KoyoshaKyuyoShikyuZokaKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'KoyoshaKyuyoShikyuZokaKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KoyoshaKyuyoShikyuZokaKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoyoshaKyuyoShikyuZokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.KoyoshaKyuyoShikyuZokaGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KoyoshaKyuyoShikyuZokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''雇用者給与等支給額が増加した場合の所得金額とのプロパティ
        '''</summary>
        Public Property KoyoshaKyuyoShikyuZokaGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.KoyoshaKyuyoShikyuZokaGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'KoyoshaKyuyoShikyuZokaGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KoyoshaKyuyoShikyuZokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoKbn2() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.TekiyoKbn2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.TekiyoKbn2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoKbn2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB06x24.TekiyoKbn2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'TekiyoKbn2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.TekiyoKbn2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDai1TekiyoKeizokuKyuyoZokaRateOver2() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.Dai1TekiyoKeizokuKyuyoZokaRateOver2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai1TekiyoKeizokuKyuyoZokaRateOver2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''第1適用(継続給与の額が増加した場合×2～)のプロパティ
        '''</summary>
        Public Property Dai1TekiyoKeizokuKyuyoZokaRateOver2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.Dai1TekiyoKeizokuKyuyoZokaRateOver2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'Dai1TekiyoKeizokuKyuyoZokaRateOver2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai1TekiyoKeizokuKyuyoZokaRateOver2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDai1TekiyoKyoikuKunrenhiZokaRateOver2() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.Dai1TekiyoKyoikuKunrenhiZokaRateOver2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai1TekiyoKyoikuKunrenhiZokaRateOver2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''第1適用(教育訓練費増加率×2～)のプロパティ
        '''</summary>
        Public Property Dai1TekiyoKyoikuKunrenhiZokaRateOver2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.Dai1TekiyoKyoikuKunrenhiZokaRateOver2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'Dai1TekiyoKyoikuKunrenhiZokaRateOver2' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai1TekiyoKyoikuKunrenhiZokaRateOver2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDai1KuruminEruboshiRateGaitoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.Dai1KuruminEruboshiRateGaitoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai1KuruminEruboshiRateGaitoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''第1適用(くるみんマークエルマーク率×2～)プロパティ
        '''</summary>
        Public Property Dai1KuruminEruboshiRateGaitoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB06x24.Dai1KuruminEruboshiRateGaitoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'Dai1KuruminEruboshiRateGaitoKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai1KuruminEruboshiRateGaitoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDai1KuruminEruboshiRate() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.Dai1KuruminEruboshiRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai1KuruminEruboshiRateColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''第1適用(くるみんマークエルマーク率×2～)のプロパティ
        '''</summary>
        Public Property Dai1KuruminEruboshiRate() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.Dai1KuruminEruboshiRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'Dai1KuruminEruboshiRate' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai1KuruminEruboshiRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDai1TekiyoZeigakuKojoGendoGaku2() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.Dai1TekiyoZeigakuKojoGendoGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai1TekiyoZeigakuKojoGendoGaku2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''第1適用(税額控除限度額2)のプロパティ
        '''</summary>
        Public Property Dai1TekiyoZeigakuKojoGendoGaku2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.Dai1TekiyoZeigakuKojoGendoGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'Dai1TekiyoZeigakuKojoGendoGaku2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai1TekiyoZeigakuKojoGendoGaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDai2TekiyoKeizokuKyuyoZokaRateOver2() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.Dai2TekiyoKeizokuKyuyoZokaRateOver2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai2TekiyoKeizokuKyuyoZokaRateOver2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''第2適用(継続給与の額が増加した場合×2～)のプロパティ
        '''</summary>
        Public Property Dai2TekiyoKeizokuKyuyoZokaRateOver2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.Dai2TekiyoKeizokuKyuyoZokaRateOver2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'Dai2TekiyoKeizokuKyuyoZokaRateOver2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai2TekiyoKeizokuKyuyoZokaRateOver2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDai2TekiyoKyoikuKunrenhiZokaRateOver2() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.Dai2TekiyoKyoikuKunrenhiZokaRateOver2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai2TekiyoKyoikuKunrenhiZokaRateOver2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''第2適用(教育訓練費増加率×2～)のプロパティ
        '''</summary>
        Public Property Dai2TekiyoKyoikuKunrenhiZokaRateOver2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.Dai2TekiyoKyoikuKunrenhiZokaRateOver2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'Dai2TekiyoKyoikuKunrenhiZokaRateOver2' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai2TekiyoKyoikuKunrenhiZokaRateOver2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDai2KuruminEruboshiRateGaitoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.Dai2KuruminEruboshiRateGaitoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai2KuruminEruboshiRateGaitoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''第2適用(くるみんマークエルマーク率×2～)プロパティ
        '''</summary>
        Public Property Dai2KuruminEruboshiRateGaitoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB06x24.Dai2KuruminEruboshiRateGaitoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'Dai2KuruminEruboshiRateGaitoKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai2KuruminEruboshiRateGaitoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDai2KuruminEruboshiRate() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.Dai2KuruminEruboshiRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai2KuruminEruboshiRateColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''第2適用(くるみんマークエルマーク率×2～)のプロパティ
        '''</summary>
        Public Property Dai2KuruminEruboshiRate() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.Dai2KuruminEruboshiRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'Dai2KuruminEruboshiRate' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai2KuruminEruboshiRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDai2TekiyoZeigakuKojoGendoGaku2() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.Dai2TekiyoZeigakuKojoGendoGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai2TekiyoZeigakuKojoGendoGaku2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''第2適用(税額控除限度額2)のプロパティ
        '''</summary>
        Public Property Dai2TekiyoZeigakuKojoGendoGaku2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.Dai2TekiyoZeigakuKojoGendoGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'Dai2TekiyoZeigakuKojoGendoGaku2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai2TekiyoZeigakuKojoGendoGaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDai3TekiyoKeizokuKyuyoZokaRateOver2() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.Dai3TekiyoKeizokuKyuyoZokaRateOver2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai3TekiyoKeizokuKyuyoZokaRateOver2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''第3適用(継続給与の額が増加した場合×2～)のプロパティ
        '''</summary>
        Public Property Dai3TekiyoKeizokuKyuyoZokaRateOver2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.Dai3TekiyoKeizokuKyuyoZokaRateOver2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'Dai3TekiyoKeizokuKyuyoZokaRateOver2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai3TekiyoKeizokuKyuyoZokaRateOver2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDai3TekiyoKyoikuKunrenhiZokaRateOver2() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.Dai3TekiyoKyoikuKunrenhiZokaRateOver2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai3TekiyoKyoikuKunrenhiZokaRateOver2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''第3適用(教育訓練費増加率×2～)のプロパティ
        '''</summary>
        Public Property Dai3TekiyoKyoikuKunrenhiZokaRateOver2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.Dai3TekiyoKyoikuKunrenhiZokaRateOver2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'Dai3TekiyoKyoikuKunrenhiZokaRateOver2' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai3TekiyoKyoikuKunrenhiZokaRateOver2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDai3KuruminEruboshiRateGaitoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.Dai3KuruminEruboshiRateGaitoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai3KuruminEruboshiRateGaitoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''第3適用(くるみんマークエルマーク率×2～)プロパティ
        '''</summary>
        Public Property Dai3KuruminEruboshiRateGaitoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB06x24.Dai3KuruminEruboshiRateGaitoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'Dai3KuruminEruboshiRateGaitoKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai3KuruminEruboshiRateGaitoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDai3KuruminEruboshiRate() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.Dai3KuruminEruboshiRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai3KuruminEruboshiRateColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''第3適用(くるみんマークエルマーク率×2～)のプロパティ
        '''</summary>
        Public Property Dai3KuruminEruboshiRate() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.Dai3KuruminEruboshiRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'Dai3KuruminEruboshiRate' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai3KuruminEruboshiRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDai3TekiyoZeigakuKojoGendoGaku2() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.Dai3TekiyoZeigakuKojoGendoGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai3TekiyoZeigakuKojoGendoGaku2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''第3適用(税額控除限度額2)のプロパティ
        '''</summary>
        Public Property Dai3TekiyoZeigakuKojoGendoGaku2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.Dai3TekiyoZeigakuKojoGendoGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'Dai3TekiyoZeigakuKojoGendoGaku2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.Dai3TekiyoZeigakuKojoGendoGaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinZeugakuChoseimaeHojinzeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.HojinZeugakuChoseimaeHojinzeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.HojinZeugakuChoseimaeHojinzeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額から控除される金額(法人税額特別控除額控除前の法人税額)のプロパティ
        '''</summary>
        Public Property HojinZeugakuChoseimaeHojinzeiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x24.HojinZeugakuChoseimaeHojinzeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'HojinZeugakuChoseimaeHojinzeiGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.HojinZeugakuChoseimaeHojinzeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinZeugakuChoseimaeHojinzeiGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.HojinZeugakuChoseimaeHojinzeiGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.HojinZeugakuChoseimaeHojinzeiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
