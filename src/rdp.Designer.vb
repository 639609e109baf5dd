<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rdp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rdp))
        Me.rdbtnfull = New System.Windows.Forms.RadioButton
        Me.rbtn1024 = New System.Windows.Forms.RadioButton
        Me.rbtn800 = New System.Windows.Forms.RadioButton
        Me.btnok = New System.Windows.Forms.Button
        Me.txtip = New System.Windows.Forms.TextBox
        Me.lbnip = New System.Windows.Forms.Label
        Me.lbnerror = New System.Windows.Forms.Label
        Me.lbnping = New System.Windows.Forms.Label
        Me.btnexit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'rdbtnfull
        '
        Me.rdbtnfull.AutoSize = True
        Me.rdbtnfull.Checked = True
        Me.rdbtnfull.ForeColor = System.Drawing.Color.Black
        Me.rdbtnfull.Location = New System.Drawing.Point(38, 128)
        Me.rdbtnfull.Name = "rdbtnfull"
        Me.rdbtnfull.Size = New System.Drawing.Size(71, 17)
        Me.rdbtnfull.TabIndex = 2
        Me.rdbtnfull.TabStop = True
        Me.rdbtnfull.Text = "Full Mode"
        Me.rdbtnfull.UseVisualStyleBackColor = True
        '
        'rbtn1024
        '
        Me.rbtn1024.AutoSize = True
        Me.rbtn1024.ForeColor = System.Drawing.Color.Black
        Me.rbtn1024.Location = New System.Drawing.Point(38, 155)
        Me.rbtn1024.Name = "rbtn1024"
        Me.rbtn1024.Size = New System.Drawing.Size(81, 17)
        Me.rbtn1024.TabIndex = 3
        Me.rbtn1024.Text = "1024 x 768 "
        Me.rbtn1024.UseVisualStyleBackColor = True
        '
        'rbtn800
        '
        Me.rbtn800.AutoSize = True
        Me.rbtn800.ForeColor = System.Drawing.Color.Black
        Me.rbtn800.Location = New System.Drawing.Point(37, 183)
        Me.rbtn800.Name = "rbtn800"
        Me.rbtn800.Size = New System.Drawing.Size(72, 17)
        Me.rbtn800.TabIndex = 4
        Me.rbtn800.Text = "800 x 600"
        Me.rbtn800.UseVisualStyleBackColor = True
        '
        'btnok
        '
        Me.btnok.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnok.ForeColor = System.Drawing.Color.Black
        Me.btnok.Location = New System.Drawing.Point(213, 128)
        Me.btnok.Name = "btnok"
        Me.btnok.Size = New System.Drawing.Size(75, 35)
        Me.btnok.TabIndex = 1
        Me.btnok.Text = "&OK"
        Me.btnok.UseVisualStyleBackColor = True
        '
        'txtip
        '
        Me.txtip.Location = New System.Drawing.Point(38, 69)
        Me.txtip.Name = "txtip"
        Me.txtip.Size = New System.Drawing.Size(123, 20)
        Me.txtip.TabIndex = 0
        '
        'lbnip
        '
        Me.lbnip.AutoSize = True
        Me.lbnip.ForeColor = System.Drawing.Color.Black
        Me.lbnip.Location = New System.Drawing.Point(35, 39)
        Me.lbnip.Name = "lbnip"
        Me.lbnip.Size = New System.Drawing.Size(60, 13)
        Me.lbnip.TabIndex = 5
        Me.lbnip.Text = "IP address:"
        '
        'lbnerror
        '
        Me.lbnerror.AutoSize = True
        Me.lbnerror.ForeColor = System.Drawing.Color.Red
        Me.lbnerror.Location = New System.Drawing.Point(35, 102)
        Me.lbnerror.Name = "lbnerror"
        Me.lbnerror.Size = New System.Drawing.Size(0, 13)
        Me.lbnerror.TabIndex = 6
        '
        'lbnping
        '
        Me.lbnping.AutoSize = True
        Me.lbnping.ForeColor = System.Drawing.Color.Lime
        Me.lbnping.Location = New System.Drawing.Point(88, 201)
        Me.lbnping.Name = "lbnping"
        Me.lbnping.Size = New System.Drawing.Size(0, 13)
        Me.lbnping.TabIndex = 7
        '
        'btnexit
        '
        Me.btnexit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnexit.ForeColor = System.Drawing.Color.Black
        Me.btnexit.Location = New System.Drawing.Point(216, 169)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(72, 39)
        Me.btnexit.TabIndex = 2
        Me.btnexit.Text = "E&xit"
        Me.btnexit.UseVisualStyleBackColor = True
        '
        'rdp
        '
        Me.AcceptButton = Me.btnok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(311, 221)
        Me.Controls.Add(Me.btnexit)
        Me.Controls.Add(Me.lbnping)
        Me.Controls.Add(Me.lbnerror)
        Me.Controls.Add(Me.lbnip)
        Me.Controls.Add(Me.txtip)
        Me.Controls.Add(Me.btnok)
        Me.Controls.Add(Me.rbtn800)
        Me.Controls.Add(Me.rbtn1024)
        Me.Controls.Add(Me.rdbtnfull)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rdp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Remote Desktop"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rdbtnfull As System.Windows.Forms.RadioButton
    Friend WithEvents rbtn1024 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtn800 As System.Windows.Forms.RadioButton
    Friend WithEvents btnok As System.Windows.Forms.Button
    Friend WithEvents txtip As System.Windows.Forms.TextBox
    Friend WithEvents lbnip As System.Windows.Forms.Label
    Friend WithEvents lbnerror As System.Windows.Forms.Label
    Friend WithEvents lbnping As System.Windows.Forms.Label
    Friend WithEvents btnexit As System.Windows.Forms.Button
End Class
