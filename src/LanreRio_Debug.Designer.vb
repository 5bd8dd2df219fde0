<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LanreRio_Debug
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
        Me.GroupBox_Debug = New System.Windows.Forms.GroupBox()
        Me.Button_DebugWeb = New System.Windows.Forms.Button()
        Me.Button_DebugXP = New System.Windows.Forms.Button()
        Me.Button_DebugVista = New System.Windows.Forms.Button()
        Me.Button_Debug2K3 = New System.Windows.Forms.Button()
        Me.Button_Debug2008 = New System.Windows.Forms.Button()
        Me.Button_DebugWin7 = New System.Windows.Forms.Button()
        Me.GroupBox_Debug.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox_Debug
        '
        Me.GroupBox_Debug.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Debug.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox_Debug.Controls.Add(Me.Button_DebugWin7)
        Me.GroupBox_Debug.Controls.Add(Me.Button_Debug2008)
        Me.GroupBox_Debug.Controls.Add(Me.Button_DebugWeb)
        Me.GroupBox_Debug.Controls.Add(Me.Button_DebugXP)
        Me.GroupBox_Debug.Controls.Add(Me.Button_DebugVista)
        Me.GroupBox_Debug.Controls.Add(Me.Button_Debug2K3)
        Me.GroupBox_Debug.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox_Debug.Name = "GroupBox_Debug"
        Me.GroupBox_Debug.Size = New System.Drawing.Size(112, 300)
        Me.GroupBox_Debug.TabIndex = 23
        Me.GroupBox_Debug.TabStop = False
        Me.GroupBox_Debug.Text = "Debug"
        '
        'Button_DebugWeb
        '
        Me.Button_DebugWeb.AutoSize = True
        Me.Button_DebugWeb.Location = New System.Drawing.Point(6, 269)
        Me.Button_DebugWeb.Name = "Button_DebugWeb"
        Me.Button_DebugWeb.Size = New System.Drawing.Size(100, 25)
        Me.Button_DebugWeb.TabIndex = 22
        Me.Button_DebugWeb.Text = "Reset WebLinks"
        Me.Button_DebugWeb.UseVisualStyleBackColor = True
        Me.Button_DebugWeb.Visible = False
        '
        'Button_DebugXP
        '
        Me.Button_DebugXP.AutoSize = True
        Me.Button_DebugXP.Location = New System.Drawing.Point(6, 22)
        Me.Button_DebugXP.Name = "Button_DebugXP"
        Me.Button_DebugXP.Size = New System.Drawing.Size(100, 25)
        Me.Button_DebugXP.TabIndex = 20
        Me.Button_DebugXP.Text = "XP"
        Me.Button_DebugXP.UseVisualStyleBackColor = True
        '
        'Button_DebugVista
        '
        Me.Button_DebugVista.AutoSize = True
        Me.Button_DebugVista.Location = New System.Drawing.Point(6, 104)
        Me.Button_DebugVista.Name = "Button_DebugVista"
        Me.Button_DebugVista.Size = New System.Drawing.Size(100, 25)
        Me.Button_DebugVista.TabIndex = 19
        Me.Button_DebugVista.Text = "Vista"
        Me.Button_DebugVista.UseVisualStyleBackColor = True
        '
        'Button_Debug2K3
        '
        Me.Button_Debug2K3.AutoSize = True
        Me.Button_Debug2K3.Location = New System.Drawing.Point(6, 63)
        Me.Button_Debug2K3.Name = "Button_Debug2K3"
        Me.Button_Debug2K3.Size = New System.Drawing.Size(100, 25)
        Me.Button_Debug2K3.TabIndex = 21
        Me.Button_Debug2K3.Text = "2003"
        Me.Button_Debug2K3.UseVisualStyleBackColor = True
        '
        'Button_Debug2008
        '
        Me.Button_Debug2008.Location = New System.Drawing.Point(6, 144)
        Me.Button_Debug2008.Name = "Button_Debug2008"
        Me.Button_Debug2008.Size = New System.Drawing.Size(100, 25)
        Me.Button_Debug2008.TabIndex = 23
        Me.Button_Debug2008.Text = "2008"
        Me.Button_Debug2008.UseVisualStyleBackColor = True
        '
        'Button_DebugWin7
        '
        Me.Button_DebugWin7.Location = New System.Drawing.Point(6, 185)
        Me.Button_DebugWin7.Name = "Button_DebugWin7"
        Me.Button_DebugWin7.Size = New System.Drawing.Size(100, 25)
        Me.Button_DebugWin7.TabIndex = 24
        Me.Button_DebugWin7.Text = "Windows 7"
        Me.Button_DebugWin7.UseVisualStyleBackColor = True
        '
        'LanreRio_Debug
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(134, 324)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox_Debug)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LanreRio_Debug"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Debug"
        Me.TopMost = True
        Me.GroupBox_Debug.ResumeLayout(False)
        Me.GroupBox_Debug.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox_Debug As System.Windows.Forms.GroupBox
    Friend WithEvents Button_DebugXP As System.Windows.Forms.Button
    Friend WithEvents Button_DebugVista As System.Windows.Forms.Button
    Friend WithEvents Button_Debug2K3 As System.Windows.Forms.Button
    Friend WithEvents Button_DebugWeb As System.Windows.Forms.Button
    Friend WithEvents Button_DebugWin7 As System.Windows.Forms.Button
    Friend WithEvents Button_Debug2008 As System.Windows.Forms.Button
End Class
