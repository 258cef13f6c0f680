' Prepares the shtKojoGendogakuMeisaisho sheet when the form loads, and gives typed access to the
' base page's HtsData as HtsShinkokushoInputData.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB06x03fx01
    Inherits frmHtsTreePageBase

    Private ReadOnly Property ShinkokushoInputData As HtsShinkokushoInputData
        Get
            ' CType throws InvalidCastException if HtsData holds an incompatible type; Nothing
            ' passes through as Nothing.
            Return CType(Me.HtsData, HtsShinkokushoInputData)
        End Get
    End Property


    Private Sub frmHtsB06x03fx01_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try

            Me.shtKojoGendogakuMeisaisho.Controller.IsCellMoveOnTab = True
            ' Every row takes row 0's height, so the sheet needs at least one row; otherwise the
            ' exception is shown by the catch below.
            Me.shtKojoGendogakuMeisaisho.Rows.SetAllRowsHeight(Me.shtKojoGendogakuMeisaisho.Rows.Item(0).Height)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub


End Class
