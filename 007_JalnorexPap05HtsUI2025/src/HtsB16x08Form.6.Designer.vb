Partial Class HtsB16x08Form
	Inherits frmHtsTreePageBase
#Region "Windows フォーム デザイナーで生成されたコード "

#End Region

End Class
