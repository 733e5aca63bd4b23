<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class options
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
        Me.keeptop = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.hidenews = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'keeptop
        '
        Me.keeptop.AutoSize = True
        Me.keeptop.Checked = My.MySettings.Default.keeptop
        Me.keeptop.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "keeptop", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.keeptop.Location = New System.Drawing.Point(1, 24)
        Me.keeptop.Name = "keeptop"
        Me.keeptop.Size = New System.Drawing.Size(84, 17)
        Me.keeptop.TabIndex = 5
        Me.keeptop.Text = "Keep on top"
        Me.keeptop.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(39, 47)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'hidenews
        '
        Me.hidenews.AutoSize = True
        Me.hidenews.Checked = My.MySettings.Default.hidenews
        Me.hidenews.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "hidenews", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.hidenews.Location = New System.Drawing.Point(1, 1)
        Me.hidenews.Name = "hidenews"
        Me.hidenews.Size = New System.Drawing.Size(133, 17)
        Me.hidenews.TabIndex = 4
        Me.hidenews.Text = "Hide News on Start-up"
        Me.hidenews.UseVisualStyleBackColor = True
        '
        'options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(149, 74)
        Me.Controls.Add(Me.keeptop)
        Me.Controls.Add(Me.hidenews)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "options"
        Me.Text = "Options"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents keeptop As System.Windows.Forms.CheckBox
    Friend WithEvents hidenews As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
