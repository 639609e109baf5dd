<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formvnfull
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formvnfull))
        Me.btnvncfull = New System.Windows.Forms.Button()
        Me.lbnipvncfull = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lbnerror = New System.Windows.Forms.Label()
        Me.comboip = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'btnvncfull
        '
        Me.btnvncfull.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnvncfull.ForeColor = System.Drawing.Color.Black
        Me.btnvncfull.Location = New System.Drawing.Point(165, 65)
        Me.btnvncfull.Name = "btnvncfull"
        Me.btnvncfull.Size = New System.Drawing.Size(54, 30)
        Me.btnvncfull.TabIndex = 1
        Me.btnvncfull.Text = "&OK"
        Me.btnvncfull.UseVisualStyleBackColor = True
        '
        'lbnipvncfull
        '
        Me.lbnipvncfull.AutoSize = True
        Me.lbnipvncfull.ForeColor = System.Drawing.Color.Black
        Me.lbnipvncfull.Location = New System.Drawing.Point(29, 31)
        Me.lbnipvncfull.Name = "lbnipvncfull"
        Me.lbnipvncfull.Size = New System.Drawing.Size(61, 13)
        Me.lbnipvncfull.TabIndex = 3
        Me.lbnipvncfull.Text = "IP Address:"
        '
        'lbnerror
        '
        Me.lbnerror.AutoSize = True
        Me.lbnerror.ForeColor = System.Drawing.Color.Crimson
        Me.lbnerror.Location = New System.Drawing.Point(29, 123)
        Me.lbnerror.Name = "lbnerror"
        Me.lbnerror.Size = New System.Drawing.Size(0, 13)
        Me.lbnerror.TabIndex = 6
        '
        'comboip
        '
        Me.comboip.FormattingEnabled = True
        Me.comboip.Location = New System.Drawing.Point(32, 71)
        Me.comboip.Name = "comboip"
        Me.comboip.Size = New System.Drawing.Size(121, 21)
        Me.comboip.TabIndex = 0
        '
        'formvnfull
        '
        Me.AcceptButton = Me.btnvncfull
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(237, 145)
        Me.Controls.Add(Me.comboip)
        Me.Controls.Add(Me.lbnerror)
        Me.Controls.Add(Me.btnvncfull)
        Me.Controls.Add(Me.lbnipvncfull)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formvnfull"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VNC Full Version"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnvncfull As System.Windows.Forms.Button
    Friend WithEvents lbnipvncfull As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lbnerror As System.Windows.Forms.Label
    Friend WithEvents comboip As System.Windows.Forms.ComboBox
End Class
