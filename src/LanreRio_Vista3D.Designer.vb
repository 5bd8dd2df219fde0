<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LanreRio_Vista3D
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
        Me.Button_3D_Aurora = New System.Windows.Forms.Button()
        Me.Button_3D_Bubbles = New System.Windows.Forms.Button()
        Me.Label_Vista3D = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button_3D_Aurora
        '
        Me.Button_3D_Aurora.Location = New System.Drawing.Point(15, 153)
        Me.Button_3D_Aurora.Name = "Button_3D_Aurora"
        Me.Button_3D_Aurora.Size = New System.Drawing.Size(75, 23)
        Me.Button_3D_Aurora.TabIndex = 9
        Me.Button_3D_Aurora.Text = "Aurora"
        Me.Button_3D_Aurora.UseVisualStyleBackColor = True
        '
        'Button_3D_Bubbles
        '
        Me.Button_3D_Bubbles.Location = New System.Drawing.Point(95, 153)
        Me.Button_3D_Bubbles.Name = "Button_3D_Bubbles"
        Me.Button_3D_Bubbles.Size = New System.Drawing.Size(75, 23)
        Me.Button_3D_Bubbles.TabIndex = 10
        Me.Button_3D_Bubbles.Text = "Bubbles"
        Me.Button_3D_Bubbles.UseVisualStyleBackColor = True
        '
        'Label_Vista3D
        '
        Me.Label_Vista3D.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label_Vista3D.Location = New System.Drawing.Point(12, 9)
        Me.Label_Vista3D.Name = "Label_Vista3D"
        Me.Label_Vista3D.Size = New System.Drawing.Size(158, 141)
        Me.Label_Vista3D.TabIndex = 11
        Me.Label_Vista3D.Text = "These animations will take a little while to load and will disable Aero 3D while " & _
            "they are running." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You may hit the Escape key to close them once they begin r" & _
            "unning."
        '
        'LanreRio_Vista3D
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96, 96)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(182, 188)
        Me.Controls.Add(Me.Button_3D_Bubbles)
        Me.Controls.Add(Me.Button_3D_Aurora)
        Me.Controls.Add(Me.Label_Vista3D)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LanreRio_Vista3D"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LanreRio Vista3D"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button_3D_Aurora As System.Windows.Forms.Button
    Friend WithEvents Button_3D_Bubbles As System.Windows.Forms.Button
    Friend WithEvents Label_Vista3D As System.Windows.Forms.Label
End Class
