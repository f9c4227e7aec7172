<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RRliste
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
        Me.MisCal = New System.Windows.Forms.ListView()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Ueberschrift = New System.Windows.Forms.Label()
        Me.ExitBut = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'MisCal
        '
        Me.MisCal.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.MisCal.BackgroundImage = My.Resources.Resources.mypbx_background
        Me.MisCal.BackgroundImageTiled = True
        Me.MisCal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MisCal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.MisCal.ForeColor = System.Drawing.Color.White
        Me.MisCal.GridLines = True
                Me.MisCal.Location = New System.Drawing.Point(14, 30)
        Me.MisCal.Name = "MisCal"
        Me.MisCal.Size = New System.Drawing.Size(530, 212)
        Me.MisCal.TabIndex = 135
        Me.MisCal.UseCompatibleStateImageBehavior = False
        Me.MisCal.View = System.Windows.Forms.View.Details
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = False
        '
        'Ueberschrift
        '
        Me.Ueberschrift.BackColor = System.Drawing.Color.Black
        Me.Ueberschrift.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Ueberschrift.ForeColor = System.Drawing.Color.White
        Me.Ueberschrift.Location = New System.Drawing.Point(0, 0)
        Me.Ueberschrift.Name = "Ueberschrift"
        Me.Ueberschrift.Size = New System.Drawing.Size(558, 26)
        Me.Ueberschrift.TabIndex = 188
        Me.Ueberschrift.Text = "Lost calls"
        Me.Ueberschrift.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.ExitBut.Location = New System.Drawing.Point(525, 3)
        Me.ExitBut.Name = "ExitBut"
        Me.ExitBut.Size = New System.Drawing.Size(21, 21)
        Me.ExitBut.TabIndex = 189
        Me.ExitBut.UseVisualStyleBackColor = False
        '
        'RRliste
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.mypbx_background
        Me.ClientSize = New System.Drawing.Size(558, 257)
        Me.Controls.Add(Me.ExitBut)
        Me.Controls.Add(Me.Ueberschrift)
        Me.Controls.Add(Me.MisCal)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = My.Resources.Resources.Agent_10
        Me.Name = "RRliste"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "Lost calls"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MisCal As System.Windows.Forms.ListView
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Ueberschrift As System.Windows.Forms.Label
    Friend WithEvents ExitBut As System.Windows.Forms.Button

End Class
