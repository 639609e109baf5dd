<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formpcmanager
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formpcmanager))
        Me.btnmgmt = New System.Windows.Forms.Button()
        Me.textipmgmt = New System.Windows.Forms.TextBox()
        Me.lbnipmgmt = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbnerror = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnmgmt
        '
        Me.btnmgmt.ForeColor = System.Drawing.Color.Black
        Me.btnmgmt.Location = New System.Drawing.Point(210, 52)
        Me.btnmgmt.Name = "btnmgmt"
        Me.btnmgmt.Size = New System.Drawing.Size(43, 30)
        Me.btnmgmt.TabIndex = 1
        Me.btnmgmt.Text = "&OK"
        Me.btnmgmt.UseVisualStyleBackColor = True
        '
        'textipmgmt
        '
        Me.textipmgmt.Location = New System.Drawing.Point(15, 58)
        Me.textipmgmt.Name = "textipmgmt"
        Me.textipmgmt.Size = New System.Drawing.Size(131, 20)
        Me.textipmgmt.TabIndex = 0
        '
        'lbnipmgmt
        '
        Me.lbnipmgmt.AutoSize = True
        Me.lbnipmgmt.ForeColor = System.Drawing.Color.Black
        Me.lbnipmgmt.Location = New System.Drawing.Point(12, 22)
        Me.lbnipmgmt.Name = "lbnipmgmt"
        Me.lbnipmgmt.Size = New System.Drawing.Size(61, 13)
        Me.lbnipmgmt.TabIndex = 6
        Me.lbnipmgmt.Text = "IP Address:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 111)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "If no IP Address is specified,"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 126)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(191, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = " the local computer will be administered"
        '
        'lbnerror
        '
        Me.lbnerror.AutoSize = True
        Me.lbnerror.ForeColor = System.Drawing.Color.Red
        Me.lbnerror.Location = New System.Drawing.Point(14, 101)
        Me.lbnerror.Name = "lbnerror"
        Me.lbnerror.Size = New System.Drawing.Size(0, 13)
        Me.lbnerror.TabIndex = 11
        '
        'formpcmanager
        '
        Me.AcceptButton = Me.btnmgmt
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(265, 148)
        Me.Controls.Add(Me.lbnerror)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnmgmt)
        Me.Controls.Add(Me.textipmgmt)
        Me.Controls.Add(Me.lbnipmgmt)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formpcmanager"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "PC Management"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnmgmt As System.Windows.Forms.Button
    Friend WithEvents textipmgmt As System.Windows.Forms.TextBox
    Friend WithEvents lbnipmgmt As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbnerror As System.Windows.Forms.Label
End Class
