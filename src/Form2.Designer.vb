<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.noiseChk = New System.Windows.Forms.CheckBox()
        Me.balloonChk = New System.Windows.Forms.CheckBox()
        Me.startLbl = New System.Windows.Forms.Label()
        Me.startTxt = New System.Windows.Forms.TextBox()
        Me.favLbl = New System.Windows.Forms.Label()
        Me.fav1Txt = New System.Windows.Forms.TextBox()
        Me.fav2Txt = New System.Windows.Forms.TextBox()
        Me.fav3Txt = New System.Windows.Forms.TextBox()
        Me.fav4Txt = New System.Windows.Forms.TextBox()
        Me.fav5Txt = New System.Windows.Forms.TextBox()
        Me.saveBtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'noiseChk
        '
        Me.noiseChk.AutoSize = True
        Me.noiseChk.Location = New System.Drawing.Point(12, 12)
        Me.noiseChk.Name = "noiseChk"
        Me.noiseChk.Size = New System.Drawing.Size(180, 17)
        Me.noiseChk.TabIndex = 0
        Me.noiseChk.Text = "Play a sound on a new alert"
        Me.noiseChk.UseVisualStyleBackColor = True
        '
        'balloonChk
        '
        Me.balloonChk.AutoSize = True
        Me.balloonChk.Location = New System.Drawing.Point(12, 35)
        Me.balloonChk.Name = "balloonChk"
        Me.balloonChk.Size = New System.Drawing.Size(180, 17)
        Me.balloonChk.TabIndex = 1
        Me.balloonChk.Text = "Show a balloon on a new alert"
        Me.balloonChk.UseVisualStyleBackColor = True
        '
        'startLbl
        '
        Me.startLbl.AutoSize = True
        Me.startLbl.Location = New System.Drawing.Point(12, 64)
        Me.startLbl.Name = "startLbl"
        Me.startLbl.Size = New System.Drawing.Size(80, 13)
        Me.startLbl.TabIndex = 2
        Me.startLbl.Text = "Start Zip Code"
        '
        'startTxt
        '
        Me.startTxt.Location = New System.Drawing.Point(110, 61)
        Me.startTxt.Name = "startTxt"
        Me.startTxt.Size = New System.Drawing.Size(100, 20)
        Me.startTxt.TabIndex = 3
        '
        'favLbl
        '
        Me.favLbl.AutoSize = True
        Me.favLbl.Location = New System.Drawing.Point(12, 90)
        Me.favLbl.Name = "favLbl"
        Me.favLbl.Size = New System.Drawing.Size(80, 13)
        Me.favLbl.TabIndex = 4
        Me.favLbl.Text = "Favorites"
        '
        'fav1Txt
        '
        Me.fav1Txt.Location = New System.Drawing.Point(110, 87)
        Me.fav1Txt.Name = "fav1Txt"
        Me.fav1Txt.Size = New System.Drawing.Size(100, 20)
        Me.fav1Txt.TabIndex = 5
        '
        'fav2Txt
        '
        Me.fav2Txt.Location = New System.Drawing.Point(110, 113)
        Me.fav2Txt.Name = "fav2Txt"
        Me.fav2Txt.Size = New System.Drawing.Size(100, 20)
        Me.fav2Txt.TabIndex = 6
        '
        'fav3Txt
        '
        Me.fav3Txt.Location = New System.Drawing.Point(110, 139)
        Me.fav3Txt.Name = "fav3Txt"
        Me.fav3Txt.Size = New System.Drawing.Size(100, 20)
        Me.fav3Txt.TabIndex = 7
        '
        'fav4Txt
        '
        Me.fav4Txt.Location = New System.Drawing.Point(110, 165)
        Me.fav4Txt.Name = "fav4Txt"
        Me.fav4Txt.Size = New System.Drawing.Size(100, 20)
        Me.fav4Txt.TabIndex = 8
        '
        'fav5Txt
        '
        Me.fav5Txt.Location = New System.Drawing.Point(110, 191)
        Me.fav5Txt.Name = "fav5Txt"
        Me.fav5Txt.Size = New System.Drawing.Size(100, 20)
        Me.fav5Txt.TabIndex = 9
        '
        'saveBtn
        '
        Me.saveBtn.Location = New System.Drawing.Point(135, 222)
        Me.saveBtn.Name = "saveBtn"
        Me.saveBtn.Size = New System.Drawing.Size(75, 23)
        Me.saveBtn.TabIndex = 10
        Me.saveBtn.Text = "Save"
        Me.saveBtn.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(230, 257)
        Me.Controls.Add(Me.noiseChk)
        Me.Controls.Add(Me.balloonChk)
        Me.Controls.Add(Me.startLbl)
        Me.Controls.Add(Me.startTxt)
        Me.Controls.Add(Me.favLbl)
        Me.Controls.Add(Me.fav1Txt)
        Me.Controls.Add(Me.fav2Txt)
        Me.Controls.Add(Me.fav3Txt)
        Me.Controls.Add(Me.fav4Txt)
        Me.Controls.Add(Me.fav5Txt)
        Me.Controls.Add(Me.saveBtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Form2"
        Me.Text = "Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents noiseChk As System.Windows.Forms.CheckBox
    Friend WithEvents balloonChk As System.Windows.Forms.CheckBox
    Friend WithEvents startLbl As System.Windows.Forms.Label
    Friend WithEvents startTxt As System.Windows.Forms.TextBox
    Friend WithEvents favLbl As System.Windows.Forms.Label
    Friend WithEvents fav1Txt As System.Windows.Forms.TextBox
    Friend WithEvents fav2Txt As System.Windows.Forms.TextBox
    Friend WithEvents fav3Txt As System.Windows.Forms.TextBox
    Friend WithEvents fav4Txt As System.Windows.Forms.TextBox
    Friend WithEvents fav5Txt As System.Windows.Forms.TextBox
    Friend WithEvents saveBtn As System.Windows.Forms.Button
End Class
