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
        Me.ButtonRegister.TabIndex = 2
        Me.ButtonRegister.Text = "Register..."
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(442, 105)
        Me.Controls.Add(Me.TextBoxSelSignature)
        Me.Controls.Add(Me.ButtonSelSignature)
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

End Class
