' A stand-in for DevExpress WinForms, which can't be had here: the XtraEditors base classes
' the project derives from, as plain WinForms classes.
Namespace DevExpress.XtraEditors

    Public Class XtraForm
        Inherits System.Windows.Forms.Form
    End Class

    Public Class XtraUserControl
        Inherits System.Windows.Forms.UserControl
    End Class

End Namespace
