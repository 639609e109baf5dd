<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formipregedit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formipregedit))
        Me.lbnipregedit = New System.Windows.Forms.Label()
        Me.btnipregedit = New System.Windows.Forms.Button()
        Me.lbnerror = New System.Windows.Forms.Label()
        Me.textipregedit = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'lbnipregedit
        '
        Me.lbnipregedit.AutoSize = True
        Me.lbnipregedit.ForeColor = System.Drawing.Color.Black
        Me.lbnipregedit.Location = New System.Drawing.Point(22, 24)
        Me.lbnipregedit.Name = "lbnipregedit"
        Me.lbnipregedit.Size = New System.Drawing.Size(61, 13)
        Me.lbnipregedit.TabIndex = 0
        Me.lbnipregedit.Text = "IP Address:"
        '
        'btnipregedit
        '
        Me.btnipregedit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnipregedit.ForeColor = System.Drawing.Color.Black
        Me.btnipregedit.Location = New System.Drawing.Point(163, 53)
        Me.btnipregedit.Name = "btnipregedit"
        Me.btnipregedit.Size = New System.Drawing.Size(43, 30)
        Me.btnipregedit.TabIndex = 1
        Me.btnipregedit.Text = "&OK"
        Me.btnipregedit.UseVisualStyleBackColor = True
        '
        'lbnerror
        '
        Me.lbnerror.AutoSize = True
        Me.lbnerror.ForeColor = System.Drawing.Color.Firebrick
        Me.lbnerror.Location = New System.Drawing.Point(25, 104)
        Me.lbnerror.Name = "lbnerror"
        Me.lbnerror.Size = New System.Drawing.Size(0, 13)
        Me.lbnerror.TabIndex = 3
        '
        'textipregedit
        '
        Me.textipregedit.FormattingEnabled = True
        Me.textipregedit.Location = New System.Drawing.Point(25, 59)
        Me.textipregedit.Name = "textipregedit"
        Me.textipregedit.Size = New System.Drawing.Size(121, 21)
        Me.textipregedit.TabIndex = 0
        '
        'formipregedit
        '
        Me.AcceptButton = Me.btnipregedit
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(218, 129)
        Me.Controls.Add(Me.textipregedit)
        Me.Controls.Add(Me.lbnerror)
        Me.Controls.Add(Me.btnipregedit)
        Me.Controls.Add(Me.lbnipregedit)
        Me.ForeColor = System.Drawing.Color.DarkBlue
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formipregedit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Connec Remote Regedit"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbnipregedit As System.Windows.Forms.Label
    Friend WithEvents btnipregedit As System.Windows.Forms.Button
    Friend WithEvents lbnerror As System.Windows.Forms.Label
    Friend WithEvents textipregedit As System.Windows.Forms.ComboBox
End Class
