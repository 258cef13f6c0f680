Imports System.Drawing
Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' The e-filing strip of a menu: the buttons to the suite's e-filing program for national tax (e-Tax) and
    ''' local tax (eLTAX). That program calls this one back (IEtaxDataControl, IEltaxDataControl); it is not part
    ''' of this repository.
    ''' </summary>
    Public Class JalnorexDssMenu
        Inherits UserControl

        Private ReadOnly btnEtax As New Button With {.Text = "e-Tax 電子申告"}
        Private ReadOnly btnELtax As New Button With {.Text = "eLTAX 電子申告"}

        Public Sub New()
            AddHandler btnEtax.Click, AddressOf Button_Click
            AddHandler btnELtax.Click, AddressOf Button_Click
            Me.Controls.Add(btnEtax)
            Me.Controls.Add(btnELtax)
        End Sub

        Public Property EnabledEtax As Boolean
            Get
                Return btnEtax.Enabled
            End Get
            Set(ByVal value As Boolean)
                btnEtax.Enabled = value
            End Set
        End Property

        Public Property EnabledELtax As Boolean
            Get
                Return btnELtax.Enabled
            End Get
            Set(ByVal value As Boolean)
                btnELtax.Enabled = value
            End Set
        End Property

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim width As Integer = Math.Max(1, (Me.ClientSize.Width - 24) \ 2)
            btnEtax.SetBounds(8, 8, width, Math.Max(1, Me.ClientSize.Height - 16))
            btnELtax.SetBounds(16 + width, 8, width, Math.Max(1, Me.ClientSize.Height - 16))
        End Sub

        Private Sub Button_Click(ByVal sender As Object, ByVal e As EventArgs)
            UIUtil.ShowInfomationMessage("電子申告プログラムはこの環境に含まれていません。")
        End Sub

    End Class

End Namespace
