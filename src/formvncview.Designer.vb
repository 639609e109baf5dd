<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formvncview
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formvncview))
        Me.btnvncview = New System.Windows.Forms.Button()
        Me.lbnipvncview = New System.Windows.Forms.Label()
        Me.lbnerrorview = New System.Windows.Forms.Label()
        Me.comboip = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'btnvncview
        '
        Me.btnvncview.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnvncview.ForeColor = System.Drawing.Color.Black
        Me.btnvncview.Location = New System.Drawing.Point(166, 64)
        Me.btnvncview.Name = "btnvncview"
        Me.btnvncview.Size = New System.Drawing.Size(51, 30)
        Me.btnvncview.TabIndex = 1
        Me.btnvncview.Text = "&OK"
        Me.btnvncview.UseVisualStyleBackColor = True
        '
        'lbnipvncview
        '
        Me.lbnipvncview.AutoSize = True
        Me.lbnipvncview.ForeColor = System.Drawing.Color.Black
        Me.lbnipvncview.Location = New System.Drawing.Point(25, 29)
        Me.lbnipvncview.Name = "lbnipvncview"
        Me.lbnipvncview.Size = New System.Drawing.Size(61, 13)
        Me.lbnipvncview.TabIndex = 6
        Me.lbnipvncview.Text = "IP Address:"
        '
        'lbnerrorview
        '
        Me.lbnerrorview.AutoSize = True
        Me.lbnerrorview.ForeColor = System.Drawing.Color.Crimson
        Me.lbnerrorview.Location = New System.Drawing.Point(28, 116)
        Me.lbnerrorview.Name = "lbnerrorview"
        Me.lbnerrorview.Size = New System.Drawing.Size(0, 13)
        Me.lbnerrorview.TabIndex = 10
        '
        'comboip
        '
        Me.comboip.FormattingEnabled = True
        Me.comboip.Location = New System.Drawing.Point(28, 64)
        Me.comboip.Name = "comboip"
        Me.comboip.Size = New System.Drawing.Size(121, 21)
        Me.comboip.TabIndex = 0
        '
        'formvncview
        '
        Me.AcceptButton = Me.btnvncview
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(243, 141)
        Me.Controls.Add(Me.comboip)
        Me.Controls.Add(Me.lbnerrorview)
        Me.Controls.Add(Me.btnvncview)
        Me.Controls.Add(Me.lbnipvncview)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formvncview"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VNC View Only"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnvncview As System.Windows.Forms.Button
    Friend WithEvents lbnipvncview As System.Windows.Forms.Label
    Friend WithEvents lbnerrorview As System.Windows.Forms.Label
    Friend WithEvents comboip As System.Windows.Forms.ComboBox
End Class
