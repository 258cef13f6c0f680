Partial Class frmHtsB16x08
	Inherits frmHtsTreePageBase
#Region "Windows フォーム デザイナーで生成されたコード "

#End Region

End Class
