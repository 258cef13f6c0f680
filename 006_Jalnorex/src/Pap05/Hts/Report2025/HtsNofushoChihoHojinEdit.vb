' Fills in the "CorHtsNofusho" payment form from three datasets: client information, basic
' information and a common record. OutputEdit opens the form, picks layers from the color setting,
' runs the base class's PositionSetting and then EditDataSet, and closes the form. EditDataSet
' reads the first row of each table. For most fields, a Kbn flag in the common row chooses between
' the client-information value and an override stored in the common row. Every value is written
' through SetText or SetVisible, which apply it to three copies of each form object, numbered (01)
' to (03).
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' Report editor for this form. All of its state lives in the method arguments and local
    ''' datasets, so it holds no fields between calls.
    ''' </summary>
    <ClassVersionAttribute("10.0.0")> _
    Public Class HtsNofushoChihoHojinEdit
        Inherits HtsEditBase

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The form must be open before layers, positions or text can be set. The Finally block
        ''' closes it even when EditDataSet throws.
        ''' </summary>
        Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            Try
                report.FormOpen("CorHtsNofusho", False)
                ' Layer A is shown in both modes. Monochrome output adds layer B, and color output
                ' adds layer C.
                If Not ReportCommonInfo.Instance.Color Then
                    'モノクロ
                    report.LayerSet("A,B")

                Else
                    'カラー
                    report.LayerSet("A,C")

                End If
                'データセットの編集処理へ
                MyBase.PositionSetting(report, info)

                ' EditDataSet is called only after PositionSetting, so it always works on the
                ' open, positioned form.
                EditDataSet(report, info)
            Finally
                report.FormClose()
            End Try
        End Sub

        ''' <summary>
        ''' Returns without drawing anything if any of the three tables is absent or has no rows.
        ''' Once past those checks, only row 0 of each table is used, and any extra rows are
        ''' ignored.
        ''' </summary>
        Public Overrides Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

            If IsNothing(info.Data.Tables("M_HtsB010Common")) Then
                Return
            End If

            If IsNothing(info.Data.Tables("M_HtsBasicInfo")) Then
                Return
            End If

            If IsNothing(info.Data.Tables("M_CmmKomonsakiInfo")) Then
                Return
            End If

            If info.Data.Tables("M_HtsB010Common").Rows.Count < 1 Then
                Return
            End If

            If info.Data.Tables("M_HtsBasicInfo").Rows.Count < 1 Then
                Return
            End If

            If info.Data.Tables("M_CmmKomonsakiInfo").Rows.Count < 1 Then
                Return
            End If

            ' The typed datasets are created before the Try block so that the Finally block can
            ' always dispose them. Merge loads the untyped tables into them so that rows can be
            ' read through typed properties.
            Dim csikData As New CmmKomonsakiInfoData
            Dim hbiData As New HtsBasicInfoData
            Dim commonData As New HtsB010CommonData
            Try

                csikData.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
                hbiData.Merge(info.Data.Tables("M_HtsBasicInfo"))
                commonData.Merge(info.Data.Tables("M_HtsB010Common"))

                Dim dtUtil As New DateUtil
                Dim csik As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
                Dim hbi As HtsBasicInfoData.M_HtsBasicInfoRow
                Dim common As HtsB010CommonData.M_HtsB010CommonRow

                csik = csikData.M_CmmKomonsakiInfo(0)
                hbi = hbiData.M_HtsBasicInfo(0)
                common = commonData.M_HtsB010Common(0)

                report.Text("NofushoNofushoNumber", common.NChihoNofushoNofushoNumber)

                Dim eraStr As String = String.Empty
                Dim nendo As Integer
                ' When the flag is False, the era and year come from ToJigyoNendo. If that date is
                ' null, eraStr stays empty and nendo stays 0. When the flag is True, the era
                ' number and year stored in the basic information are used.
                If hbi.NofuNendoKbn = False Then
                    '事業年度で描画する
                    If Not csik.IsToJigyoNendoNull() Then
                        With dtUtil.ToJapaneseEra(csik.ToJigyoNendo)
                            eraStr = .Era
                            nendo = .Year
                        End With
                    End If
                Else
                    '任意の年度で描画する
                    eraStr = HtsReportCommon.ConvertEraNumbertToEra(hbi.NofuNendoEra)
                    nendo = hbi.NofuNendo
                End If

                '年度
                'フレーム中央揃え
                SetText(report, "NofushoNendoEra", eraStr, "")
                'フレーム両端揃え
                SetText(report, "NofushoNendo", HtsReportCommon.NRSetFormat(nendo, "00", 2, False), "")

                '税目番号
                SetText(report, "NofushoZeimokuNumber", common.NChihoNofushoZeimokuNumber)

                '税務署名
                Dim zeimushoName As String
                ' False means the client's submission tax-office name, and True means the override
                ' in the common row. The same False/True pattern chooses the reference number,
                ' telephone, address, name and furigana below.
                If common.ChihoNofushoZeimushoNameKbn = False Then
                    zeimushoName = csik.TeishutsusakiZeimushoName
                Else
                    zeimushoName = common.ChihoNofushoZeimushoName
                End If
                'フレーム中央揃え
                SetText(report, "NofushoZeimushoName", zeimushoName, "")

                '税務署番号
                Dim zei As New FwkCmmZeimushoLogicGW
                ' The chosen office name, the stored number and that number's Kbn flag all go to
                ' the gateway, and whatever number it returns is printed.
                SetText(report, "NofushoZeimushoNumber", zei.GetZeimushoNumber(UserContext, zeimushoName, common.ChihoNofushoZeimushoNumber, common.ChihoNofushoZeimushoNumberKbn, False))

                '整理番号
                Dim nofuSeiriNumber As String
                If common.ChihoNofushoSeiriNumberKbn = False Then
                    nofuSeiriNumber = csik.SeiriCode
                Else
                    nofuSeiriNumber = common.ChihoNofushoSeiriNumber
                End If
                SetText(report, "NofushoSeiriNumber", nofuSeiriNumber)

                '税目名
                SetText(report, "NofushoZeimokuName", common.NChihoNofushoZeimokuName)

                '本税額
                If common.ChihoNofushoHonzeiKingaku >= 0 Then
                    ' Negative amounts are skipped, which leaves the fields untouched. The all-#
                    ' format prints no zero digits, so 0 becomes an empty string, while 123456
                    ' prints as "123456".
                    SetText(report, "Zeikin3kibun", common.ChihoNofushoHonzeiKingaku.ToString("############"))
                End If

                '住課税額
                If common.ChihoNofushoJukazeiKingaku >= 0 Then
                    SetText(report, "NofushoJukazeiKingaku", common.ChihoNofushoJukazeiKingaku.ToString("############"))
                End If

                'フレーム中央揃え
                'チェックボタン
                '加算税該当区分
                Dim y As Boolean = False
                Dim n As Boolean = False
                Dim o As Boolean = False

                ' Values "1", "2" and "3" each show exactly one of three marks. Any other value
                ' hides all three. All three SetVisible calls always run, so every mark gets an
                ' explicit state.
                Select Case common.ChihoNofushoKasanzeiGaitoKbn
                    Case "1"
                        y = True
                    Case "2"
                        n = True
                    Case "3"
                        o = True
                End Select
                SetVisible(report, "NofushoKasanzeiGaitoKbn0", y)
                SetVisible(report, "NofushoKasanzeiGaitoKbn1", n)
                SetVisible(report, "NofushoKasanzeiGaitoKbn2", o)

                '加算税額
                If common.ChihoNofushoKasanzeiZeigaku >= 0 Then
                    SetText(report, "NofushoKasanzeiZeigaku", common.ChihoNofushoKasanzeiZeigaku.ToString("############"))
                End If
                '利子税額
                If common.ChihoNofushoRishigaku >= 0 Then
                    ' In a custom format, # places do not cap integer digits. Eleven places here
                    ' give the same text as twelve would.
                    SetText(report, "NofushoRishigaku", common.ChihoNofushoRishigaku.ToString("###########"))
                End If
                '延滞税額
                If common.ChihoNofushoEntaigaku >= 0 Then
                    SetText(report, "NofushoEntaigaku", common.ChihoNofushoEntaigaku.ToString("###########"))
                End If

                '合計額
                'フレーム中央揃え
                If common.ChihoNofushoGokeigaku > 0 Then
                    ' The total is printed only when it is strictly greater than zero, prefixed by
                    ' a backslash character. A zero or negative total leaves the field blank.
                    SetText(report, "NofushoGokeigaku", "\" & common.ChihoNofushoGokeigaku.ToString("############"))
                End If

                'フレーム両端揃え
                '納期等 ※1(自)
                If Not common.IsChihoNofushoFromNokiNull() Then
                    ' A null start date leaves its fields untouched. Otherwise the date is split
                    ' into era, year, month and day, and each numeric part is padded to two
                    ' digits, so month 4 prints as "04".
                    With dtUtil.ToJapaneseEra(common.ChihoNofushoFromNoki)
                        SetText(report, "NofushoFromNokiGG", .Era, "Hojin")
                        'フレーム両端揃え
                        SetText(report, "NofushoFromNokiYY", .Year.ToString("00"), "Hojin")
                        ' The month and day of the start date go to the "Hojin" objects. The era
                        ' and year go to the "Hojin" objects too.
                        SetText(report, "NofushoFromNokiMM", .Month.ToString("00"), "Hojin")
                        SetText(report, "NofushoFromNokiDD", .Day.ToString("00"), "Hojin")

                    End With
                End If

                '納期等 ※1(至)
                If Not common.IsChihoNofushoToNokiNull() Then
                    ' Same handling as the start date, applied to the end date's fields.
                    With dtUtil.ToJapaneseEra(common.ChihoNofushoToNoki)
                        SetText(report, "NofushoToNokiGG", .Era, "Hojin")
                        'フレーム両端揃え
                        SetText(report, "NofushoToNokiYY", .Year.ToString("00"), "Hojin")
                        SetText(report, "NofushoToNokiMM", .Month.ToString("00"), "Hojin")
                        SetText(report, "NofushoToNokiDD", .Day.ToString("00"), "Hojin")

                    End With
                End If

                'フレーム中央揃え
                'チェックボタン
                Dim NofuNendo As Boolean = False
                Dim MoshitateNofuNendo As Boolean = False
                Dim Saishin As Boolean = False
                Dim Jukutsu As Boolean = False
                Dim Penalty As Boolean = False
                Dim Nofu As Boolean = False
                ' Codes "0" and "1" both select the mark in slot 2. Slots 0 and 1 are always
                ' hidden. A code outside "0" to "6" hides every mark.
                Select Case hbi.NofuShinkokuKbn
                    Case "0", "1"
                        NofuNendo = True
                    Case "2"
                        MoshitateNofuNendo = True
                    Case "3"
                        Saishin = True
                    Case "4"
                        Jukutsu = True
                    Case "5"
                        Penalty = True
                    Case "6"
                        Nofu = True
                End Select
                SetVisible(report, "NofushoShinkokuKbn0", False)
                SetVisible(report, "NofushoShinkokuKbn1", False)
                SetVisible(report, "NofushoShinkokuKbn2", NofuNendo)
                SetVisible(report, "NofushoShinkokuKbn3", MoshitateNofuNendo)
                SetVisible(report, "NofushoShinkokuKbn4", Saishin)
                SetVisible(report, "NofushoShinkokuKbn5", Jukutsu)
                SetVisible(report, "NofushoShinkokuKbn6", Penalty)
                SetVisible(report, "NofushoShinkokuKbn7", Nofu)

                'FAXを描画しない
                Dim tel As String
                If common.ChihoNofushoTelKbn = False Then
                    tel = csik.Tel1
                Else
                    tel = common.ChihoNofushoTel
                End If
                'フレーム両端揃え
                Dim telStrs As String() = Split(tel, "-", -1)
                If Not IsNothing(telStrs) AndAlso telStrs.Length = 3 Then
                    SetText(report, "Tel1", telStrs(0))
                    SetText(report, "Tel2", telStrs(1))
                    SetText(report, "Tel3", telStrs(2))
                End If

                '所在地
                Dim address1 As String
                Dim address2 As String
                ' Both address lines always come from the same source, chosen by the single
                ' address flag.
                If common.ChihoNofushoAddressKbn = False Then
                    address1 = csik.Address1
                    address2 = csik.Address2
                Else
                    address1 = common.ChihoNofushoAddress1
                    address2 = common.ChihoNofushoAddress2
                End If
                'フレーム中央揃え
                SetText(report, "NofushoAddress-1", address1)
                'フレーム中央揃え
                SetText(report, "NofushoAddress-2", address2)

                '名称
                Dim name As String
                If common.ChihoNofushoNameKbn = False Then
                    name = csik.KomonsakiName
                Else
                    name = common.ChihoNofushoName
                End If
                'フレーム中央揃え
                SetText(report, "NofushoName", name)

                'フリガナ
                Dim furi As String
                If common.ChihoNofushoFuriganaKbn = False Then
                    furi = csik.KomonsakiNameFurigana

                Else
                    furi = common.ChihoNofushoFurigana
                End If

                'フレーム中央揃え
                SetText(report, "NofushoFurigana", furi)

            Finally
                ' Disposal runs even when a row access or a SetText call throws partway through
                ' the form.
                csikData.Dispose()
                csikData = Nothing
                hbiData.Dispose()
                hbiData = Nothing
                commonData.Dispose()
                commonData = Nothing
            End Try
        End Sub

        ''' <summary>
        ''' Writes one value to objName(01) through objName(03), followed by the suffix. For
        ''' example, suffix "Hojin" produces "NofushoFromNokiGG(01)Hojin". The literal "0" in the
        ''' pattern only pads single-digit numbers, so the loop bound of 3 keeps names at two
        ''' digits. Passing "" is the same as omitting the suffix.
        ''' </summary>
        Private Sub SetText(ByVal report As EngineBase, ByVal objName As String, ByVal val As Object, Optional ByVal suffix As String = "")
            For num As Integer = 1 To 3
                report.Text(String.Format("{0}(0{1}){2}", objName, num, suffix), val)
            Next
        End Sub

        ''' <summary>
        ''' Applies one visibility state to objName(01) through objName(03). No suffix is added.
        ''' </summary>
        Private Sub SetVisible(ByVal report As EngineBase, ByVal objName As String, ByVal visible As Boolean)
            For num As Integer = 1 To 3
                report.Visible(String.Format("{0}(0{1})", objName, num), visible)
            Next
        End Sub

    End Class
End Namespace
