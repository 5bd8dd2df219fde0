<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LanreRio_SA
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LanreRio_SA))
        Me.PictureBox_SA = New System.Windows.Forms.PictureBox
        Me.LinkLabel_SA = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.PictureBox_SA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox_SA
        '
        Me.PictureBox_SA.Image = CType(resources.GetObject("PictureBox_SA.Image"), System.Drawing.Image)
        Me.PictureBox_SA.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox_SA.Name = "PictureBox_SA"
        Me.PictureBox_SA.Size = New System.Drawing.Size(110, 120)
        Me.PictureBox_SA.TabIndex = 1
        Me.PictureBox_SA.TabStop = False
        '
        'LinkLabel_SA
        '
        Me.LinkLabel_SA.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel_SA.AutoSize = True
        Me.LinkLabel_SA.Location = New System.Drawing.Point(128, 118)
        Me.LinkLabel_SA.Name = "LinkLabel_SA"
        Me.LinkLabel_SA.Size = New System.Drawing.Size(87, 13)
        Me.LinkLabel_SA.TabIndex = 2
        Me.LinkLabel_SA.TabStop = True
        Me.LinkLabel_SA.Text = "Something Awful"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Location = New System.Drawing.Point(128, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 78)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Do you have stairs in your house?"
        '
        'LanreRio_SA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(231, 140)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LinkLabel_SA)
        Me.Controls.Add(Me.PictureBox_SA)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LanreRio_SA"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "what"
        CType(Me.PictureBox_SA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox_SA As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel_SA As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
