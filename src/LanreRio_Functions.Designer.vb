<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LanreRio_Functions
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
        Me.Label_Functions = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label_Functions
        '
        Me.Label_Functions.AutoSize = True
        Me.Label_Functions.Location = New System.Drawing.Point(12, 9)
        Me.Label_Functions.Name = "Label_Functions"
        Me.Label_Functions.Size = New System.Drawing.Size(56, 13)
        Me.Label_Functions.TabIndex = 0
        Me.Label_Functions.Text = "Functions!"
        '
        'LanreRio_Functions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(239, 125)
        Me.Controls.Add(Me.Label_Functions)
        Me.Name = "LanreRio_Functions"
        Me.Text = "LanreRio Functions"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_Functions As System.Windows.Forms.Label
End Class
