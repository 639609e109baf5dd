<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formpsexec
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formpsexec))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnpsexec = New System.Windows.Forms.Button()
        Me.textippsexec = New System.Windows.Forms.TextBox()
        Me.lbnippsexec = New System.Windows.Forms.Label()
        Me.lbnerror = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label2.Location = New System.Drawing.Point(12, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(191, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = " the local computer will be administered"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(12, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "If no IP Address is specified,"
        '
        'btnpsexec
        '
        Me.btnpsexec.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnpsexec.ForeColor = System.Drawing.Color.Black
        Me.btnpsexec.Location = New System.Drawing.Point(194, 54)
        Me.btnpsexec.Name = "btnpsexec"
        Me.btnpsexec.Size = New System.Drawing.Size(43, 30)
        Me.btnpsexec.TabIndex = 1
        Me.btnpsexec.Text = "&OK"
        Me.btnpsexec.UseVisualStyleBackColor = True
        '
        'textippsexec
        '
        Me.textippsexec.Location = New System.Drawing.Point(15, 54)
        Me.textippsexec.Name = "textippsexec"
        Me.textippsexec.Size = New System.Drawing.Size(131, 20)
        Me.textippsexec.TabIndex = 0
        '
        'lbnippsexec
        '
        Me.lbnippsexec.AutoSize = True
        Me.lbnippsexec.ForeColor = System.Drawing.Color.Black
        Me.lbnippsexec.Location = New System.Drawing.Point(12, 18)
        Me.lbnippsexec.Name = "lbnippsexec"
        Me.lbnippsexec.Size = New System.Drawing.Size(99, 13)
        Me.lbnippsexec.TabIndex = 15
        Me.lbnippsexec.Text = "IP Adress to Admin:"
        '
        'lbnerror
        '
        Me.lbnerror.AutoSize = True
        Me.lbnerror.ForeColor = System.Drawing.Color.Red
        Me.lbnerror.Location = New System.Drawing.Point(18, 102)
        Me.lbnerror.Name = "lbnerror"
        Me.lbnerror.Size = New System.Drawing.Size(0, 13)
        Me.lbnerror.TabIndex = 20
        '
        'formpsexec
        '
        Me.AcceptButton = Me.btnpsexec
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(252, 151)
        Me.Controls.Add(Me.lbnerror)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnpsexec)
        Me.Controls.Add(Me.textippsexec)
        Me.Controls.Add(Me.lbnippsexec)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formpsexec"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Start Psexec"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnpsexec As System.Windows.Forms.Button
    Friend WithEvents textippsexec As System.Windows.Forms.TextBox
    Friend WithEvents lbnippsexec As System.Windows.Forms.Label
    Friend WithEvents lbnerror As System.Windows.Forms.Label
End Class
