''' <summary>
''' Dialog for entering a new agenda task or editing an existing one, driven by the shared task_type
''' value set before it opens. Loading fills the description and priority from shared values. Each
''' priority radio button stores its letter code ("H", "N" or "L") in task_prirority. OK writes the
''' description and task_flag back to shared values, closes the form and then calls the matching
''' follow-up on fagenda. Cancel clears those values instead.
''' </summary>
Public Class agenda_task

    Private Sub agenda_task_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' A task_type other than "new" or "edit" leaves the description and radio buttons as they
        ' are.
        Select Case task_type

            Case "new"
                Me.Text = "new task"
                Me.txtdescription.Text = ""
                Me.rad_ligh.Checked = False
                Me.Rad_normal.Checked = True
                Me.Rad_low.Checked = False
                task_prirority = "N"

            Case "edit"
                Me.Text = "edit task"
                Me.txtdescription.Text = agenda_desc

                ' A stored priority other than H, N or L leaves all three buttons unchanged.
                Select Case task_prirority

                    Case "H"
                        Me.rad_ligh.Checked = True
                        Me.Rad_normal.Checked = False
                        Me.Rad_low.Checked = False

                    Case "N"
                        Me.rad_ligh.Checked = False
                        Me.Rad_normal.Checked = True
                        Me.Rad_low.Checked = False

                    Case "L"
                        Me.rad_ligh.Checked = False
                        Me.Rad_normal.Checked = False
                        Me.Rad_low.Checked = True

                End Select

        End Select

        ' Right-aligns Cancel with the description box. For example, Left 10 and Width 300 with a
        ' 75-wide button gives Left 235.
        Me.Btn_cancel.Left = txtdescription.Left + txtdescription.Width - Me.Btn_cancel.Width
        ' Setting the radio buttons above can fire their handlers, which enable OK. Disabling it
        ' here keeps OK off until the user types or picks a priority.
        Me.Btn_ok.Enabled = False
        txtdescription.Focus()

    End Sub

    Private Sub rad_ligh_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_ligh.CheckedChanged

        ' The handler also fires when a button is cleared, and the If ignores that case. Only the
        ' newly checked button records its letter.
        If rad_ligh.Checked = True Then

            Rad_normal.Checked = False
            Rad_low.Checked = False
            task_prirority = "H"
            If Btn_ok.Enabled = False Then Btn_ok.Enabled = True
            txtdescription.Focus()

        End If
    End Sub

    Private Sub Rad_normal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_normal.CheckedChanged

        If Rad_normal.Checked = True Then

            rad_ligh.Checked = False
            Rad_low.Checked = False
            task_prirority = "N"
            If Btn_ok.Enabled = False Then Btn_ok.Enabled = True
            txtdescription.Focus()

        End If

    End Sub

    Private Sub Rad_low_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_low.CheckedChanged

        If Rad_low.Checked = True Then

            Me.rad_ligh.Checked = False
            Me.Rad_normal.Checked = False
            task_prirority = "L"
            If Btn_ok.Enabled = False Then Btn_ok.Enabled = True
            txtdescription.Focus()

        End If

    End Sub

    Private Sub txtdescription_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdescription.KeyPress
        ' Any key enables OK, even one that leaves the text empty. The empty check happens on
        ' click.
        If Btn_ok.Enabled = False Then Btn_ok.Enabled = True
    End Sub

    Private Sub Btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ok.Click

        ' An empty description keeps the dialog open with the current values.
        If txtdescription.Text <> "" Then
            Select Case task_type
                Case "new"
                    task_flag = True
                    agenda_desc = txtdescription.Text
                    ' The shared values are set before the form closes and the follow-up runs.
                    Me.Close()
                    fagenda.afternew_task()
                Case "edit"
                    task_flag = True
                    agenda_desc = txtdescription.Text
                    Me.Close()
                    fagenda.afteredit_task()
            End Select

        Else
            MsgBox("description value, empty ... not available", MsgBoxStyle.Information, Title)

        End If

    End Sub

    Private Sub Btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_cancel.Click
        ' Cancel sets task_flag to False and blanks the description and priority.
        task_flag = False
        agenda_desc = ""
        task_prirority = ""
        Me.Close()
    End Sub

End Class
