<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutBox1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.productLbl = New System.Windows.Forms.Label()
        Me.versionLbl = New System.Windows.Forms.Label()
        Me.okBtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'productLbl
        '
        Me.productLbl.AutoSize = True
        Me.productLbl.Location = New System.Drawing.Point(12, 15)
        Me.productLbl.Name = "productLbl"
        Me.productLbl.Size = New System.Drawing.Size(75, 13)
        Me.productLbl.TabIndex = 0
        Me.productLbl.Text = "Product Name"
        '
        'versionLbl
        '
        Me.versionLbl.AutoSize = True
        Me.versionLbl.Location = New System.Drawing.Point(12, 40)
        Me.versionLbl.Name = "versionLbl"
        Me.versionLbl.Size = New System.Drawing.Size(42, 13)
        Me.versionLbl.TabIndex = 1
        Me.versionLbl.Text = "Version"
        '
        'okBtn
        '
        Me.okBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.okBtn.Location = New System.Drawing.Point(177, 70)
        Me.okBtn.Name = "okBtn"
        Me.okBtn.Size = New System.Drawing.Size(75, 23)
        Me.okBtn.TabIndex = 2
        Me.okBtn.Text = "&OK"
        '
        'AboutBox1
        '
        Me.AcceptButton = Me.okBtn
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.okBtn
        Me.ClientSize = New System.Drawing.Size(264, 105)
        Me.Controls.Add(Me.productLbl)
        Me.Controls.Add(Me.versionLbl)
        Me.Controls.Add(Me.okBtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutBox1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "AboutBox1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents productLbl As System.Windows.Forms.Label
    Friend WithEvents versionLbl As System.Windows.Forms.Label
    Friend WithEvents okBtn As System.Windows.Forms.Button
End Class
