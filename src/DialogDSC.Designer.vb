<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogDSC
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.pCert = New System.Windows.Forms.GroupBox
        Me.DGCertList = New System.Windows.Forms.DataGridView
        Me.IssuedTo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IssuedBy = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Expiration = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.rbUseSystemCert = New System.Windows.Forms.RadioButton
        Me.rbUseCertFile = New System.Windows.Forms.RadioButton
        Me.btnBrowseCert = New System.Windows.Forms.Button
        Me.tbCertPassword = New System.Windows.Forms.TextBox
        Me.tbCert = New System.Windows.Forms.TextBox
        Me.lCertPassword = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.TableLayoutPanel1.SuspendLayout()
        Me.pCert.SuspendLayout()
        CType(Me.DGCertList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(336, 280)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'pCert
        '
        Me.pCert.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pCert.Controls.Add(Me.DGCertList)
        Me.pCert.Controls.Add(Me.rbUseSystemCert)
        Me.pCert.Controls.Add(Me.rbUseCertFile)
        Me.pCert.Controls.Add(Me.btnBrowseCert)
        Me.pCert.Controls.Add(Me.tbCertPassword)
        Me.pCert.Controls.Add(Me.tbCert)
        Me.pCert.Controls.Add(Me.lCertPassword)
        Me.pCert.Location = New System.Drawing.Point(12, 12)
        Me.pCert.Name = "pCert"
        Me.pCert.Size = New System.Drawing.Size(470, 262)
        Me.pCert.TabIndex = 0
        Me.pCert.TabStop = False
        Me.pCert.Text = "Select Digital Certificate and Signing options"
        '
        'DGCertList
        '
        Me.DGCertList.AllowUserToAddRows = False
        Me.DGCertList.AllowUserToDeleteRows = False
        Me.DGCertList.AllowUserToResizeRows = False
        Me.DGCertList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGCertList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IssuedTo, Me.IssuedBy, Me.Expiration})
        Me.DGCertList.Location = New System.Drawing.Point(32, 133)
        Me.DGCertList.MultiSelect = False
        Me.DGCertList.Name = "DGCertList"
        Me.DGCertList.ReadOnly = True
        Me.DGCertList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGCertList.ShowEditingIcon = False
        Me.DGCertList.Size = New System.Drawing.Size(418, 118)
        Me.DGCertList.TabIndex = 6
        '
        'IssuedTo
        '
        Me.IssuedTo.HeaderText = "IssuedTo"
        Me.IssuedTo.Name = "IssuedTo"
        Me.IssuedTo.ReadOnly = True
        Me.IssuedTo.Width = 150
        '
        'IssuedBy
        '
        Me.IssuedBy.HeaderText = "Issued By"
        Me.IssuedBy.Name = "IssuedBy"
        Me.IssuedBy.ReadOnly = True
        Me.IssuedBy.Width = 125
        '
        'Expiration
        '
        Me.Expiration.HeaderText = "Expiration"
        Me.Expiration.Name = "Expiration"
        Me.Expiration.ReadOnly = True
        '
        'rbUseSystemCert
        '
        Me.rbUseSystemCert.Checked = True
        Me.rbUseSystemCert.Location = New System.Drawing.Point(16, 100)
        Me.rbUseSystemCert.Name = "rbUseSystemCert"
        Me.rbUseSystemCert.Size = New System.Drawing.Size(336, 24)
        Me.rbUseSystemCert.TabIndex = 5
        Me.rbUseSystemCert.TabStop = True
        Me.rbUseSystemCert.Text = "Use certificate from system certificate store:"
        '
        'rbUseCertFile
        '
        Me.rbUseCertFile.Location = New System.Drawing.Point(16, 15)
        Me.rbUseCertFile.Name = "rbUseCertFile"
        Me.rbUseCertFile.Size = New System.Drawing.Size(322, 24)
        Me.rbUseCertFile.TabIndex = 0
        Me.rbUseCertFile.Text = "Use certificate from file: (.pfx file)"
        '
        'btnBrowseCert
        '
        Me.btnBrowseCert.Enabled = False
        Me.btnBrowseCert.Location = New System.Drawing.Point(355, 38)
        Me.btnBrowseCert.Name = "btnBrowseCert"
        Me.btnBrowseCert.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowseCert.TabIndex = 2
        Me.btnBrowseCert.Text = "Browse..."
        '
        'tbCertPassword
        '
        Me.tbCertPassword.Enabled = False
        Me.tbCertPassword.Location = New System.Drawing.Point(174, 66)
        Me.tbCertPassword.Name = "tbCertPassword"
        Me.tbCertPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.tbCertPassword.Size = New System.Drawing.Size(157, 20)
        Me.tbCertPassword.TabIndex = 4
        '
        'tbCert
        '
        Me.tbCert.Enabled = False
        Me.tbCert.Location = New System.Drawing.Point(32, 40)
        Me.tbCert.Name = "tbCert"
        Me.tbCert.Size = New System.Drawing.Size(299, 20)
        Me.tbCert.TabIndex = 1
        '
        'lCertPassword
        '
        Me.lCertPassword.Location = New System.Drawing.Point(29, 66)
        Me.lCertPassword.Name = "lCertPassword"
        Me.lCertPassword.Size = New System.Drawing.Size(160, 16)
        Me.lCertPassword.TabIndex = 3
        Me.lCertPassword.Text = "Certificate password:"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Personal Information Exchange (*.pfx) | *.pfx"
        Me.OpenFileDialog1.RestoreDirectory = True
        '
        'DialogDSC
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(502, 310)
        Me.Controls.Add(Me.pCert)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogDSC"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select Signature"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.pCert.ResumeLayout(False)
        Me.pCert.PerformLayout()
        CType(Me.DGCertList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents pCert As System.Windows.Forms.GroupBox
    Friend WithEvents rbUseSystemCert As System.Windows.Forms.RadioButton
    Friend WithEvents rbUseCertFile As System.Windows.Forms.RadioButton
    Friend WithEvents tbCertPassword As System.Windows.Forms.TextBox
    Friend WithEvents tbCert As System.Windows.Forms.TextBox
    Friend WithEvents lCertPassword As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DGCertList As System.Windows.Forms.DataGridView
    Friend WithEvents IssuedTo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IssuedBy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Expiration As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnBrowseCert As System.Windows.Forms.Button

End Class
