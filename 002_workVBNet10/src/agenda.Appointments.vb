' Handles the appointment side of a day view: adding appointments through the modal
' fagenda_appoint form, deleting ticked appointments, and turning a ticked task into an
' appointment. A day may hold at most 24 appointment rows, counted from the rows sub_serialno
' leaves in vdset1. The 24 ChkB boxes feed their serial numbers into list_chkappoint through
' sub_chkB, and the delete handler works from that list. Each change goes through the bound
' Agendadset1: a row is edited, added or removed, GetChanges collects the pending rows,
' UpdateDataSource writes them with da, and Merge and AcceptChanges mark them saved. Handlers and
' the public after-dialog subs share state through fields such as current_date, appoint_date,
' appoint_flag and serial_taskappoint.
Partial Public Class agenda
    Inherits System.Windows.Forms.Form

    Private Sub Btn_newappoint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_newappoint.Click
        ' Day and month are built as two-digit strings and the year as plain digits. Str puts a
        ' leading space before a positive number, hence the Trim: day 7 gives " 7", then "7", then
        ' "07", while day 15 stays "15".
        Dim v_month, v_day, v_year As String
        appoint_full = False
        If CDate(current_date).Day > 0 And CDate(current_date).Day < 10 Then
            v_day = "0" & Trim(Microsoft.VisualBasic.Str(CDate(current_date).Day))
        Else
            v_day = Trim(Microsoft.VisualBasic.Str(CDate(current_date).Day))
        End If
        If CDate(current_date).Month > 0 And CDate(current_date).Month < 10 Then
            v_month = "0" & Trim(Microsoft.VisualBasic.Str(CDate(current_date).Month))
        Else
            v_month = Trim(Microsoft.VisualBasic.Str(CDate(current_date).Month))
        End If
        v_year = Trim(Microsoft.VisualBasic.Str(CDate(current_date).Year))
        ' sub_serialno leaves the day's appointment rows in vdset1 for the count below;
        ' load_serialno gets the same day parts before the dialog opens.
        sub_serialno("A", v_day, v_month, v_year)
        load_serialno("A", v_day, v_month, v_year)
        ' Without a table no row count can be made, so the dialog is not opened.
        If vdset1.Tables("agenda") Is Nothing Then Exit Sub
        ' More than 23 rows means the day already holds 24 appointments. appoint_full is set but
        ' the dialog still opens; the limit is checked again in afternew_appoint before anything
        ' is saved.
        If vdset1.Tables("agenda").Rows.Count > 23 Then
            appoint_full = True
        End If
        appoint_type = "new"
        appoint_date = CDate(current_date)
        fagenda_appoint.ShowDialog()

    End Sub
    ''' <summary>
    ''' Saves a new appointment after the dialog, and does nothing unless appoint_flag is True.
    ''' current_date is reset from appoint_date in yyyy-MM-dd form, so the new row and the reloaded
    ''' view use the day held in appoint_date, which may differ from the day the button was pressed
    ''' on.
    ''' </summary>
    Public Sub afternew_appoint()
        Dim v_month, v_day, v_year As String
        If appoint_flag = True Then
            current_date = Format(appoint_date, "yyyy-MM-dd")
            If CDate(current_date).Day > 0 And CDate(current_date).Day < 10 Then
                v_day = "0" & Trim(Microsoft.VisualBasic.Str(CDate(current_date).Day))
            Else
                v_day = Trim(Microsoft.VisualBasic.Str(CDate(current_date).Day))
            End If
            If CDate(current_date).Month > 0 And CDate(current_date).Month < 10 Then
                v_month = "0" & Trim(Microsoft.VisualBasic.Str(CDate(current_date).Month))
            Else
                v_month = Trim(Microsoft.VisualBasic.Str(CDate(current_date).Month))
            End If
            v_year = Trim(Microsoft.VisualBasic.Str(CDate(current_date).Year))
            ' The target day is counted again, since it may not be the day counted before the
            ' dialog opened.
            sub_serialno("A", v_day, v_month, v_year)
            If vdset1.Tables("agenda") Is Nothing Then Exit Sub
            ' At 24 rows or more the appointment is dropped without a message.
            If vdset1.Tables("agenda").Rows.Count < 24 Then
                Me.BindingContext(Agendadset1, "agenda").EndCurrentEdit()
                ' The new row is appended, so its index is Count - 1, the index Sub_Update1 fills
                ' and writes.
                Agendadset1.agenda.Rows.Add(Agendadset1.agenda.NewRow())
                Sub_Update1("new_appointment", Agendadset1.agenda.Count - 1)
                ' The reload runs whether or not the write succeeded, since Sub_Update1 only shows
                ' a message on failure.
                LoadDataSet()
                load_value(current_date)
            Else
            End If
        Else

        End If
    End Sub

    Private Sub Btn_delappoint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_delappoint.Click
        Dim i, j As Integer
        If list_chkappoint.Items.Count > 0 Then
            ' The dataset is reloaded before each search, so the row indexes j match the data
            ' after the previous deletion was written.
            For i = 0 To list_chkappoint.Items.Count - 1
                LoadDataSet()
                load_value(current_date)
                For j = 0 To Agendadset1.Tables("agenda").Rows.Count - 1
                    ' A row matches only as an appointment ("A") with the ticked serial number on
                    ' current_date. Dates are compared as M/d/yyyy strings, so any time part of
                    ' ondate is ignored, and Val turns the list item back into a number.
                    If Trim(Agendadset1.Tables("agenda").Rows(j).Item("entry_type")) = "A" And Agendadset1.Tables("agenda").Rows(j).Item("serialno") = Val(list_chkappoint.Items(i)) And Trim(Format(Agendadset1.Tables("agenda").Rows(j).Item("ondate"), "M/d/yyyy")) = Trim(Format(CDate(current_date), "M/d/yyyy")) Then
                        ' RemoveAt works on the binding position, so the position is moved to the
                        ' found row first; Sub_Update then writes the deletion at once.
                        Me.BindingContext(Agendadset1, "agenda").Position = j
                        Me.BindingContext(Agendadset1, "agenda").RemoveAt(Me.BindingContext(Agendadset1, "agenda").Position)
                        Sub_Update()
                        ' Only the first matching row per serial number is removed.
                        Exit For
                    End If
                Next
            Next
            ' After the loop the selection is reset: list cleared, all boxes unticked, button
            ' disabled, view reloaded.
            list_chkappoint.Items.Clear()
            ChkB_Checked(False)
            Btn_delappoint.Enabled = False
            LoadDataSet()
            load_value(current_date)
        End If

    End Sub

    ''' <summary>
    ''' Each box that actually changes raises its own handler, which adds or removes its serial
    ''' number in list_chkappoint.
    ''' </summary>
    Private Sub ChkBAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkBAll.CheckedChanged
        If ChkBAll.Checked = True Then
            ChkB_Checked(True)
        End If
        If Not ChkBAll.Checked Then
            ChkB_Checked(False)
        End If
    End Sub

    Private Sub ChkB_Checked(ByVal bval As Boolean)
        ' ChkBAll is set too; a WinForms CheckBox raises CheckedChanged only when the value
        ' changes, so this does not call back into itself endlessly.
        ChkBAll.Checked = bval
        ' A box already holding bval raises no event, so ticking all does not add a serial number
        ' a second time.
        ChkB1.Checked = bval
        ChkB2.Checked = bval
        ChkB3.Checked = bval
        ChkB4.Checked = bval
        ChkB5.Checked = bval
        ChkB6.Checked = bval
        ChkB7.Checked = bval
        ChkB8.Checked = bval
        ChkB9.Checked = bval
        ChkB10.Checked = bval
        ChkB11.Checked = bval
        ChkB12.Checked = bval
        ChkB13.Checked = bval
        ChkB14.Checked = bval
        ChkB15.Checked = bval
        ChkB16.Checked = bval
        ChkB17.Checked = bval
        ChkB18.Checked = bval
        ChkB19.Checked = bval
        ChkB20.Checked = bval
        ChkB21.Checked = bval
        ChkB22.Checked = bval
        ChkB23.Checked = bval
        ChkB24.Checked = bval
    End Sub

    ''' <summary>
    ''' Keeps list_chkappoint in step with the appointment check boxes. Any change disables task
    ''' deletion and, when all tasks were ticked at once, cancels that selection. A hidden box
    ''' leaves list_chkappoint as it is.
    ''' </summary>
    Private Sub sub_chkB(ByVal v_ChekBox As CheckBox, ByVal str_serialno As String)
        Dim i As Integer
        If Btn_deltask.Enabled Then
            Btn_deltask.Enabled = False
        End If
        If ChkAAll.Checked Then
            ChkAAll.Checked = False
            list_chktask.Items.Clear()
        End If
        If v_ChekBox.Visible Then
            Select Case v_ChekBox.Checked
                Case True
                    If Btn_delappoint.Enabled = False Then
                        Btn_delappoint.Enabled = True
                    End If
                    list_chkappoint.Items.Add(str_serialno)
                Case False
                    ' The loop bound is fixed when the loop starts, so Exit For after Remove is
                    ' needed; going on would index past the shortened list. Only the first equal
                    ' entry is removed.
                    For i = 0 To list_chkappoint.Items.Count - 1
                        If list_chkappoint.Items(i) = str_serialno Then
                            list_chkappoint.Items.Remove(str_serialno)
                            If list_chkappoint.Items.Count = 0 Then
                                Btn_delappoint.Enabled = False
                            End If
                            Exit For
                        End If
                    Next
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Each box handler passes its box and the text of the StxB control with the same number as the
    ''' serial number to add or remove.
    ''' </summary>
    Private Sub ChkB1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB1.CheckedChanged
        sub_chkB(ChkB1, StxB1.Text)
    End Sub
    Private Sub ChkB2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB2.CheckedChanged
        sub_chkB(ChkB2, StxB2.Text)
    End Sub
    Private Sub ChkB3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB3.CheckedChanged
        sub_chkB(ChkB3, StxB3.Text)
    End Sub
    Private Sub ChkB4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB4.CheckedChanged
        sub_chkB(ChkB4, StxB4.Text)
    End Sub
    Private Sub ChkB5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB5.CheckedChanged
        sub_chkB(ChkB5, StxB5.Text)
    End Sub
    Private Sub ChkB6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB6.CheckedChanged
        sub_chkB(ChkB6, StxB6.Text)
    End Sub
    Private Sub ChkB7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB7.CheckedChanged
        sub_chkB(ChkB7, StxB7.Text)
    End Sub
    Private Sub ChkB8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB8.CheckedChanged
        sub_chkB(ChkB8, StxB8.Text)
    End Sub
    Private Sub ChkB9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB9.CheckedChanged
        sub_chkB(ChkB9, StxB9.Text)
    End Sub
    Private Sub ChkB10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB10.CheckedChanged
        sub_chkB(ChkB10, StxB10.Text)
    End Sub
    Private Sub ChkB11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB11.CheckedChanged
        sub_chkB(ChkB11, StxB11.Text)
    End Sub
    Private Sub ChkB12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB12.CheckedChanged
        sub_chkB(ChkB12, StxB12.Text)
    End Sub
    Private Sub ChkB13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB13.CheckedChanged
        sub_chkB(ChkB13, StxB13.Text)
    End Sub
    Private Sub ChkB14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB14.CheckedChanged
        sub_chkB(ChkB14, StxB14.Text)
    End Sub
    Private Sub ChkB15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB15.CheckedChanged
        sub_chkB(ChkB15, StxB15.Text)
    End Sub
    Private Sub ChkB16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB16.CheckedChanged
        sub_chkB(ChkB16, StxB16.Text)
    End Sub
    Private Sub ChkB17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB17.CheckedChanged
        sub_chkB(ChkB17, StxB17.Text)
    End Sub
    Private Sub ChkB18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB18.CheckedChanged
        sub_chkB(ChkB18, StxB18.Text)
    End Sub
    Private Sub ChkB19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB19.CheckedChanged
        sub_chkB(ChkB19, StxB19.Text)
    End Sub
    Private Sub ChkB20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB20.CheckedChanged
        sub_chkB(ChkB20, StxB20.Text)
    End Sub
    Private Sub ChkB21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB21.CheckedChanged
        sub_chkB(ChkB21, StxB21.Text)
    End Sub
    Private Sub ChkB22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB22.CheckedChanged
        sub_chkB(ChkB22, StxB22.Text)
    End Sub
    Private Sub ChkB23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB23.CheckedChanged
        sub_chkB(ChkB23, StxB23.Text)
    End Sub
    Private Sub ChkB24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB24.CheckedChanged
        sub_chkB(ChkB24, StxB24.Text)
    End Sub
    ''' <summary>
    ''' A failed write is shown in a message box instead of being passed on, so callers go on to
    ''' reload and reset after a failure.
    ''' </summary>
    Private Sub Sub_Update()
        Try
            UpdateDataSet()
        Catch exc As Exception
            MessageBox.Show(exc.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes every pending change in Agendadset1. EndCurrentEdit first commits the current bound
    ''' edit so it is included; GetChanges returns only added, modified and deleted rows, or Nothing
    ''' when there are none, and then no write happens. On failure the exception is rethrown before
    ''' AcceptChanges, so the changes stay pending.
    ''' </summary>
    Public Sub UpdateDataSet()
        ' This new instance is replaced by the GetChanges result.
        Dim ChangedRecords As Agendadset = New Agendadset
        Me.BindingContext(Agendadset1, "agenda").EndCurrentEdit()
        ChangedRecords = Agendadset1.GetChanges()
        If Not (ChangedRecords Is Nothing) Then
            Try
                UpdateDataSource(ChangedRecords)
                Agendadset1.Merge(ChangedRecords, True)
                Agendadset1.AcceptChanges()
            Catch exp As Exception
                Throw exp
            End Try
        End If
    End Sub
    ''' <summary>
    ''' da_Table prepares da first. The connection is opened only for the Update call and closed in
    ''' Finally, after success, failure, or no rows at all.
    ''' </summary>
    Public Sub UpdateDataSource(ByVal ChangedRows As Agendadset)
        da_Table()
        Try
            If Not ChangedRows Is Nothing Then
                dbConnection.Open()
                ' da.Update sends each added, modified or deleted agenda row as an insert, update
                ' or delete.
                da.Update(ChangedRows, "agenda")
            End If
        Catch exp As Exception
            Throw exp
        Finally
            dbConnection.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same message-box handling as Sub_Update, for writes that first fill in a row.
    ''' </summary>
    Private Sub Sub_Update1(ByVal v_type As String, ByVal v_record As Integer)
        Try
            sub_updateDSet(v_type, v_record)
        Catch exc As Exception
            MessageBox.Show(exc.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Fills row v_record of agenda from the shared fields for the given kind of change, then
    ''' writes the pending changes as UpdateDataSet does, except that Merge is called without
    ''' preserveChanges. An unknown v_type sets no field but still writes whatever else is pending.
    ''' </summary>
    Private Sub sub_updateDSet(ByVal v_type As String, ByVal v_record As Integer)
        Dim ChangedRecords As New Agendadset
        Select Case v_type
            Case "edit_task"
                ' Editing a task changes only its description and priority.
                Agendadset1.agenda.Rows(v_record)("description") = Trim(agenda_desc)
                Agendadset1.agenda.Rows(v_record)("taskprirority") = Trim(task_prirority)
            Case "new_task"
                ' ondate_d, ondate_m and ondate_y keep the date as text, day and month padded to
                ' two digits as in Btn_newappoint_Click.
                Agendadset1.agenda.Rows(v_record)("datecreated") = CDate(current_date)
                Agendadset1.agenda.Rows(v_record)("description") = Trim(agenda_desc)
                Agendadset1.agenda.Rows(v_record)("entry_type") = "T"
                Agendadset1.agenda.Rows(v_record)("ondate") = CDate(current_date)
                If CDate(current_date).Day > 0 And CDate(current_date).Day < 10 Then
                    Agendadset1.agenda.Rows(v_record)("ondate_d") = "0" & Trim(Microsoft.VisualBasic.Str(CDate(current_date).Day))
                Else
                    Agendadset1.agenda.Rows(v_record)("ondate_d") = Trim(Microsoft.VisualBasic.Str(CDate(current_date).Day))
                End If
                If CDate(current_date).Month > 0 And CDate(current_date).Month < 10 Then
                    Agendadset1.agenda.Rows(v_record)("ondate_m") = "0" & Trim(Microsoft.VisualBasic.Str(CDate(current_date).Month))
                Else
                    Agendadset1.agenda.Rows(v_record)("ondate_m") = Trim(Microsoft.VisualBasic.Str(CDate(current_date).Month))

                End If
                Agendadset1.agenda.Rows(v_record)("ondate_y") = Trim(Microsoft.VisualBasic.Str(CDate(current_date).Year))
                ' A task is stored with the fixed time "12:00 AM".
                Agendadset1.agenda.Rows(v_record)("ontime") = "12:00 AM"
                Agendadset1.agenda.Rows(v_record)("serialno") = new_serialno
                Agendadset1.agenda.Rows(v_record)("taskprirority") = Trim(task_prirority)
            ' Editing an appointment can move it to current_date and a new time but keeps its
            ' serial number and type.
            Case "edit_appointment"
                Agendadset1.agenda.Rows(v_record)("description") = Trim(agenda_desc)
                Agendadset1.agenda.Rows(v_record)("ondate") = CDate(current_date)
                If CDate(current_date).Day > 0 And CDate(current_date).Day < 10 Then
                    Agendadset1.agenda.Rows(v_record)("ondate_d") = "0" & Trim(Microsoft.VisualBasic.Str(CDate(current_date).Day))
                Else
                    Agendadset1.agenda.Rows(v_record)("ondate_d") = Trim(Microsoft.VisualBasic.Str(CDate(current_date).Day))
                End If
                If CDate(current_date).Month > 0 And CDate(current_date).Month < 10 Then
                    Agendadset1.agenda.Rows(v_record)("ondate_m") = "0" & Trim(Microsoft.VisualBasic.Str(CDate(current_date).Month))
                Else
                    Agendadset1.agenda.Rows(v_record)("ondate_m") = Trim(Microsoft.VisualBasic.Str(CDate(current_date).Month))

                End If
                Agendadset1.agenda.Rows(v_record)("ondate_y") = Trim(Microsoft.VisualBasic.Str(CDate(current_date).Year))
                Agendadset1.agenda.Rows(v_record)("ontime") = Trim(appoint_time)
            Case "new_appointment"
                Agendadset1.agenda.Rows(v_record)("datecreated") = CDate(current_date)
                Agendadset1.agenda.Rows(v_record)("description") = Trim(agenda_desc)
                Agendadset1.agenda.Rows(v_record)("entry_type") = "A"
                Agendadset1.agenda.Rows(v_record)("ondate") = CDate(current_date)
                If CDate(current_date).Day > 0 And CDate(current_date).Day < 10 Then
                    Agendadset1.agenda.Rows(v_record)("ondate_d") = "0" & Trim(Microsoft.VisualBasic.Str(CDate(current_date).Day))
                Else
                    Agendadset1.agenda.Rows(v_record)("ondate_d") = Trim(Microsoft.VisualBasic.Str(CDate(current_date).Day))
                End If
                If CDate(current_date).Month > 0 And CDate(current_date).Month < 10 Then
                    Agendadset1.agenda.Rows(v_record)("ondate_m") = "0" & Trim(Microsoft.VisualBasic.Str(CDate(current_date).Month))
                Else
                    Agendadset1.agenda.Rows(v_record)("ondate_m") = Trim(Microsoft.VisualBasic.Str(CDate(current_date).Month))

                End If
                Agendadset1.agenda.Rows(v_record)("ondate_y") = Trim(Microsoft.VisualBasic.Str(CDate(current_date).Year))
                Agendadset1.agenda.Rows(v_record)("ontime") = Trim(appoint_time)
                Agendadset1.agenda.Rows(v_record)("serialno") = new_serialno
                ' An appointment gets an empty priority; Val gives 0 for appoint_bookid when it
                ' does not start with digits.
                Agendadset1.agenda.Rows(v_record)("taskprirority") = ""
                Agendadset1.agenda.Rows(v_record)("bookid") = Val(appoint_bookid)
        End Select
        Me.BindingContext(Agendadset1, "agenda").EndCurrentEdit()
        ChangedRecords = Agendadset1.GetChanges
        If Not (ChangedRecords Is Nothing) Then
            Try
                UpdateDataSource(ChangedRecords)
                Agendadset1.Merge(ChangedRecords)
                Agendadset1.AcceptChanges()
            Catch exp As Exception
                Throw exp
            End Try
        End If
    End Sub

    Private Sub Btn_movetask_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_movetask.Click
        appoint_type = "task_appoint"
        ' Only the first ticked task in list_chktask is moved.
        serial_taskappoint = Trim(list_chktask.Items(0))
        sub_movetask("T", serial_taskappoint)
        ' A failed query has shown its error and left no table; otherwise sub_movetask found the
        ' row, whose description pre-fills the appointment dialog.
        If vdset1.Tables("agenda") Is Nothing Then Exit Sub
        agenda_desc = vdset1.Tables("agenda").Rows(0)("description")
        fagenda_appoint.ShowDialog()

    End Sub

    ''' <summary>
    ''' Loads into a fresh vdset1 the rows matching the entry type and serial number, replacing
    ''' whatever vdset1 held before.
    ''' </summary>
    Private Sub sub_movetask(ByVal v_entry_type As String, ByVal v_serialno1 As Integer)
        Dim str_where_clause As String = ""
        ' OleDb binds the ? markers by position, not by name, so the parameters must be added in
        ' this order: entry type, then serial number.
        str_where_clause = " WHERE (((entry_type)=?)  AND ((serialno)= ? ))"
        vselect1 = New OleDb.OleDbCommand("SELECT agendaid, description, entry_type, serialno FROM agenda" & str_where_clause)
        vselect1.Parameters.AddWithValue("@entry_type", Trim(v_entry_type))
        vselect1.Parameters.AddWithValue("@serialno", v_serialno1)
        vda1 = New OleDb.OleDbDataAdapter(vselect1)
        vdset1 = New DataSet
        vselect1.Connection = dbConnection
        vselect1.CommandTimeout = 30
        ' Constraints are off during Fill and switched back on afterwards.
        vdset1.EnforceConstraints = False
        Try
            dbConnection.Open()
            vda1.Fill(vdset1, "agenda")
        Catch exc As Exception
            ' A failed open or query is only shown; the connection is closed below in either case.
            MessageBox.Show(exc.Message)
        End Try
        vdset1.EnforceConstraints = True
        dbConnection.Close()
    End Sub
    ''' <summary>
    ''' Turns the task serial_taskappoint into an appointment once appoint_flag is True: the target
    ''' day is counted, a new appointment row is added and written, and only when that write left
    ''' nothing pending is the task deleted by sub_delmovetask.
    ''' </summary>
    Public Sub aftermove_taskappoint()
        Dim v_month, v_day, v_year As String
        If appoint_flag = True Then
            ' As in afternew_appoint, the target day comes from appoint_date.
            current_date = Format(appoint_date, "yyyy-MM-dd")
            If CDate(current_date).Day > 0 And CDate(current_date).Day < 10 Then
                v_day = "0" & Trim(Microsoft.VisualBasic.Str(CDate(current_date).Day))
            Else
                v_day = Trim(Microsoft.VisualBasic.Str(CDate(current_date).Day))
            End If
            If CDate(current_date).Month > 0 And CDate(current_date).Month < 10 Then
                v_month = "0" & Trim(Microsoft.VisualBasic.Str(CDate(current_date).Month))
            Else
                v_month = Trim(Microsoft.VisualBasic.Str(CDate(current_date).Month))
            End If
            v_year = Trim(Microsoft.VisualBasic.Str(CDate(current_date).Year))
            sub_serialno("A", v_day, v_month, v_year)
            If vdset1.Tables("agenda") Is Nothing Then Exit Sub
            ' Same 24-per-day limit as for a new appointment. When the day is full, nothing is
            ' added and the task is kept. A failed write leaves the new row pending: the rows are
            ' read again and the task is kept too.
            If vdset1.Tables("agenda").Rows.Count < 24 Then
                Me.BindingContext(Agendadset1, "agenda").EndCurrentEdit()
                Agendadset1.agenda.Rows.Add(Agendadset1.agenda.NewRow())
                Sub_Update1("new_appointment", Agendadset1.agenda.Count - 1)
                If Agendadset1.HasChanges() Then LoadDataSet() Else sub_delmovetask()
                ' The task boxes are unticked whether the task was deleted or kept.
                ChkA_Checked(False)
            Else
                ' appointment full
            End If
        Else
            ' task appoint was unsuccessful
        End If

    End Sub
    ''' <summary>
    ''' Removes through the binding position the first task row whose serial number equals
    ''' serial_taskappoint and writes the deletion. When no row matches, only the reset below
    ''' happens.
    ''' </summary>
    Private Sub sub_delmovetask()
        Dim i As Integer
        For i = 0 To Agendadset1.Tables("agenda").Rows.Count - 1
            If Trim(Agendadset1.Tables("agenda").Rows(i).Item("entry_type")) = "T" And Agendadset1.Tables("agenda").Rows(i).Item("serialno") = serial_taskappoint Then
                Me.BindingContext(Agendadset1, "agenda").Position = i
                Me.BindingContext(Agendadset1, "agenda").RemoveAt(Me.BindingContext(Agendadset1, "agenda").Position)
                Sub_Update()
                Exit For
            End If
        Next
        ' The task selection and its buttons are reset and the day's view is reloaded.
        list_chktask.Items.Clear()
        ChkA_Checked(False)
        Btn_deltask.Enabled = False
        Btn_movetask.Enabled = False
        LoadDataSet()
        load_value(current_date)

    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        ' Closing the form makes no write of its own; changes were written as each was made.
        Me.Close()
    End Sub
End Class
