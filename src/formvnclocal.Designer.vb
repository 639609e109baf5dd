<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formvnclocal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formvnclocal))
        Me.btnvnclocal = New System.Windows.Forms.Button()
        Me.lbnipvnclocal = New System.Windows.Forms.Label()
        Me.lbnerrorlocal = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnfull = New System.Windows.Forms.RadioButton()
        Me.btnview = New System.Windows.Forms.RadioButton()
        Me.comboip = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'btnvnclocal
        '
        Me.btnvnclocal.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnvnclocal.ForeColor = System.Drawing.Color.Black
        Me.btnvnclocal.Location = New System.Drawing.Point(169, 62)
        Me.btnvnclocal.Name = "btnvnclocal"
        Me.btnvnclocal.Size = New System.Drawing.Size(60, 30)
        Me.btnvnclocal.TabIndex = 2
        Me.btnvnclocal.Text = "&OK"
        Me.btnvnclocal.UseVisualStyleBackColor = True
        '
        'lbnipvnclocal
        '
        Me.lbnipvnclocal.AutoSize = True
        Me.lbnipvnclocal.ForeColor = System.Drawing.Color.Black
        Me.lbnipvnclocal.Location = New System.Drawing.Point(28, 39)
        Me.lbnipvnclocal.Name = "lbnipvnclocal"
        Me.lbnipvnclocal.Size = New System.Drawing.Size(105, 13)
        Me.lbnipvnclocal.TabIndex = 9
        Me.lbnipvnclocal.Text = "IP Address to Admin:"
        '
        'lbnerrorlocal
        '
        Me.lbnerrorlocal.AutoSize = True
        Me.lbnerrorlocal.ForeColor = System.Drawing.Color.Crimson
        Me.lbnerrorlocal.Location = New System.Drawing.Point(31, 112)
        Me.lbnerrorlocal.Name = "lbnerrorlocal"
        Me.lbnerrorlocal.Size = New System.Drawing.Size(0, 13)
        Me.lbnerrorlocal.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 15)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "connect using the local user: uvnc"
        '
        'btnfull
        '
        Me.btnfull.AutoSize = True
        Me.btnfull.Location = New System.Drawing.Point(31, 128)
        Me.btnfull.Name = "btnfull"
        Me.btnfull.Size = New System.Drawing.Size(76, 17)
        Me.btnfull.TabIndex = 3
        Me.btnfull.TabStop = True
        Me.btnfull.Text = "Full control"
        Me.btnfull.UseVisualStyleBackColor = True
        '
        'btnview
        '
        Me.btnview.AutoSize = True
        Me.btnview.Location = New System.Drawing.Point(122, 128)
        Me.btnview.Name = "btnview"
        Me.btnview.Size = New System.Drawing.Size(69, 17)
        Me.btnview.TabIndex = 4
        Me.btnview.TabStop = True
        Me.btnview.Text = "view only"
        Me.btnview.UseVisualStyleBackColor = True
        '
        'comboip
        '
        Me.comboip.FormattingEnabled = True
        Me.comboip.Location = New System.Drawing.Point(31, 68)
        Me.comboip.Name = "comboip"
        Me.comboip.Size = New System.Drawing.Size(121, 21)
        Me.comboip.TabIndex = 0
        '
        'formvnclocal
        '
        Me.AcceptButton = Me.btnvnclocal
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(241, 161)
        Me.Controls.Add(Me.comboip)
        Me.Controls.Add(Me.btnview)
        Me.Controls.Add(Me.btnfull)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbnerrorlocal)
        Me.Controls.Add(Me.btnvnclocal)
        Me.Controls.Add(Me.lbnipvnclocal)
        Me.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formvnclocal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VNC Local User"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnvnclocal As System.Windows.Forms.Button
    Friend WithEvents lbnipvnclocal As System.Windows.Forms.Label
    Friend WithEvents lbnerrorlocal As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnfull As System.Windows.Forms.RadioButton
    Friend WithEvents btnview As System.Windows.Forms.RadioButton
    Friend WithEvents comboip As System.Windows.Forms.ComboBox
End Class
