<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class copydirectory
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
        Me.searchdir = New System.DirectoryServices.DirectorySearcher()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'searchdir
        '
        Me.searchdir.ClientTimeout = System.TimeSpan.Parse("-00:00:01")
        Me.searchdir.ServerPageTimeLimit = System.TimeSpan.Parse("-00:00:01")
        Me.searchdir.ServerTimeLimit = System.TimeSpan.Parse("-00:00:01")
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(27, 89)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 0
        '
        'copydirectory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 270)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "copydirectory"
        Me.Text = "copydirectory"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents searchdir As System.DirectoryServices.DirectorySearcher
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
