' Three list selections feed one shared panel of labels Nst0 to Nst5 from Form1's Agent table,
' where the label whose number matches the list (3, 4 or 5) gets the agent value. Each handler
' first calls CHGloeschen. When exactly one item is selected, it sets the other Nst labels to "-",
' then scans Agent rows 1 to AgentCNT.
Partial Public Class DashBoard
    Inherits System.Windows.Forms.Form

    Private Sub SuV3ag_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SuV3ag.SelectedIndexChanged
        CHGloeschen()

        ' Zero or several selected items skip the lookup entirely.
        If SuV3ag.SelectedItems.Count = 1 Then
            Nst0.Text = "-"
            Nst1.Text = "-"
            Nst2.Text = "-"
            Nst4.Text = "-"
            Nst5.Text = "-"

            For n = 1 To Form1.AgentCNT
                ' Only the first SpBr characters are compared, and only the selected text is
                ' trimmed; with SpBr 5, item "Smith  12" matches Agent "Smithers". The loop has no
                ' exit, so the last matching row wins.
                If LTrim(RTrim(Mid(SuV3ag.SelectedItems(0).Text, 1, Form1.SpBr))) = Mid$(Form1.Agent(n, 1), 1, Form1.SpBr) Then
                    Nst3.Text = Form1.Agent(n, 0)

                    ' Pstat3 is only ever made visible here, never hidden.
                    If Form1.Agent(n, 10) <> "" Then
                        Pstat3.Visible = True
                        Pstat3.Text = Form1.Agent(n, 10)
                    End If

                End If
            Next
        End If

    End Sub

    Private Sub SuV4ag_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SuV4ag.SelectedIndexChanged
        CHGloeschen()
        If SuV4ag.SelectedItems.Count = 1 Then
            Nst0.Text = "-"
            Nst1.Text = "-"
            Nst3.Text = "-"
            Nst2.Text = "-"
            Nst5.Text = "-"
            For n = 1 To Form1.AgentCNT
                ' Same prefix rule as SuV3ag.
                If LTrim(RTrim(Mid(SuV4ag.SelectedItems(0).Text, 1, Form1.SpBr))) = Mid$(Form1.Agent(n, 1), 1, Form1.SpBr) Then
                    Nst4.Text = Form1.Agent(n, 0)
                    If Form1.Agent(n, 10) <> "" Then
                        Pstat4.Visible = True
                        Pstat4.Text = Form1.Agent(n, 10)
                    End If

                End If
            Next

        End If

    End Sub

    Private Sub SuV5ag_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SuV5ag.SelectedIndexChanged
        CHGloeschen()
        If SuV5ag.SelectedItems.Count = 1 Then
            Nst0.Text = "-"
            Nst1.Text = "-"
            Nst3.Text = "-"
            Nst4.Text = "-"
            Nst2.Text = "-"
            For n = 1 To Form1.AgentCNT
                ' Same prefix rule as SuV3ag.
                If LTrim(RTrim(Mid(SuV5ag.SelectedItems(0).Text, 1, Form1.SpBr))) = Mid$(Form1.Agent(n, 1), 1, Form1.SpBr) Then
                    Nst5.Text = Form1.Agent(n, 0)
                    If Form1.Agent(n, 10) <> "" Then
                        Pstat5.Visible = True
                        Pstat5.Text = Form1.Agent(n, 10)
                    End If

                End If
            Next

        End If

    End Sub
End Class
