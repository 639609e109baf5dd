<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class globalvar
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(globalvar))
        Me.textuserdomain = New System.Windows.Forms.TextBox()
        Me.lbndomain = New System.Windows.Forms.Label()
        Me.lbnpassdomain = New System.Windows.Forms.Label()
        Me.textpassdomain = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnglobalvar = New System.Windows.Forms.Button()
        Me.btncancel = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.boxdomain = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'textuserdomain
        '
        Me.textuserdomain.Location = New System.Drawing.Point(23, 139)
        Me.textuserdomain.Name = "textuserdomain"
        Me.textuserdomain.Size = New System.Drawing.Size(127, 20)
        Me.textuserdomain.TabIndex = 1
        '
        'lbndomain
        '
        Me.lbndomain.AutoSize = True
        Me.lbndomain.BackColor = System.Drawing.Color.Transparent
        Me.lbndomain.ForeColor = System.Drawing.Color.Black
        Me.lbndomain.Location = New System.Drawing.Point(20, 118)
        Me.lbndomain.Name = "lbndomain"
        Me.lbndomain.Size = New System.Drawing.Size(32, 13)
        Me.lbndomain.TabIndex = 1
        Me.lbndomain.Text = "User:"
        '
        'lbnpassdomain
        '
        Me.lbnpassdomain.AutoSize = True
        Me.lbnpassdomain.BackColor = System.Drawing.Color.Transparent
        Me.lbnpassdomain.ForeColor = System.Drawing.Color.Black
        Me.lbnpassdomain.Location = New System.Drawing.Point(20, 175)
        Me.lbnpassdomain.Name = "lbnpassdomain"
        Me.lbnpassdomain.Size = New System.Drawing.Size(56, 13)
        Me.lbnpassdomain.TabIndex = 3
        Me.lbnpassdomain.Text = "Password:"
        '
        'textpassdomain
        '
        Me.textpassdomain.Location = New System.Drawing.Point(23, 197)
        Me.textpassdomain.Name = "textpassdomain"
        Me.textpassdomain.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.textpassdomain.Size = New System.Drawing.Size(127, 20)
        Me.textpassdomain.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(11, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(245, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Plese use Domain / Local credentials"
        '
        'btnglobalvar
        '
        Me.btnglobalvar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnglobalvar.ForeColor = System.Drawing.Color.Black
        Me.btnglobalvar.Location = New System.Drawing.Point(181, 148)
        Me.btnglobalvar.Name = "btnglobalvar"
        Me.btnglobalvar.Size = New System.Drawing.Size(64, 31)
        Me.btnglobalvar.TabIndex = 3
        Me.btnglobalvar.Text = "&Login"
        Me.btnglobalvar.UseVisualStyleBackColor = True
        '
        'btncancel
        '
        Me.btncancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btncancel.ForeColor = System.Drawing.Color.Black
        Me.btncancel.Location = New System.Drawing.Point(181, 185)
        Me.btncancel.Name = "btncancel"
        Me.btncancel.Size = New System.Drawing.Size(64, 32)
        Me.btncancel.TabIndex = 7
        Me.btncancel.Text = "&Exit"
        Me.btncancel.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 245)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(175, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Use a Domain or local user remote: "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(20, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Domain:"
        '
        'boxdomain
        '
        Me.boxdomain.Location = New System.Drawing.Point(23, 83)
        Me.boxdomain.Name = "boxdomain"
        Me.boxdomain.Size = New System.Drawing.Size(127, 20)
        Me.boxdomain.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(12, 264)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(256, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "you can use vnc /<password>   if only want use vnc"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(181, 62)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(75, 80)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(11, 285)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(238, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "This credentials are also used to ultravnc installer"
        '
        'globalvar
        '
        Me.AcceptButton = Me.btnglobalvar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(281, 307)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.boxdomain)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btncancel)
        Me.Controls.Add(Me.btnglobalvar)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbnpassdomain)
        Me.Controls.Add(Me.textpassdomain)
        Me.Controls.Add(Me.lbndomain)
        Me.Controls.Add(Me.textuserdomain)
        Me.ForeColor = System.Drawing.SystemColors.GrayText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "globalvar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents textuserdomain As System.Windows.Forms.TextBox
    Friend WithEvents lbndomain As System.Windows.Forms.Label
    Friend WithEvents lbnpassdomain As System.Windows.Forms.Label
    Friend WithEvents textpassdomain As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnglobalvar As System.Windows.Forms.Button
    Friend WithEvents btncancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents boxdomain As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
