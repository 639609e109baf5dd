<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formservices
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formservices))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnservices = New System.Windows.Forms.Button()
        Me.textipservices = New System.Windows.Forms.TextBox()
        Me.lbnipservices = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbnerror = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 125)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "If no IP Address is specified,"
        '
        'btnservices
        '
        Me.btnservices.ForeColor = System.Drawing.Color.Black
        Me.btnservices.Location = New System.Drawing.Point(194, 54)
        Me.btnservices.Name = "btnservices"
        Me.btnservices.Size = New System.Drawing.Size(43, 30)
        Me.btnservices.TabIndex = 1
        Me.btnservices.Text = "&OK"
        Me.btnservices.UseVisualStyleBackColor = True
        '
        'textipservices
        '
        Me.textipservices.Location = New System.Drawing.Point(15, 54)
        Me.textipservices.Name = "textipservices"
        Me.textipservices.Size = New System.Drawing.Size(131, 20)
        Me.textipservices.TabIndex = 0
        '
        'lbnipservices
        '
        Me.lbnipservices.AutoSize = True
        Me.lbnipservices.ForeColor = System.Drawing.Color.Black
        Me.lbnipservices.Location = New System.Drawing.Point(12, 18)
        Me.lbnipservices.Name = "lbnipservices"
        Me.lbnipservices.Size = New System.Drawing.Size(105, 13)
        Me.lbnipservices.TabIndex = 10
        Me.lbnipservices.Text = "IP Address to Admin:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 140)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(191, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = " the local computer will be administered"
        '
        'lbnerror
        '
        Me.lbnerror.AutoSize = True
        Me.lbnerror.ForeColor = System.Drawing.Color.Red
        Me.lbnerror.Location = New System.Drawing.Point(17, 105)
        Me.lbnerror.Name = "lbnerror"
        Me.lbnerror.Size = New System.Drawing.Size(0, 13)
        Me.lbnerror.TabIndex = 15
        '
        'formservices
        '
        Me.AcceptButton = Me.btnservices
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(251, 163)
        Me.Controls.Add(Me.lbnerror)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnservices)
        Me.Controls.Add(Me.textipservices)
        Me.Controls.Add(Me.lbnipservices)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formservices"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "service management"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnservices As System.Windows.Forms.Button
    Friend WithEvents textipservices As System.Windows.Forms.TextBox
    Friend WithEvents lbnipservices As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbnerror As System.Windows.Forms.Label
End Class
