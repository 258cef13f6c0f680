' Part of the frmHtsB05x02 form that sets how input controls look and behave, using the first row
' of tables held in ShinkokushoInputData. setRendouMode switches seven amount boxes together
' between a locked, tinted state and an editable state, according to HojinKojinRendoKbn.
' setUwagakiMode reads per-field flags from the first M_HtsB05x02 row and gives each result box a
' TextState through UIUtil.SetResultTextState. GetData copies control values back through
' GetDataB05x02 unless IsSettingData is set. Both mode methods do nothing while their source table
' is empty, so they only take effect once that table holds a row.
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.Input

Partial Public Class frmHtsB05x02
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Applies one of two complete sets of settings (TabStop, ReadOnly, BackColor, DisplayFormat,
    ''' Format) to the same seven boxes, so each box always leaves this method in a consistent
    ''' state. Any box added to one branch must also be added to the other, or it keeps whatever
    ''' state an earlier call left it in.
    ''' </summary>
    Private Sub setRendouMode()
        ' With no relation row the controls are left exactly as they are, so calling this before
        ' the relation table is filled changes nothing.
        If 0 < Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Count Then
            Dim c As Data2025.HtsBeppyoRelationData.M_HtsBeppyoRelationRow = Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0)
            ' When HojinKojinRendoKbn is true the seven boxes are locked against typing and
            ' tabbing and get the same lavender background, so the user cannot edit them here.
            If Me.HojinKojinRendoKbn Then
                Me.txtDofukenChukanToukiHasseiZei.TabStop = False
                Me.txtDofukenChukanToukiHasseiZei.ReadOnly = True
                Me.txtDofukenChukanToukiHasseiZei.BackColor = Color.FromArgb(220, 210, 255)
                ' The pattern ends in 0, so a zero amount still shows as "0" in locked mode. For
                ' example, 1234567 shows as "1,234,567" and 0 shows as "0".
                Me.txtDofukenChukanToukiHasseiZei.DisplayFormat = New NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
                Me.txtDofukenChukanToukiHasseiZei.Format = New NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
                Me.txtDofukenKakuteiToukiHasseiKampuZei.TabStop = False
                Me.txtDofukenKakuteiToukiHasseiKampuZei.ReadOnly = True
                Me.txtDofukenKakuteiToukiHasseiKampuZei.BackColor = Color.FromArgb(220, 210, 255)
                Me.txtDofukenKakuteiToukiHasseiKampuZei.DisplayFormat = New NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
                Me.txtDofukenKakuteiToukiHasseiKampuZei.Format = New NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
                Me.txtDofukenKakuteiToukiHasseiNoufuZei.TabStop = False
                Me.txtDofukenKakuteiToukiHasseiNoufuZei.ReadOnly = True
                Me.txtDofukenKakuteiToukiHasseiNoufuZei.BackColor = Color.FromArgb(220, 210, 255)
                Me.txtDofukenKakuteiToukiHasseiNoufuZei.DisplayFormat = New NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
                Me.txtDofukenKakuteiToukiHasseiNoufuZei.Format = New NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
                Me.txtShichosonChukanToukiHasseiZei.TabStop = False
                Me.txtShichosonChukanToukiHasseiZei.ReadOnly = True
                Me.txtShichosonChukanToukiHasseiZei.BackColor = Color.FromArgb(220, 210, 255)
                Me.txtShichosonChukanToukiHasseiZei.DisplayFormat = New NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
                Me.txtShichosonChukanToukiHasseiZei.Format = New NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
                Me.txtShichosonKakuteiToukiHasseiKampuZei.TabStop = False
                Me.txtShichosonKakuteiToukiHasseiKampuZei.ReadOnly = True
                Me.txtShichosonKakuteiToukiHasseiKampuZei.BackColor = Color.FromArgb(220, 210, 255)
                Me.txtShichosonKakuteiToukiHasseiKampuZei.DisplayFormat = New NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
                Me.txtShichosonKakuteiToukiHasseiKampuZei.Format = New NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
                Me.txtShichosonKakuteiToukiHasseiNoufuZei.TabStop = False
                Me.txtShichosonKakuteiToukiHasseiNoufuZei.ReadOnly = True
                Me.txtShichosonKakuteiToukiHasseiNoufuZei.BackColor = Color.FromArgb(220, 210, 255)
                Me.txtShichosonKakuteiToukiHasseiNoufuZei.DisplayFormat = New NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
                Me.txtShichosonKakuteiToukiHasseiNoufuZei.Format = New NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
                Me.txtJigyoChukanToukiHasseiZei.TabStop = False
                Me.txtJigyoChukanToukiHasseiZei.ReadOnly = True
                Me.txtJigyoChukanToukiHasseiZei.BackColor = Color.FromArgb(220, 210, 255)
                Me.txtJigyoChukanToukiHasseiZei.DisplayFormat = New NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
                Me.txtJigyoChukanToukiHasseiZei.Format = New NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Else
                ' Editable mode restores the default window color, tab stop and write access for
                ' each box, undoing every change the locked branch makes.
                Me.txtDofukenChukanToukiHasseiZei.TabStop = True
                Me.txtDofukenChukanToukiHasseiZei.ReadOnly = False
                Me.txtDofukenChukanToukiHasseiZei.BackColor = SystemColors.Window
                ' The pattern uses only #, so a zero amount can appear blank while the user types,
                ' unlike the "0" shown in locked mode. Non-zero amounts are grouped the same way
                ' in both modes.
                Me.txtDofukenChukanToukiHasseiZei.DisplayFormat = New NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
                Me.txtDofukenChukanToukiHasseiZei.Format = New NumberFormat("##,###,###,###", "", "", "-", "", "", "")
                Me.txtDofukenKakuteiToukiHasseiKampuZei.TabStop = True
                Me.txtDofukenKakuteiToukiHasseiKampuZei.ReadOnly = False
                Me.txtDofukenKakuteiToukiHasseiKampuZei.BackColor = SystemColors.Window
                Me.txtDofukenKakuteiToukiHasseiKampuZei.DisplayFormat = New NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
                Me.txtDofukenKakuteiToukiHasseiKampuZei.Format = New NumberFormat("##,###,###,###", "", "", "-", "", "", "")
                Me.txtDofukenKakuteiToukiHasseiNoufuZei.TabStop = True
                Me.txtDofukenKakuteiToukiHasseiNoufuZei.ReadOnly = False
                Me.txtDofukenKakuteiToukiHasseiNoufuZei.BackColor = SystemColors.Window
                Me.txtDofukenKakuteiToukiHasseiNoufuZei.DisplayFormat = New NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
                Me.txtDofukenKakuteiToukiHasseiNoufuZei.Format = New NumberFormat("##,###,###,###", "", "", "-", "", "", "")
                Me.txtShichosonChukanToukiHasseiZei.TabStop = True
                Me.txtShichosonChukanToukiHasseiZei.ReadOnly = False
                Me.txtShichosonChukanToukiHasseiZei.BackColor = SystemColors.Window
                Me.txtShichosonChukanToukiHasseiZei.DisplayFormat = New NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
                Me.txtShichosonChukanToukiHasseiZei.Format = New NumberFormat("##,###,###,###", "", "", "-", "", "", "")
                Me.txtShichosonKakuteiToukiHasseiKampuZei.TabStop = True
                Me.txtShichosonKakuteiToukiHasseiKampuZei.ReadOnly = False
                Me.txtShichosonKakuteiToukiHasseiKampuZei.BackColor = SystemColors.Window
                Me.txtShichosonKakuteiToukiHasseiKampuZei.DisplayFormat = New NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
                Me.txtShichosonKakuteiToukiHasseiKampuZei.Format = New NumberFormat("##,###,###,###", "", "", "-", "", "", "")
                Me.txtShichosonKakuteiToukiHasseiNoufuZei.TabStop = True
                Me.txtShichosonKakuteiToukiHasseiNoufuZei.ReadOnly = False
                Me.txtShichosonKakuteiToukiHasseiNoufuZei.BackColor = SystemColors.Window
                Me.txtShichosonKakuteiToukiHasseiNoufuZei.DisplayFormat = New NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
                Me.txtShichosonKakuteiToukiHasseiNoufuZei.Format = New NumberFormat("##,###,###,###", "", "", "-", "", "", "")
                Me.txtJigyoChukanToukiHasseiZei.TabStop = True
                Me.txtJigyoChukanToukiHasseiZei.ReadOnly = False
                Me.txtJigyoChukanToukiHasseiZei.BackColor = SystemColors.Window
                Me.txtJigyoChukanToukiHasseiZei.DisplayFormat = New NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
                Me.txtJigyoChukanToukiHasseiZei.Format = New NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            End If
            c = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Marks each result box as overwritten when its flag in the first M_HtsB05x02 row is set, and
    ''' as a plain result when it is not. The visual state comes from UIUtil.SetResultTextState.
    ''' </summary>
    Private Sub setUwagakiMode()
        ' An empty M_HtsB05x02 table leaves every box in its current state.
        If 0 < Me.ShinkokushoInputData.HtsB05x02Data.M_HtsB05x02.Count Then
            Dim c As Data2025.HtsB05x02Data.M_HtsB05x02Row = Me.ShinkokushoInputData.HtsB05x02Data.M_HtsB05x02(0)
            ' M_HtsBasicInfo is indexed at row 0 without a count check, so a basic-info row must
            ' already exist. Only HojinKbn "0" or "4" gives txtHojinTyukan2 a result or overwrite
            ' state; any other value, for example "1", sets it to Normal whatever its flag says.
            If Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn.Equals("0") OrElse Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn.Equals("4") Then
                ' HojinChukanToukiHasseiZeiKbn is read with no null test, unlike most flags below,
                ' so this column must hold a value whenever the row exists.
                If c.HojinChukanToukiHasseiZeiKbn Then
                    UIUtil.SetResultTextState(Me.txtHojinTyukan2, UIUtil.TextState.OverWrite)
                Else
                    UIUtil.SetResultTextState(Me.txtHojinTyukan2, UIUtil.TextState.Result)
                End If
            Else
                ' The Normal state here is the only place this method uses a state other than
                ' OverWrite or Result.
                UIUtil.SetResultTextState(Me.txtHojinTyukan2, UIUtil.TextState.Normal)
            End If
            ' This box takes its flag through IsOverWrite directly rather than through UIUtil. Its
            ' flag is also read without a null test.
            Me.txtHojinKakuteiToukiHasseiZeiKampu.IsOverWrite = c.HojinKakuteiToukiHasseiZeiKampuKbn
            ' A null flag counts the same as False. The Is...Null test is evaluated first, and
            ' OrElse/AndAlso short-circuiting means the flag property is never read when the
            ' column is null.
            If Not c.IsHojinKakuteiToukiHasseiZeiKbnNull() AndAlso c.HojinKakuteiToukiHasseiZeiKbn Then
                UIUtil.SetResultTextState(Me.txtHojinKakutei2, UIUtil.TextState.OverWrite)
            Else
                UIUtil.SetResultTextState(Me.txtHojinKakutei2, UIUtil.TextState.Result)
            End If
            If Not c.IsHojinKakuteiKimatsuMinouZeiKampuKbnNull() AndAlso c.HojinKakuteiKimatsuMinouZeiKampuKbn Then
                UIUtil.SetResultTextState(Me.txtHojinKakuteiKimatsuMinouZeiKampu, UIUtil.TextState.OverWrite)
            Else
                UIUtil.SetResultTextState(Me.txtHojinKakuteiKimatsuMinouZeiKampu, UIUtil.TextState.Result)
            End If
            If Not c.IsHojinKakuteiKimatsuMinouZeiKbnNull() AndAlso c.HojinKakuteiKimatsuMinouZeiKbn Then
                UIUtil.SetResultTextState(Me.txtHojinKakutei6, UIUtil.TextState.OverWrite)
            Else
                UIUtil.SetResultTextState(Me.txtHojinKakutei6, UIUtil.TextState.Result)
            End If
            ' The TorikuzushiHojinZeiKbn and TorikuzushiJigyoZeiKbn flags are read without null
            ' tests, so these two columns must always be filled.
            If c.TorikuzushiHojinZeiKbn Then
                UIUtil.SetResultTextState(Me.txtHojinzeigakutou, UIUtil.TextState.OverWrite)
            Else
                UIUtil.SetResultTextState(Me.txtHojinzeigakutou, UIUtil.TextState.Result)
            End If
            If c.TorikuzushiJigyoZeiKbn Then
                UIUtil.SetResultTextState(Me.txtJigyozei, UIUtil.TextState.OverWrite)
            Else
                UIUtil.SetResultTextState(Me.txtJigyozei, UIUtil.TextState.Result)
            End If
            ' Both Sonkin flags follow the null-as-False rule. A row where only
            ' TorikuzushiOtherSonkinSannyuKbn is True marks txtSonekiSannyu as overwritten and
            ' leaves txtSonekiFusannyu as a result.
            If Not c.IsTorikuzushiOtherSonkinFusannyuKbnNull() AndAlso c.TorikuzushiOtherSonkinFusannyuKbn Then
                UIUtil.SetResultTextState(Me.txtSonekiFusannyu, UIUtil.TextState.OverWrite)
            Else
                UIUtil.SetResultTextState(Me.txtSonekiFusannyu, UIUtil.TextState.Result)
            End If
            If Not c.IsTorikuzushiOtherSonkinSannyuKbnNull() AndAlso c.TorikuzushiOtherSonkinSannyuKbn Then
                UIUtil.SetResultTextState(Me.txtSonekiSannyu, UIUtil.TextState.OverWrite)
            Else
                UIUtil.SetResultTextState(Me.txtSonekiSannyu, UIUtil.TextState.Result)
            End If
            c = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Entry point for pushing the current control values into data through GetDataB05x02.
    ''' </summary>
    Private Sub GetData()
        ' While IsSettingData is true, the form is filling its controls, so reading them back at
        ' that point would copy values that are only partly loaded. Returning here skips
        ' GetDataB05x02 until loading is finished.
        If Me.IsSettingData Then
            Return
        End If
        Me.GetDataB05x02()
    End Sub

End Class
