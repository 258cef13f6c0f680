Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC07x02x01Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC07x02x01DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC07x02x01Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnKojoGendogakuHojinzei As Global.System.Data.DataColumn
        
        Private columnKojoGendogakuHojinzeiKbn As Global.System.Data.DataColumn
        
        Private columnKojoGendogakuChihoHojinzei As Global.System.Data.DataColumn
        
        Private columnKojoGendogakuChihoHojinzeiKbn As Global.System.Data.DataColumn
        
        Private columnKojoGendogakuDofukenZei As Global.System.Data.DataColumn
        
        Private columnKojoGendogakuDofukenZeiKbn As Global.System.Data.DataColumn
        
        Private columnKojoGendogakuShichosonZei As Global.System.Data.DataColumn
        
        Private columnKojoGendogakuShichosonZeiKbn As Global.System.Data.DataColumn
        
        Private columnKojoGendogakuKei As Global.System.Data.DataColumn
        
        Private columnKojoForeignZeigaku As Global.System.Data.DataColumn
        
        Private columnKojoYoyuGakuKokuzei As Global.System.Data.DataColumn
        
        Private columnKojoYoyuGakuDofukenZei As Global.System.Data.DataColumn
        
        Private columnKojoYoyuGakuShichosonZei As Global.System.Data.DataColumn
        
        Private columnKojoYoyuGakuKei As Global.System.Data.DataColumn
        
        Private columnKojoGendogakuOver As Global.System.Data.DataColumn
        
        Private columnTotalKokuzeiYoyugakuZenkikurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTotalKokuzeiYoyugakuTokiKasangaku As Global.System.Data.DataColumn
        
        Private columnTotalKokuzeiYoyugakuYokukiKurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTotalDofukenYoyugakuZenkikurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTotalDofukenYoyugakuTokiKasangaku As Global.System.Data.DataColumn
        
        Private columnTotalDofukenYoyugakuYokukiKurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTotalShichosonYoyugakuZenkikurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTotalShichosonYoyugakuTokiKasangaku As Global.System.Data.DataColumn
        
        Private columnTotalShichosonYoyugakuYokukiKurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTotalYoyugakuZenkikurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTotalYoyugakuTokiMinashigaku As Global.System.Data.DataColumn
        
        Private columnTotalYoyugakuYokukiKurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTokiKokuzeiYoyugakuZenkikurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTokiKokuzeiYoyugakuTokiKasangaku As Global.System.Data.DataColumn
        
        Private columnTokiKokuzeiYoyugakuYokukiKurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTokiDofukenYoyugakuZenkikurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTokiDofukenYoyugakuTokiKasangaku As Global.System.Data.DataColumn
        
        Private columnTokiDofukenYoyugakuYokukiKurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTokiShichosonYoyugakuZenkikurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTokiShichosonYoyugakuTokiKasangaku As Global.System.Data.DataColumn
        
        Private columnTokiShichosonYoyugakuYokukiKurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTokiKojoGendogakuOverZenkikurikoshigaku As Global.System.Data.DataColumn
        
        Private columnTokiKojoGendogakuOverTokiMinashigaku As Global.System.Data.DataColumn
        
        Private columnTokiKojoGendogakuOverYokukiKurikoshigaku As Global.System.Data.DataColumn
        
        Private columnZen3nenKojoYoyuGakuKokuzei As Global.System.Data.DataColumn
        
        Private columnZen3nenKojoYoyuGakuDofukenZei As Global.System.Data.DataColumn
        
        Private columnZen3nenKojoYoyuGakuShichosonZei As Global.System.Data.DataColumn
        
        Private columnZen3nenKojoGendogakuOverKokuzei As Global.System.Data.DataColumn
        
        Private columnZen3nenKojoGendogakuOverDofukenZei As Global.System.Data.DataColumn
        
        Private columnZen3nenKojoGendogakuOverShichosonZei As Global.System.Data.DataColumn
        
        Private columnZen3nenKojoGendogakuOverKei As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiDofukenYoyugakuYokukiKurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiDofukenYoyugakuYokukiKurikoshigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiShichosonYoyugakuZenkikurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShichosonYoyugakuZenkikurikoshigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiShichosonYoyugakuTokiKasangakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShichosonYoyugakuTokiKasangaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiShichosonYoyugakuYokukiKurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShichosonYoyugakuYokukiKurikoshigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiKojoGendogakuOverZenkikurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKojoGendogakuOverZenkikurikoshigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiKojoGendogakuOverTokiMinashigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKojoGendogakuOverTokiMinashigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiKojoGendogakuOverYokukiKurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKojoGendogakuOverYokukiKurikoshigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Zen3nenKojoYoyuGakuKokuzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZen3nenKojoYoyuGakuKokuzei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Zen3nenKojoYoyuGakuDofukenZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZen3nenKojoYoyuGakuDofukenZei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Zen3nenKojoYoyuGakuShichosonZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZen3nenKojoYoyuGakuShichosonZei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Zen3nenKojoGendogakuOverKokuzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZen3nenKojoGendogakuOverKokuzei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Zen3nenKojoGendogakuOverDofukenZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZen3nenKojoGendogakuOverDofukenZei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Zen3nenKojoGendogakuOverShichosonZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZen3nenKojoGendogakuOverShichosonZei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Zen3nenKojoGendogakuOverKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZen3nenKojoGendogakuOverKei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsC07x02x01Row
            Get
                Return CType(Me.Rows(index),M_HtsC07x02x01Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC07x02x01RowChanging As M_HtsC07x02x01RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC07x02x01RowChanged As M_HtsC07x02x01RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC07x02x01RowDeleting As M_HtsC07x02x01RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC07x02x01RowDeleted As M_HtsC07x02x01RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsC07x02x01Row(ByVal row As M_HtsC07x02x01Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsC07x02x01Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal KojoGendogakuHojinzei As Decimal,  _
                    ByVal KojoGendogakuHojinzeiKbn As Boolean,  _
                    ByVal KojoGendogakuChihoHojinzei As Decimal,  _
                    ByVal KojoGendogakuChihoHojinzeiKbn As Boolean,  _
                    ByVal KojoGendogakuDofukenZei As Decimal,  _
                    ByVal KojoGendogakuDofukenZeiKbn As Boolean,  _
                    ByVal KojoGendogakuShichosonZei As Decimal,  _
                    ByVal KojoGendogakuShichosonZeiKbn As Boolean,  _
                    ByVal KojoGendogakuKei As Decimal,  _
                    ByVal KojoForeignZeigaku As Decimal,  _
                    ByVal KojoYoyuGakuKokuzei As Decimal,  _
                    ByVal KojoYoyuGakuDofukenZei As Decimal,  _
                    ByVal KojoYoyuGakuShichosonZei As Decimal,  _
                    ByVal KojoYoyuGakuKei As Decimal,  _
                    ByVal KojoGendogakuOver As Decimal,  _
                    ByVal TotalKokuzeiYoyugakuZenkikurikoshigaku As Decimal,  _
                    ByVal TotalKokuzeiYoyugakuTokiKasangaku As Decimal,  _
                    ByVal TotalKokuzeiYoyugakuYokukiKurikoshigaku As Decimal,  _
                    ByVal TotalDofukenYoyugakuZenkikurikoshigaku As Decimal,  _
                    ByVal TotalDofukenYoyugakuTokiKasangaku As Decimal,  _
                    ByVal TotalDofukenYoyugakuYokukiKurikoshigaku As Decimal,  _
                    ByVal TotalShichosonYoyugakuZenkikurikoshigaku As Decimal,  _
                    ByVal TotalShichosonYoyugakuTokiKasangaku As Decimal,  _
                    ByVal TotalShichosonYoyugakuYokukiKurikoshigaku As Decimal,  _
                    ByVal TotalYoyugakuZenkikurikoshigaku As Decimal,  _
                    ByVal TotalYoyugakuTokiMinashigaku As Decimal,  _
                    ByVal TotalYoyugakuYokukiKurikoshigaku As Decimal,  _
                    ByVal TokiKokuzeiYoyugakuZenkikurikoshigaku As Decimal,  _
                    ByVal TokiKokuzeiYoyugakuTokiKasangaku As Decimal,  _
                    ByVal TokiKokuzeiYoyugakuYokukiKurikoshigaku As Decimal,  _
                    ByVal TokiDofukenYoyugakuZenkikurikoshigaku As Decimal,  _
                    ByVal TokiDofukenYoyugakuTokiKasangaku As Decimal,  _
                    ByVal TokiDofukenYoyugakuYokukiKurikoshigaku As Decimal,  _
                    ByVal TokiShichosonYoyugakuZenkikurikoshigaku As Decimal,  _
                    ByVal TokiShichosonYoyugakuTokiKasangaku As Decimal,  _
                    ByVal TokiShichosonYoyugakuYokukiKurikoshigaku As Decimal,  _
                    ByVal TokiKojoGendogakuOverZenkikurikoshigaku As Decimal,  _
                    ByVal TokiKojoGendogakuOverTokiMinashigaku As Decimal,  _
                    ByVal TokiKojoGendogakuOverYokukiKurikoshigaku As Decimal,  _
                    ByVal Zen3nenKojoYoyuGakuKokuzei As Decimal,  _
                    ByVal Zen3nenKojoYoyuGakuDofukenZei As Decimal,  _
                    ByVal Zen3nenKojoYoyuGakuShichosonZei As Decimal,  _
                    ByVal Zen3nenKojoGendogakuOverKokuzei As Decimal,  _
                    ByVal Zen3nenKojoGendogakuOverDofukenZei As Decimal,  _
                    ByVal Zen3nenKojoGendogakuOverShichosonZei As Decimal,  _
                    ByVal Zen3nenKojoGendogakuOverKei As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsC07x02x01Row
            Dim rowM_HtsC07x02x01Row As M_HtsC07x02x01Row = CType(Me.NewRow,M_HtsC07x02x01Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, KojoGendogakuHojinzei, KojoGendogakuHojinzeiKbn, KojoGendogakuChihoHojinzei, KojoGendogakuChihoHojinzeiKbn, KojoGendogakuDofukenZei, KojoGendogakuDofukenZeiKbn, KojoGendogakuShichosonZei, KojoGendogakuShichosonZeiKbn, KojoGendogakuKei, KojoForeignZeigaku, KojoYoyuGakuKokuzei, KojoYoyuGakuDofukenZei, KojoYoyuGakuShichosonZei, KojoYoyuGakuKei, KojoGendogakuOver, TotalKokuzeiYoyugakuZenkikurikoshigaku, TotalKokuzeiYoyugakuTokiKasangaku, TotalKokuzeiYoyugakuYokukiKurikoshigaku, TotalDofukenYoyugakuZenkikurikoshigaku, TotalDofukenYoyugakuTokiKasangaku, TotalDofukenYoyugakuYokukiKurikoshigaku, TotalShichosonYoyugakuZenkikurikoshigaku, TotalShichosonYoyugakuTokiKasangaku, TotalShichosonYoyugakuYokukiKurikoshigaku, TotalYoyugakuZenkikurikoshigaku, TotalYoyugakuTokiMinashigaku, TotalYoyugakuYokukiKurikoshigaku, TokiKokuzeiYoyugakuZenkikurikoshigaku, TokiKokuzeiYoyugakuTokiKasangaku, TokiKokuzeiYoyugakuYokukiKurikoshigaku, TokiDofukenYoyugakuZenkikurikoshigaku, TokiDofukenYoyugakuTokiKasangaku, TokiDofukenYoyugakuYokukiKurikoshigaku, TokiShichosonYoyugakuZenkikurikoshigaku, TokiShichosonYoyugakuTokiKasangaku, TokiShichosonYoyugakuYokukiKurikoshigaku, TokiKojoGendogakuOverZenkikurikoshigaku, TokiKojoGendogakuOverTokiMinashigaku, TokiKojoGendogakuOverYokukiKurikoshigaku, Zen3nenKojoYoyuGakuKokuzei, Zen3nenKojoYoyuGakuDofukenZei, Zen3nenKojoYoyuGakuShichosonZei, Zen3nenKojoGendogakuOverKokuzei, Zen3nenKojoGendogakuOverDofukenZei, Zen3nenKojoGendogakuOverShichosonZei, Zen3nenKojoGendogakuOverKei, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsC07x02x01Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsC07x02x01Row)
            Return rowM_HtsC07x02x01Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsC07x02x01Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsC07x02x01Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsC07x02x01DataTable = CType(MyBase.Clone,M_HtsC07x02x01DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsC07x02x01DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKojoGendogakuHojinzei = MyBase.Columns("KojoGendogakuHojinzei")
            Me.columnKojoGendogakuHojinzeiKbn = MyBase.Columns("KojoGendogakuHojinzeiKbn")
            Me.columnKojoGendogakuChihoHojinzei = MyBase.Columns("KojoGendogakuChihoHojinzei")
            Me.columnKojoGendogakuChihoHojinzeiKbn = MyBase.Columns("KojoGendogakuChihoHojinzeiKbn")
            Me.columnKojoGendogakuDofukenZei = MyBase.Columns("KojoGendogakuDofukenZei")
            Me.columnKojoGendogakuDofukenZeiKbn = MyBase.Columns("KojoGendogakuDofukenZeiKbn")
            Me.columnKojoGendogakuShichosonZei = MyBase.Columns("KojoGendogakuShichosonZei")
            Me.columnKojoGendogakuShichosonZeiKbn = MyBase.Columns("KojoGendogakuShichosonZeiKbn")
            Me.columnKojoGendogakuKei = MyBase.Columns("KojoGendogakuKei")
            Me.columnKojoForeignZeigaku = MyBase.Columns("KojoForeignZeigaku")
            Me.columnKojoYoyuGakuKokuzei = MyBase.Columns("KojoYoyuGakuKokuzei")
            Me.columnKojoYoyuGakuDofukenZei = MyBase.Columns("KojoYoyuGakuDofukenZei")
            Me.columnKojoYoyuGakuShichosonZei = MyBase.Columns("KojoYoyuGakuShichosonZei")
            Me.columnKojoYoyuGakuKei = MyBase.Columns("KojoYoyuGakuKei")
            Me.columnKojoGendogakuOver = MyBase.Columns("KojoGendogakuOver")
            Me.columnTotalKokuzeiYoyugakuZenkikurikoshigaku = MyBase.Columns("TotalKokuzeiYoyugakuZenkikurikoshigaku")
            Me.columnTotalKokuzeiYoyugakuTokiKasangaku = MyBase.Columns("TotalKokuzeiYoyugakuTokiKasangaku")
            Me.columnTotalKokuzeiYoyugakuYokukiKurikoshigaku = MyBase.Columns("TotalKokuzeiYoyugakuYokukiKurikoshigaku")
            Me.columnTotalDofukenYoyugakuZenkikurikoshigaku = MyBase.Columns("TotalDofukenYoyugakuZenkikurikoshigaku")
            Me.columnTotalDofukenYoyugakuTokiKasangaku = MyBase.Columns("TotalDofukenYoyugakuTokiKasangaku")
            Me.columnTotalDofukenYoyugakuYokukiKurikoshigaku = MyBase.Columns("TotalDofukenYoyugakuYokukiKurikoshigaku")
            Me.columnTotalShichosonYoyugakuZenkikurikoshigaku = MyBase.Columns("TotalShichosonYoyugakuZenkikurikoshigaku")
            Me.columnTotalShichosonYoyugakuTokiKasangaku = MyBase.Columns("TotalShichosonYoyugakuTokiKasangaku")
            Me.columnTotalShichosonYoyugakuYokukiKurikoshigaku = MyBase.Columns("TotalShichosonYoyugakuYokukiKurikoshigaku")
            Me.columnTotalYoyugakuZenkikurikoshigaku = MyBase.Columns("TotalYoyugakuZenkikurikoshigaku")
            Me.columnTotalYoyugakuTokiMinashigaku = MyBase.Columns("TotalYoyugakuTokiMinashigaku")
            Me.columnTotalYoyugakuYokukiKurikoshigaku = MyBase.Columns("TotalYoyugakuYokukiKurikoshigaku")
            Me.columnTokiKokuzeiYoyugakuZenkikurikoshigaku = MyBase.Columns("TokiKokuzeiYoyugakuZenkikurikoshigaku")
            Me.columnTokiKokuzeiYoyugakuTokiKasangaku = MyBase.Columns("TokiKokuzeiYoyugakuTokiKasangaku")
            Me.columnTokiKokuzeiYoyugakuYokukiKurikoshigaku = MyBase.Columns("TokiKokuzeiYoyugakuYokukiKurikoshigaku")
            Me.columnTokiDofukenYoyugakuZenkikurikoshigaku = MyBase.Columns("TokiDofukenYoyugakuZenkikurikoshigaku")
            Me.columnTokiDofukenYoyugakuTokiKasangaku = MyBase.Columns("TokiDofukenYoyugakuTokiKasangaku")
            Me.columnTokiDofukenYoyugakuYokukiKurikoshigaku = MyBase.Columns("TokiDofukenYoyugakuYokukiKurikoshigaku")
            Me.columnTokiShichosonYoyugakuZenkikurikoshigaku = MyBase.Columns("TokiShichosonYoyugakuZenkikurikoshigaku")
            Me.columnTokiShichosonYoyugakuTokiKasangaku = MyBase.Columns("TokiShichosonYoyugakuTokiKasangaku")
            Me.columnTokiShichosonYoyugakuYokukiKurikoshigaku = MyBase.Columns("TokiShichosonYoyugakuYokukiKurikoshigaku")
            Me.columnTokiKojoGendogakuOverZenkikurikoshigaku = MyBase.Columns("TokiKojoGendogakuOverZenkikurikoshigaku")
            Me.columnTokiKojoGendogakuOverTokiMinashigaku = MyBase.Columns("TokiKojoGendogakuOverTokiMinashigaku")
            Me.columnTokiKojoGendogakuOverYokukiKurikoshigaku = MyBase.Columns("TokiKojoGendogakuOverYokukiKurikoshigaku")
            Me.columnZen3nenKojoYoyuGakuKokuzei = MyBase.Columns("Zen3nenKojoYoyuGakuKokuzei")
            Me.columnZen3nenKojoYoyuGakuDofukenZei = MyBase.Columns("Zen3nenKojoYoyuGakuDofukenZei")
            Me.columnZen3nenKojoYoyuGakuShichosonZei = MyBase.Columns("Zen3nenKojoYoyuGakuShichosonZei")
            Me.columnZen3nenKojoGendogakuOverKokuzei = MyBase.Columns("Zen3nenKojoGendogakuOverKokuzei")
            Me.columnZen3nenKojoGendogakuOverDofukenZei = MyBase.Columns("Zen3nenKojoGendogakuOverDofukenZei")
            Me.columnZen3nenKojoGendogakuOverShichosonZei = MyBase.Columns("Zen3nenKojoGendogakuOverShichosonZei")
            Me.columnZen3nenKojoGendogakuOverKei = MyBase.Columns("Zen3nenKojoGendogakuOverKei")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace
