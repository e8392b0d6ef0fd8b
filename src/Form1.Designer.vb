<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.TextBoxSelSignature = New System.Windows.Forms.TextBox()
        Me.ButtonSelSignature = New System.Windows.Forms.Button()
        Me.ButtonRegister = New System.Windows.Forms.Button()
        Me.TextBoxDocument = New System.Windows.Forms.TextBox()
        Me.ButtonBrowse = New System.Windows.Forms.Button()
        Me.ButtonSign = New System.Windows.Forms.Button()
        Me.ButtonSignatures = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'TextBoxSelSignature
        '
        Me.TextBoxSelSignature.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxSelSignature.Location = New System.Drawing.Point(12, 14)
        Me.TextBoxSelSignature.Name = "TextBoxSelSignature"
        Me.TextBoxSelSignature.ReadOnly = True
        Me.TextBoxSelSignature.Size = New System.Drawing.Size(299, 20)
        Me.TextBoxSelSignature.TabIndex = 0
        Me.TextBoxSelSignature.Text = "Signature Not Selected."
        '
        'ButtonSelSignature
        '
        Me.ButtonSelSignature.Location = New System.Drawing.Point(317, 12)
        Me.ButtonSelSignature.Name = "ButtonSelSignature"
        Me.ButtonSelSignature.Size = New System.Drawing.Size(113, 23)
        Me.ButtonSelSignature.TabIndex = 1
        Me.ButtonSelSignature.Text = "Select Signature..."
        '
        'ButtonRegister
        '
        Me.ButtonRegister.Location = New System.Drawing.Point(317, 70)
        Me.ButtonRegister.Name = "ButtonRegister"
        Me.ButtonRegister.Size = New System.Drawing.Size(113, 23)
        Me.ButtonRegister.TabIndex = 6
        Me.ButtonRegister.Text = "Register..."
        '
        'TextBoxDocument
        '
        Me.TextBoxDocument.Location = New System.Drawing.Point(12, 43)
        Me.TextBoxDocument.Name = "TextBoxDocument"
        Me.TextBoxDocument.Size = New System.Drawing.Size(299, 20)
        Me.TextBoxDocument.TabIndex = 2
        '
        'ButtonBrowse
        '
        Me.ButtonBrowse.Location = New System.Drawing.Point(317, 41)
        Me.ButtonBrowse.Name = "ButtonBrowse"
        Me.ButtonBrowse.Size = New System.Drawing.Size(113, 23)
        Me.ButtonBrowse.TabIndex = 3
        Me.ButtonBrowse.Text = "Browse..."
        '
        'ButtonSign
        '
        Me.ButtonSign.Location = New System.Drawing.Point(12, 70)
        Me.ButtonSign.Name = "ButtonSign"
        Me.ButtonSign.Size = New System.Drawing.Size(113, 23)
        Me.ButtonSign.TabIndex = 4
        Me.ButtonSign.Text = "Sign"
        '
        'ButtonSignatures
        '
        Me.ButtonSignatures.Location = New System.Drawing.Point(131, 70)
        Me.ButtonSignatures.Name = "ButtonSignatures"
        Me.ButtonSignatures.Size = New System.Drawing.Size(113, 23)
        Me.ButtonSignatures.TabIndex = 5
        Me.ButtonSignatures.Text = "Signatures..."
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "PDF Document (*.pdf) | *.pdf"
        Me.OpenFileDialog1.RestoreDirectory = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(442, 105)
        Me.Controls.Add(Me.TextBoxSelSignature)
        Me.Controls.Add(Me.ButtonSelSignature)
        Me.Controls.Add(Me.TextBoxDocument)
        Me.Controls.Add(Me.ButtonBrowse)
        Me.Controls.Add(Me.ButtonSign)
        Me.Controls.Add(Me.ButtonSignatures)
        Me.Controls.Add(Me.ButtonRegister)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "BelmeTro"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxSelSignature As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSelSignature As System.Windows.Forms.Button
    Friend WithEvents ButtonRegister As System.Windows.Forms.Button
    Friend WithEvents TextBoxDocument As System.Windows.Forms.TextBox
    Friend WithEvents ButtonBrowse As System.Windows.Forms.Button
    Friend WithEvents ButtonSign As System.Windows.Forms.Button
    Friend WithEvents ButtonSignatures As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

End Class
