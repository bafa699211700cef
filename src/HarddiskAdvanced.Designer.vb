<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HarddiskAdvanced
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
        Me.treHrdDskAdvan = New System.Windows.Forms.TreeView()
        Me.SuspendLayout()
        '
        'treHrdDskAdvan
        '
        Me.treHrdDskAdvan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.treHrdDskAdvan.Location = New System.Drawing.Point(0, 0)
        Me.treHrdDskAdvan.Name = "treHrdDskAdvan"
        Me.treHrdDskAdvan.Size = New System.Drawing.Size(435, 375)
        Me.treHrdDskAdvan.TabIndex = 1
        '
        'HarddiskAdvanced
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 375)
        Me.Controls.Add(Me.treHrdDskAdvan)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(451, 409)
        Me.Name = "HarddiskAdvanced"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HarddiskAdvanced"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents treHrdDskAdvan As System.Windows.Forms.TreeView
End Class
