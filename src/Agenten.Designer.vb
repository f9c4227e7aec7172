<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Agenten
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Agenten))
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Ueberschrift = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.ExitBut = New System.Windows.Forms.Button()
        Me.SLswitch = New System.Windows.Forms.Button()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.Color.Gray
        Me.ListView1.BackgroundImageTiled = True
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.ListView1, "ListView1")
        Me.ListView1.ForeColor = System.Drawing.Color.Black
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10
        '
        'Ueberschrift
        '
        Me.Ueberschrift.BackColor = System.Drawing.Color.Black
        Me.Ueberschrift.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.Ueberschrift, "Ueberschrift")
        Me.Ueberschrift.ForeColor = System.Drawing.Color.White
        Me.Ueberschrift.Name = "Ueberschrift"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.mypbx_background
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'ExitBut
        '
        Me.ExitBut.BackColor = System.Drawing.Color.Black
        Me.ExitBut.BackgroundImage = My.Resources.Resources.abbrechen
        resources.ApplyResources(Me.ExitBut, "ExitBut")
        Me.ExitBut.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.ExitBut.FlatAppearance.BorderSize = 0
        Me.ExitBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ExitBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ExitBut.ForeColor = System.Drawing.Color.White
        Me.ExitBut.Name = "ExitBut"
        Me.ExitBut.UseVisualStyleBackColor = False
        '
        'SLswitch
        '
        Me.SLswitch.BackColor = System.Drawing.Color.Black
        Me.SLswitch.BackgroundImage = My.Resources.Resources.LSList2KL
        resources.ApplyResources(Me.SLswitch, "SLswitch")
        Me.SLswitch.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.SLswitch.FlatAppearance.BorderSize = 0
        Me.SLswitch.ForeColor = System.Drawing.Color.White
        Me.SLswitch.Name = "SLswitch"
        Me.SLswitch.UseVisualStyleBackColor = False
        '
        'Agenten
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.mypbx_background
        Me.ControlBox = False
        Me.Controls.Add(Me.SLswitch)
        Me.Controls.Add(Me.ExitBut)
        Me.Controls.Add(Me.Ueberschrift)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.ListView1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Agenten"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.TransparencyKey = System.Drawing.Color.Tomato
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Ueberschrift As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents ExitBut As System.Windows.Forms.Button
    Friend WithEvents SLswitch As System.Windows.Forms.Button
End Class
