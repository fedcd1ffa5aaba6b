Imports Perfect.ERP
Imports Perfect.Common
Imports DevExpress.XtraEditors

Partial Class xfmGroupAdd
    Inherits DevExpress.XtraEditors.XtraForm

    Private components As System.ComponentModel.IContainer = Nothing

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xfmGroupAdd))
        Me.ucAdd = New xucGroupAdd26
        Me.SuspendLayout()
        '
        'ucAdd
        '
        Me.ucAdd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucAdd.IsClose = Perfect.Common.CloseOrNew.None
        Me.ucAdd.Location = New System.Drawing.Point(0, 0)
        Me.ucAdd.Name = "ucAdd"
        Me.ucAdd.Size = New System.Drawing.Size(759, 652)
        Me.ucAdd.Status = Perfect.Common.Actions.Add
        Me.ucAdd.TabIndex = 0
        Me.ucAdd.Title = ""
        '
        'xfmGroupAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6, 13)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(759, 652)
        Me.Controls.Add(Me.ucAdd)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "xfmGroupAdd"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vai Trò"
        Me.ResumeLayout(False)

    End Sub
    Private ucAdd As xucGroupAdd26
End Class
