Partial Public Class frmColor
    Inherits System.Windows.Forms.Form

#Region " Windows-Forms-Designer-Code "

#End Region

End Class
