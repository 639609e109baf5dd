<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formtechmenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formtechmenu))
        Me.btnvncfull = New System.Windows.Forms.Button()
        Me.btnvncview = New System.Windows.Forms.Button()
        Me.btnvnclocal = New System.Windows.Forms.Button()
        Me.btnrdp = New System.Windows.Forms.Button()
        Me.btnpsexec = New System.Windows.Forms.Button()
        Me.btnservices = New System.Windows.Forms.Button()
        Me.btnpcmanager = New System.Windows.Forms.Button()
        Me.btnipkill = New System.Windows.Forms.Button()
        Me.btnipregedit = New System.Windows.Forms.Button()
        Me.btncstring = New System.Windows.Forms.Button()
        Me.btncopydir = New System.Windows.Forms.Button()
        Me.btnpingtools = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnvncfull
        '
        Me.btnvncfull.Location = New System.Drawing.Point(12, 12)
        Me.btnvncfull.Name = "btnvncfull"
        Me.btnvncfull.Size = New System.Drawing.Size(150, 30)
        Me.btnvncfull.TabIndex = 0
        Me.btnvncfull.Text = "VNC Full Version"
        Me.btnvncfull.UseVisualStyleBackColor = True
        '
        'btnvncview
        '
        Me.btnvncview.Location = New System.Drawing.Point(174, 12)
        Me.btnvncview.Name = "btnvncview"
        Me.btnvncview.Size = New System.Drawing.Size(150, 30)
        Me.btnvncview.TabIndex = 1
        Me.btnvncview.Text = "VNC View Only"
        Me.btnvncview.UseVisualStyleBackColor = True
        '
        'btnvnclocal
        '
        Me.btnvnclocal.Location = New System.Drawing.Point(12, 48)
        Me.btnvnclocal.Name = "btnvnclocal"
        Me.btnvnclocal.Size = New System.Drawing.Size(150, 30)
        Me.btnvnclocal.TabIndex = 2
        Me.btnvnclocal.Text = "VNC Local User"
        Me.btnvnclocal.UseVisualStyleBackColor = True
        '
        'btnrdp
        '
        Me.btnrdp.Location = New System.Drawing.Point(174, 48)
        Me.btnrdp.Name = "btnrdp"
        Me.btnrdp.Size = New System.Drawing.Size(150, 30)
        Me.btnrdp.TabIndex = 3
        Me.btnrdp.Text = "Remote Desktop"
        Me.btnrdp.UseVisualStyleBackColor = True
        '
        'btnpsexec
        '
        Me.btnpsexec.Location = New System.Drawing.Point(12, 84)
        Me.btnpsexec.Name = "btnpsexec"
        Me.btnpsexec.Size = New System.Drawing.Size(150, 30)
        Me.btnpsexec.TabIndex = 4
        Me.btnpsexec.Text = "Start Psexec"
        Me.btnpsexec.UseVisualStyleBackColor = True
        '
        'btnservices
        '
        Me.btnservices.Location = New System.Drawing.Point(174, 84)
        Me.btnservices.Name = "btnservices"
        Me.btnservices.Size = New System.Drawing.Size(150, 30)
        Me.btnservices.TabIndex = 5
        Me.btnservices.Text = "service management"
        Me.btnservices.UseVisualStyleBackColor = True
        '
        'btnpcmanager
        '
        Me.btnpcmanager.Location = New System.Drawing.Point(12, 120)
        Me.btnpcmanager.Name = "btnpcmanager"
        Me.btnpcmanager.Size = New System.Drawing.Size(150, 30)
        Me.btnpcmanager.TabIndex = 6
        Me.btnpcmanager.Text = "PC Management"
        Me.btnpcmanager.UseVisualStyleBackColor = True
        '
        'btnipkill
        '
        Me.btnipkill.Location = New System.Drawing.Point(174, 120)
        Me.btnipkill.Name = "btnipkill"
        Me.btnipkill.Size = New System.Drawing.Size(150, 30)
        Me.btnipkill.TabIndex = 7
        Me.btnipkill.Text = "KIll Remote Process"
        Me.btnipkill.UseVisualStyleBackColor = True
        '
        'btnipregedit
        '
        Me.btnipregedit.Location = New System.Drawing.Point(12, 156)
        Me.btnipregedit.Name = "btnipregedit"
        Me.btnipregedit.Size = New System.Drawing.Size(150, 30)
        Me.btnipregedit.TabIndex = 8
        Me.btnipregedit.Text = "Connec Remote Regedit"
        Me.btnipregedit.UseVisualStyleBackColor = True
        '
        'btncstring
        '
        Me.btncstring.Location = New System.Drawing.Point(174, 156)
        Me.btncstring.Name = "btncstring"
        Me.btncstring.Size = New System.Drawing.Size(150, 30)
        Me.btncstring.TabIndex = 9
        Me.btncstring.Text = "Connect C$"
        Me.btncstring.UseVisualStyleBackColor = True
        '
        'btncopydir
        '
        Me.btncopydir.Location = New System.Drawing.Point(12, 192)
        Me.btncopydir.Name = "btncopydir"
        Me.btncopydir.Size = New System.Drawing.Size(150, 30)
        Me.btncopydir.TabIndex = 10
        Me.btncopydir.Text = "Copy Files Tool"
        Me.btncopydir.UseVisualStyleBackColor = True
        '
        'btnpingtools
        '
        Me.btnpingtools.Location = New System.Drawing.Point(174, 192)
        Me.btnpingtools.Name = "btnpingtools"
        Me.btnpingtools.Size = New System.Drawing.Size(150, 30)
        Me.btnpingtools.TabIndex = 11
        Me.btnpingtools.Text = "simple Network  Tool"
        Me.btnpingtools.UseVisualStyleBackColor = True
        '
        'formtechmenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 228)
        Me.Controls.Add(Me.btnpingtools)
        Me.Controls.Add(Me.btncopydir)
        Me.Controls.Add(Me.btncstring)
        Me.Controls.Add(Me.btnipregedit)
        Me.Controls.Add(Me.btnipkill)
        Me.Controls.Add(Me.btnpcmanager)
        Me.Controls.Add(Me.btnservices)
        Me.Controls.Add(Me.btnpsexec)
        Me.Controls.Add(Me.btnrdp)
        Me.Controls.Add(Me.btnvnclocal)
        Me.Controls.Add(Me.btnvncview)
        Me.Controls.Add(Me.btnvncfull)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "formtechmenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LordeLio"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnvncfull As System.Windows.Forms.Button
    Friend WithEvents btnvncview As System.Windows.Forms.Button
    Friend WithEvents btnvnclocal As System.Windows.Forms.Button
    Friend WithEvents btnrdp As System.Windows.Forms.Button
    Friend WithEvents btnpsexec As System.Windows.Forms.Button
    Friend WithEvents btnservices As System.Windows.Forms.Button
    Friend WithEvents btnpcmanager As System.Windows.Forms.Button
    Friend WithEvents btnipkill As System.Windows.Forms.Button
    Friend WithEvents btnipregedit As System.Windows.Forms.Button
    Friend WithEvents btncstring As System.Windows.Forms.Button
    Friend WithEvents btncopydir As System.Windows.Forms.Button
    Friend WithEvents btnpingtools As System.Windows.Forms.Button
End Class
