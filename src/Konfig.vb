' Settings window whose close button is disabled at the window-class level, so it is left only
' through the apply button. That button restarts the main form's timers, saves and reloads its
' setup, notifies the server, hides this window and resets the main form's setup and agent-count
' state.
Partial Public Class Konfig
    Inherits System.Windows.Forms.Form

#Region "MyRegion CS nach vorne - und um"
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim createp As CreateParams = MyBase.CreateParams
            ' Ors in 0x200 (Win32 CS_NOCLOSE), which disables the close button and the Close item
            ' of the system menu.
            createp.ClassStyle = createp.ClassStyle Or &H200
            Return createp

        End Get
    End Property
#End Region

#Region "Button für Übernahme"
    Private Sub CAS_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CAS.Click
        Form1.Timer1.Enabled = True
        Form1.AkTimer.Enabled = True
        ' Saving comes before reading, so the main form reloads exactly the values just written
        ' before the server is notified.
        Form1.setup_speichern()
        Form1.setup_lesen()
        Form1.SendToServer("99SendSetup")
        Form1.Anfrage04("")
        Form1.PWTB.Visible = False
        Form1.PLabel1.Visible = False
        Me.Hide()
        Form1.NurSetup = False
        Form1.TabFirstINI = False
        Form1.AgentCNT = 0
        Form1.SAgenCNTchange = False
        Form1.sIVRschreiben()
        Form1.sIVRlesen()


    End Sub
#End Region

End Class
