<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SWQQview
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SWQQview))
        Me.WQ2 = New System.Windows.Forms.ListView()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.LQueue = New System.Windows.Forms.Label()
        Me.ExitBut = New System.Windows.Forms.Button()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WQ2
        '
        Me.WQ2.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.WQ2.BackgroundImage = My.Resources.Resources.mypbx_background
        Me.WQ2.BackgroundImageTiled = True
        Me.WQ2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WQ2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WQ2.ForeColor = System.Drawing.Color.Transparent
        Me.WQ2.GridLines = True
        Me.WQ2.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.WQ2.Location = New System.Drawing.Point(14, 30)
        Me.WQ2.Name = "WQ2"
        Me.WQ2.Size = New System.Drawing.Size(240, 212)
        Me.WQ2.TabIndex = 136
        Me.WQ2.UseCompatibleStateImageBehavior = False
        Me.WQ2.View = System.Windows.Forms.View.Details
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.mypbx_background
        Me.PictureBox4.InitialImage = Nothing
        Me.PictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(268, 30)
        Me.PictureBox4.TabIndex = 188
        Me.PictureBox4.TabStop = False
        '
        'LQueue
        '
        Me.LQueue.BackColor = System.Drawing.Color.Black
        Me.LQueue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.LQueue.ForeColor = System.Drawing.Color.White
        Me.LQueue.Location = New System.Drawing.Point(0, 0)
        Me.LQueue.Name = "LQueue"
        Me.LQueue.Size = New System.Drawing.Size(278, 26)
        Me.LQueue.TabIndex = 190
        Me.LQueue.Text = "2nd Queue"
        Me.LQueue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ExitBut
        '
        Me.ExitBut.BackColor = System.Drawing.Color.Black
        Me.ExitBut.BackgroundImage = My.Resources.Resources.abbrechen
        Me.ExitBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ExitBut.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.ExitBut.FlatAppearance.BorderSize = 0
        Me.ExitBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ExitBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ExitBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExitBut.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitBut.ForeColor = System.Drawing.Color.White
        Me.ExitBut.Location = New System.Drawing.Point(240, 3)
        Me.ExitBut.Name = "ExitBut"
        Me.ExitBut.Size = New System.Drawing.Size(21, 21)
        Me.ExitBut.TabIndex = 191
        Me.ExitBut.UseVisualStyleBackColor = False
        '
        'SWQQview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.mypbx_background
        Me.ClientSize = New System.Drawing.Size(268, 257)
        Me.Controls.Add(Me.ExitBut)
        Me.Controls.Add(Me.LQueue)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.WQ2)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SWQQview"
        Me.Text = "Second Queue View"
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WQ2 As System.Windows.Forms.ListView
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents LQueue As System.Windows.Forms.Label
    Friend WithEvents ExitBut As System.Windows.Forms.Button
End Class
