Partial Class xucGroupAdd26
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private components As System.ComponentModel.IContainer = Nothing

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblGroup_ID = New System.Windows.Forms.Label
        Me.txtGroup_ID = New System.Windows.Forms.TextBox
        Me.lblGroup_Name = New System.Windows.Forms.Label
        Me.txtGroup_Name = New System.Windows.Forms.TextBox
        Me.lblGroup_NameEn = New System.Windows.Forms.Label
        Me.txtGroup_NameEn = New System.Windows.Forms.TextBox
        Me.lblDescription = New System.Windows.Forms.Label
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.chkActive = New System.Windows.Forms.CheckBox
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(12, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(500, 24)
        '
        'lblGroup_ID
        '
        Me.lblGroup_ID.Location = New System.Drawing.Point(12, 52)
        Me.lblGroup_ID.Name = "lblGroup_ID"
        Me.lblGroup_ID.Size = New System.Drawing.Size(110, 20)
        Me.lblGroup_ID.Text = "Group ID"
        '
        'txtGroup_ID
        '
        Me.txtGroup_ID.Location = New System.Drawing.Point(130, 50)
        Me.txtGroup_ID.MaxLength = 20
        Me.txtGroup_ID.Name = "txtGroup_ID"
        Me.txtGroup_ID.Size = New System.Drawing.Size(200, 20)
        Me.txtGroup_ID.TabIndex = 0
        '
        'lblGroup_Name
        '
        Me.lblGroup_Name.Location = New System.Drawing.Point(12, 80)
        Me.lblGroup_Name.Name = "lblGroup_Name"
        Me.lblGroup_Name.Size = New System.Drawing.Size(110, 20)
        Me.lblGroup_Name.Text = "Group Name"
        '
        'txtGroup_Name
        '
        Me.txtGroup_Name.Location = New System.Drawing.Point(130, 78)
        Me.txtGroup_Name.MaxLength = 100
        Me.txtGroup_Name.Name = "txtGroup_Name"
        Me.txtGroup_Name.Size = New System.Drawing.Size(400, 20)
        Me.txtGroup_Name.TabIndex = 1
        '
        'lblGroup_NameEn
        '
        Me.lblGroup_NameEn.Location = New System.Drawing.Point(12, 108)
        Me.lblGroup_NameEn.Name = "lblGroup_NameEn"
        Me.lblGroup_NameEn.Size = New System.Drawing.Size(110, 20)
        Me.lblGroup_NameEn.Text = "Group Name (EN)"
        '
        'txtGroup_NameEn
        '
        Me.txtGroup_NameEn.Location = New System.Drawing.Point(130, 106)
        Me.txtGroup_NameEn.MaxLength = 100
        Me.txtGroup_NameEn.Name = "txtGroup_NameEn"
        Me.txtGroup_NameEn.Size = New System.Drawing.Size(400, 20)
        Me.txtGroup_NameEn.TabIndex = 2
        '
        'lblDescription
        '
        Me.lblDescription.Location = New System.Drawing.Point(12, 136)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(110, 20)
        Me.lblDescription.Text = "Description"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(130, 134)
        Me.txtDescription.MaxLength = 255
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(400, 60)
        Me.txtDescription.TabIndex = 3
        '
        'chkActive
        '
        Me.chkActive.Location = New System.Drawing.Point(130, 202)
        Me.chkActive.Name = "chkActive"
        Me.chkActive.Size = New System.Drawing.Size(200, 20)
        Me.chkActive.TabIndex = 4
        Me.chkActive.Text = "Active"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(130, 236)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(90, 26)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "Save"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(230, 236)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 26)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        '
        'xucGroupAdd26
        '
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblGroup_ID)
        Me.Controls.Add(Me.txtGroup_ID)
        Me.Controls.Add(Me.lblGroup_Name)
        Me.Controls.Add(Me.txtGroup_Name)
        Me.Controls.Add(Me.lblGroup_NameEn)
        Me.Controls.Add(Me.txtGroup_NameEn)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.chkActive)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.Name = "xucGroupAdd26"
        Me.Size = New System.Drawing.Size(560, 280)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblGroup_ID As System.Windows.Forms.Label
    Friend WithEvents txtGroup_ID As System.Windows.Forms.TextBox
    Friend WithEvents lblGroup_Name As System.Windows.Forms.Label
    Friend WithEvents txtGroup_Name As System.Windows.Forms.TextBox
    Friend WithEvents lblGroup_NameEn As System.Windows.Forms.Label
    Friend WithEvents txtGroup_NameEn As System.Windows.Forms.TextBox
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents chkActive As System.Windows.Forms.CheckBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
