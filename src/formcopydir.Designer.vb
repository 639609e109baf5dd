<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formcopydir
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formcopydir))
        Me.lbncopy = New System.Windows.Forms.Label()
        Me.textcopyroot = New System.Windows.Forms.TextBox()
        Me.btnroot = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.textcopydest = New System.Windows.Forms.TextBox()
        Me.checkcstring = New System.Windows.Forms.CheckBox()
        Me.checkpath = New System.Windows.Forms.CheckBox()
        Me.btncopyrun = New System.Windows.Forms.Button()
        Me.lbndest = New System.Windows.Forms.Label()
        Me.textipremote = New System.Windows.Forms.TextBox()
        Me.lbncustominfo = New System.Windows.Forms.Label()
        Me.btnexit = New System.Windows.Forms.Button()
        Me.labelprogress = New System.Windows.Forms.Label()
        Me.boxresult = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.openfileip = New System.Windows.Forms.OpenFileDialog()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.btncancel = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btnclear = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbncopy
        '
        Me.lbncopy.AutoSize = True
        Me.lbncopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbncopy.Location = New System.Drawing.Point(23, 39)
        Me.lbncopy.Name = "lbncopy"
        Me.lbncopy.Size = New System.Drawing.Size(90, 13)
        Me.lbncopy.TabIndex = 0
        Me.lbncopy.Text = "Copy Directory"
        '
        'textcopyroot
        '
        Me.textcopyroot.Location = New System.Drawing.Point(26, 73)
        Me.textcopyroot.Name = "textcopyroot"
        Me.textcopyroot.Size = New System.Drawing.Size(152, 20)
        Me.textcopyroot.TabIndex = 0
        '
        'btnroot
        '
        Me.btnroot.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnroot.Location = New System.Drawing.Point(235, 73)
        Me.btnroot.Name = "btnroot"
        Me.btnroot.Size = New System.Drawing.Size(75, 23)
        Me.btnroot.TabIndex = 1
        Me.btnroot.Text = "Browser..."
        Me.btnroot.UseVisualStyleBackColor = True
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.SelectedPath = "C:\"
        '
        'textcopydest
        '
        Me.textcopydest.Location = New System.Drawing.Point(473, 121)
        Me.textcopydest.Name = "textcopydest"
        Me.textcopydest.Size = New System.Drawing.Size(102, 20)
        Me.textcopydest.TabIndex = 10
        '
        'checkcstring
        '
        Me.checkcstring.AutoSize = True
        Me.checkcstring.Location = New System.Drawing.Point(473, 47)
        Me.checkcstring.Name = "checkcstring"
        Me.checkcstring.Size = New System.Drawing.Size(78, 17)
        Me.checkcstring.TabIndex = 8
        Me.checkcstring.Text = "Copy to C$"
        Me.checkcstring.UseVisualStyleBackColor = True
        '
        'checkpath
        '
        Me.checkpath.AutoSize = True
        Me.checkpath.Location = New System.Drawing.Point(473, 79)
        Me.checkpath.Name = "checkpath"
        Me.checkpath.Size = New System.Drawing.Size(122, 17)
        Me.checkpath.TabIndex = 9
        Me.checkpath.Text = "Define Remote Path"
        Me.checkpath.UseVisualStyleBackColor = True
        '
        'btncopyrun
        '
        Me.btncopyrun.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btncopyrun.Location = New System.Drawing.Point(581, 217)
        Me.btncopyrun.Name = "btncopyrun"
        Me.btncopyrun.Size = New System.Drawing.Size(76, 36)
        Me.btncopyrun.TabIndex = 4
        Me.btncopyrun.Text = "&COPY FILES"
        Me.btncopyrun.UseVisualStyleBackColor = True
        '
        'lbndest
        '
        Me.lbndest.AutoSize = True
        Me.lbndest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbndest.Location = New System.Drawing.Point(23, 165)
        Me.lbndest.Name = "lbndest"
        Me.lbndest.Size = New System.Drawing.Size(107, 13)
        Me.lbndest.TabIndex = 8
        Me.lbndest.Text = "Remote Computer"
        '
        'textipremote
        '
        Me.textipremote.Location = New System.Drawing.Point(26, 191)
        Me.textipremote.Multiline = True
        Me.textipremote.Name = "textipremote"
        Me.textipremote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.textipremote.Size = New System.Drawing.Size(192, 295)
        Me.textipremote.TabIndex = 2
        '
        'lbncustominfo
        '
        Me.lbncustominfo.AutoSize = True
        Me.lbncustominfo.Location = New System.Drawing.Point(116, 508)
        Me.lbncustominfo.Name = "lbncustominfo"
        Me.lbncustominfo.Size = New System.Drawing.Size(362, 13)
        Me.lbncustominfo.TabIndex = 11
        Me.lbncustominfo.Text = "the custom path  format is ""folder\folder\"" , will be copy to c:\folder\folder   "
        '
        'btnexit
        '
        Me.btnexit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnexit.Location = New System.Drawing.Point(581, 341)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(76, 33)
        Me.btnexit.TabIndex = 7
        Me.btnexit.Text = "CLOS&E"
        Me.btnexit.UseVisualStyleBackColor = True
        '
        'labelprogress
        '
        Me.labelprogress.AutoSize = True
        Me.labelprogress.ForeColor = System.Drawing.Color.Crimson
        Me.labelprogress.Location = New System.Drawing.Point(602, 161)
        Me.labelprogress.Name = "labelprogress"
        Me.labelprogress.Size = New System.Drawing.Size(0, 13)
        Me.labelprogress.TabIndex = 13
        '
        'boxresult
        '
        Me.boxresult.Location = New System.Drawing.Point(235, 191)
        Me.boxresult.Multiline = True
        Me.boxresult.Name = "boxresult"
        Me.boxresult.ReadOnly = True
        Me.boxresult.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.boxresult.Size = New System.Drawing.Size(330, 295)
        Me.boxresult.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(232, 165)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Result"
        '
        'openfileip
        '
        Me.openfileip.FileName = "OpenFileDialog1"
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'btncancel
        '
        Me.btncancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btncancel.Location = New System.Drawing.Point(581, 263)
        Me.btncancel.Name = "btncancel"
        Me.btncancel.Size = New System.Drawing.Size(76, 33)
        Me.btncancel.TabIndex = 5
        Me.btncancel.Text = "CANCEL"
        Me.btncancel.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(136, 156)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Browser..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btnclear
        '
        Me.btnclear.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnclear.Location = New System.Drawing.Point(581, 302)
        Me.btnclear.Name = "btnclear"
        Me.btnclear.Size = New System.Drawing.Size(76, 33)
        Me.btnclear.TabIndex = 6
        Me.btnclear.Text = "C&LEAR"
        Me.btnclear.UseVisualStyleBackColor = True
        '
        'formcopydir
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(666, 539)
        Me.Controls.Add(Me.btnclear)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.btncancel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.boxresult)
        Me.Controls.Add(Me.labelprogress)
        Me.Controls.Add(Me.btnexit)
        Me.Controls.Add(Me.lbncustominfo)
        Me.Controls.Add(Me.textipremote)
        Me.Controls.Add(Me.lbndest)
        Me.Controls.Add(Me.btncopyrun)
        Me.Controls.Add(Me.checkpath)
        Me.Controls.Add(Me.checkcstring)
        Me.Controls.Add(Me.textcopydest)
        Me.Controls.Add(Me.btnroot)
        Me.Controls.Add(Me.textcopyroot)
        Me.Controls.Add(Me.lbncopy)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "formcopydir"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Copy Files Tool"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbncopy As System.Windows.Forms.Label
    Friend WithEvents textcopyroot As System.Windows.Forms.TextBox
    Friend WithEvents btnroot As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents textcopydest As System.Windows.Forms.TextBox
    Friend WithEvents checkcstring As System.Windows.Forms.CheckBox
    Friend WithEvents checkpath As System.Windows.Forms.CheckBox
    Friend WithEvents btncopyrun As System.Windows.Forms.Button
    Friend WithEvents lbndest As System.Windows.Forms.Label
    Friend WithEvents textipremote As System.Windows.Forms.TextBox
    Friend WithEvents lbncustominfo As System.Windows.Forms.Label
    Friend WithEvents btnexit As System.Windows.Forms.Button
    Friend WithEvents labelprogress As System.Windows.Forms.Label
    Friend WithEvents boxresult As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents openfileip As System.Windows.Forms.OpenFileDialog
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents btncancel As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents btnclear As System.Windows.Forms.Button
End Class
