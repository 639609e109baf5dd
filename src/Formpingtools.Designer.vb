<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formpingtools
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formpingtools))
        Me.tabsnet = New System.Windows.Forms.TabControl
        Me.tabping = New System.Windows.Forms.TabPage
        Me.textboxping = New System.Windows.Forms.RichTextBox
        Me.tabtracert = New System.Windows.Forms.TabPage
        Me.textboxtracert = New System.Windows.Forms.RichTextBox
        Me.btnstart = New System.Windows.Forms.Button
        Me.btnstop = New System.Windows.Forms.Button
        Me.lbnip = New System.Windows.Forms.Label
        Me.btnfast = New System.Windows.Forms.Button
        Me.lbnerror = New System.Windows.Forms.Label
        Me.lbnok = New System.Windows.Forms.Label
        Me.btnexit = New System.Windows.Forms.Button
        Me.backstart = New System.ComponentModel.BackgroundWorker
        Me.textip = New System.Windows.Forms.ComboBox
        Me.tabsnet.SuspendLayout()
        Me.tabping.SuspendLayout()
        Me.tabtracert.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabsnet
        '
        Me.tabsnet.Controls.Add(Me.tabping)
        Me.tabsnet.Controls.Add(Me.tabtracert)
        Me.tabsnet.Location = New System.Drawing.Point(12, 85)
        Me.tabsnet.Name = "tabsnet"
        Me.tabsnet.SelectedIndex = 0
        Me.tabsnet.Size = New System.Drawing.Size(538, 310)
        Me.tabsnet.TabIndex = 0
        Me.tabsnet.Tag = ""
        '
        'tabping
        '
        Me.tabping.Controls.Add(Me.textboxping)
        Me.tabping.Location = New System.Drawing.Point(4, 23)
        Me.tabping.Name = "tabping"
        Me.tabping.Padding = New System.Windows.Forms.Padding(3)
        Me.tabping.Size = New System.Drawing.Size(530, 283)
        Me.tabping.TabIndex = 0
        Me.tabping.Text = "Ping"
        Me.tabping.UseVisualStyleBackColor = True
        '
        'textboxping
        '
        Me.textboxping.Location = New System.Drawing.Point(18, 18)
        Me.textboxping.Name = "textboxping"
        Me.textboxping.Size = New System.Drawing.Size(506, 259)
        Me.textboxping.TabIndex = 5
        Me.textboxping.Text = ""
        '
        'tabtracert
        '
        Me.tabtracert.Controls.Add(Me.textboxtracert)
        Me.tabtracert.Location = New System.Drawing.Point(4, 23)
        Me.tabtracert.Name = "tabtracert"
        Me.tabtracert.Padding = New System.Windows.Forms.Padding(3)
        Me.tabtracert.Size = New System.Drawing.Size(530, 283)
        Me.tabtracert.TabIndex = 1
        Me.tabtracert.Text = "Tracert route"
        Me.tabtracert.UseVisualStyleBackColor = True
        '
        'textboxtracert
        '
        Me.textboxtracert.Location = New System.Drawing.Point(6, 18)
        Me.textboxtracert.Name = "textboxtracert"
        Me.textboxtracert.Size = New System.Drawing.Size(518, 259)
        Me.textboxtracert.TabIndex = 0
        Me.textboxtracert.Text = ""
        '
        'btnstart
        '
        Me.btnstart.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnstart.ForeColor = System.Drawing.Color.Black
        Me.btnstart.Location = New System.Drawing.Point(342, 59)
        Me.btnstart.Name = "btnstart"
        Me.btnstart.Size = New System.Drawing.Size(65, 36)
        Me.btnstart.TabIndex = 2
        Me.btnstart.Text = "&Start"
        Me.btnstart.UseVisualStyleBackColor = True
        '
        'btnstop
        '
        Me.btnstop.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnstop.ForeColor = System.Drawing.Color.Black
        Me.btnstop.Location = New System.Drawing.Point(413, 59)
        Me.btnstop.Name = "btnstop"
        Me.btnstop.Size = New System.Drawing.Size(65, 36)
        Me.btnstop.TabIndex = 3
        Me.btnstop.Text = "S&top"
        Me.btnstop.UseVisualStyleBackColor = True
        '
        'lbnip
        '
        Me.lbnip.AutoSize = True
        Me.lbnip.ForeColor = System.Drawing.Color.Black
        Me.lbnip.Location = New System.Drawing.Point(13, 17)
        Me.lbnip.Name = "lbnip"
        Me.lbnip.Size = New System.Drawing.Size(94, 13)
        Me.lbnip.TabIndex = 4
        Me.lbnip.Text = "IP Address / URL:"
        '
        'btnfast
        '
        Me.btnfast.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnfast.ForeColor = System.Drawing.Color.Black
        Me.btnfast.Location = New System.Drawing.Point(227, 34)
        Me.btnfast.Name = "btnfast"
        Me.btnfast.Size = New System.Drawing.Size(75, 23)
        Me.btnfast.TabIndex = 1
        Me.btnfast.Text = "&Ping  Fast"
        Me.btnfast.UseVisualStyleBackColor = True
        '
        'lbnerror
        '
        Me.lbnerror.AutoSize = True
        Me.lbnerror.BackColor = System.Drawing.Color.Red
        Me.lbnerror.Location = New System.Drawing.Point(188, 68)
        Me.lbnerror.Name = "lbnerror"
        Me.lbnerror.Size = New System.Drawing.Size(0, 13)
        Me.lbnerror.TabIndex = 7
        '
        'lbnok
        '
        Me.lbnok.AutoSize = True
        Me.lbnok.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lbnok.Location = New System.Drawing.Point(237, 71)
        Me.lbnok.Name = "lbnok"
        Me.lbnok.Size = New System.Drawing.Size(0, 13)
        Me.lbnok.TabIndex = 8
        '
        'btnexit
        '
        Me.btnexit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnexit.ForeColor = System.Drawing.Color.Black
        Me.btnexit.Location = New System.Drawing.Point(485, 59)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(65, 36)
        Me.btnexit.TabIndex = 4
        Me.btnexit.Text = "E&xit"
        Me.btnexit.UseVisualStyleBackColor = True
        '
        'backstart
        '
        Me.backstart.WorkerReportsProgress = True
        Me.backstart.WorkerSupportsCancellation = True
        '
        'textip
        '
        Me.textip.FormattingEnabled = True
        Me.textip.Location = New System.Drawing.Point(12, 46)
        Me.textip.Name = "textip"
        Me.textip.Size = New System.Drawing.Size(121, 21)
        Me.textip.TabIndex = 0
        '
        'formpingtools
        '
        Me.AcceptButton = Me.btnstart
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(557, 400)
        Me.Controls.Add(Me.textip)
        Me.Controls.Add(Me.btnexit)
        Me.Controls.Add(Me.lbnok)
        Me.Controls.Add(Me.lbnerror)
        Me.Controls.Add(Me.btnfast)
        Me.Controls.Add(Me.lbnip)
        Me.Controls.Add(Me.btnstop)
        Me.Controls.Add(Me.btnstart)
        Me.Controls.Add(Me.tabsnet)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "formpingtools"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "simple Network  Tool"
        Me.tabsnet.ResumeLayout(False)
        Me.tabping.ResumeLayout(False)
        Me.tabtracert.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tabsnet As System.Windows.Forms.TabControl
    Friend WithEvents tabping As System.Windows.Forms.TabPage
    Friend WithEvents tabtracert As System.Windows.Forms.TabPage
    Friend WithEvents btnstart As System.Windows.Forms.Button
    Friend WithEvents btnstop As System.Windows.Forms.Button
    Friend WithEvents lbnip As System.Windows.Forms.Label
    Friend WithEvents btnfast As System.Windows.Forms.Button
    Friend WithEvents lbnerror As System.Windows.Forms.Label
    Friend WithEvents textboxping As System.Windows.Forms.RichTextBox
    Friend WithEvents textboxtracert As System.Windows.Forms.RichTextBox
    Friend WithEvents lbnok As System.Windows.Forms.Label
    Friend WithEvents btnexit As System.Windows.Forms.Button
    Friend WithEvents backstart As System.ComponentModel.BackgroundWorker
    Friend WithEvents textip As System.Windows.Forms.ComboBox
End Class
