<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WQview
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WQview))
        Me.WQ1 = New System.Windows.Forms.ListView()
        Me.Minimize = New System.Windows.Forms.Button()
        Me.SLswitch = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LQueue = New System.Windows.Forms.Label()
        Me.ExitBut = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'WQ1
        '
        Me.WQ1.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.WQ1.BackgroundImage = My.Resources.Resources.mypbx_background
        Me.WQ1.BackgroundImageTiled = True
        Me.WQ1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WQ1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.WQ1.ForeColor = System.Drawing.Color.Transparent
        Me.WQ1.GridLines = True
        Me.WQ1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.WQ1.Location = New System.Drawing.Point(14, 30)
        Me.WQ1.Name = "WQ1"
        Me.WQ1.Size = New System.Drawing.Size(240, 212)
        Me.WQ1.TabIndex = 135
        Me.WQ1.UseCompatibleStateImageBehavior = False
        Me.WQ1.View = System.Windows.Forms.View.Details
        '
        'Minimize
        '
        Me.Minimize.BackColor = System.Drawing.Color.Black
        Me.Minimize.BackgroundImage = My.Resources.Resources.Corner2
        Me.Minimize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Minimize.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Minimize.FlatAppearance.BorderSize = 0
        Me.Minimize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Minimize.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minimize.ForeColor = System.Drawing.Color.White
        Me.Minimize.Location = New System.Drawing.Point(181, 2)
        Me.Minimize.Name = "Minimize"
        Me.Minimize.Size = New System.Drawing.Size(21, 21)
        Me.Minimize.TabIndex = 186
        Me.ToolTip1.SetToolTip(Me.Minimize, "Undock/Dock on the right (dispose windows in requested monitor)")
        Me.Minimize.UseVisualStyleBackColor = False
        '
        'SLswitch
        '
        Me.SLswitch.BackColor = System.Drawing.Color.Black
        Me.SLswitch.BackgroundImage = My.Resources.Resources.LSList2KL
        Me.SLswitch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SLswitch.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.SLswitch.FlatAppearance.BorderSize = 0
        Me.SLswitch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SLswitch.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SLswitch.ForeColor = System.Drawing.Color.White
        Me.SLswitch.Location = New System.Drawing.Point(208, 2)
        Me.SLswitch.Name = "SLswitch"
        Me.SLswitch.Size = New System.Drawing.Size(21, 21)
        Me.SLswitch.TabIndex = 187
        Me.ToolTip1.SetToolTip(Me.SLswitch, "Small/Large list")
        Me.SLswitch.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = False
        '
        'LQueue
        '
        Me.LQueue.BackColor = System.Drawing.Color.Black
        Me.LQueue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.LQueue.ForeColor = System.Drawing.Color.White
        Me.LQueue.Location = New System.Drawing.Point(0, 0)
        Me.LQueue.Name = "LQueue"
        Me.LQueue.Size = New System.Drawing.Size(269, 26)
        Me.LQueue.TabIndex = 188
        Me.LQueue.Text = "Queue"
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
        Me.ExitBut.Location = New System.Drawing.Point(235, 3)
        Me.ExitBut.Name = "ExitBut"
        Me.ExitBut.Size = New System.Drawing.Size(21, 21)
        Me.ExitBut.TabIndex = 189
        Me.ExitBut.UseVisualStyleBackColor = False
        '
        'WQview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.mypbx_background
        Me.ClientSize = New System.Drawing.Size(268, 257)
        Me.Controls.Add(Me.Minimize)
        Me.Controls.Add(Me.SLswitch)
        Me.Controls.Add(Me.ExitBut)
        Me.Controls.Add(Me.LQueue)
        Me.Controls.Add(Me.WQ1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "WQview"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "Main Queue View"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WQ1 As System.Windows.Forms.ListView
    Friend WithEvents Minimize As System.Windows.Forms.Button
    Friend WithEvents SLswitch As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LQueue As System.Windows.Forms.Label
    Friend WithEvents ExitBut As System.Windows.Forms.Button

End Class
