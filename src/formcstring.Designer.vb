<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formcstring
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formcstring))
        Me.btncstring = New System.Windows.Forms.Button()
        Me.lbnipcstring = New System.Windows.Forms.Label()
        Me.lbn2 = New System.Windows.Forms.Label()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.textipcstring = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'btncstring
        '
        Me.btncstring.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btncstring.Location = New System.Drawing.Point(209, 21)
        Me.btncstring.Name = "btncstring"
        Me.btncstring.Size = New System.Drawing.Size(50, 30)
        Me.btncstring.TabIndex = 1
        Me.btncstring.Text = "&OK"
        Me.btncstring.UseVisualStyleBackColor = True
        '
        'lbnipcstring
        '
        Me.lbnipcstring.AutoSize = True
        Me.lbnipcstring.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbnipcstring.ForeColor = System.Drawing.Color.Black
        Me.lbnipcstring.Location = New System.Drawing.Point(17, 21)
        Me.lbnipcstring.Name = "lbnipcstring"
        Me.lbnipcstring.Size = New System.Drawing.Size(105, 13)
        Me.lbnipcstring.TabIndex = 3
        Me.lbnipcstring.Text = "IP Address to Admin:"
        '
        'lbn2
        '
        Me.lbn2.AutoSize = True
        Me.lbn2.ForeColor = System.Drawing.Color.Crimson
        Me.lbn2.Location = New System.Drawing.Point(20, 100)
        Me.lbn2.Name = "lbn2"
        Me.lbn2.Size = New System.Drawing.Size(0, 13)
        Me.lbn2.TabIndex = 6
        '
        'btnclose
        '
        Me.btnclose.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnclose.Location = New System.Drawing.Point(209, 61)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(50, 30)
        Me.btnclose.TabIndex = 2
        Me.btnclose.Text = "&CLOSE"
        Me.btnclose.UseVisualStyleBackColor = True
        '
        'textipcstring
        '
        Me.textipcstring.FormattingEnabled = True
        Me.textipcstring.Location = New System.Drawing.Point(20, 61)
        Me.textipcstring.Name = "textipcstring"
        Me.textipcstring.Size = New System.Drawing.Size(121, 21)
        Me.textipcstring.TabIndex = 0
        '
        'formcstring
        '
        Me.AcceptButton = Me.btncstring
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(271, 140)
        Me.Controls.Add(Me.textipcstring)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.lbn2)
        Me.Controls.Add(Me.btncstring)
        Me.Controls.Add(Me.lbnipcstring)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formcstring"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Connect C$"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btncstring As System.Windows.Forms.Button
    Friend WithEvents lbnipcstring As System.Windows.Forms.Label
    Friend WithEvents lbn2 As System.Windows.Forms.Label
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents textipcstring As System.Windows.Forms.ComboBox
End Class
