<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsB06x07
    Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナで生成されたコード "

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Friend WithEvents field in this list has no initializer, so it holds Nothing until a
    ''' control is assigned to it. Because of WithEvents, any method whose Handles clause names the
    ''' field is attached to whatever control the field holds, and it moves to the new control when
    ''' the field is reassigned.
    ''' </summary>
    Friend WithEvents lblSangyoKyosoSpecialKojoHantei1No As Framework.UI.JalnorexLabel
    Friend WithEvents lblSangyoKyosoSpecialKojoHantei14 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSangyoKyosoSpecialKojoHantei11 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeizokuKoyoTekiyoYoken24 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The six JalnorexLine fields are a different control type from the labels around them.
    ''' Changing the declared type of any field here changes which members and events the code that
    ''' uses it can reach.
    ''' </summary>
    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
    Friend WithEvents lblKeizokuKoyoTekiyoYokenTitle2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeizokuKoyoTekiyoYokenTitle1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSangyoKyosoSpecialKojoHantei12 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSangyoKyosoSpecialKojoHantei13 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteizeigakuKojoKiteiTekiyoHantei3 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine29 As Framework.UI.JalnorexLine
    Friend WithEvents lblKokunaisetsubiTekiyoYokenTitle2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKokunaisetsubiTekiyoYokenTitle1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine52 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' This is one of three JalnorexTextEditor fields in the region, together with
    ''' txtSangyoKyosoSpecialKojoHantei2 and txtTokuteizeigakuKojoKiteiTekiyoHantei. Every other
    ''' field is a label or a line.
    ''' </summary>
    Friend WithEvents txtKokunaisetsubiTekiyoYoken As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblTokuteizeigakuKojoKiteiTekiyoHantei2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteizeigakuKojoKiteiTekiyoHantei1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKokunaisetsubiTekiyoYoken As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteizeigakuKojoKiteiTekiyoHantei As Framework.UI.JalnorexLabel
    Friend WithEvents lblKokunaisetsubiTekiyoYokenNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteizeigakuKojoKiteiTekiyoHanteiNo As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine55 As Framework.UI.JalnorexLine
    Friend WithEvents lblTokuteizeigakuKojoKiteiTekiyoHantei4 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine56 As Framework.UI.JalnorexLine
    Friend WithEvents lblKokunaisetsubiTekiyoYoken4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKokunaisetsubiTekiyoYoken3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKokunaisetsubiTekiyoYoken2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSangyoKyosoSpecialKojoHantei22 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSangyoKyosoSpecialKojoHantei21 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine59 As Framework.UI.JalnorexLine
    Friend WithEvents lblSangyoKyosoSpecialKojoHantei26 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSangyoKyosoSpecialKojoHantei25 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSangyoKyosoSpecialKojoHantei24 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Friend access means any code in the same assembly can read this field or replace the editor
    ''' it holds, not only this form.
    ''' </summary>
    Friend WithEvents txtSangyoKyosoSpecialKojoHantei2 As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblSangyoKyosoSpecialKojoHantei2No As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' A Handles clause or reference that uses a field's current name stops compiling if the field
    ''' is renamed here, so rename a field and its references together.
    ''' </summary>
    Friend WithEvents lblSangyoKyosoSpecialKojoHantei23 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This is the last control field in the region. A control added in the designer gets a new
    ''' Friend WithEvents field here, named as the designer sets it.
    ''' </summary>
    Friend WithEvents txtTokuteizeigakuKojoKiteiTekiyoHantei As Framework.UI.JalnorexTextEditor

#End Region

End Class
