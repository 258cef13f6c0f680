' Partial class extending frmHtsTreePageBase, stamped with class version 10.0.0, holding a
' components container.
<Framework.Library.Attribute.ClassVersion("10.0.0")>
Partial Public Class frmHtsC06x04x03
    Inherits frmHtsTreePageBase

    Private components As System.ComponentModel.IContainer

End Class
