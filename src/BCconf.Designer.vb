<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BCconf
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BCconf))
        Me.SKonfig = New System.Windows.Forms.Button()
        Me.Confdur = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GoKonfig = New System.Windows.Forms.Button()
        Me.ProZeile = New System.Windows.Forms.TextBox()
        Me.Longname = New System.Windows.Forms.TextBox()
        Me.fLine = New System.Windows.Forms.TextBox()
        Me.Sline = New System.Windows.Forms.TextBox()
        Me.Number = New System.Windows.Forms.TextBox()
        Me.Group2 = New System.Windows.Forms.CheckBox()
        Me.Group1 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AddItemBut = New System.Windows.Forms.Button()
        Me.DelKey = New System.Windows.Forms.Button()
        Me.PublicMy = New System.Windows.Forms.CheckBox()
        Me.Vis1 = New System.Windows.Forms.Button()
        Me.Vis2 = New System.Windows.Forms.Button()
        Me.ExitBut = New System.Windows.Forms.Button()
        Me.PubFirst = New System.Windows.Forms.CheckBox()
        Me.Ueberschrift = New System.Windows.Forms.Label()
        Me.SetupGB = New System.Windows.Forms.GroupBox()
        Me.KeyList = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Glim1 = New System.Windows.Forms.PictureBox()
        Me.Glim2 = New System.Windows.Forms.PictureBox()
        Me.SetupGB.SuspendLayout()
        CType(Me.Glim1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Glim2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SKonfig
        '
        Me.SKonfig.BackColor = System.Drawing.Color.Gray
        Me.SKonfig.Enabled = False
        Me.SKonfig.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.SKonfig.FlatAppearance.BorderSize = 4
        Me.SKonfig.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SKonfig.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SKonfig.ForeColor = System.Drawing.Color.White
        Me.SKonfig.Location = New System.Drawing.Point(161, 194)
        Me.SKonfig.Name = "SKonfig"
        Me.SKonfig.Size = New System.Drawing.Size(75, 50)
        Me.SKonfig.TabIndex = 147
        Me.SKonfig.UseVisualStyleBackColor = False
        '
        'Confdur
        '
        Me.Confdur.Interval = 1000
        '
        'GoKonfig
        '
        Me.GoKonfig.BackColor = System.Drawing.Color.White
        Me.GoKonfig.BackgroundImage = My.Resources.Resources.Setup_022
        Me.GoKonfig.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GoKonfig.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.GoKonfig.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.GoKonfig.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GoKonfig.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GoKonfig.ForeColor = System.Drawing.Color.Transparent
        Me.GoKonfig.Location = New System.Drawing.Point(3, 2)
        Me.GoKonfig.Name = "GoKonfig"
        Me.GoKonfig.Size = New System.Drawing.Size(21, 21)
        Me.GoKonfig.TabIndex = 189
        Me.ToolTip1.SetToolTip(Me.GoKonfig, "open key setup")
        Me.GoKonfig.UseVisualStyleBackColor = False
        '
        'ProZeile
        '
        Me.ProZeile.BackColor = System.Drawing.Color.DarkGray
        Me.ProZeile.Location = New System.Drawing.Point(215, 13)
        Me.ProZeile.MaxLength = 2
        Me.ProZeile.Name = "ProZeile"
        Me.ProZeile.Size = New System.Drawing.Size(21, 20)
        Me.ProZeile.TabIndex = 193
        Me.ProZeile.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ProZeile, "Enter number of keys in one line")
        '
        'Longname
        '
        Me.Longname.BackColor = System.Drawing.Color.DarkGray
        Me.Longname.ForeColor = System.Drawing.Color.White
        Me.Longname.Location = New System.Drawing.Point(86, 114)
        Me.Longname.Name = "Longname"
        Me.Longname.Size = New System.Drawing.Size(151, 20)
        Me.Longname.TabIndex = 2
        Me.Longname.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Longname, "Enter long Name ")
        '
        'fLine
        '
        Me.fLine.BackColor = System.Drawing.Color.DarkGray
        Me.fLine.ForeColor = System.Drawing.Color.White
        Me.fLine.Location = New System.Drawing.Point(86, 140)
        Me.fLine.MaxLength = 20
        Me.fLine.Name = "fLine"
        Me.fLine.Size = New System.Drawing.Size(151, 20)
        Me.fLine.TabIndex = 3
        Me.fLine.TabStop = False
        Me.ToolTip1.SetToolTip(Me.fLine, "Enter first line ")
        '
        'Sline
        '
        Me.Sline.BackColor = System.Drawing.Color.DarkGray
        Me.Sline.ForeColor = System.Drawing.Color.White
        Me.Sline.Location = New System.Drawing.Point(190, 255)
        Me.Sline.MaxLength = 6
        Me.Sline.Name = "Sline"
        Me.Sline.Size = New System.Drawing.Size(53, 20)
        Me.Sline.TabIndex = 4
        Me.Sline.TabStop = False
        Me.Sline.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Sline, "Enter second line ")
        Me.Sline.Visible = False
        '
        'Number
        '
        Me.Number.BackColor = System.Drawing.Color.DarkGray
        Me.Number.ForeColor = System.Drawing.Color.White
        Me.Number.Location = New System.Drawing.Point(86, 166)
        Me.Number.MaxLength = 32
        Me.Number.Name = "Number"
        Me.Number.Size = New System.Drawing.Size(151, 20)
        Me.Number.TabIndex = 4
        Me.Number.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Number, "Enter Number to call (with trunk access code)")
        '
        'Group2
        '
        Me.Group2.AutoSize = True
        Me.Group2.BackColor = System.Drawing.Color.Gray
        Me.Group2.BackgroundImage = My.Resources.Resources.mypbx_background
        Me.Group2.Location = New System.Drawing.Point(9, 217)
        Me.Group2.Name = "Group2"
        Me.Group2.Size = New System.Drawing.Size(64, 17)
        Me.Group2.TabIndex = 6
        Me.Group2.Text = "Group 2"
        Me.ToolTip1.SetToolTip(Me.Group2, "Mark member of Group 2 (blue)")
        Me.Group2.UseVisualStyleBackColor = False
        '
        'Group1
        '
        Me.Group1.AutoSize = True
        Me.Group1.BackColor = System.Drawing.Color.Gray
        Me.Group1.BackgroundImage = My.Resources.Resources.mypbx_background
        Me.Group1.Location = New System.Drawing.Point(9, 194)
        Me.Group1.Name = "Group1"
        Me.Group1.Size = New System.Drawing.Size(64, 17)
        Me.Group1.TabIndex = 5
        Me.Group1.Text = "Group 1"
        Me.ToolTip1.SetToolTip(Me.Group1, "Mark member of Group 1 (green)")
        Me.Group1.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(7, 163)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 23)
        Me.Label4.TabIndex = 201
        Me.Label4.Text = "Number"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label4, "Enter Number to call (with trunk access code)")
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(111, 252)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 23)
        Me.Label3.TabIndex = 200
        Me.Label3.Text = "2.Line"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label3, "Enter second line ")
        Me.Label3.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(7, 137)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 23)
        Me.Label2.TabIndex = 199
        Me.Label2.Text = "Label"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label2, "Enter Key Label")
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(7, 111)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 23)
        Me.Label1.TabIndex = 198
        Me.Label1.Text = "Long Name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label1, "Enter long Name ")
        '
        'AddItemBut
        '
        Me.AddItemBut.BackColor = System.Drawing.Color.Gray
        Me.AddItemBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AddItemBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddItemBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddItemBut.ForeColor = System.Drawing.Color.White
        Me.AddItemBut.Location = New System.Drawing.Point(10, 87)
        Me.AddItemBut.Name = "AddItemBut"
        Me.AddItemBut.Size = New System.Drawing.Size(21, 21)
        Me.AddItemBut.TabIndex = 307
        Me.AddItemBut.Text = "+"
        Me.AddItemBut.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.AddItemBut, "Add Item")
        Me.AddItemBut.UseVisualStyleBackColor = False
        '
        'DelKey
        '
        Me.DelKey.BackColor = System.Drawing.SystemColors.Control
        Me.DelKey.BackgroundImage = My.Resources.Resources.NoX
        Me.DelKey.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DelKey.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DelKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelKey.Location = New System.Drawing.Point(216, 87)
        Me.DelKey.Name = "DelKey"
        Me.DelKey.Size = New System.Drawing.Size(21, 21)
        Me.DelKey.TabIndex = 196
        Me.ToolTip1.SetToolTip(Me.DelKey, "Delete Item")
        Me.DelKey.UseVisualStyleBackColor = False
        '
        'PublicMy
        '
        Me.PublicMy.AutoSize = True
        Me.PublicMy.BackColor = System.Drawing.Color.Gray
        Me.PublicMy.BackgroundImage = My.Resources.Resources.mypbx_background
        Me.PublicMy.Location = New System.Drawing.Point(9, 255)
        Me.PublicMy.Name = "PublicMy"
        Me.PublicMy.Size = New System.Drawing.Size(55, 17)
        Me.PublicMy.TabIndex = 7
        Me.PublicMy.Text = "Public"
        Me.ToolTip1.SetToolTip(Me.PublicMy, "if checked also other Agents can access (depends of general setup)")
        Me.PublicMy.UseVisualStyleBackColor = False
        '
        'Vis1
        '
        Me.Vis1.BackColor = System.Drawing.Color.DimGray
        Me.Vis1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Vis1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Vis1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Vis1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vis1.ForeColor = System.Drawing.Color.White
        Me.Vis1.Location = New System.Drawing.Point(28, 2)
        Me.Vis1.Name = "Vis1"
        Me.Vis1.Size = New System.Drawing.Size(21, 21)
        Me.Vis1.TabIndex = 195
        Me.Vis1.Text = "1"
        Me.ToolTip1.SetToolTip(Me.Vis1, "Small/Large list")
        Me.Vis1.UseVisualStyleBackColor = False
        '
        'Vis2
        '
        Me.Vis2.BackColor = System.Drawing.Color.DimGray
        Me.Vis2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Vis2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Vis2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Vis2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vis2.ForeColor = System.Drawing.Color.White
        Me.Vis2.Location = New System.Drawing.Point(53, 2)
        Me.Vis2.Name = "Vis2"
        Me.Vis2.Size = New System.Drawing.Size(21, 21)
        Me.Vis2.TabIndex = 196
        Me.Vis2.Text = "2"
        Me.ToolTip1.SetToolTip(Me.Vis2, "Small/Large list")
        Me.Vis2.UseVisualStyleBackColor = False
        '
        'ExitBut
        '
        Me.ExitBut.BackColor = System.Drawing.Color.DimGray
        Me.ExitBut.BackgroundImage = My.Resources.Resources.Aufgeben_04
        Me.ExitBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ExitBut.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ExitBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExitBut.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitBut.ForeColor = System.Drawing.Color.White
        Me.ExitBut.Location = New System.Drawing.Point(9, 13)
        Me.ExitBut.Name = "ExitBut"
        Me.ExitBut.Size = New System.Drawing.Size(21, 21)
        Me.ExitBut.TabIndex = 209
        Me.ToolTip1.SetToolTip(Me.ExitBut, "Exit and Save")
        Me.ExitBut.UseVisualStyleBackColor = False
        '
        'PubFirst
        '
        Me.PubFirst.AutoSize = True
        Me.PubFirst.BackColor = System.Drawing.Color.Gray
        Me.PubFirst.BackgroundImage = My.Resources.Resources.mypbx_background
        Me.PubFirst.Location = New System.Drawing.Point(63, 13)
        Me.PubFirst.Name = "PubFirst"
        Me.PubFirst.Size = New System.Drawing.Size(74, 17)
        Me.PubFirst.TabIndex = 308
        Me.PubFirst.Text = "Public first"
        Me.ToolTip1.SetToolTip(Me.PubFirst, "if checked public keys appears first")
        Me.PubFirst.UseVisualStyleBackColor = False
        '
        'Ueberschrift
        '
        Me.Ueberschrift.BackColor = System.Drawing.Color.Transparent
        Me.Ueberschrift.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Ueberschrift.ForeColor = System.Drawing.Color.White
        Me.Ueberschrift.Location = New System.Drawing.Point(0, 2)
        Me.Ueberschrift.Name = "Ueberschrift"
        Me.Ueberschrift.Size = New System.Drawing.Size(483, 41)
        Me.Ueberschrift.TabIndex = 190
        Me.Ueberschrift.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SetupGB
        '
        Me.SetupGB.BackgroundImage = My.Resources.Resources.mypbx_background
        Me.SetupGB.Controls.Add(Me.PubFirst)
        Me.SetupGB.Controls.Add(Me.ProZeile)
        Me.SetupGB.Controls.Add(Me.ExitBut)
        Me.SetupGB.Controls.Add(Me.PublicMy)
        Me.SetupGB.Controls.Add(Me.Number)
        Me.SetupGB.Controls.Add(Me.Sline)
        Me.SetupGB.Controls.Add(Me.SKonfig)
        Me.SetupGB.Controls.Add(Me.fLine)
        Me.SetupGB.Controls.Add(Me.Longname)
        Me.SetupGB.Controls.Add(Me.Group2)
        Me.SetupGB.Controls.Add(Me.Group1)
        Me.SetupGB.Controls.Add(Me.Label4)
        Me.SetupGB.Controls.Add(Me.Label3)
        Me.SetupGB.Controls.Add(Me.Label2)
        Me.SetupGB.Controls.Add(Me.Label1)
        Me.SetupGB.Controls.Add(Me.AddItemBut)
        Me.SetupGB.Controls.Add(Me.DelKey)
        Me.SetupGB.Controls.Add(Me.KeyList)
        Me.SetupGB.Controls.Add(Me.Label15)
        Me.SetupGB.ForeColor = System.Drawing.Color.White
        Me.SetupGB.Location = New System.Drawing.Point(2, 38)
        Me.SetupGB.Name = "SetupGB"
        Me.SetupGB.Size = New System.Drawing.Size(251, 278)
        Me.SetupGB.TabIndex = 1
        Me.SetupGB.TabStop = False
        Me.SetupGB.Text = "Setup"
        Me.SetupGB.Visible = False
        '
        'KeyList
        '
        Me.KeyList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyList.FormattingEnabled = True
        Me.KeyList.Location = New System.Drawing.Point(10, 60)
        Me.KeyList.Name = "KeyList"
        Me.KeyList.Size = New System.Drawing.Size(227, 21)
        Me.KeyList.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(158, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(62, 23)
        Me.Label15.TabIndex = 194
        Me.Label15.Text = "Key/Line"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Glim1
        '
        Me.Glim1.BackColor = System.Drawing.Color.Transparent
        Me.Glim1.BackgroundImage = My.Resources.Resources.mypbx_border_big_active_180
        Me.Glim1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Glim1.Location = New System.Drawing.Point(28, 24)
        Me.Glim1.Name = "Glim1"
        Me.Glim1.Size = New System.Drawing.Size(21, 8)
        Me.Glim1.TabIndex = 200
        Me.Glim1.TabStop = False
        Me.Glim1.Visible = False
        '
        'Glim2
        '
        Me.Glim2.BackColor = System.Drawing.Color.Transparent
        Me.Glim2.BackgroundImage = My.Resources.Resources.mypbx_border_big_active_180
        Me.Glim2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Glim2.Location = New System.Drawing.Point(53, 24)
        Me.Glim2.Name = "Glim2"
        Me.Glim2.Size = New System.Drawing.Size(21, 8)
        Me.Glim2.TabIndex = 201
        Me.Glim2.TabStop = False
        Me.Glim2.Visible = False
        '
        'BCconf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.BackgroundImage = My.Resources.Resources.mypbx_background
        Me.ClientSize = New System.Drawing.Size(257, 323)
        Me.Controls.Add(Me.Glim2)
        Me.Controls.Add(Me.Glim1)
        Me.Controls.Add(Me.Vis2)
        Me.Controls.Add(Me.Vis1)
        Me.Controls.Add(Me.SetupGB)
        Me.Controls.Add(Me.GoKonfig)
        Me.Controls.Add(Me.Ueberschrift)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(77, 110)
        Me.Name = "BCconf"
        Me.Text = "Speed Dial Tab"
        Me.SetupGB.ResumeLayout(False)
        Me.SetupGB.PerformLayout()
        CType(Me.Glim1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Glim2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SKonfig As System.Windows.Forms.Button
    Friend WithEvents Confdur As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GoKonfig As System.Windows.Forms.Button
    Friend WithEvents Ueberschrift As System.Windows.Forms.Label
    Friend WithEvents ProZeile As System.Windows.Forms.TextBox
    Friend WithEvents SetupGB As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents KeyList As System.Windows.Forms.ComboBox
    Friend WithEvents DelKey As System.Windows.Forms.Button
    Friend WithEvents Number As System.Windows.Forms.TextBox
    Friend WithEvents Sline As System.Windows.Forms.TextBox
    Friend WithEvents fLine As System.Windows.Forms.TextBox
    Friend WithEvents Longname As System.Windows.Forms.TextBox
    Friend WithEvents Group2 As System.Windows.Forms.CheckBox
    Friend WithEvents Group1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AddItemBut As System.Windows.Forms.Button
    Friend WithEvents PublicMy As System.Windows.Forms.CheckBox
    Friend WithEvents Vis1 As System.Windows.Forms.Button
    Friend WithEvents Vis2 As System.Windows.Forms.Button
    Friend WithEvents Glim1 As System.Windows.Forms.PictureBox
    Friend WithEvents Glim2 As System.Windows.Forms.PictureBox
    Friend WithEvents ExitBut As System.Windows.Forms.Button
    Friend WithEvents PubFirst As System.Windows.Forms.CheckBox
End Class
