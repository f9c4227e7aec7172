<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Braille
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
        Me.TBRline = New System.Windows.Forms.Label()
        Me.SynchLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TBRline
        '
        Me.TBRline.BackColor = System.Drawing.Color.White
        Me.TBRline.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBRline.Font = New System.Drawing.Font("Courier New", 27.75!, System.Drawing.FontStyle.Bold)
        Me.TBRline.Location = New System.Drawing.Point(3, 19)
        Me.TBRline.Name = "TBRline"
        Me.TBRline.Size = New System.Drawing.Size(945, 37)
        Me.TBRline.TabIndex = 211
        Me.TBRline.Text = "123"
        '
        'SynchLabel
        '
        Me.SynchLabel.AutoSize = True
        Me.SynchLabel.BackColor = System.Drawing.Color.White
        Me.SynchLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SynchLabel.Font = New System.Drawing.Font("Courier New", 27.75!, System.Drawing.FontStyle.Bold)
        Me.SynchLabel.Location = New System.Drawing.Point(954, 15)
        Me.SynchLabel.Name = "SynchLabel"
        Me.SynchLabel.Size = New System.Drawing.Size(0, 41)
        Me.SynchLabel.TabIndex = 212
        Me.SynchLabel.Visible = False
        '
        'Braille
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(951, 60)
        Me.Controls.Add(Me.SynchLabel)
        Me.Controls.Add(Me.TBRline)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Braille"
        Me.ShowIcon = False
        Me.Text = "Braille"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TBRline As System.Windows.Forms.Label
    Friend WithEvents SynchLabel As System.Windows.Forms.Label
End Class
