<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formipkill
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formipkill))
        Me.btnkill = New System.Windows.Forms.Button
        Me.textipkill = New System.Windows.Forms.TextBox
        Me.lbnipkill = New System.Windows.Forms.Label
        Me.textnamekill = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.richtextkill = New System.Windows.Forms.RichTextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lbnerror = New System.Windows.Forms.Label
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.SuspendLayout()
        '
        'btnkill
        '
        Me.btnkill.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnkill.ForeColor = System.Drawing.Color.Black
        Me.btnkill.Location = New System.Drawing.Point(268, 23)
        Me.btnkill.Name = "btnkill"
        Me.btnkill.Size = New System.Drawing.Size(43, 34)
        Me.btnkill.TabIndex = 3
        Me.btnkill.Text = "&OK"
        Me.btnkill.UseVisualStyleBackColor = True
        '
        'textipkill
        '
        Me.textipkill.Location = New System.Drawing.Point(25, 49)
        Me.textipkill.Name = "textipkill"
        Me.textipkill.Size = New System.Drawing.Size(114, 20)
        Me.textipkill.TabIndex = 0
        '
        'lbnipkill
        '
        Me.lbnipkill.AutoSize = True
        Me.lbnipkill.ForeColor = System.Drawing.Color.Black
        Me.lbnipkill.Location = New System.Drawing.Point(22, 23)
        Me.lbnipkill.Name = "lbnipkill"
        Me.lbnipkill.Size = New System.Drawing.Size(89, 13)
        Me.lbnipkill.TabIndex = 3
        Me.lbnipkill.Text = "IP Address to Kill:"
        '
        'textnamekill
        '
        Me.textnamekill.Location = New System.Drawing.Point(25, 103)
        Me.textnamekill.Name = "textnamekill"
        Me.textnamekill.Size = New System.Drawing.Size(114, 20)
        Me.textnamekill.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(22, 81)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Procces Name"
        '
        'richtextkill
        '
        Me.richtextkill.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.richtextkill.Location = New System.Drawing.Point(25, 132)
        Me.richtextkill.Name = "richtextkill"
        Me.richtextkill.ReadOnly = True
        Me.richtextkill.Size = New System.Drawing.Size(286, 171)
        Me.richtextkill.TabIndex = 5
        Me.richtextkill.TabStop = False
        Me.richtextkill.Text = ""
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(268, 70)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(43, 34)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "E&XIT"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label2.Location = New System.Drawing.Point(22, 321)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(191, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = " the local computer will be administered"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label3.Location = New System.Drawing.Point(22, 308)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 13)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "If no IP Address is specified,"
        '
        'lbnerror
        '
        Me.lbnerror.AutoSize = True
        Me.lbnerror.ForeColor = System.Drawing.Color.Firebrick
        Me.lbnerror.Location = New System.Drawing.Point(148, 113)
        Me.lbnerror.Name = "lbnerror"
        Me.lbnerror.Size = New System.Drawing.Size(0, 13)
        Me.lbnerror.TabIndex = 22
        '
        'BackgroundWorker1
        '
        '
        'formipkill
        '
        Me.AcceptButton = Me.btnkill
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(318, 343)
        Me.Controls.Add(Me.lbnerror)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.richtextkill)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.textnamekill)
        Me.Controls.Add(Me.btnkill)
        Me.Controls.Add(Me.textipkill)
        Me.Controls.Add(Me.lbnipkill)
        Me.ForeColor = System.Drawing.Color.DarkBlue
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "formipkill"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KIll Remote Process"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnkill As System.Windows.Forms.Button
    Friend WithEvents textipkill As System.Windows.Forms.TextBox
    Friend WithEvents lbnipkill As System.Windows.Forms.Label
    Friend WithEvents textnamekill As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents richtextkill As System.Windows.Forms.RichTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbnerror As System.Windows.Forms.Label
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
#End Region
End Class
