' A stand-in for DevExpress WinForms, which can't be had here: the grid view's row click
' arguments, which the project only declares.
Namespace DevExpress.XtraGrid.Views.Grid

    Public Class RowClickEventArgs
        Inherits System.EventArgs
    End Class

End Namespace
