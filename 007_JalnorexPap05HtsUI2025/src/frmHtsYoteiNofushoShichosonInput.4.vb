Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsYoteiNofushoShichosonInput
    Inherits frmHtsTreePageBase2

#Region "税額計算"
    ''' <summary>
    ''' 「予定納付書-市町村-入力」入力シートの計算処理
    ''' </summary>
    Private Sub HtsNofushoShichosonCalc()
        ' Flow: write the sheet into HtsNofushoOutputData, copy the needed tables into one
        ' DataSet, have the service calculate, replace each local table with the returned
        ' rows, then redraw the sheet. Keep the steps in this order, because each one reads
        ' what the previous one wrote.
        Dim nofushoCalc As New Hts.UI.ServiceGateway2025.HtsNofushoCalcLogicGW
        ' The empty set created here is replaced wholesale by the value the service returns. Every
        ' Tables lookup in the reload blocks reads that returned set, never this first instance.
        Dim CalcOutput As New DataSet
        ' Merge copies rows into CalcInput rather than sharing them, so nothing the calculation
        ' does to CalcInput alters HtsNofushoOutputData. Calculated values reach the local tables
        ' only through CalcOutput and the reload blocks below.
        Dim CalcInput As New DataSet
        ' Every reload loop below shares this counter. Each For restarts it at 0, so it needs
        ' no reset between blocks.
        Dim index As Integer

        ' This must run before the merges. Merge copies rows as they stand at that moment, so
        ' a value typed into the sheet but not yet written to the data would not reach the
        ' calculation.
        SetSheetToData()

        ' DataSet.Clear removes every row from every table but keeps the tables and their columns.
        ' CalcInput was just created and has no tables yet, so it is still empty when the merges
        ' below begin adding tables.
        CalcInput.Clear()
        ' Whatever CalcOutput holds at this point never reaches the local data, because the
        ' assignment from the service replaces the whole set before any of its tables is read.
        CalcOutput.Clear()

        '申告書入力データの連結
        CalcInput.Merge(HtsNofushoOutputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo) 'コードマスタ_顧問先情報
        ' M_CmmKomonsakiInfo, merged just above, is input only and is not reloaded after the
        ' call. Every table from this line through M_HtsIryoHojinKeisansho is reloaded below,
        ' in the same order. A table added here needs its own reload block to get its
        ' calculated values back.
        CalcInput.Merge(HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo) 'Hts基本情報マスタ
        ' Merge adds each table to CalcInput under its own name. Names must stay distinct:
        ' merging a second table with the same name would combine its rows into the first,
        ' matched by primary key where one exists, instead of adding a separate table.
        CalcInput.Merge(HtsNofushoOutputData.HtsInyoKamokuData.M_HtsInyoKamoku) 'Hts引用科目設定マスタ
        ' Merge carries each row over with its RowState and original values. A row that
        ' SetSheetToData changed arrives in CalcInput as Modified with its earlier values still
        ' held, and an untouched row arrives as Unchanged.
        CalcInput.Merge(HtsNofushoOutputData.HtsBeppyoRelationData.M_HtsBeppyoRelation) 'Hts別表リレーション設定マスタ
        ' A source table with no rows is still added to CalcInput under its name with its columns,
        ' so the calculation receives every table named here even when a form holds nothing yet.
        CalcInput.Merge(HtsNofushoOutputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki) 'Hts別表自動転記設定マスタ
        ' CalcInput keeps a snapshot taken at this line. A change made to M_HtsJigyoshoInfo after
        ' its merge would not be seen by the calculation, because the copy is not linked back to
        ' the source table.
        CalcInput.Merge(HtsNofushoOutputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo) 'Hts事業所情報マスタ
        CalcInput.Merge(HtsNofushoOutputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo) 'Hts地方基本情報
        ' The table enters CalcInput as M_HtsC06, the same name its reload block later looks up.
        ' The HtsC06xData property it comes from plays no part in that match, so only a change of
        ' table name on either side breaks the round trip.
        CalcInput.Merge(HtsNofushoOutputData.HtsC06xData.M_HtsC06) 'Hts別表六（一）
        CalcInput.Merge(HtsNofushoOutputData.HtsC06Sono2Data.M_HtsC06Sono2) 'HtsC06その2
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x02x05Data.M_HtsC06x02x05) 'Hts6（二）付表五
        ' M_HtsC06x02x05 and its detail table M_HtsC06x02x05Meisai travel as two separate tables,
        ' each restored by its own reload block. Nothing in this method checks that detail rows
        ' belong to a header row.
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai) 'Hts6（二）付表五(明細）
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x04x03xData.M_HtsC06x04x03) 'Hts別表六（四）付表三
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x05xData.M_HtsC06x05) 'Hts別表六（五）付表六
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x05x02xData.M_HtsC06x05x02) 'Hts別表六（五）付表六（二）
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02) 'Hts別表六（五）付表六（二）付表
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03) 'Hts別表六（五）付表六（二）付表三
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04) 'Hts別表六（五）付表六（二）付表四
        ' The ZenkiMeisai table and the ToukiMeisai table on the next line are merged and reloaded
        ' independently, so their row counts may differ. For example, three ZenkiMeisai rows can
        ' come back alongside one ToukiMeisai row.
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai) 'Hts別表六（五）付表六（二）付表四(前期)
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai) 'Hts別表六（五）付表六（二）付表四(当期)
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x05x03xData.M_HtsC06x05x03) 'Hts別表六（五）付表六（三）
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai) 'Hts別表六（五）付表六（三）（明細）
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02) 'Hts別表六（五）付表六（三）付表二
        ' HihakenMeisai and HakenMeisai are two distinct table names in CalcInput. Merging them in
        ' either order gives the same lookups, since every read of the result is by name.
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai) 'Hts別表六（五）付表六（三）付表二（被・明細）
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai) 'Hts別表六（五）付表六（三）付表二（派・明細）
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x05x04xData.M_HtsC06x05x04) 'Hts別表六（五）付表六（四）
        ' The M_HtsC06x05x04 details list ShiharaiMeisai before UketoriMeisai, while the
        ' M_HtsC06x05x05 details further down list UketoriMeisai first. Position in
        ' CalcInput.Tables matters to no lookup here, and the reload blocks follow this same
        ' order.
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai) 'Hts別表六（五）付表六（四）(支払）明細
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai) 'Hts別表六（五）付表六（四）(受取）明細
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x05x05xData.M_HtsC06x05x05) 'Hts別表六（五）付表六（五）
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai) 'Hts別表六（五）付表六（五）(受取)明細
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai) 'Hts別表六（五）付表六（五）(支払)明細
        ' M_HtsC06x06 and its two detail tables on the next lines are the inputs whose reload
        ' clears a whole data set rather than a single table. Each of them is still merged here as
        ' one table only.
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x06Data.M_HtsC06x06) 'Hts別表六（六）
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai) 'Hts別表六（六）収入明細
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai) 'Hts別表六（六）控除明細
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x09xData.M_HtsC06x09) 'Hts別表六（九）
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai) 'Hts別表六（九）明細
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x11xData.M_HtsC06x11) 'Hts別表六（十一）
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai) 'Hts別表六（十一）(明細)
        CalcInput.Merge(HtsNofushoOutputData.HtsC06x14xData.M_HtsC06x14) 'Hts別表六（十四）
        CalcInput.Merge(HtsNofushoOutputData.HtsC07x02Data.M_HtsC07x02) 'Hts別表七（二）
        CalcInput.Merge(HtsNofushoOutputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai) 'Hts別表七（二）明細
        CalcInput.Merge(HtsNofushoOutputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai) 'Hts別表七（二）その１明細
        CalcInput.Merge(HtsNofushoOutputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai) 'Hts別表七（二）その２明細
        CalcInput.Merge(HtsNofushoOutputData.HtsC07x02x01Data.M_HtsC07x02x01) 'Hts別表七（二の二）
        CalcInput.Merge(HtsNofushoOutputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai) 'Hts別表七（二）付表一((1)明細)
        CalcInput.Merge(HtsNofushoOutputData.HtsC07x02x02Data.M_HtsC07x02x02) 'Hts別表七（二）付表二
        CalcInput.Merge(HtsNofushoOutputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai) 'Hts別表七（二）付表二明細
        ' The table name M_HtsC10 drops the x that its property HtsC10xData carries, while
        ' M_HtsC10xSeizo and M_HtsC10xHiSeizo keep it. The reload lookups use these table names
        ' letter for letter.
        CalcInput.Merge(HtsNofushoOutputData.HtsC10xData.M_HtsC10) 'Hts別表十
        CalcInput.Merge(HtsNofushoOutputData.HtsC10xSeizoData.M_HtsC10xSeizo) 'Hts別表十製造他
        CalcInput.Merge(HtsNofushoOutputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo) 'Hts別表十非製造他
        CalcInput.Merge(HtsNofushoOutputData.HtsC20MeisaiData.M_HtsC20Meisai) 'Hts別表二十明細
        CalcInput.Merge(HtsNofushoOutputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai) 'Hts別表二十　事業所明細
        CalcInput.Merge(HtsNofushoOutputData.HtsC22x02xData.M_HtsC22x02) 'Hts別表二十二（二）
        CalcInput.Merge(HtsNofushoOutputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai) 'Hts別表二十二（二）明細
        ' The three M_HtsYoteiDofuken tables are merged here and reloaded later exactly like the
        ' form tables around them. Nothing in this method handles them differently.
        CalcInput.Merge(HtsNofushoOutputData.HtsYoteiDofukenData.M_HtsYoteiDofuken) 'Hts予定申告書（法人）
        CalcInput.Merge(HtsNofushoOutputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2) 'Hts予定申告書（法人）その２
        CalcInput.Merge(HtsNofushoOutputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo) 'Hts予定申告書（法人）その２事由
        CalcInput.Merge(HtsNofushoOutputData.HtsC20x03xData.M_HtsC20x03) 'Hts別表二十の三
        CalcInput.Merge(HtsNofushoOutputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai) 'Hts別表二十の三明細
        CalcInput.Merge(HtsNofushoOutputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai) 'Hts別表二十の四明細
        CalcInput.Merge(HtsNofushoOutputData.HtsC20x04x02Data.M_HtsC20x04x02) 'Hts別表二十の四の二
        CalcInput.Merge(HtsNofushoOutputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai) 'Hts別表二十の四の二明細
        ' M_HtsY06x04x03 comes from the HtsY06x04x03xData property and is read back under its
        ' table name, like the other properties whose name carries an extra x.
        CalcInput.Merge(HtsNofushoOutputData.HtsY06x04x03xData.M_HtsY06x04x03) 'Hts第六号様式付表三
        ' M_HtsIryoHojinKeisansho is the last table the reload blocks restore. Its block is the
        ' final step before the sheet is redrawn.
        CalcInput.Merge(HtsNofushoOutputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho) 'Htsヘルスケア産業振興法人税額計算書
        '共通マスタデータの連結
        CalcInput.Merge(HtsNofushoOutputData.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin) 'M_CmmZeiritsuShiHojin
        ' The rate tables, from M_CmmZeiritsuShiHojin just above to M_CmmZeiritsuGaikei, are
        ' input only. None of them is reloaded after the call, so their local copies keep
        ' their values.
        CalcInput.Merge(HtsNofushoOutputData.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto) 'M_CmmZeiritsuShiKinto
        ' If the returned set also carries the rate tables, nothing reads them from CalcOutput.
        ' Their contents in the result are dropped when the method ends and CalcOutput goes out of
        ' scope.
        CalcInput.Merge(HtsNofushoOutputData.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin) 'M_CmmZeiritsuKenHojin
        ' M_CmmZeiritsuKenKinto and M_CmmZeiritsuKenHojin have distinct names, so each lands as
        ' its own table. The same holds for every rate table merged in this group.
        CalcInput.Merge(HtsNofushoOutputData.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto) 'M_CmmZeiritsuKenKinto
        CalcInput.Merge(HtsNofushoOutputData.CmmZeiritsuTokubetsukuKintoData.M_CmmZeiritsuTokubetsukuKinto) 'M_CmmZeiritsuTokubetsukuKinto
        CalcInput.Merge(HtsNofushoOutputData.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai) 'M_CmmZeiritsuGaikeiGai
        ' M_CmmZeiritsuGaikei is the last table merged, so CalcInput is complete when the service
        ' is called on the following statement.
        CalcInput.Merge(HtsNofushoOutputData.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei) 'M_CmmZeiritsuGaikei

        ' The returned set replaces CalcOutput. Each reload below looks a table up by its
        ' exact name. If the service leaves one out, Tables(name) returns Nothing and the
        ' .Rows access throws NullReferenceException. If this call throws, no local table has
        ' been cleared yet, so the data keeps the values just written from the sheet and the
        ' sheet is not redrawn.
        CalcOutput = nofushoCalc.NofushoShichosonCalc(UserContext, CalcInput)

        '基本情報マスタ
        HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo.Clear()
        ' Every block below follows this pattern: clear the local table, then copy each
        ' returned row into a new row of the local typed table. Clear removes rows outright
        ' rather than marking them Deleted, and each added row has RowState Added. After the
        ' reload, no row in these tables reads as Unchanged or Modified.
        Dim newBasicInfoRow As Hts.Data2025.HtsBasicInfoData.M_HtsBasicInfoRow
        ' An empty returned table gives an upper bound of -1, so the loop is skipped and the
        ' local table stays empty after the Clear. Rows are added in the order the service
        ' returned them.
        For index = 0 To CalcOutput.Tables("M_HtsBasicInfo").Rows.Count - 1
            ' The new row takes the local table's columns and defaults. It is detached until
            ' Rows.Add puts it in the table.
            newBasicInfoRow = HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo.NewM_HtsBasicInfoRow
            ' Values are copied by position, so the returned table must have the same columns
            ' in the same order as the local one. An array longer than the column count throws
            ' ArgumentException, and a value that cannot convert to its column type also
            ' throws. The CType needs the returned row to be of the typed row class; a plain
            ' DataRow fails with InvalidCastException.
            newBasicInfoRow.ItemArray = CType(CalcOutput.Tables("M_HtsBasicInfo").Rows(index), Hts.Data2025.HtsBasicInfoData.M_HtsBasicInfoRow).ItemArray
            ' If the local table has a primary key or unique constraint, a duplicate row from
            ' the service throws ConstraintException here. In that case the tables reloaded
            ' before this one stay replaced, this one is left partly filled, later ones keep
            ' their old rows, and SetDataToSheet is not reached.
            HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo.Rows.Add(newBasicInfoRow)
        Next

        '別表引用科目マスタ
        HtsNofushoOutputData.HtsInyoKamokuData.M_HtsInyoKamoku.Clear()
        ' The typed row variable is declared once for the block and reassigned on every pass.
        ' After the loop it refers to the last row added, or it stays Nothing when the returned
        ' table had no rows.
        Dim newInyoKamokuRow As Hts.Data2025.HtsInyoKamokuData.M_HtsInyoKamokuRow
        ' This block repeats the steps used for M_HtsBasicInfo, and only the table and row
        ' type differ from block to block. A change to the copy rule must be made in every
        ' block.
        For index = 0 To CalcOutput.Tables("M_HtsInyoKamoku").Rows.Count - 1
            ' The new row must come from the local table. A row created by a different table
            ' cannot be added here, and Rows.Add would reject it with ArgumentException.
            newInyoKamokuRow = HtsNofushoOutputData.HtsInyoKamokuData.M_HtsInyoKamoku.NewM_HtsInyoKamokuRow
            ' Reading ItemArray returns a fresh object array, so the local row receives the values
            ' without holding any reference into CalcOutput. A DBNull in the returned row is
            ' copied as DBNull.
            newInyoKamokuRow.ItemArray = CType(CalcOutput.Tables("M_HtsInyoKamoku").Rows(index), Hts.Data2025.HtsInyoKamokuData.M_HtsInyoKamokuRow).ItemArray
            ' Worked example: with two returned rows the loop runs for index 0 and 1.
            ' M_HtsInyoKamoku then ends with exactly those two rows in that order, whatever number
            ' it held before the Clear.
            HtsNofushoOutputData.HtsInyoKamokuData.M_HtsInyoKamoku.Rows.Add(newInyoKamokuRow)
        Next

        '別表2関連設定マスタ
        HtsNofushoOutputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Clear()
        ' Each block declares its row variable under its own name, because Visual Basic does not
        ' allow two locals with the same name at the same level of one procedure body.
        Dim newBeppyoRelationRow As Hts.Data2025.HtsBeppyoRelationData.M_HtsBeppyoRelationRow
        ' The upper bound of a For is evaluated once, when the loop starts, so the row count here
        ' is fixed for the whole loop. The body then looks M_HtsBeppyoRelation up again by name on
        ' each pass.
        For index = 0 To CalcOutput.Tables("M_HtsBeppyoRelation").Rows.Count - 1
            newBeppyoRelationRow = HtsNofushoOutputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.NewM_HtsBeppyoRelationRow
            newBeppyoRelationRow.ItemArray = CType(CalcOutput.Tables("M_HtsBeppyoRelation").Rows(index), Hts.Data2025.HtsBeppyoRelationData.M_HtsBeppyoRelationRow).ItemArray
            ' Rows.Add raises the local table's RowChanging and RowChanged events with the Add
            ' action, so any handler attached to M_HtsBeppyoRelation runs once per restored row.
            HtsNofushoOutputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Rows.Add(newBeppyoRelationRow)
        Next

        '別表自動転記設定マスタ
        HtsNofushoOutputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.Clear()
        Dim newBeppyoAutoTenkiRow As Hts.Data2025.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow
        ' A string lookup in Tables first tries an exact name match. It then falls back to a match
        ' that ignores letter case, so a returned table named with different casing is still found
        ' when only one table matches that way.
        For index = 0 To CalcOutput.Tables("M_HtsBeppyoAutoTenki").Rows.Count - 1
            newBeppyoAutoTenkiRow = HtsNofushoOutputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.NewM_HtsBeppyoAutoTenkiRow
            ' CType here is a cast on the row object, not a value conversion. It succeeds only
            ' when the returned row already is an M_HtsBeppyoAutoTenkiRow, and ItemArray is then
            ' read through the DataRow member.
            newBeppyoAutoTenkiRow.ItemArray = CType(CalcOutput.Tables("M_HtsBeppyoAutoTenki").Rows(index), Hts.Data2025.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow).ItemArray
            HtsNofushoOutputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.Rows.Add(newBeppyoAutoTenkiRow)
        Next

        '事業所情報マスタ
        HtsNofushoOutputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Clear()
        Dim newJigyoshoInfoRow As Hts.Data2025.HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow
        ' Worked example: if M_HtsJigyoshoInfo comes back with one row, Count - 1 is 0. The body
        ' then runs once with index 0, and the local table ends with that single row.
        For index = 0 To CalcOutput.Tables("M_HtsJigyoshoInfo").Rows.Count - 1
            newJigyoshoInfoRow = HtsNofushoOutputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow
            ' If the local table has an AutoIncrement column, the value NewRow generated for it is
            ' overwritten here by the returned value in the same column position.
            newJigyoshoInfoRow.ItemArray = CType(CalcOutput.Tables("M_HtsJigyoshoInfo").Rows(index), Hts.Data2025.HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow).ItemArray
            ' Rows.Add enforces the column rules of the local table. A DBNull returned for a
            ' column whose AllowDBNull is False throws NoNullAllowedException here and stops the
            ' reload at this table.
            HtsNofushoOutputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Rows.Add(newJigyoshoInfoRow)
        Next

        '地方法人税基本情報マスタ
        HtsNofushoOutputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Clear()
        Dim newChihoBasicInfoRow As Hts.Data2025.HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow
        ' No block passes data to another, so the order of blocks changes no value. It only
        ' decides which tables already hold calculated rows if a later block throws.
        For index = 0 To CalcOutput.Tables("M_HtsChihoBasicInfo").Rows.Count - 1
            newChihoBasicInfoRow = HtsNofushoOutputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow
            newChihoBasicInfoRow.ItemArray = CType(CalcOutput.Tables("M_HtsChihoBasicInfo").Rows(index), Hts.Data2025.HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow).ItemArray
            ' After this Add the row reads as Added even when its values equal what the table held
            ' before the Clear, because the old row was removed, not compared.
            HtsNofushoOutputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Rows.Add(newChihoBasicInfoRow)
        Next

        '６（一）
        HtsNofushoOutputData.HtsC06xData.M_HtsC06.Clear()
        ' The property is named HtsC06xData, but the row type shows its set type is
        ' HtsC06Data. Several other properties below also carry an x that their set type
        ' lacks.
        Dim newHtsc06xRow As Hts.Data2025.HtsC06Data.M_HtsC06Row
        ' The returned table is looked up as "M_HtsC06", the table name. The HtsC06xData property
        ' used on the next lines is not part of the match, so renaming the property leaves this
        ' lookup unaffected.
        For index = 0 To CalcOutput.Tables("M_HtsC06").Rows.Count - 1
            newHtsc06xRow = HtsNofushoOutputData.HtsC06xData.M_HtsC06.NewM_HtsC06Row
            newHtsc06xRow.ItemArray = CType(CalcOutput.Tables("M_HtsC06").Rows(index), Hts.Data2025.HtsC06Data.M_HtsC06Row).ItemArray
            HtsNofushoOutputData.HtsC06xData.M_HtsC06.Rows.Add(newHtsc06xRow)
        Next

        '６（一）その２
        HtsNofushoOutputData.HtsC06Sono2Data.M_HtsC06Sono2.Clear()
        Dim newHtsc06sono2Row As Hts.Data2025.HtsC06Sono2Data.M_HtsC06Sono2Row
        ' A returned row with fewer columns than the local table sets only the leading columns
        ' through ItemArray. The remaining columns keep the defaults NewRow gave them, and no
        ' exception is raised.
        For index = 0 To CalcOutput.Tables("M_HtsC06Sono2").Rows.Count - 1
            newHtsc06sono2Row = HtsNofushoOutputData.HtsC06Sono2Data.M_HtsC06Sono2.NewM_HtsC06Sono2Row
            newHtsc06sono2Row.ItemArray = CType(CalcOutput.Tables("M_HtsC06Sono2").Rows(index), Hts.Data2025.HtsC06Sono2Data.M_HtsC06Sono2Row).ItemArray
            HtsNofushoOutputData.HtsC06Sono2Data.M_HtsC06Sono2.Rows.Add(newHtsc06sono2Row)
        Next

        '６（二）付表五
        HtsNofushoOutputData.HtsC06x02x05Data.M_HtsC06x02x05.Clear()
        Dim newHtsc06x02x05Row As Hts.Data2025.HtsC06x02x05Data.M_HtsC06x02x05Row
        ' Worked example for this header table: one returned row gives a single pass with index 0.
        ' The local M_HtsC06x02x05 then holds that one row, whatever it held before the Clear.
        For index = 0 To CalcOutput.Tables("M_HtsC06x02x05").Rows.Count - 1
            newHtsc06x02x05Row = HtsNofushoOutputData.HtsC06x02x05Data.M_HtsC06x02x05.NewM_HtsC06x02x05Row
            newHtsc06x02x05Row.ItemArray = CType(CalcOutput.Tables("M_HtsC06x02x05").Rows(index), Hts.Data2025.HtsC06x02x05Data.M_HtsC06x02x05Row).ItemArray
            HtsNofushoOutputData.HtsC06x02x05Data.M_HtsC06x02x05.Rows.Add(newHtsc06x02x05Row)
        Next

        '６（二）付表五(明細）
        HtsNofushoOutputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.Clear()
        Dim newHtsc06x02x05MeisaiRow As Hts.Data2025.HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow
        ' Detail rows are appended in the order the service returned them, and the reload does not
        ' sort. The sequence the sheet later shows for M_HtsC06x02x05Meisai is that returned
        ' order.
        For index = 0 To CalcOutput.Tables("M_HtsC06x02x05Meisai").Rows.Count - 1
            newHtsc06x02x05MeisaiRow = HtsNofushoOutputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.NewM_HtsC06x02x05MeisaiRow
            newHtsc06x02x05MeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC06x02x05Meisai").Rows(index), Hts.Data2025.HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.Rows.Add(newHtsc06x02x05MeisaiRow)
        Next

        '６（四）付表三
        HtsNofushoOutputData.HtsC06x04x03xData.M_HtsC06x04x03.Clear()
        Dim newHtsc06x04x03Row As Hts.Data2025.HtsC06x04x03Data.M_HtsC06x04x03Row
        ' This block reads the table through HtsC06x04x03xData, while the row type and cast name
        ' HtsC06x04x03Data. The lookup key "M_HtsC06x04x03" is the only name that must match the
        ' returned set.
        For index = 0 To CalcOutput.Tables("M_HtsC06x04x03").Rows.Count - 1
            newHtsc06x04x03Row = HtsNofushoOutputData.HtsC06x04x03xData.M_HtsC06x04x03.NewM_HtsC06x04x03Row
            newHtsc06x04x03Row.ItemArray = CType(CalcOutput.Tables("M_HtsC06x04x03").Rows(index), Hts.Data2025.HtsC06x04x03Data.M_HtsC06x04x03Row).ItemArray
            HtsNofushoOutputData.HtsC06x04x03xData.M_HtsC06x04x03.Rows.Add(newHtsc06x04x03Row)
        Next

        '６（五）
        HtsNofushoOutputData.HtsC06x05xData.M_HtsC06x05.Clear()
        Dim newHtsc06x05Row As Hts.Data2025.HtsC06x05Data.M_HtsC06x05Row
        ' Worked example: three returned rows make Count - 1 equal 2, so index takes 0, 1 and 2,
        ' and M_HtsC06x05 ends with three rows. Had it held five before, the extra two are gone,
        ' not merged.
        For index = 0 To CalcOutput.Tables("M_HtsC06x05").Rows.Count - 1
            newHtsc06x05Row = HtsNofushoOutputData.HtsC06x05xData.M_HtsC06x05.NewM_HtsC06x05Row
            newHtsc06x05Row.ItemArray = CType(CalcOutput.Tables("M_HtsC06x05").Rows(index), Hts.Data2025.HtsC06x05Data.M_HtsC06x05Row).ItemArray
            HtsNofushoOutputData.HtsC06x05xData.M_HtsC06x05.Rows.Add(newHtsc06x05Row)
        Next

        '６（五）付表六（二）
        HtsNofushoOutputData.HtsC06x05x02xData.M_HtsC06x05x02.Clear()
        Dim newHtsc06x05x02Row As Hts.Data2025.HtsC06x05x02Data.M_HtsC06x05x02Row
        ' The Tables lookup is repeated inside the loop on every pass, so a name typed differently
        ' in the For line and in the CType line would fail only on the first pass, and only when
        ' the table has rows.
        For index = 0 To CalcOutput.Tables("M_HtsC06x05x02").Rows.Count - 1
            newHtsc06x05x02Row = HtsNofushoOutputData.HtsC06x05x02xData.M_HtsC06x05x02.NewM_HtsC06x05x02Row
            newHtsc06x05x02Row.ItemArray = CType(CalcOutput.Tables("M_HtsC06x05x02").Rows(index), Hts.Data2025.HtsC06x05x02Data.M_HtsC06x05x02Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x02xData.M_HtsC06x05x02.Rows.Add(newHtsc06x05x02Row)
        Next

        '６（五）付表六（二）付表
        HtsNofushoOutputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.Clear()
        Dim newHtsc06x05x02x02Row As Hts.Data2025.HtsC06x05x02x02Data.M_HtsC06x05x02x02Row
        For index = 0 To CalcOutput.Tables("M_HtsC06x05x02x02").Rows.Count - 1
            ' The new row stays detached until its Add two lines below. If the ItemArray
            ' assignment throws, that row is never added, while rows added in earlier passes stay
            ' in the table.
            newHtsc06x05x02x02Row = HtsNofushoOutputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.NewM_HtsC06x05x02x02Row
            newHtsc06x05x02x02Row.ItemArray = CType(CalcOutput.Tables("M_HtsC06x05x02x02").Rows(index), Hts.Data2025.HtsC06x05x02x02Data.M_HtsC06x05x02x02Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.Rows.Add(newHtsc06x05x02x02Row)
        Next

        '６（五）付表六（二）付表三
        HtsNofushoOutputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.Clear()
        Dim newHtsc06x05x02x03Row As Hts.Data2025.HtsC06x05x02x03Data.M_HtsC06x05x02x03Row
        ' An empty returned M_HtsC06x05x02x03 still clears the local table. An absent one throws
        ' before the loop starts, after the local table has already been cleared by the line
        ' above.
        For index = 0 To CalcOutput.Tables("M_HtsC06x05x02x03").Rows.Count - 1
            newHtsc06x05x02x03Row = HtsNofushoOutputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.NewM_HtsC06x05x02x03Row
            newHtsc06x05x02x03Row.ItemArray = CType(CalcOutput.Tables("M_HtsC06x05x02x03").Rows(index), Hts.Data2025.HtsC06x05x02x03Data.M_HtsC06x05x02x03Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.Rows.Add(newHtsc06x05x02x03Row)
        Next

        '６（五）付表六（二）付表四
        HtsNofushoOutputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.Clear()
        Dim newHtsc06x05x02x04Row As Hts.Data2025.HtsC06x05x02x04Data.M_HtsC06x05x02x04Row
        For index = 0 To CalcOutput.Tables("M_HtsC06x05x02x04").Rows.Count - 1
            ' The row is built from the local table's schema, so columns that exist only in the
            ' returned table are not kept. Column count and order are set by the local table.
            newHtsc06x05x02x04Row = HtsNofushoOutputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.NewM_HtsC06x05x02x04Row
            newHtsc06x05x02x04Row.ItemArray = CType(CalcOutput.Tables("M_HtsC06x05x02x04").Rows(index), Hts.Data2025.HtsC06x05x02x04Data.M_HtsC06x05x02x04Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.Rows.Add(newHtsc06x05x02x04Row)
        Next

        '６（五）付表六（二）付表四（前期)
        HtsNofushoOutputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.Clear()
        Dim newHtsc06x05x02x04ZenkiMeisaiRow As Hts.Data2025.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisaiRow
        ' The ZenkiMeisai and ToukiMeisai blocks read two distinct returned tables. The rows of
        ' one never feed the other in this method, so their counts may differ.
        For index = 0 To CalcOutput.Tables("M_HtsC06x05x02x04ZenkiMeisai").Rows.Count - 1
            newHtsc06x05x02x04ZenkiMeisaiRow = HtsNofushoOutputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.NewM_HtsC06x05x02x04ZenkiMeisaiRow
            newHtsc06x05x02x04ZenkiMeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC06x05x02x04ZenkiMeisai").Rows(index), Hts.Data2025.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.Rows.Add(newHtsc06x05x02x04ZenkiMeisaiRow)
        Next

        '６（五）付表六（二）付表四（当期)
        HtsNofushoOutputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.Clear()
        Dim newHtsc06x05x02x04ToukiMeisaiRow As Hts.Data2025.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisaiRow
        ' Each returned ToukiMeisai row becomes a new local row, whether or not it is the same as
        ' a row that existed before. Nothing matches old rows to new ones.
        For index = 0 To CalcOutput.Tables("M_HtsC06x05x02x04ToukiMeisai").Rows.Count - 1
            newHtsc06x05x02x04ToukiMeisaiRow = HtsNofushoOutputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.NewM_HtsC06x05x02x04ToukiMeisaiRow
            newHtsc06x05x02x04ToukiMeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC06x05x02x04ToukiMeisai").Rows(index), Hts.Data2025.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.Rows.Add(newHtsc06x05x02x04ToukiMeisaiRow)
        Next

        '６（五）付表六（三）
        HtsNofushoOutputData.HtsC06x05x03xData.M_HtsC06x05x03.Clear()
        Dim newHtsc06x05x03Row As Hts.Data2025.HtsC06x05x03Data.M_HtsC06x05x03Row
        ' The header M_HtsC06x05x03 is restored before its detail table in the next block. If this
        ' block throws, the detail table still holds its rows from before the calculation.
        For index = 0 To CalcOutput.Tables("M_HtsC06x05x03").Rows.Count - 1
            newHtsc06x05x03Row = HtsNofushoOutputData.HtsC06x05x03xData.M_HtsC06x05x03.NewM_HtsC06x05x03Row
            newHtsc06x05x03Row.ItemArray = CType(CalcOutput.Tables("M_HtsC06x05x03").Rows(index), Hts.Data2025.HtsC06x05x03Data.M_HtsC06x05x03Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x03xData.M_HtsC06x05x03.Rows.Add(newHtsc06x05x03Row)
        Next
        '６（五）付表六（三）（明細）
        HtsNofushoOutputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.Clear()
        Dim newHtsc06x05x03MeisaiRow As Hts.Data2025.HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow
        ' Worked example: if the service returns zero detail rows, Count - 1 is -1 and the loop
        ' does not run. The local M_HtsC06x05x03Meisai is then left empty by the Clear above.
        For index = 0 To CalcOutput.Tables("M_HtsC06x05x03Meisai").Rows.Count - 1
            newHtsc06x05x03MeisaiRow = HtsNofushoOutputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.NewM_HtsC06x05x03MeisaiRow
            newHtsc06x05x03MeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC06x05x03Meisai").Rows(index), Hts.Data2025.HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.Rows.Add(newHtsc06x05x03MeisaiRow)
        Next

        '６（五）付表六（三）付表二
        HtsNofushoOutputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.Clear()
        Dim newHtsc06x05x03x02Row As Hts.Data2025.HtsC06x05x03x02Data.M_HtsC06x05x03x02Row
        ' This header block and the HihakenMeisai and HakenMeisai blocks after it are independent
        ' copies. Each one finishes before the next begins.
        For index = 0 To CalcOutput.Tables("M_HtsC06x05x03x02").Rows.Count - 1
            newHtsc06x05x03x02Row = HtsNofushoOutputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.NewM_HtsC06x05x03x02Row
            newHtsc06x05x03x02Row.ItemArray = CType(CalcOutput.Tables("M_HtsC06x05x03x02").Rows(index), Hts.Data2025.HtsC06x05x03x02Data.M_HtsC06x05x03x02Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.Rows.Add(newHtsc06x05x03x02Row)
        Next

        '６（五）付表六（三）付表二（被・明細）
        HtsNofushoOutputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.Clear()
        Dim newHtsc06x05x03x02HihakenMeisaiRow As Hts.Data2025.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisaiRow
        ' HihakenMeisai is restored before HakenMeisai, matching the merge order. A failure here
        ' leaves HakenMeisai with its old rows and this table partly filled.
        For index = 0 To CalcOutput.Tables("M_HtsC06x05x03x02HihakenMeisai").Rows.Count - 1
            newHtsc06x05x03x02HihakenMeisaiRow = HtsNofushoOutputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.NewM_HtsC06x05x03x02HihakenMeisaiRow
            newHtsc06x05x03x02HihakenMeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC06x05x03x02HihakenMeisai").Rows(index), Hts.Data2025.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.Rows.Add(newHtsc06x05x03x02HihakenMeisaiRow)
        Next

        '６（五）付表六（三）付表二（派・明細）
        HtsNofushoOutputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.Clear()
        Dim newHtsc06x05x03x02HakenMeisaiRow As Hts.Data2025.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisaiRow
        ' The lookup string "M_HtsC06x05x03x02HakenMeisai" differs from the Hihaken one only by
        ' its prefix. A slip between the two would read the wrong returned rows without any error,
        ' provided the columns line up.
        For index = 0 To CalcOutput.Tables("M_HtsC06x05x03x02HakenMeisai").Rows.Count - 1
            newHtsc06x05x03x02HakenMeisaiRow = HtsNofushoOutputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.NewM_HtsC06x05x03x02HakenMeisaiRow
            newHtsc06x05x03x02HakenMeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC06x05x03x02HakenMeisai").Rows(index), Hts.Data2025.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.Rows.Add(newHtsc06x05x03x02HakenMeisaiRow)
        Next

        '６（五）付表六（四）
        HtsNofushoOutputData.HtsC06x05x04xData.M_HtsC06x05x04.Clear()
        Dim newHtsc06x05x04Row As Hts.Data2025.HtsC06x05x04Data.M_HtsC06x05x04Row
        ' This header is restored before its ShiharaiMeisai and UketoriMeisai detail tables. The
        ' three blocks run in that fixed order.
        For index = 0 To CalcOutput.Tables("M_HtsC06x05x04").Rows.Count - 1
            newHtsc06x05x04Row = HtsNofushoOutputData.HtsC06x05x04xData.M_HtsC06x05x04.NewM_HtsC06x05x04Row
            newHtsc06x05x04Row.ItemArray = CType(CalcOutput.Tables("M_HtsC06x05x04").Rows(index), Hts.Data2025.HtsC06x05x04Data.M_HtsC06x05x04Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x04xData.M_HtsC06x05x04.Rows.Add(newHtsc06x05x04Row)
        Next

        '６（五）付表六（四）(支払）明細
        HtsNofushoOutputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.Clear()
        Dim newHtsc06x05x04ShiharaiMeisaiRow As Hts.Data2025.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisaiRow
        ' Rows come back in the returned order, and nothing here checks that ShiharaiMeisai rows
        ' match rows of the header M_HtsC06x05x04 restored just before.
        For index = 0 To CalcOutput.Tables("M_HtsC06x05x04ShiharaiMeisai").Rows.Count - 1
            newHtsc06x05x04ShiharaiMeisaiRow = HtsNofushoOutputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.NewM_HtsC06x05x04ShiharaiMeisaiRow
            newHtsc06x05x04ShiharaiMeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC06x05x04ShiharaiMeisai").Rows(index), Hts.Data2025.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.Rows.Add(newHtsc06x05x04ShiharaiMeisaiRow)
        Next

        '６（五）付表六（四）(受取）明細
        HtsNofushoOutputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.Clear()
        Dim newHtsc06x05x04UketoriMeisaiRow As Hts.Data2025.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisaiRow
        ' When the returned UketoriMeisai table is empty, the local table stays empty and
        ' newHtsc06x05x04UketoriMeisaiRow stays Nothing. Nothing later in the method reads it.
        For index = 0 To CalcOutput.Tables("M_HtsC06x05x04UketoriMeisai").Rows.Count - 1
            newHtsc06x05x04UketoriMeisaiRow = HtsNofushoOutputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.NewM_HtsC06x05x04UketoriMeisaiRow
            newHtsc06x05x04UketoriMeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC06x05x04UketoriMeisai").Rows(index), Hts.Data2025.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.Rows.Add(newHtsc06x05x04UketoriMeisaiRow)
        Next

        '６（五）付表六（五）
        HtsNofushoOutputData.HtsC06x05x05xData.M_HtsC06x05x05.Clear()
        Dim newHtsc06x05x05Row As Hts.Data2025.HtsC06x05x05Data.M_HtsC06x05x05Row
        ' This is the header of the last pair of payment detail tables. Its reload runs before
        ' either detail block below.
        For index = 0 To CalcOutput.Tables("M_HtsC06x05x05").Rows.Count - 1
            newHtsc06x05x05Row = HtsNofushoOutputData.HtsC06x05x05xData.M_HtsC06x05x05.NewM_HtsC06x05x05Row
            newHtsc06x05x05Row.ItemArray = CType(CalcOutput.Tables("M_HtsC06x05x05").Rows(index), Hts.Data2025.HtsC06x05x05Data.M_HtsC06x05x05Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x05xData.M_HtsC06x05x05.Rows.Add(newHtsc06x05x05Row)
        Next

        '６（五)付表六（五）(受取)明細
        HtsNofushoOutputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.Clear()
        Dim newHtsc06x05x05UketoriMeisaiRow As Hts.Data2025.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisaiRow
        ' Here UketoriMeisai is restored before ShiharaiMeisai, the reverse of the M_HtsC06x05x04
        ' pair above. The order matches the merge list and only matters when a block throws.
        For index = 0 To CalcOutput.Tables("M_HtsC06x05x05UketoriMeisai").Rows.Count - 1
            newHtsc06x05x05UketoriMeisaiRow = HtsNofushoOutputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.NewM_HtsC06x05x05UketoriMeisaiRow
            newHtsc06x05x05UketoriMeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC06x05x05UketoriMeisai").Rows(index), Hts.Data2025.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.Rows.Add(newHtsc06x05x05UketoriMeisaiRow)
        Next

        '６（五）付表六（五）(支払)明細
        HtsNofushoOutputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.Clear()
        Dim newHtsc06x05x05ShiharaiMeisaiRow As Hts.Data2025.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisaiRow
        ' This is the last detail table of the M_HtsC06x05 family. After its loop, every table of
        ' that family holds the rows returned by the service.
        For index = 0 To CalcOutput.Tables("M_HtsC06x05x05ShiharaiMeisai").Rows.Count - 1
            newHtsc06x05x05ShiharaiMeisaiRow = HtsNofushoOutputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.NewM_HtsC06x05x05ShiharaiMeisaiRow
            newHtsc06x05x05ShiharaiMeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC06x05x05ShiharaiMeisai").Rows(index), Hts.Data2025.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.Rows.Add(newHtsc06x05x05ShiharaiMeisaiRow)
        Next

        '６（六）
        HtsNofushoOutputData.HtsC06x06Data.Clear()
        ' Unlike the other blocks, the Clear above empties the whole HtsC06x06Data set, not
        ' just M_HtsC06x06. Only M_HtsC06x06 is refilled here, so any other table in that set
        ' stays empty.
        Dim newHtsc06x06Row As Hts.Data2025.HtsC06x06Data.M_HtsC06x06Row
        ' DataSet.Clear emptied HtsC06x06Data but left its tables and columns in place.
        ' M_HtsC06x06 therefore still exists, and NewM_HtsC06x06Row works on it with only its rows
        ' removed.
        For index = 0 To CalcOutput.Tables("M_HtsC06x06").Rows.Count - 1
            newHtsc06x06Row = HtsNofushoOutputData.HtsC06x06Data.M_HtsC06x06.NewM_HtsC06x06Row
            newHtsc06x06Row.ItemArray = CType(CalcOutput.Tables("M_HtsC06x06").Rows(index), Hts.Data2025.HtsC06x06Data.M_HtsC06x06Row).ItemArray
            HtsNofushoOutputData.HtsC06x06Data.M_HtsC06x06.Rows.Add(newHtsc06x06Row)
        Next

        '６（六）収入明細
        HtsNofushoOutputData.HtsC06x06ShunyuMeisaiData.Clear()
        ' The Clear above empties the whole HtsC06x06ShunyuMeisaiData set, and only
        ' M_HtsC06x06ShunyuMeisai is refilled.
        Dim newHtsc06x06ShunyuMeisaiRow As Hts.Data2025.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisaiRow
        ' Worked example: if the set held this table with 4 rows and the service returns 2, the
        ' table ends with those 2 rows. Every other table of HtsC06x06ShunyuMeisaiData ends with
        ' 0.
        For index = 0 To CalcOutput.Tables("M_HtsC06x06ShunyuMeisai").Rows.Count - 1
            newHtsc06x06ShunyuMeisaiRow = HtsNofushoOutputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.NewM_HtsC06x06ShunyuMeisaiRow
            newHtsc06x06ShunyuMeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC06x06ShunyuMeisai").Rows(index), Hts.Data2025.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.Rows.Add(newHtsc06x06ShunyuMeisaiRow)
        Next

        '６（六）控除明細
        HtsNofushoOutputData.HtsC06x06KojoMeisaiData.Clear()
        ' The Clear above empties the whole HtsC06x06KojoMeisaiData set, and only
        ' M_HtsC06x06KojoMeisai is refilled.
        Dim newHtsc06x06KojoMeisaiRow As Hts.Data2025.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisaiRow
        ' When the returned M_HtsC06x06KojoMeisai is empty, the loop is skipped and the set-wide
        ' Clear above leaves every table of HtsC06x06KojoMeisaiData without rows.
        For index = 0 To CalcOutput.Tables("M_HtsC06x06KojoMeisai").Rows.Count - 1
            newHtsc06x06KojoMeisaiRow = HtsNofushoOutputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.NewM_HtsC06x06KojoMeisaiRow
            newHtsc06x06KojoMeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC06x06KojoMeisai").Rows(index), Hts.Data2025.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.Rows.Add(newHtsc06x06KojoMeisaiRow)
        Next

        '６（九）
        HtsNofushoOutputData.HtsC06x09xData.M_HtsC06x09.Clear()
        ' The table-level Clear above raises TableClearing and TableCleared, not a RowDeleted
        ' event for each row. Code that reacts only to row deletions does not see the old rows go.
        Dim newHtsc06x09Row As Hts.Data2025.HtsC06x09Data.M_HtsC06x09Row
        For index = 0 To CalcOutput.Tables("M_HtsC06x09").Rows.Count - 1
            newHtsc06x09Row = HtsNofushoOutputData.HtsC06x09xData.M_HtsC06x09.NewM_HtsC06x09Row
            newHtsc06x09Row.ItemArray = CType(CalcOutput.Tables("M_HtsC06x09").Rows(index), Hts.Data2025.HtsC06x09Data.M_HtsC06x09Row).ItemArray
            HtsNofushoOutputData.HtsC06x09xData.M_HtsC06x09.Rows.Add(newHtsc06x09Row)
        Next

        '６（九）明細
        HtsNofushoOutputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.Clear()
        ' Any reference to a row of M_HtsC06x09Meisai taken before the Clear above now points at a
        ' row removed from its table. Reading its values throws RowNotInTableException.
        Dim newHtsc06x09MeisaiRow As Hts.Data2025.HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow
        For index = 0 To CalcOutput.Tables("M_HtsC06x09Meisai").Rows.Count - 1
            newHtsc06x09MeisaiRow = HtsNofushoOutputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.NewM_HtsC06x09MeisaiRow
            newHtsc06x09MeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC06x09Meisai").Rows(index), Hts.Data2025.HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.Rows.Add(newHtsc06x09MeisaiRow)
        Next

        '６（十一）
        HtsNofushoOutputData.HtsC06x11xData.M_HtsC06x11.Clear()
        ' Clear does not reset an AutoIncrement counter. If M_HtsC06x11 has such a column, NewRow
        ' takes the next value after the old rows, and ItemArray then overwrites it with the
        ' returned one.
        Dim newHtsc06x11Row As Hts.Data2025.HtsC06x11Data.M_HtsC06x11Row
        For index = 0 To CalcOutput.Tables("M_HtsC06x11").Rows.Count - 1
            newHtsc06x11Row = HtsNofushoOutputData.HtsC06x11xData.M_HtsC06x11.NewM_HtsC06x11Row
            newHtsc06x11Row.ItemArray = CType(CalcOutput.Tables("M_HtsC06x11").Rows(index), Hts.Data2025.HtsC06x11Data.M_HtsC06x11Row).ItemArray
            HtsNofushoOutputData.HtsC06x11xData.M_HtsC06x11.Rows.Add(newHtsc06x11Row)
        Next

        '６（十一）(明細)
        HtsNofushoOutputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.Clear()
        Dim newHtsc06x11MeisaiRow As Hts.Data2025.HtsC06x11MeisaiData.M_HtsC06x11MeisaiRow
        ' Detail rows arrive in the returned order, one local row per returned row. Worked
        ' example: returned rows A, B, C end up as local rows 0, 1, 2.
        For index = 0 To CalcOutput.Tables("M_HtsC06x11Meisai").Rows.Count - 1
            newHtsc06x11MeisaiRow = HtsNofushoOutputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.NewM_HtsC06x11MeisaiRow
            newHtsc06x11MeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC06x11Meisai").Rows(index), Hts.Data2025.HtsC06x11MeisaiData.M_HtsC06x11MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.Rows.Add(newHtsc06x11MeisaiRow)
        Next


        '６（十四）
        HtsNofushoOutputData.HtsC06x14xData.M_HtsC06x14.Clear()
        ' M_HtsC06x14 has no detail table in this method. Its block restores the single table on
        ' its own.
        Dim newHtsc06x14Row As Hts.Data2025.HtsC06x14Data.M_HtsC06x14Row
        For index = 0 To CalcOutput.Tables("M_HtsC06x14").Rows.Count - 1
            newHtsc06x14Row = HtsNofushoOutputData.HtsC06x14xData.M_HtsC06x14.NewM_HtsC06x14Row
            newHtsc06x14Row.ItemArray = CType(CalcOutput.Tables("M_HtsC06x14").Rows(index), Hts.Data2025.HtsC06x14Data.M_HtsC06x14Row).ItemArray
            HtsNofushoOutputData.HtsC06x14xData.M_HtsC06x14.Rows.Add(newHtsc06x14Row)
        Next

        '７（二）
        HtsNofushoOutputData.HtsC07x02Data.M_HtsC07x02.Clear()
        Dim newHtsc07x02Row As Hts.Data2025.HtsC07x02Data.M_HtsC07x02Row
        ' This header block precedes five related blocks: M_HtsC07x02Meisai, Sono1Meisai,
        ' Sono2Meisai, and the x01 and x02x02 tables. They all use the same copy steps.
        For index = 0 To CalcOutput.Tables("M_HtsC07x02").Rows.Count - 1
            newHtsc07x02Row = HtsNofushoOutputData.HtsC07x02Data.M_HtsC07x02.NewM_HtsC07x02Row
            newHtsc07x02Row.ItemArray = CType(CalcOutput.Tables("M_HtsC07x02").Rows(index), Hts.Data2025.HtsC07x02Data.M_HtsC07x02Row).ItemArray
            HtsNofushoOutputData.HtsC07x02Data.M_HtsC07x02.Rows.Add(newHtsc07x02Row)
        Next

        '７（二）明細
        HtsNofushoOutputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.Clear()
        Dim newHtsc07x02MeisaiRow As Hts.Data2025.HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow
        For index = 0 To CalcOutput.Tables("M_HtsC07x02Meisai").Rows.Count - 1
            newHtsc07x02MeisaiRow = HtsNofushoOutputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.NewM_HtsC07x02MeisaiRow
            newHtsc07x02MeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC07x02Meisai").Rows(index), Hts.Data2025.HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.Rows.Add(newHtsc07x02MeisaiRow)
        Next

        '７（二）その１明細
        HtsNofushoOutputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.Clear()
        ' Sono1Meisai and Sono2Meisai are distinct returned tables. Each lookup uses its own full
        ' name, and neither block reads the other's rows.
        Dim newHtsc07x02Sono1MeisaiRow As Hts.Data2025.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1MeisaiRow
        For index = 0 To CalcOutput.Tables("M_HtsC07x02Sono1Meisai").Rows.Count - 1
            newHtsc07x02Sono1MeisaiRow = HtsNofushoOutputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.NewM_HtsC07x02Sono1MeisaiRow
            newHtsc07x02Sono1MeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC07x02Sono1Meisai").Rows(index), Hts.Data2025.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.Rows.Add(newHtsc07x02Sono1MeisaiRow)
        Next

        '７（二）その２明細
        HtsNofushoOutputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.Clear()
        Dim newHtsc07x02Sono2MeisaiRow As Hts.Data2025.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2MeisaiRow
        For index = 0 To CalcOutput.Tables("M_HtsC07x02Sono2Meisai").Rows.Count - 1
            newHtsc07x02Sono2MeisaiRow = HtsNofushoOutputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.NewM_HtsC07x02Sono2MeisaiRow
            newHtsc07x02Sono2MeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC07x02Sono2Meisai").Rows(index), Hts.Data2025.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.Rows.Add(newHtsc07x02Sono2MeisaiRow)
        Next

        '７（二の二）
        HtsNofushoOutputData.HtsC07x02x01Data.M_HtsC07x02x01.Clear()
        ' The table M_HtsC07x02x01 is read from the HtsC07x02x01Data property, whose name matches
        ' its set type. No extra x is involved here.
        Dim newHtsc07x02x01Row As Hts.Data2025.HtsC07x02x01Data.M_HtsC07x02x01Row
        For index = 0 To CalcOutput.Tables("M_HtsC07x02x01").Rows.Count - 1
            newHtsc07x02x01Row = HtsNofushoOutputData.HtsC07x02x01Data.M_HtsC07x02x01.NewM_HtsC07x02x01Row
            newHtsc07x02x01Row.ItemArray = CType(CalcOutput.Tables("M_HtsC07x02x01").Rows(index), Hts.Data2025.HtsC07x02x01Data.M_HtsC07x02x01Row).ItemArray
            HtsNofushoOutputData.HtsC07x02x01Data.M_HtsC07x02x01.Rows.Add(newHtsc07x02x01Row)
        Next

        '７（二の二）付表一明細
        HtsNofushoOutputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.Clear()
        ' Detail rows for M_HtsC07x02x01 are restored after their header. If the header block
        ' throws, this table keeps its rows from before the calculation.
        Dim newHtsc07x02x01MeisaiRow As Hts.Data2025.HtsC07x02x01MeisaiData.M_HtsC07x02x01MeisaiRow
        For index = 0 To CalcOutput.Tables("M_HtsC07x02x01Meisai").Rows.Count - 1
            newHtsc07x02x01MeisaiRow = HtsNofushoOutputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.NewM_HtsC07x02x01MeisaiRow
            newHtsc07x02x01MeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC07x02x01Meisai").Rows(index), Hts.Data2025.HtsC07x02x01MeisaiData.M_HtsC07x02x01MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.Rows.Add(newHtsc07x02x01MeisaiRow)
        Next

        '７（二）付表二
        HtsNofushoOutputData.HtsC07x02x02Data.M_HtsC07x02x02.Clear()
        Dim newHtsc07x02x02Row As Hts.Data2025.HtsC07x02x02Data.M_HtsC07x02x02Row
        For index = 0 To CalcOutput.Tables("M_HtsC07x02x02").Rows.Count - 1
            newHtsc07x02x02Row = HtsNofushoOutputData.HtsC07x02x02Data.M_HtsC07x02x02.NewM_HtsC07x02x02Row
            newHtsc07x02x02Row.ItemArray = CType(CalcOutput.Tables("M_HtsC07x02x02").Rows(index), Hts.Data2025.HtsC07x02x02Data.M_HtsC07x02x02Row).ItemArray
            HtsNofushoOutputData.HtsC07x02x02Data.M_HtsC07x02x02.Rows.Add(newHtsc07x02x02Row)
        Next

        '７（二）付表二　明細
        HtsNofushoOutputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.Clear()
        ' Visual Basic identifiers ignore case, so this variable, spelled with a capital C, must
        ' still differ from every other row variable in the method. Its x02x02Meisai suffix keeps
        ' it distinct.
        Dim newHtsC07x02x02MeisaiRow As Hts.Data2025.HtsC07x02x02MeisaiData.M_HtsC07x02x02MeisaiRow
        For index = 0 To CalcOutput.Tables("M_HtsC07x02x02Meisai").Rows.Count - 1
            newHtsC07x02x02MeisaiRow = HtsNofushoOutputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.NewM_HtsC07x02x02MeisaiRow
            newHtsC07x02x02MeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC07x02x02Meisai").Rows(index), Hts.Data2025.HtsC07x02x02MeisaiData.M_HtsC07x02x02MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.Rows.Add(newHtsC07x02x02MeisaiRow)
        Next

        '１０
        HtsNofushoOutputData.HtsC10xData.M_HtsC10.Clear()
        ' The cast names Hts.Data2025.HtsC10Data, while the table is reached through the
        ' HtsC10xData property. The returned table must be named M_HtsC10 for the lookup to
        ' succeed.
        Dim newHtsc10xRow As Hts.Data2025.HtsC10Data.M_HtsC10Row
        For index = 0 To CalcOutput.Tables("M_HtsC10").Rows.Count - 1
            newHtsc10xRow = HtsNofushoOutputData.HtsC10xData.M_HtsC10.NewM_HtsC10Row
            newHtsc10xRow.ItemArray = CType(CalcOutput.Tables("M_HtsC10").Rows(index), Hts.Data2025.HtsC10Data.M_HtsC10Row).ItemArray
            HtsNofushoOutputData.HtsC10xData.M_HtsC10.Rows.Add(newHtsc10xRow)
        Next

        '１０（製造業他用）
        HtsNofushoOutputData.HtsC10xSeizoData.M_HtsC10xSeizo.Clear()
        ' The M_HtsC10xSeizo and M_HtsC10xHiSeizo blocks read two separate returned tables. Each
        ' local table is rebuilt only from its own returned rows.
        Dim newHtsc10xSeizoRow As Hts.Data2025.HtsC10xSeizoData.M_HtsC10xSeizoRow
        For index = 0 To CalcOutput.Tables("M_HtsC10xSeizo").Rows.Count - 1
            newHtsc10xSeizoRow = HtsNofushoOutputData.HtsC10xSeizoData.M_HtsC10xSeizo.NewM_HtsC10xSeizoRow
            newHtsc10xSeizoRow.ItemArray = CType(CalcOutput.Tables("M_HtsC10xSeizo").Rows(index), Hts.Data2025.HtsC10xSeizoData.M_HtsC10xSeizoRow).ItemArray
            HtsNofushoOutputData.HtsC10xSeizoData.M_HtsC10xSeizo.Rows.Add(newHtsc10xSeizoRow)
        Next

        '１０（非製造業他用）
        HtsNofushoOutputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Clear()
        ' Worked example: if the service returns two M_HtsC10xHiSeizo rows and none for
        ' M_HtsC10xSeizo, the former ends with two rows and the latter with none.
        Dim newHtsc10xHiSeizoRow As Hts.Data2025.HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow
        For index = 0 To CalcOutput.Tables("M_HtsC10xHiSeizo").Rows.Count - 1
            newHtsc10xHiSeizoRow = HtsNofushoOutputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.NewM_HtsC10xHiSeizoRow
            newHtsc10xHiSeizoRow.ItemArray = CType(CalcOutput.Tables("M_HtsC10xHiSeizo").Rows(index), Hts.Data2025.HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow).ItemArray
            HtsNofushoOutputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Rows.Add(newHtsc10xHiSeizoRow)
        Next

        '２０明細
        HtsNofushoOutputData.HtsC20MeisaiData.M_HtsC20Meisai.Clear()
        Dim newHtsc20MeisaiRow As Hts.Data2025.HtsC20MeisaiData.M_HtsC20MeisaiRow
        ' Detail rows for M_HtsC20Meisai are copied one for one in returned order. The count the
        ' sheet shows afterwards equals the returned Rows.Count.
        For index = 0 To CalcOutput.Tables("M_HtsC20Meisai").Rows.Count - 1
            newHtsc20MeisaiRow = HtsNofushoOutputData.HtsC20MeisaiData.M_HtsC20Meisai.NewM_HtsC20MeisaiRow
            newHtsc20MeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC20Meisai").Rows(index), Hts.Data2025.HtsC20MeisaiData.M_HtsC20MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC20MeisaiData.M_HtsC20Meisai.Rows.Add(newHtsc20MeisaiRow)
        Next

        '２０　事業所明細
        HtsNofushoOutputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Clear()
        Dim newHtsc20JigyoshoMeisaiRow As Hts.Data2025.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisaiRow
        ' M_HtsC20JigyoshoMeisai is rebuilt independently of M_HtsC20Meisai above. Nothing here
        ' checks that its rows line up with those of the other table.
        For index = 0 To CalcOutput.Tables("M_HtsC20JigyoshoMeisai").Rows.Count - 1
            newHtsc20JigyoshoMeisaiRow = HtsNofushoOutputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.NewM_HtsC20JigyoshoMeisaiRow
            newHtsc20JigyoshoMeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC20JigyoshoMeisai").Rows(index), Hts.Data2025.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Rows.Add(newHtsc20JigyoshoMeisaiRow)
        Next

        '２２（二）
        HtsNofushoOutputData.HtsC22x02xData.M_HtsC22x02.Clear()
        Dim newHtsc22x02Row As Hts.Data2025.HtsC22x02Data.M_HtsC22x02Row
        ' The header M_HtsC22x02 comes before its detail table in the next block. A constraint
        ' failure here leaves that detail table with its old rows.
        For index = 0 To CalcOutput.Tables("M_HtsC22x02").Rows.Count - 1
            newHtsc22x02Row = HtsNofushoOutputData.HtsC22x02xData.M_HtsC22x02.NewM_HtsC22x02Row
            newHtsc22x02Row.ItemArray = CType(CalcOutput.Tables("M_HtsC22x02").Rows(index), Hts.Data2025.HtsC22x02Data.M_HtsC22x02Row).ItemArray
            HtsNofushoOutputData.HtsC22x02xData.M_HtsC22x02.Rows.Add(newHtsc22x02Row)
        Next

        '２２（二）（明細）
        HtsNofushoOutputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Clear()
        Dim newHtsc22x02MeisaiRow As Hts.Data2025.HtsC22x02MeisaiData.M_HtsC22x02MeisaiRow
        ' This is the last table of the C22x02 pair. After its loop, both local tables hold only
        ' rows copied from the returned set.
        For index = 0 To CalcOutput.Tables("M_HtsC22x02Meisai").Rows.Count - 1
            newHtsc22x02MeisaiRow = HtsNofushoOutputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.NewM_HtsC22x02MeisaiRow
            newHtsc22x02MeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC22x02Meisai").Rows(index), Hts.Data2025.HtsC22x02MeisaiData.M_HtsC22x02MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Rows.Add(newHtsc22x02MeisaiRow)
        Next

        '予定申告書（法人）
        HtsNofushoOutputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Clear()
        Dim newYoteiDofukenRow As Hts.Data2025.HtsYoteiDofukenData.M_HtsYoteiDofukenRow
        ' This block begins the three M_HtsYoteiDofuken reloads. They use the same copy steps as
        ' every other table, with no extra handling.
        For index = 0 To CalcOutput.Tables("M_HtsYoteiDofuken").Rows.Count - 1
            newYoteiDofukenRow = HtsNofushoOutputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.NewM_HtsYoteiDofukenRow
            newYoteiDofukenRow.ItemArray = CType(CalcOutput.Tables("M_HtsYoteiDofuken").Rows(index), Hts.Data2025.HtsYoteiDofukenData.M_HtsYoteiDofukenRow).ItemArray
            HtsNofushoOutputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Rows.Add(newYoteiDofukenRow)
        Next

        '予定申告書（法人）その２
        HtsNofushoOutputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Clear()
        Dim newYoteiDofukenSono2Row As Hts.Data2025.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row
        ' Each returned Sono2 row replaces the local rows wholesale. A row edited in the sheet
        ' comes back only if the service returned it.
        For index = 0 To CalcOutput.Tables("M_HtsYoteiDofukenSono2").Rows.Count - 1
            newYoteiDofukenSono2Row = HtsNofushoOutputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.NewM_HtsYoteiDofukenSono2Row
            newYoteiDofukenSono2Row.ItemArray = CType(CalcOutput.Tables("M_HtsYoteiDofukenSono2").Rows(index), Hts.Data2025.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row).ItemArray
            HtsNofushoOutputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Rows.Add(newYoteiDofukenSono2Row)
        Next

        '予定申告書（法人）その２事由
        HtsNofushoOutputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.Clear()
        Dim newYoteiDofukenSono2JiyoRow As Hts.Data2025.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2JiyoRow
        ' When the returned M_HtsYoteiDofukenSono2Jiyo is empty, the local table is left empty by
        ' the Clear above and the sheet later shows no rows for it.
        For index = 0 To CalcOutput.Tables("M_HtsYoteiDofukenSono2Jiyo").Rows.Count - 1
            newYoteiDofukenSono2JiyoRow = HtsNofushoOutputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.NewM_HtsYoteiDofukenSono2JiyoRow
            newYoteiDofukenSono2JiyoRow.ItemArray = CType(CalcOutput.Tables("M_HtsYoteiDofukenSono2Jiyo").Rows(index), Hts.Data2025.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2JiyoRow).ItemArray
            HtsNofushoOutputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.Rows.Add(newYoteiDofukenSono2JiyoRow)
        Next

        '２０の３
        HtsNofushoOutputData.HtsC20x03xData.M_HtsC20x03.Clear()
        ' The header M_HtsC20x03 is read from the HtsC20x03xData property, while the row type
        ' names HtsC20x03Data. Only the table name links it to the returned set.
        Dim newHtsc20x03Row As Hts.Data2025.HtsC20x03Data.M_HtsC20x03Row
        For index = 0 To CalcOutput.Tables("M_HtsC20x03").Rows.Count - 1
            newHtsc20x03Row = HtsNofushoOutputData.HtsC20x03xData.M_HtsC20x03.NewM_HtsC20x03Row
            newHtsc20x03Row.ItemArray = CType(CalcOutput.Tables("M_HtsC20x03").Rows(index), Hts.Data2025.HtsC20x03Data.M_HtsC20x03Row).ItemArray
            HtsNofushoOutputData.HtsC20x03xData.M_HtsC20x03.Rows.Add(newHtsc20x03Row)
        Next

        '２０の３　明細
        HtsNofushoOutputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.Clear()
        ' The property HtsC20x03xMeisaiData carries an x before Meisai that its set type
        ' HtsC20x03MeisaiData lacks. The lookup key is still the table name M_HtsC20x03Meisai.
        Dim newHtsc20x03MeisaiRow As Hts.Data2025.HtsC20x03MeisaiData.M_HtsC20x03MeisaiRow
        For index = 0 To CalcOutput.Tables("M_HtsC20x03Meisai").Rows.Count - 1
            newHtsc20x03MeisaiRow = HtsNofushoOutputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.NewM_HtsC20x03MeisaiRow
            newHtsc20x03MeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC20x03Meisai").Rows(index), Hts.Data2025.HtsC20x03MeisaiData.M_HtsC20x03MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.Rows.Add(newHtsc20x03MeisaiRow)
        Next

        '２０の４明細
        HtsNofushoOutputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.Clear()
        Dim newHtsc20x04MeisaiRow As Hts.Data2025.HtsC20x04MeisaiData.M_HtsC20x04MeisaiRow
        ' M_HtsC20x04Meisai is restored on its own, before the M_HtsC20x04x02 header and detail
        ' blocks that follow. All three are separate returned tables.
        For index = 0 To CalcOutput.Tables("M_HtsC20x04Meisai").Rows.Count - 1
            newHtsc20x04MeisaiRow = HtsNofushoOutputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.NewM_HtsC20x04MeisaiRow
            newHtsc20x04MeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC20x04Meisai").Rows(index), Hts.Data2025.HtsC20x04MeisaiData.M_HtsC20x04MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.Rows.Add(newHtsc20x04MeisaiRow)
        Next

        '２０の４の二
        HtsNofushoOutputData.HtsC20x04x02Data.M_HtsC20x04x02.Clear()
        Dim newHtsc20x04x02Row As Hts.Data2025.HtsC20x04x02Data.M_HtsC20x04x02Row
        ' Worked example: one returned M_HtsC20x04x02 row gives a single pass with index 0, and
        ' the local header table ends with that one row.
        For index = 0 To CalcOutput.Tables("M_HtsC20x04x02").Rows.Count - 1
            newHtsc20x04x02Row = HtsNofushoOutputData.HtsC20x04x02Data.M_HtsC20x04x02.NewM_HtsC20x04x02Row
            newHtsc20x04x02Row.ItemArray = CType(CalcOutput.Tables("M_HtsC20x04x02").Rows(index), Hts.Data2025.HtsC20x04x02Data.M_HtsC20x04x02Row).ItemArray
            HtsNofushoOutputData.HtsC20x04x02Data.M_HtsC20x04x02.Rows.Add(newHtsc20x04x02Row)
        Next

        '２０の４の二明細
        HtsNofushoOutputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.Clear()
        Dim newHtsc20x04x02MeisaiRow As Hts.Data2025.HtsC20x04x02MeisaiData.M_HtsC20x04x02MeisaiRow
        ' Detail rows for M_HtsC20x04x02 are appended in returned order after their header block.
        ' A failure in the header block leaves these rows as they were.
        For index = 0 To CalcOutput.Tables("M_HtsC20x04x02Meisai").Rows.Count - 1
            newHtsc20x04x02MeisaiRow = HtsNofushoOutputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.NewM_HtsC20x04x02MeisaiRow
            newHtsc20x04x02MeisaiRow.ItemArray = CType(CalcOutput.Tables("M_HtsC20x04x02Meisai").Rows(index), Hts.Data2025.HtsC20x04x02MeisaiData.M_HtsC20x04x02MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.Rows.Add(newHtsc20x04x02MeisaiRow)
        Next

        '第六号様式付表三
        HtsNofushoOutputData.HtsY06x04x03xData.M_HtsY06x04x03.Clear()
        Dim newHtsy06x04x03Row As Hts.Data2025.HtsY06x04x03Data.M_HtsY06x04x03Row
        ' M_HtsY06x04x03 is read through HtsY06x04x03xData, while the cast names HtsY06x04x03Data.
        ' The returned table must be named M_HtsY06x04x03 exactly.
        For index = 0 To CalcOutput.Tables("M_HtsY06x04x03").Rows.Count - 1
            newHtsy06x04x03Row = HtsNofushoOutputData.HtsY06x04x03xData.M_HtsY06x04x03.NewM_HtsY06x04x03Row
            newHtsy06x04x03Row.ItemArray = CType(CalcOutput.Tables("M_HtsY06x04x03").Rows(index), Hts.Data2025.HtsY06x04x03Data.M_HtsY06x04x03Row).ItemArray
            HtsNofushoOutputData.HtsY06x04x03xData.M_HtsY06x04x03.Rows.Add(newHtsy06x04x03Row)
        Next

        'ヘルスケア産業振興法人税額計算書
        HtsNofushoOutputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.Clear()
        Dim newHtsIryoHojinKeisanshoRow As Hts.Data2025.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisanshoRow
        ' This is the last reload block. Once its loop ends, every table merged before the rate
        ' tables has been rebuilt from the returned set.
        For index = 0 To CalcOutput.Tables("M_HtsIryoHojinKeisansho").Rows.Count - 1
            newHtsIryoHojinKeisanshoRow = HtsNofushoOutputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.NewM_HtsIryoHojinKeisanshoRow
            newHtsIryoHojinKeisanshoRow.ItemArray = CType(CalcOutput.Tables("M_HtsIryoHojinKeisansho").Rows(index), Hts.Data2025.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisanshoRow).ItemArray
            ' After this final Add, control falls through to SetDataToSheet. Any exception thrown
            ' up to this point skips the redraw.
            HtsNofushoOutputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.Rows.Add(newHtsIryoHojinKeisanshoRow)
        Next

        ' This runs only after every table above has been reloaded, so the sheet shows the
        ' calculated values. An exception anywhere earlier leaves the sheet as it was before
        ' the calculation.
        SetDataToSheet()

    End Sub
#End Region
End Class
