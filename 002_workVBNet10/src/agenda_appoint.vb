' Adds, edits or reschedules one agenda appointment, stored in an Access database reached through
' OleDb. Load reads appoint_type and prepares the form. For "edit" it shows the stored contact in
' text boxes. For "new" and "task_appoint" it fills a name combo, and picking a name and then a
' first/father entry loads that contact's detail labels through sub_load. OK checks the inputs
' and, for new and moved appointments, counts that day's "A" rows with sub_Full before saving. It
' then writes appoint_flag, appoint_date, agenda_desc and appoint_bookid, closes, and calls back
' into fagenda. Every query opens the single connection, fills a fresh DataSet and closes the
' connection again.
Imports System.Data.OleDb

Public Class agenda_appoint
    Protected Const OleDbConnectionString As String = _
        "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\work_VBNet_10\work_VBNet_10\data\work_VBNet.mdb;Persist Security Info=True"
    Protected ConnectionString As String = OleDbConnectionString
    ''' <summary>
    ''' Built once from ConnectionString when the form is created. Each query below opens it just
    ''' before Fill and closes it right after, so it is never left open between calls.
    ''' </summary>
    Dim dbConnection As New OleDbConnection(ConnectionString)

    ''' <summary>
    ''' The unsuffixed command, adapter and DataSet are reused by Load, sub_load and sub_Full. Each
    ''' call replaces them, so vDset holds only the result of the most recent query.
    ''' </summary>
    Dim vSelect, vSelecta As OleDbCommand
    Dim vDa, vDaa As OleDbDataAdapter
    Dim vDset, vDseta As DataSet

    Private Sub agenda_appoint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Centres the time button vertically against the time box: with Top 40, Height 20 and a
        ' button 24 high, the button's Top is 40 + (20 - 24) / 2 = 38.
        Btntime.Top = txttime.Top + (txttime.Height - Btntime.Height) / 2
        ' The collapsed width ends at the description box's right edge plus a margin of 7/4 of
        ' Panelinter's width. Btndetail_Click restores this same formula on "hide".
        Me.Width = txtdescription.Left + txtdescription.Width + 7 * Panelinter.Width / 4

        Paneldata.BackColor = Me.BackColor
        Panelinter.BackColor = Me.BackColor

        ' Right-aligns Cancel with the description box, and Btndetail with the first/father combo.
        Btn_cancel.Left = txtdescription.Left + txtdescription.Width - Btn_cancel.Width
        Btndetail.Left = cmbfirst_father.Left + cmbfirst_father.Width - Btndetail.Width
        ' The button's caption doubles as its toggle state; Btndetail_Click compares against these
        ' exact strings.
        Btndetail.Text = "detail"

        vSelect = New OleDbCommand("SELECT address1, address2, alternativePhone, birth, birth_d, birth_m, birth_y, bookid, city, civil_status, country, email, father_name, fax, first_name, function, homephone, mobilephone, name, originalfirst_name, Photo, [post-office_box], sex, web, workphone FROM book")
        vDa = New OleDbDataAdapter(vSelect)

        vDset = New DataSet()
        vSelect.Connection = dbConnection
        vSelect.CommandTimeout = 30
        ' Constraints are off during Fill and back on afterwards. Rows that break a constraint
        ' would make the later True assignment throw rather than the Fill.
        vDset.EnforceConstraints = False

        Try
            dbConnection.Open()
            vDa.Fill(vDset, "book")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        vDset.EnforceConstraints = True
        dbConnection.Close()

        vSelecta = New OleDbCommand("SELECT bookid, branch, datecreated, description, entry_type, ondate, ondate_d, ondate_m, ondate_y, ontime, serialno, taskprirority from agenda")
        vDaa = New OleDbDataAdapter(vSelecta)
        vDseta = New DataSet()
        vSelecta.Connection = dbConnection
        vSelecta.CommandTimeout = 30
        vDseta.EnforceConstraints = False

        Try
            dbConnection.Open()
            vDaa.Fill(vDseta, "agenda")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        vDseta.EnforceConstraints = True
        dbConnection.Close()

        ' Cleared on every load. Only a successful OK sets it True again.
        appoint_flag = False
        Select Case appoint_type
            Case "edit"
                Me.Text = "edit appointment"
                txtdescription.Text = agenda_desc
                DateTimePicker1.Value = appoint_date
                txttime.Text = appoint_time
                Btn_ok.Enabled = False
                ' False shows the contact as text boxes rather than combos. Through sub_info it
                ' then loads the detail for appoint_bookid.
                sub_info(False)
            Case "task_appoint"
                ' Hide, not Close: Close disposes the shared task dialog, which is not showing here.
                fagenda_task.Hide()
                Me.Text = "new appointment - task moved ..."
                ' Clears and resets the contact inputs, which also fills the name combo. The date
                ' and description are set afterwards so the moved task keeps its text.
                sub_nullovalue()
                DateTimePicker1.Value = appoint_date
                txtdescription.Text = agenda_desc
            Case "new"
                Me.Text = "new appointment"
                sub_nullovalue()
                DateTimePicker1.Value = appoint_date
                txtdescription.Text = ""
                ' The form still opens when the day is already full; this only warns. The real
                ' 24-row check runs again on OK.
                If appoint_full Then
                    MsgBox("note: to add new appointment, change the current date - " & Format(appoint_date, "M/d/yyyy") & "    ", MsgBoxStyle.Information, Title)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Resets the contact inputs for a new entry. It leaves OK and Detail disabled until a time or
    ''' description and a contact are chosen.
    ''' </summary>
    Private Sub sub_nullovalue()
        cmbname.Items.Clear()
        cmbfirst_father.Items.Clear()
        cmbname.Text = ""
        cmbfirst_father.Text = ""
        DateTimePicker1.Value = appoint_date
        txttime.Text = ""
        txtname.Text = ""
        txtfirst_father.Text = ""
        Btn_ok.Enabled = False
        sub_info(True)
        Btndetail.Enabled = False
    End Sub

    ''' <summary>
    ''' True shows the combos and hides the text boxes, and False does the reverse. The text boxes
    ''' take the combo widths so either set fills the same space. For "edit" it copies
    ''' appoint_bookid into txtbookid and loads its detail. Detail is enabled only when that id is
    ''' not empty.
    ''' </summary>
    Private Sub sub_info(ByVal bval As Boolean)
        cmbname.Visible = bval
        cmbfirst_father.Visible = bval
        txtname.Visible = Not bval
        txtfirst_father.Visible = Not bval
        txtname.Width = cmbname.Width
        txtfirst_father.Width = cmbfirst_father.Width
        Select Case appoint_type
            Case "task_appoint"
                sub_load("name", "")
                cmbfirst_father.Enabled = False
            Case "new"
                sub_load("name", "")
                cmbfirst_father.Enabled = False
            Case "edit"
                txtbookid.Text = appoint_bookid
                sub_load("detail", Trim(txtbookid.Text))
                If Not appoint_bookid = "" Then
                    Btndetail.Enabled = True
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Runs one of three book queries and routes the rows by v_field. "name" fills cmbname with
    ''' distinct, trimmed, non-blank names. "first" refills cmbfirst_father and cmbbookid in step.
    ''' "detail" fills the labels for one bookid.
    ''' </summary>
    Private Sub sub_load(ByVal v_field As String, ByVal v_fieldvalue As String)
        Dim v_where As String = ""
        Dim v_val As Integer
        Select Case v_field
            Case "name"
                v_where = " WHERE (Trim(name) <> '')"
                vSelect = New OleDbCommand("SELECT DISTINCT Trim(name) AS vname FROM book" & v_where & "  ORDER BY Trim(name)")
            Case "first"
                cmbfirst_father.Items.Clear()
                cmbbookid.Items.Clear()
                v_where = " WHERE (name = ?)"
                vSelect = New OleDbCommand("SELECT bookid, name, first_name, father_name FROM book" & v_where & "  ORDER BY first_name, father_name")
                ' The name is passed as a parameter, so names containing quotes still match.
                vSelect.Parameters.AddWithValue("name", v_fieldvalue)
            Case "detail"
                ' Val turns the id text into a number before it is put into the SQL. " 12" gives
                ' 12, and text Val cannot read gives 0.
                v_val = Val(v_fieldvalue)
                v_where = " WHERE (bookid = " & v_val & ")"
                vSelect = New OleDbCommand("SELECT bookid, city, civil_status, country, email, father_name, first_name, homephone, mobilephone, name, sex, web, workphone FROM book" & v_where)
        End Select
        vDa = New OleDbDataAdapter(vSelect)

        vDset = New DataSet()
        vSelect.Connection = dbConnection
        vSelect.CommandTimeout = 30
        vDset.EnforceConstraints = False

        Try
            dbConnection.Open()
            vDa.Fill(vDset, "book")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        vDset.EnforceConstraints = True
        dbConnection.Close()
        ' A failed query has shown its error and left no table to read.
        If vDset.Tables("book") Is Nothing Then Exit Sub

        ' An edit whose contact row is no longer found shows a placeholder instead of leaving
        ' stale text. For the other types an empty result just adds nothing.
        If vDset.Tables("book").Rows.Count = 0 Then
            If appoint_type = "edit" Then
                txtname.Text = "?????"
                txtfirst_father.Text = "?????"
                Exit Sub
            End If
        End If
        If vDset.Tables("book").Rows.Count > 0 Then
            For i As Integer = 0 To vDset.Tables("book").Rows.Count - 1 Step 1
                Select Case v_field
                    Case "name"
                        cmbname.Items.Add(Trim(vDset.Tables("book").Rows(i).Item("vname")))
                    Case "first"
                        ' Both lists get one item per row in the same order, so index n of
                        ' cmbfirst_father and index n of cmbbookid refer to the same book row.
                        cmbfirst_father.Items.Add(Trim(vDset.Tables("book").Rows(i).Item("first_name")) & " " & Trim(vDset.Tables("book").Rows(i).Item("father_name")))
                        ' Str puts a leading space before a positive number: bookid 12 is stored
                        ' as " 12". That is why the id is trimmed before it is passed back as
                        ' "detail".
                        cmbbookid.Items.Add(Str(vDset.Tables("book").Rows(i).Item("bookid")))
                    Case "detail"
                        l_name.Text = Trim(vDset.Tables("book").Rows(i).Item("name"))
                        ' Each nullable detail column shows " ... " when empty, so the label never
                        ' keeps the previous contact's value.
                        If IsDBNull(vDset.Tables("book").Rows(i).Item("first_name")) Then
                            l_first.Text = " ... "
                        Else
                            l_first.Text = Trim(vDset.Tables("book").Rows(i).Item("first_name"))
                        End If
                        If IsDBNull(vDset.Tables("book").Rows(i).Item("father_name")) Then
                            l_father.Text = " ... "
                        Else
                            l_father.Text = Trim(vDset.Tables("book").Rows(i).Item("father_name"))
                        End If
                        If IsDBNull(vDset.Tables("book").Rows(i).Item("city")) Then
                            l_city.Text = " ... "
                        Else
                            l_city.Text = Trim(vDset.Tables("book").Rows(i).Item("city"))
                        End If
                        If IsDBNull(vDset.Tables("book").Rows(i).Item("homephone")) Then
                            l_phone.Text = " ... "
                        Else
                            l_phone.Text = Trim(vDset.Tables("book").Rows(i).Item("homephone"))
                        End If
                        If IsDBNull(vDset.Tables("book").Rows(i).Item("mobilephone")) Then
                            l_mobile.Text = " ... "
                        Else
                            l_mobile.Text = Trim(vDset.Tables("book").Rows(i).Item("mobilephone"))
                        End If
                        If IsDBNull(vDset.Tables("book").Rows(i).Item("email")) Then
                            l_email.Text = " ... "
                        Else
                            l_email.Text = Trim(vDset.Tables("book").Rows(i).Item("email"))
                        End If
                End Select
                ' In edit mode the contact text boxes are rebuilt from the labels. With one row
                ' per bookid this happens once.
                If appoint_type = "edit" Then
                    txtname.Text = l_name.Text
                    txtfirst_father.Text = l_first.Text & " " & l_father.Text
                End If
            Next
        End If
    End Sub

    Private Sub cmbname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbname.SelectedIndexChanged
        ' A name change reloads and clears both dependent lists. Only then is the first/father
        ' combo enabled.
        sub_load("first", cmbname.Text)
        cmbfirst_father.Enabled = True
    End Sub

    Private Sub cmbfirst_father_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbfirst_father.SelectedIndexChanged
        txtname.Text = cmbname.Text
        txtfirst_father.Text = cmbfirst_father.Text
        ' Uses the parallel-list rule from sub_load: the same index in cmbbookid gives the bookid
        ' of the chosen first/father entry.
        cmbbookid.SelectedIndex = cmbfirst_father.SelectedIndex
        txtbookid.Text = cmbbookid.Text
        sub_load("detail", Trim(txtbookid.Text))
        Btndetail.Enabled = True
    End Sub


    Private Sub Btndetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btndetail.Click
        If Btndetail.Text = "detail" Then
            ' Expanding adds Paneldetail's width plus another left margin of the description box
            ' to the collapsed width. The side panels take the detail panel's colour so they read
            ' as one block.
            Me.Width = 2 * txtdescription.Left + txtdescription.Width + Paneldetail.Width + 7 * Panelinter.Width / 4
            Paneldata.BackColor = Paneldetail.BackColor
            Panelinter.BackColor = Paneldetail.BackColor
            Btndetail.Text = "hide"
        ElseIf Btndetail.Text = "hide" Then
            Me.Width = txtdescription.Left + txtdescription.Width + 7 * Panelinter.Width / 4
            Paneldata.BackColor = Me.BackColor
            Panelinter.BackColor = Me.BackColor
            Btndetail.Text = "detail"
        End If
    End Sub

    Private Sub Btntime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btntime.Click
        faganda_time.ShowDialog()
    End Sub
    ''' <summary>
    ''' Copies appoint_time into the time box and enables OK only when time_flag is set. Otherwise
    ''' the box is left unchanged.
    ''' </summary>
    Public Sub sub_timeok()
        If time_flag Then
            txttime.Text = appoint_time
            Btn_ok.Enabled = True
        End If
    End Sub

    Private Sub txtdescription_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdescription.KeyPress
        ' Any keystroke in the description enables OK. The emptiness checks in Btn_ok_Click still
        ' apply.
        Btn_ok.Enabled = True
    End Sub

    Private Sub Btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ok.Click
        ' And does not short-circuit, so both tests always run. Both fields must be non-empty to
        ' go on.
        If Not txtdescription.Text = "" And Not txttime.Text = "" Then
            Dim v_choice As MsgBoxResult
            ' For edit, txtfirst_father holds the loaded contact. For new and moved appointments
            ' it is filled only once a first/father entry is picked.
            If Not txttime.Text = "" And Not txtfirst_father.Text = "" Then
                Select Case appoint_type
                    Case "task_appoint"
                        sub_Full("A", DateTimePicker1.Value)
                        If vDset.Tables("agenda") Is Nothing Then Exit Sub
                        ' sub_Full has just replaced vDset, so this counts that date's "A" rows.
                        ' 24 or more rows means the day is full and the save is refused.
                        If vDset.Tables("agenda").Rows.Count >= 24 Then
                            v_choice = MsgBox("to save this appointment, change the current date - " & Format(appoint_date, "M/d/yyyy") & "    ", MsgBoxStyle.YesNo + MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2, Title)
                            ' Yes leaves the form open so the date can be changed. No abandons the
                            ' move through sub_cancel.
                            If v_choice = MsgBoxResult.Yes Then
                                Exit Sub
                            ElseIf v_choice = MsgBoxResult.No Then
                                sub_cancel()
                            End If
                        Else
                            ' The shared values are set before Close and before the fagenda call,
                            ' so that call reads the new description, date and bookid.
                            appoint_flag = True
                            appoint_date = DateTimePicker1.Value
                            agenda_desc = txtdescription.Text
                            appoint_bookid = txtbookid.Text
                            Close()
                            fagenda.aftermove_taskappoint()
                        End If
                    Case "new"
                        sub_Full("A", DateTimePicker1.Value)
                        If vDset.Tables("agenda") Is Nothing Then Exit Sub
                        ' Same 24-row limit as the task move, checked on the date now in the
                        ' picker, not on appoint_date.
                        If vDset.Tables("agenda").Rows.Count >= 24 Then
                            v_choice = MsgBox("to save this appointment, change the current date - " & Format(appoint_date, "M/d/yyyy") & "    ", MsgBoxStyle.YesNo + MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2, Title)
                            If v_choice = MsgBoxResult.Yes Then
                                Exit Sub
                            ElseIf v_choice = MsgBoxResult.No Then
                                sub_cancel()
                            End If
                        Else
                            appoint_flag = True
                            agenda_desc = txtdescription.Text
                            appoint_date = DateTimePicker1.Value
                            appoint_bookid = txtbookid.Text
                            Close()
                            fagenda.afternew_appoint()
                        End If
                End Select
            Else
                MsgBox("name value or first and father value, empty ... not available", MsgBoxStyle.Information, Title)
            End If
            ' Runs after the Select above, whatever the contact check decided. Edit saves
            ' description, date and time; the contact is not changed.
            Select Case appoint_type
                Case "edit"
                    appoint_flag = True
                    agenda_desc = txtdescription.Text
                    appoint_date = DateTimePicker1.Value
                    Close()
                    fagenda.afteredit_appoint()
            End Select
        Else
            MsgBox("description value or time value, empty ... not available", MsgBoxStyle.Information, Title)
        End If
    End Sub

    ''' <summary>
    ''' Counts nothing itself; it leaves that day's rows of the given entry type in vDset's "agenda"
    ''' table for the caller to count. It replaces vSelect, vDaa and vDset, so whatever they held
    ''' before is gone.
    ''' </summary>
    Private Sub sub_Full(ByVal v_entry_type As String, ByVal v_date As Date)
        Dim v_where As String = ""
        Dim v_day, v_month, v_year As String
        v_day = Format(v_date, "dd")
        v_month = Format(v_date, "MM")
        ' Day 7 of month 9 becomes "07" and "09", matching text columns compared as strings, so
        ' Format must keep the leading zeros.
        v_year = Format(v_date, "yyyy")
        ' Two-digit day and month and a four-digit year, the form ondate_d, ondate_m and ondate_y
        ' are stored in.
        v_where = " WHERE (entry_type = '" & Trim(v_entry_type) & "') AND (ondate_d = '" & v_day & "') AND (ondate_m = '" & v_month & "') AND (ondate_y = '" & v_year & "')"
        vSelect = New OleDbCommand("SELECT entry_type, ondate, ondate_d, ondate_m, ondate_y FROM agenda" & v_where & "  ORDER BY serialno")
        vDaa = New OleDbDataAdapter(vSelect)

        vDset = New DataSet()
        vSelect.Connection = dbConnection
        vSelect.CommandTimeout = 30
        vDset.EnforceConstraints = False

        Try
            dbConnection.Open()
            vDaa.Fill(vDset, "agenda")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        vDset.EnforceConstraints = True
        dbConnection.Close()
    End Sub

    Private Sub Btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_cancel.Click
        sub_cancel()
    End Sub
    ''' <summary>
    ''' Clears the flag and description so nothing is saved. For a task move it also calls
    ''' fagenda.ChkA_Checked(False) before the form closes.
    ''' </summary>
    Private Sub sub_cancel()
        appoint_flag = False
        agenda_desc = ""
        If appoint_type = "task_appoint" Then
            fagenda.ChkA_Checked(False)
        End If
        Close()
    End Sub

End Class
