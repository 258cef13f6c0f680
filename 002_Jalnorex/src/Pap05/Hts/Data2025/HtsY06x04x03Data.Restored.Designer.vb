' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsY06x04x03Data

    Partial Public Class M_HtsY06x04x03DataTable
        Public ReadOnly Property JimushoName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName3
            End Get
        End Property

        Public ReadOnly Property JimushoKasho3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoKasho3
            End Get
        End Property

        Public ReadOnly Property Tsuki3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki3
            End Get
        End Property

        Public ReadOnly Property JugyoshaTotal3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaTotal3
            End Get
        End Property

        Public ReadOnly Property JimushoName4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName4
            End Get
        End Property

        Public ReadOnly Property JimushoKasho4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoKasho4
            End Get
        End Property

        Public ReadOnly Property Tsuki4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki4
            End Get
        End Property

        Public ReadOnly Property JugyoshaTotal4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaTotal4
            End Get
        End Property

        Public ReadOnly Property JimushoName5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName5
            End Get
        End Property

        Public ReadOnly Property JimushoKasho5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoKasho5
            End Get
        End Property

        Public ReadOnly Property Tsuki5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki5
            End Get
        End Property

        Public ReadOnly Property JugyoshaTotal5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaTotal5
            End Get
        End Property

        Public ReadOnly Property JimushoName6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName6
            End Get
        End Property

        Public ReadOnly Property JimushoKasho6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoKasho6
            End Get
        End Property

        Public ReadOnly Property Tsuki6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki6
            End Get
        End Property

        Public ReadOnly Property JugyoshaTotal6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaTotal6
            End Get
        End Property

        Public ReadOnly Property JimushoName7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName7
            End Get
        End Property

        Public ReadOnly Property JimushoKasho7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoKasho7
            End Get
        End Property

        Public ReadOnly Property Tsuki7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki7
            End Get
        End Property

        Public ReadOnly Property JugyoshaTotal7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaTotal7
            End Get
        End Property

        Public ReadOnly Property JimushoName8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName8
            End Get
        End Property

        Public ReadOnly Property JimushoKasho8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoKasho8
            End Get
        End Property

        Public ReadOnly Property Tsuki8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki8
            End Get
        End Property

        Public ReadOnly Property JugyoshaTotal8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaTotal8
            End Get
        End Property

        Public ReadOnly Property JimushoName9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName9
            End Get
        End Property

        Public ReadOnly Property JimushoKasho9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoKasho9
            End Get
        End Property

        Public ReadOnly Property Tsuki9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki9
            End Get
        End Property

        Public ReadOnly Property JugyoshaTotal9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaTotal9
            End Get
        End Property

        Public ReadOnly Property JimushoName10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName10
            End Get
        End Property

        Public ReadOnly Property JimushoKasho10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoKasho10
            End Get
        End Property

        Public ReadOnly Property Tsuki10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki10
            End Get
        End Property

        Public ReadOnly Property JugyoshaTotal10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaTotal10
            End Get
        End Property

        Public ReadOnly Property JimushoName11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName11
            End Get
        End Property

        Public ReadOnly Property JimushoKasho11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoKasho11
            End Get
        End Property

        Public ReadOnly Property Tsuki11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki11
            End Get
        End Property

        Public ReadOnly Property JugyoshaTotal11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaTotal11
            End Get
        End Property

        Public ReadOnly Property JimushoName12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName12
            End Get
        End Property

        Public ReadOnly Property JimushoKasho12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoKasho12
            End Get
        End Property

        Public ReadOnly Property Tsuki12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki12
            End Get
        End Property

        Public ReadOnly Property JugyoshaTotal12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaTotal12
            End Get
        End Property

        Public ReadOnly Property JimushoName13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName13
            End Get
        End Property

        Public ReadOnly Property JimushoKasho13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoKasho13
            End Get
        End Property

        Public ReadOnly Property Tsuki13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki13
            End Get
        End Property

        Public ReadOnly Property JugyoshaTotal13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaTotal13
            End Get
        End Property

        Public ReadOnly Property JimushoName14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName14
            End Get
        End Property

        Public ReadOnly Property JimushoKasho14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoKasho14
            End Get
        End Property

        Public ReadOnly Property Tsuki14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki14
            End Get
        End Property

        Public ReadOnly Property JugyoshaTotal14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaTotal14
            End Get
        End Property

        Public ReadOnly Property JimushoName15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName15
            End Get
        End Property

        Public ReadOnly Property JimushoKasho15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoKasho15
            End Get
        End Property

        Public ReadOnly Property Tsuki15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki15
            End Get
        End Property

        Public ReadOnly Property JugyoshaTotal15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaTotal15
            End Get
        End Property

        Public ReadOnly Property JimushoName16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName16
            End Get
        End Property

        Public ReadOnly Property JimushoKasho16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoKasho16
            End Get
        End Property

        Public ReadOnly Property Tsuki16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki16
            End Get
        End Property

        Public ReadOnly Property JugyoshaTotal16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaTotal16
            End Get
        End Property

        Public ReadOnly Property JimushoName17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName17
            End Get
        End Property

        Public ReadOnly Property JimushoKasho17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoKasho17
            End Get
        End Property

        Public ReadOnly Property Tsuki17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki17
            End Get
        End Property

        Public ReadOnly Property JugyoshaTotal17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaTotal17
            End Get
        End Property

        Public ReadOnly Property JimushoName18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName18
            End Get
        End Property

        Public ReadOnly Property JimushoKasho18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoKasho18
            End Get
        End Property

        Public ReadOnly Property Tsuki18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki18
            End Get
        End Property

        Public ReadOnly Property JugyoshaTotal18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaTotal18
            End Get
        End Property

        Public ReadOnly Property JimushoName19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName19
            End Get
        End Property

        Public ReadOnly Property JimushoKasho19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoKasho19
            End Get
        End Property

        Public ReadOnly Property Tsuki19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki19
            End Get
        End Property

        Public ReadOnly Property JugyoshaTotal19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaTotal19
            End Get
        End Property

        Public ReadOnly Property JimushoName20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName20
            End Get
        End Property

        Public ReadOnly Property JimushoKasho20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoKasho20
            End Get
        End Property

        Public ReadOnly Property Tsuki20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki20
            End Get
        End Property

        Public ReadOnly Property JugyoshaTotal20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaTotal20
            End Get
        End Property

        Public ReadOnly Property JimushoName21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName21
            End Get
        End Property

        Public ReadOnly Property JimushoKasho21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoKasho21
            End Get
        End Property

        Public ReadOnly Property Tsuki21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki21
            End Get
        End Property

        Public ReadOnly Property JugyoshaTotal21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaTotal21
            End Get
        End Property

        Public ReadOnly Property JimushoName22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName22
            End Get
        End Property

        Public ReadOnly Property JimushoKasho22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoKasho22
            End Get
        End Property

        Public ReadOnly Property Tsuki22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki22
            End Get
        End Property

        Public ReadOnly Property JugyoshaTotal22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaTotal22
            End Get
        End Property

        Public ReadOnly Property JimushoName23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName23
            End Get
        End Property

        Public ReadOnly Property JimushoKasho23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoKasho23
            End Get
        End Property

        Public ReadOnly Property Tsuki23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki23
            End Get
        End Property

        Public ReadOnly Property JugyoshaTotal23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaTotal23
            End Get
        End Property

        Public ReadOnly Property JugyoshaSumTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaSumTotal
            End Get
        End Property

        Public ReadOnly Property JuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJuName
            End Get
        End Property

        Public ReadOnly Property JuJimushoKashoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJuJimushoKasho
            End Get
        End Property

        Public ReadOnly Property JuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJuKbn
            End Get
        End Property

        Public ReadOnly Property JuAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJuAddress
            End Get
        End Property

        Public ReadOnly Property JuAddressSubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJuAddressSub
            End Get
        End Property

        Public ReadOnly Property SecchiDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecchiDate
            End Get
        End Property

        Public ReadOnly Property SecchiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecchiName
            End Get
        End Property

        Public ReadOnly Property SecchiAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecchiAddress
            End Get
        End Property

        Public ReadOnly Property HaishiDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaishiDate
            End Get
        End Property

        Public ReadOnly Property HaishiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaishiName
            End Get
        End Property

        Public ReadOnly Property HaishiAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaishiAddress
            End Get
        End Property

        Public ReadOnly Property OldDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldDate
            End Get
        End Property

        Public ReadOnly Property OldTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldTsuki
            End Get
        End Property

        Public ReadOnly Property OldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldName
            End Get
        End Property

        Public ReadOnly Property OldAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldAddress
            End Get
        End Property

        Public ReadOnly Property SpecialShuOverNengakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShuOverNengaku
            End Get
        End Property

        Public ReadOnly Property SpecialShuOverNengakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShuOverNengakuKbn
            End Get
        End Property

        Public ReadOnly Property SpecialShuOverTsukiUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShuOverTsukiUp
            End Get
        End Property

        Public ReadOnly Property SpecialShuOverCalcUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShuOverCalcUp
            End Get
        End Property

        Public ReadOnly Property SpecialShuOverCalcUpKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShuOverCalcUpKbn
            End Get
        End Property

        Public ReadOnly Property SpecialShuOverTsukiDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShuOverTsukiDown
            End Get
        End Property

        Public ReadOnly Property SpecialShuOverCalcDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShuOverCalcDown
            End Get
        End Property

        Public ReadOnly Property SpecialShuOverCalcDownKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShuOverCalcDownKbn
            End Get
        End Property

        Public ReadOnly Property SpecialShuUnderNengakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShuUnderNengaku
            End Get
        End Property

        Public ReadOnly Property SpecialShuUnderNengakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShuUnderNengakuKbn
            End Get
        End Property

        Public ReadOnly Property SpecialShuUnderTsukiUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShuUnderTsukiUp
            End Get
        End Property

        Public ReadOnly Property SpecialShuUnderCalcUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShuUnderCalcUp
            End Get
        End Property

        Public ReadOnly Property SpecialShuUnderCalcUpKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShuUnderCalcUpKbn
            End Get
        End Property

        Public ReadOnly Property SpecialShuUnderTsukiDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShuUnderTsukiDown
            End Get
        End Property

        Public ReadOnly Property SpecialShuUnderCalcDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShuUnderCalcDown
            End Get
        End Property

        Public ReadOnly Property SpecialShuUnderCalcDownKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShuUnderCalcDownKbn
            End Get
        End Property

        Public ReadOnly Property SpecialJuOverNengakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialJuOverNengaku
            End Get
        End Property

        Public ReadOnly Property SpecialJuOverNengakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialJuOverNengakuKbn
            End Get
        End Property

        Public ReadOnly Property SpecialJuOverTsukiUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialJuOverTsukiUp
            End Get
        End Property

        Public ReadOnly Property SpecialJuOverKuUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialJuOverKuUp
            End Get
        End Property

        Public ReadOnly Property SpecialJuOverCalcUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialJuOverCalcUp
            End Get
        End Property

        Public ReadOnly Property SpecialJuOverCalcUpKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialJuOverCalcUpKbn
            End Get
        End Property

        Public ReadOnly Property SpecialJuOverTsukiDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialJuOverTsukiDown
            End Get
        End Property

        Public ReadOnly Property SpecialJuOverKuDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialJuOverKuDown
            End Get
        End Property

        Public ReadOnly Property SpecialJuOverCalcDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialJuOverCalcDown
            End Get
        End Property

        Public ReadOnly Property SpecialJuOverCalcDownKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialJuOverCalcDownKbn
            End Get
        End Property

        Public ReadOnly Property SpecialJuUnderNengakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialJuUnderNengaku
            End Get
        End Property

        Public ReadOnly Property SpecialJuUnderNengakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialJuUnderNengakuKbn
            End Get
        End Property

        Public ReadOnly Property SpecialJuUnderTsukiUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialJuUnderTsukiUp
            End Get
        End Property

        Public ReadOnly Property SpecialJuUnderKuUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialJuUnderKuUp
            End Get
        End Property

        Public ReadOnly Property SpecialJuUnderCalcUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialJuUnderCalcUp
            End Get
        End Property

        Public ReadOnly Property SpecialJuUnderCalcUpKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialJuUnderCalcUpKbn
            End Get
        End Property

        Public ReadOnly Property SpecialJuUnderTsukiDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialJuUnderTsukiDown
            End Get
        End Property

        Public ReadOnly Property SpecialJuUnderKuDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialJuUnderKuDown
            End Get
        End Property

        Public ReadOnly Property SpecialJuUnderCalcDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialJuUnderCalcDown
            End Get
        End Property

        Public ReadOnly Property SpecialJuUnderCalcDownKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialJuUnderCalcDownKbn
            End Get
        End Property

        Public ReadOnly Property OtherDofukenNengakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDofukenNengaku
            End Get
        End Property

        Public ReadOnly Property OtherDofukenNengakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDofukenNengakuKbn
            End Get
        End Property

        Public ReadOnly Property OtherDofukenTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDofukenTsuki
            End Get
        End Property

        Public ReadOnly Property OtherDofukenCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDofukenCalc
            End Get
        End Property

        Public ReadOnly Property OtherDofukenCalcKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherDofukenCalcKbn
            End Get
        End Property

        Public ReadOnly Property OtherSpecialOverNengakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSpecialOverNengaku
            End Get
        End Property

        Public ReadOnly Property OtherSpecialOverNengakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSpecialOverNengakuKbn
            End Get
        End Property

        Public ReadOnly Property OtherSpecialOverTsukiUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSpecialOverTsukiUp
            End Get
        End Property

        Public ReadOnly Property OtherSpecialOverKuUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSpecialOverKuUp
            End Get
        End Property

        Public ReadOnly Property OtherSpecialOverCalcUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSpecialOverCalcUp
            End Get
        End Property

        Public ReadOnly Property OtherSpecialOverCalcUpKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSpecialOverCalcUpKbn
            End Get
        End Property

        Public ReadOnly Property OtherSpecialOverTsukiDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSpecialOverTsukiDown
            End Get
        End Property

        Public ReadOnly Property OtherSpecialOverKuDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSpecialOverKuDown
            End Get
        End Property

        Public ReadOnly Property OtherSpecialOverCalcDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSpecialOverCalcDown
            End Get
        End Property

        Public ReadOnly Property OtherSpecialOverCalcDownKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSpecialOverCalcDownKbn
            End Get
        End Property

        Public ReadOnly Property OtherSpecialUnderNengakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSpecialUnderNengaku
            End Get
        End Property

        Public ReadOnly Property OtherSpecialUnderNengakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSpecialUnderNengakuKbn
            End Get
        End Property

        Public ReadOnly Property OtherSpecialUnderTsukiUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSpecialUnderTsukiUp
            End Get
        End Property

        Public ReadOnly Property OtherSpecialUnderKuUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSpecialUnderKuUp
            End Get
        End Property

        Public ReadOnly Property OtherSpecialUnderCalcUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSpecialUnderCalcUp
            End Get
        End Property

        Public ReadOnly Property OtherSpecialUnderCalcUpKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSpecialUnderCalcUpKbn
            End Get
        End Property

        Public ReadOnly Property OtherSpecialUnderTsukiDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSpecialUnderTsukiDown
            End Get
        End Property

        Public ReadOnly Property OtherSpecialUnderKuDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSpecialUnderKuDown
            End Get
        End Property

        Public ReadOnly Property OtherSpecialUnderCalcDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSpecialUnderCalcDown
            End Get
        End Property

        Public ReadOnly Property OtherSpecialUnderCalcDownKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSpecialUnderCalcDownKbn
            End Get
        End Property

        Public ReadOnly Property KintowariGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintowariGaku
            End Get
        End Property

        Public ReadOnly Property BikoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBiko
            End Get
        End Property

        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsY06x04x03Row
            Get
                Return CType(Me.Rows(index),M_HtsY06x04x03Row)
            End Get
        End Property

        Public Overloads Sub AddM_HtsY06x04x03Row(ByVal row As M_HtsY06x04x03Row)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class M_HtsY06x04x03Row
        Public Sub SetSecchiDateNull()
            Me(Me.tableM_HtsY06x04x03.SecchiDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSecchiNameNull()
            Me(Me.tableM_HtsY06x04x03.SecchiNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSecchiAddressNull()
            Me(Me.tableM_HtsY06x04x03.SecchiAddressColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHaishiDateNull()
            Me(Me.tableM_HtsY06x04x03.HaishiDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHaishiNameNull()
            Me(Me.tableM_HtsY06x04x03.HaishiNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHaishiAddressNull()
            Me(Me.tableM_HtsY06x04x03.HaishiAddressColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOldDateNull()
            Me(Me.tableM_HtsY06x04x03.OldDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOldTsukiNull()
            Me(Me.tableM_HtsY06x04x03.OldTsukiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOldNameNull()
            Me(Me.tableM_HtsY06x04x03.OldNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOldAddressNull()
            Me(Me.tableM_HtsY06x04x03.OldAddressColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property KintowariGaku() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.KintowariGakuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.KintowariGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKintowariGaku() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.KintowariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.KintowariGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsKintowariGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsY06x04x03.KintowariGakuColumn)
        End Function

        Public Sub SetKintowariGakuNull()
            Me(Me.tableM_HtsY06x04x03.KintowariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Biko() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.BikoColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.BikoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NBiko() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.BikoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.BikoColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsBikoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsY06x04x03.BikoColumn)
        End Function

        Public Sub SetBikoNull()
            Me(Me.tableM_HtsY06x04x03.BikoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsY06x04x03.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowVersion' in table 'M_HtsY06x04x03' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsY06x04x03.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsY06x04x03.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsY06x04x03.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsY06x04x03.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsY06x04x03.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdateTime' in table 'M_HtsY06x04x03' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsY06x04x03.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsY06x04x03.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
