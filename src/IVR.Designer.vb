<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IVR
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IVR))
        Me.Ueberschrift = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.IVRNumber = New System.Windows.Forms.Label()
        Me.IVRDate = New System.Windows.Forms.Label()
        Me.Ticket = New System.Windows.Forms.Label()
        Me.Satz = New System.Windows.Forms.Label()
        Me.Number2 = New System.Windows.Forms.Label()
        Me.ExitBut = New System.Windows.Forms.Button()
        Me.CFCNT = New System.Windows.Forms.Label()
        Me.AGcnt = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.IVRname = New System.Windows.Forms.Label()
        Me.IVRput = New System.Windows.Forms.Label()
        Me.IVRCall = New System.Windows.Forms.Label()
        Me.Achtung = New System.Windows.Forms.Label()
        Me.AutoPlay = New System.Windows.Forms.Label()
        Me.IVRnote = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Ueberschrift
        '
        Me.Ueberschrift.BackColor = System.Drawing.Color.Black
        Me.Ueberschrift.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ueberschrift.ForeColor = System.Drawing.Color.White
        Me.Ueberschrift.Location = New System.Drawing.Point(0, 0)
        Me.Ueberschrift.Name = "Ueberschrift"
        Me.Ueberschrift.Size = New System.Drawing.Size(269, 26)
        Me.Ueberschrift.TabIndex = 185
        Me.Ueberschrift.Text = "CBR"
        Me.Ueberschrift.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Ueberschrift, "Call Back Request logo or name of campain")
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.mypbx_background
        Me.PictureBox4.InitialImage = Nothing
        Me.PictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(269, 30)
        Me.PictureBox4.TabIndex = 186
        Me.PictureBox4.TabStop = False
        '
        'IVRNumber
        '
        Me.IVRNumber.BackColor = System.Drawing.Color.Transparent
        Me.IVRNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IVRNumber.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IVRNumber.ForeColor = System.Drawing.Color.White
        Me.IVRNumber.Location = New System.Drawing.Point(3, 59)
        Me.IVRNumber.Name = "IVRNumber"
        Me.IVRNumber.Size = New System.Drawing.Size(262, 26)
        Me.IVRNumber.TabIndex = 195
        Me.IVRNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.IVRNumber, "Click to call")
        '
        'IVRDate
        '
        Me.IVRDate.BackColor = System.Drawing.Color.Transparent
        Me.IVRDate.ForeColor = System.Drawing.Color.White
        Me.IVRDate.Location = New System.Drawing.Point(3, 196)
        Me.IVRDate.Name = "IVRDate"
        Me.IVRDate.Size = New System.Drawing.Size(123, 21)
        Me.IVRDate.TabIndex = 196
        Me.IVRDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.IVRDate, "Job Timestamp")
        '
        'Ticket
        '
        Me.Ticket.BackColor = System.Drawing.Color.Transparent
        Me.Ticket.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ticket.ForeColor = System.Drawing.Color.White
        Me.Ticket.Location = New System.Drawing.Point(235, 85)
        Me.Ticket.Name = "Ticket"
        Me.Ticket.Size = New System.Drawing.Size(42, 21)
        Me.Ticket.TabIndex = 197
        Me.Ticket.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Ticket, "Job Number")
        Me.Ticket.Visible = False
        '
        'Satz
        '
        Me.Satz.BackColor = System.Drawing.Color.Transparent
        Me.Satz.ForeColor = System.Drawing.Color.White
        Me.Satz.Location = New System.Drawing.Point(250, 141)
        Me.Satz.Name = "Satz"
        Me.Satz.Size = New System.Drawing.Size(19, 13)
        Me.Satz.TabIndex = 199
        Me.Satz.Visible = False
        '
        'Number2
        '
        Me.Number2.BackColor = System.Drawing.Color.Transparent
        Me.Number2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Number2.ForeColor = System.Drawing.Color.White
        Me.Number2.Location = New System.Drawing.Point(51, 217)
        Me.Number2.Name = "Number2"
        Me.Number2.Size = New System.Drawing.Size(214, 26)
        Me.Number2.TabIndex = 200
        Me.Number2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Number2, "Status (if any)")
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
        Me.ExitBut.Location = New System.Drawing.Point(235, 4)
        Me.ExitBut.Name = "ExitBut"
        Me.ExitBut.Size = New System.Drawing.Size(21, 21)
        Me.ExitBut.TabIndex = 203
        Me.ExitBut.UseVisualStyleBackColor = False
        '
        'CFCNT
        '
        Me.CFCNT.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.CFCNT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CFCNT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CFCNT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CFCNT.ForeColor = System.Drawing.Color.Yellow
        Me.CFCNT.Image = My.Resources.Resources.Liste01
        Me.CFCNT.Location = New System.Drawing.Point(3, 31)
        Me.CFCNT.Name = "CFCNT"
        Me.CFCNT.Size = New System.Drawing.Size(42, 27)
        Me.CFCNT.TabIndex = 233
        Me.CFCNT.Text = "00"
        Me.CFCNT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.CFCNT, "Jobs on Stack / Click to load next Job")
        '
        'AGcnt
        '
        Me.AGcnt.BackColor = System.Drawing.Color.Transparent
        Me.AGcnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AGcnt.ForeColor = System.Drawing.Color.White
        Me.AGcnt.Location = New System.Drawing.Point(0, 227)
        Me.AGcnt.Name = "AGcnt"
        Me.AGcnt.Size = New System.Drawing.Size(31, 21)
        Me.AGcnt.TabIndex = 234
        Me.AGcnt.Text = "00"
        Me.AGcnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.AGcnt, "Jobs in work")
        '
        'IVRname
        '
        Me.IVRname.BackColor = System.Drawing.Color.Transparent
        Me.IVRname.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IVRname.ForeColor = System.Drawing.Color.White
        Me.IVRname.Location = New System.Drawing.Point(3, 85)
        Me.IVRname.Name = "IVRname"
        Me.IVRname.Size = New System.Drawing.Size(262, 26)
        Me.IVRname.TabIndex = 237
        Me.IVRname.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.IVRname, "Name (if any)")
        '
        'IVRput
        '
        Me.IVRput.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.IVRput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IVRput.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IVRput.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IVRput.ForeColor = System.Drawing.Color.Yellow
        Me.IVRput.Image = My.Resources.Resources.Liste03
        Me.IVRput.Location = New System.Drawing.Point(51, 31)
        Me.IVRput.Name = "IVRput"
        Me.IVRput.Size = New System.Drawing.Size(42, 27)
        Me.IVRput.TabIndex = 239
        Me.IVRput.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.IVRput, "Return Job to Stack")
        Me.IVRput.Visible = False
        '
        'IVRCall
        '
        Me.IVRCall.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.IVRCall.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IVRCall.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IVRCall.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IVRCall.ForeColor = System.Drawing.Color.Yellow
        Me.IVRCall.Image = My.Resources.Resources.Liste02
        Me.IVRCall.Location = New System.Drawing.Point(108, 31)
        Me.IVRCall.Name = "IVRCall"
        Me.IVRCall.Size = New System.Drawing.Size(42, 27)
        Me.IVRCall.TabIndex = 240
        Me.IVRCall.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.IVRCall, "Call Number")
        Me.IVRCall.Visible = False
        '
        'Achtung
        '
        Me.Achtung.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Achtung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Achtung.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Achtung.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Achtung.ForeColor = System.Drawing.Color.Yellow
        Me.Achtung.Image = My.Resources.Resources.Liste05
        Me.Achtung.Location = New System.Drawing.Point(156, 31)
        Me.Achtung.Name = "Achtung"
        Me.Achtung.Size = New System.Drawing.Size(42, 27)
        Me.Achtung.TabIndex = 242
        Me.Achtung.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Achtung, "Delete Job")
        Me.Achtung.Visible = False
        '
        'AutoPlay
        '
        Me.AutoPlay.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.AutoPlay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AutoPlay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutoPlay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoPlay.ForeColor = System.Drawing.Color.White
        Me.AutoPlay.Location = New System.Drawing.Point(223, 31)
        Me.AutoPlay.Name = "AutoPlay"
        Me.AutoPlay.Size = New System.Drawing.Size(42, 27)
        Me.AutoPlay.TabIndex = 243
        Me.AutoPlay.Text = "AUTO"
        Me.AutoPlay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.AutoPlay, "Automatic delete and next call")
        Me.AutoPlay.Visible = False
        '
        'IVRnote
        '
        Me.IVRnote.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.IVRnote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IVRnote.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IVRnote.ForeColor = System.Drawing.Color.White
        Me.IVRnote.Location = New System.Drawing.Point(3, 88)
        Me.IVRnote.MaxLength = 255
        Me.IVRnote.Name = "IVRnote"
        Me.IVRnote.Size = New System.Drawing.Size(262, 26)
        Me.IVRnote.TabIndex = 249
        Me.ToolTip1.SetToolTip(Me.IVRnote, "Note Text")
        '
        'IVR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.mypbx_background
        Me.ClientSize = New System.Drawing.Size(268, 257)
        Me.Controls.Add(Me.IVRnote)
        Me.Controls.Add(Me.AutoPlay)
        Me.Controls.Add(Me.Achtung)
        Me.Controls.Add(Me.IVRCall)
        Me.Controls.Add(Me.IVRput)
        Me.Controls.Add(Me.IVRname)
        Me.Controls.Add(Me.AGcnt)
        Me.Controls.Add(Me.CFCNT)
        Me.Controls.Add(Me.ExitBut)
        Me.Controls.Add(Me.Number2)
        Me.Controls.Add(Me.Satz)
        Me.Controls.Add(Me.Ticket)
        Me.Controls.Add(Me.IVRDate)
        Me.Controls.Add(Me.IVRNumber)
        Me.Controls.Add(Me.Ueberschrift)
        Me.Controls.Add(Me.PictureBox4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "IVR"
        Me.Text = "IVR"
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Ueberschrift As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents IVRNumber As System.Windows.Forms.Label
    Friend WithEvents IVRDate As System.Windows.Forms.Label
    Friend WithEvents Ticket As System.Windows.Forms.Label
    Friend WithEvents Satz As System.Windows.Forms.Label
    Friend WithEvents Number2 As System.Windows.Forms.Label
    Friend WithEvents ExitBut As System.Windows.Forms.Button
    Friend WithEvents CFCNT As System.Windows.Forms.Label
    Friend WithEvents AGcnt As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents IVRname As System.Windows.Forms.Label
    Friend WithEvents IVRput As System.Windows.Forms.Label
    Friend WithEvents IVRCall As System.Windows.Forms.Label
    Friend WithEvents Achtung As System.Windows.Forms.Label
    Friend WithEvents AutoPlay As System.Windows.Forms.Label
    Friend WithEvents IVRnote As System.Windows.Forms.TextBox
End Class
