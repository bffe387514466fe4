' Drives the agenda form's day selection, its 24 task slots and its 24 appointment edit buttons,
' all through form-level fields shared with the rest of the class. A date chosen in the combo box,
' the date picker or the month and year check boxes becomes current_date, a yyyy-MM-dd string, and
' load_value refills the view for it. Editing and adding take two steps: a button copies one
' slot's values into shared fields and opens a modal dialog, then afteredit_task, afternew_task or
' afteredit_appoint act only when task_flag or appoint_flag is True, writing through Sub_Update1
' and reloading. sub_loaddata and load_serialno each replace vdset1 with a fresh query result, and
' sub_serialno picks the lowest free serial number for a new task. Ticked task boxes collect
' serial numbers in list_chktask, which Btn_deltask_Click then deletes row by row.
Option Explicit On

Partial Public Class agenda
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns the date picked in the combo into current_date, refreshes the view, then brings the
    ''' long-date label and the picker in line with it.
    ''' </summary>
    Private Sub cmb_correspond_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_correspond.SelectedIndexChanged
        ' The item is read with the M/d/yyyy pattern it was written with.
        current_date = Format(DateTime.ParseExact(cmb_correspond.SelectedItem, "M/d/yyyy", Nothing), "yyyy-MM-dd")
        ' current_date holds no time, so parsing it back gives appoint_date at midnight of the
        ' chosen day.
        appoint_date = Convert.ToDateTime(current_date)
        load_value(current_date) : ltoday.Text = FormatDateTime(appoint_date, DateFormat.LongDate)
        ' cmb_correspond.Text is written last, after DateTimePicker1.Value, because the picker's
        ' ValueChanged handler sets the combo's text to empty.
        DateTimePicker1.Value = appoint_date : cmb_correspond.Text = Format(appoint_date, "M/d/yyyy")
    End Sub

    ''' <summary>
    ''' Checked is a Boolean, so exactly one of the two lines runs: v_currentmonth is 1 when ticked
    ''' and 2 when not. It goes to sub_currentdate together with v_currentyear, so each call carries
    ''' the state of both check boxes.
    ''' </summary>
    Private Sub Chckmonth_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chckmonth.CheckedChanged
        If Chckmonth.Checked = True Then v_currentmonth = 1
        If Chckmonth.Checked = False Then v_currentmonth = 2
        sub_currentdate(v_currentmonth, v_currentyear)
        ' The combo is left with no selection and no text, and load_value then runs on
        ' current_date as it stands after sub_currentdate.
        cmb_correspond.SelectedIndex = -1 : cmb_correspond.Text = ""
        load_value(current_date)
    End Sub

    ''' <summary>
    ''' Same steps as Chckmonth_CheckedChanged, for the year flag.
    ''' </summary>
    Private Sub Chckyear_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chckyear.CheckedChanged
        If Chckyear.Checked = True Then v_currentyear = 1
        If Chckyear.Checked = False Then v_currentyear = 2
        sub_currentdate(v_currentmonth, v_currentyear)
        cmb_correspond.SelectedIndex = -1 : cmb_correspond.Text = ""
        load_value(current_date)
    End Sub

    ''' <summary>
    ''' Runs on any change of the picker's value, whether made by the user or by code such as
    ''' cmb_correspond_SelectedIndexChanged.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' afteredit_appoint formats current_date with the same yyyy-MM-dd pattern; keep the two
        ' alike.
        current_date = Format(DateTimePicker1.Value, "yyyy-MM-dd")
        ' Because current_date carries no time, a picker value at 14:30 gives appoint_date at
        ' 00:00 of that same day.
        appoint_date = Convert.ToDateTime(current_date)
        ' Here sub_currentdate runs after load_value, the reverse of the order in the check box
        ' handlers.
        load_value(current_date) : sub_currentdate(v_currentmonth, v_currentyear)
        ltoday.Text = FormatDateTime(DateTimePicker1.Value, DateFormat.LongDate)
        ' The combo loses its selection and text; cmb_correspond_SelectedIndexChanged writes its
        ' text back after it has set the picker.
        cmb_correspond.SelectedIndex = -1 : cmb_correspond.Text = ""
    End Sub

    ''' <summary>
    ''' Each of the 24 BtnA handlers passes the serial number, priority and description text boxes
    ''' of its own slot; they differ only in the slot number.
    ''' </summary>
    Private Sub BtnA1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA1.Click
        toedit_task(StxA1.Text, PTxA1.Text, TxtA1.Text)
    End Sub

    ''' <summary>
    ''' Puts one task slot into task_type, task_order, task_prirority and agenda_desc, then opens
    ''' fagenda_task.
    ''' </summary>
    Private Sub toedit_task(ByVal v_order As String, ByVal v_prirority As String, ByVal v_descrip As String)
        task_type = "edit"
        ' Val reads the leading number of the text, so "12" gives 12 and an empty serial box gives
        ' 0.
        task_order = CInt(Val(v_order))
        task_prirority = v_prirority : agenda_desc = v_descrip
        ' ShowDialog is modal, so this call returns only after fagenda_task has closed.
        fagenda_task.ShowDialog()
    End Sub

    ''' <summary>
    ''' Does nothing unless task_flag is True. The guard reads the row count of vdset1, the result
    ''' of the last sub_loaddata or load_serialno call, and the search then walks Agendadset1.
    ''' </summary>
    Sub afteredit_task()
        If task_flag = True Then
            If vdset1.Tables("agenda").Rows.Count > 0 Then
                Dim i As Integer
                ' The first row whose trimmed entry_type is T and whose serialno equals task_order
                ' is written through Sub_Update1 with its index. The data set and the view are
                ' then reloaded, and Exit For stops after that one row.
                For i = 0 To Agendadset1.Tables("agenda").Rows.Count - 1
                    If Trim(CType(Agendadset1.Tables("agenda").Rows(i).Item("entry_type"), String)) = "T" _
                        And Agendadset1.Tables("agenda").Rows(i).Item("serialno") = task_order Then
                        Sub_Update1("edit_task", i) : LoadDataSet() : load_value(current_date) : Exit For
                    End If
                Next i
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills vdset1's agenda table with rows of one kind. For A it takes appointments on the given
    ''' day, month and year, ordered by time and then serial; for T it takes every task, ordered by
    ''' serial. Both leave out rows with an empty description. vselect1, vda1 and vdset1 are
    ''' replaced on each call, so any earlier result is dropped.
    ''' </summary>
    Private Sub sub_loaddata(ByVal v_entry_type As String, ByVal strdate_d As String, ByVal strdate_m As String, ByVal strdate_y As String)
        Dim strAgenda1 As String = ""
        Select Case v_entry_type
            Case "A"
                strAgenda1 = " WHERE (entry_type = ?) AND (ondate_d = ?) AND (ondate_m = ?) AND (ondate_y = ?) AND (description <> '')"
                vselect1 = New OleDb.OleDbCommand("SELECT agendaid, branch, datecreated, description, entry_type, ondate, ontime, serialno, taskprirority, ondate_d, ondate_m, ondate_y, bookid FROM agenda" & strAgenda1 & "  ORDER BY ontime, serialno")
                ' OleDb binds ? placeholders by position, not by name, so the AddWithValue calls
                ' must stay in the same order as the placeholders in the WHERE clause.
                vselect1.Parameters.AddWithValue("@entry_type", Trim(v_entry_type))
                ' If(x, "") turns a Nothing argument into an empty string before it is bound.
                vselect1.Parameters.AddWithValue("@ondate_d", If(strdate_d, ""))
                vselect1.Parameters.AddWithValue("@ondate_m", If(strdate_m, ""))
                vselect1.Parameters.AddWithValue("@ondate_y", If(strdate_y, ""))
            Case "T"
                strAgenda1 = " WHERE (entry_type = ?) AND (description <> '')"
                vselect1 = New OleDb.OleDbCommand("SELECT agendaid, branch, datecreated, description, entry_type, ondate, ontime, serialno, taskprirority, ondate_d, ondate_m, ondate_y, bookid FROM agenda" & strAgenda1 & "  ORDER BY serialno")
                vselect1.Parameters.AddWithValue("@entry_type", Trim(v_entry_type))
        End Select
        vda1 = New OleDb.OleDbDataAdapter(vselect1)
        vdset1 = New DataSet()
        ' The adapter was built on this same command object, so setting the connection here is
        ' what makes the fill go through dbConnection; the timeout is 30 seconds.
        vselect1.Connection = dbConnection : vselect1.CommandTimeout = 30
        ' Constraints stay off while the rows are filled and are switched back on afterwards.
        vdset1.EnforceConstraints = False
        'Fill the dataset
        Try
            ' A failed open or fill is reported in a message box and not rethrown; it leaves no
            ' table, which load_value checks. Constraints are switched back on and the connection
            ' closed below in either case.
            dbConnection.Open() : vda1.Fill(vdset1, "agenda")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        vdset1.EnforceConstraints = True : dbConnection.Close()
    End Sub

    Private Sub BtnA2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA2.Click
        toedit_task(StxA2.Text, PTxA2.Text, TxtA2.Text)
    End Sub

    Private Sub BtnA3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA3.Click
        toedit_task(StxA3.Text, PTxA3.Text, TxtA3.Text)
    End Sub

    Private Sub BtnA4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA4.Click
        toedit_task(StxA4.Text, PTxA4.Text, TxtA4.Text)
    End Sub

    Private Sub BtnA5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA5.Click
        toedit_task(StxA5.Text, PTxA5.Text, TxtA5.Text)
    End Sub

    Private Sub BtnA6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA6.Click
        toedit_task(StxA6.Text, PTxA6.Text, TxtA6.Text)
    End Sub

    Private Sub BtnA7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA7.Click
        toedit_task(StxA7.Text, PTxA7.Text, TxtA7.Text)
    End Sub

    Private Sub BtnA8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA8.Click
        toedit_task(StxA8.Text, PTxA8.Text, TxtA8.Text)
    End Sub

    Private Sub BtnA9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA9.Click
        toedit_task(StxA9.Text, PTxA9.Text, TxtA9.Text)
    End Sub

    Private Sub BtnA10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA10.Click
        toedit_task(StxA10.Text, PTxA10.Text, TxtA10.Text)
    End Sub

    Private Sub BtnA11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA11.Click
        toedit_task(StxA11.Text, PTxA11.Text, TxtA11.Text)
    End Sub

    Private Sub BtnA12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA12.Click
        toedit_task(StxA12.Text, PTxA12.Text, TxtA12.Text)
    End Sub

    Private Sub BtnA13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA13.Click
        toedit_task(StxA13.Text, PTxA13.Text, TxtA13.Text)
    End Sub

    Private Sub BtnA14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA14.Click
        toedit_task(StxA14.Text, PTxA14.Text, TxtA14.Text)
    End Sub

    Private Sub BtnA15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA15.Click
        toedit_task(StxA15.Text, PTxA15.Text, TxtA15.Text)
    End Sub

    Private Sub BtnA16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA16.Click
        toedit_task(StxA16.Text, PTxA16.Text, TxtA16.Text)
    End Sub

    Private Sub BtnA17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA17.Click
        toedit_task(StxA17.Text, PTxA17.Text, TxtA17.Text)
    End Sub

    Private Sub BtnA18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA18.Click
        toedit_task(StxA18.Text, PTxA18.Text, TxtA18.Text)
    End Sub

    Private Sub BtnA19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA19.Click
        toedit_task(StxA19.Text, PTxA19.Text, TxtA19.Text)
    End Sub

    Private Sub BtnA20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA20.Click
        toedit_task(StxA20.Text, PTxA20.Text, TxtA20.Text)
    End Sub

    Private Sub BtnA21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA21.Click
        toedit_task(StxA21.Text, PTxA21.Text, TxtA21.Text)
    End Sub

    Private Sub BtnA22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA22.Click
        toedit_task(StxA22.Text, PTxA22.Text, TxtA22.Text)
    End Sub

    Private Sub BtnA23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA23.Click
        toedit_task(StxA23.Text, PTxA23.Text, TxtA23.Text)
    End Sub

    Private Sub BtnA24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnA24.Click
        toedit_task(StxA24.Text, PTxA24.Text, TxtA24.Text)
    End Sub

    ''' <summary>
    ''' load_serialno counts every task row, including rows with an empty description. If the load
    ''' failed and left no table, the click ends. The dialog opens only while fewer than 24 tasks
    ''' exist, matching the 24 task slots.
    ''' </summary>
    Private Sub Btn_newtask_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_newtask.Click
        load_serialno("T", "", "", "")
        If vdset1.Tables("agenda") Is Nothing Then Exit Sub
        If vdset1.Tables("agenda").Rows.Count < 24 Then
            task_type = "new"
            fagenda_task.ShowDialog()
        Else
            MsgBox("it is full = 24 input(s), impossible to add new task ...", vbInformation Or vbDefaultButton2, Title)
        End If
    End Sub

    ''' <summary>
    ''' Acts only when task_flag is True. sub_serialno sets new_serialno, and the task rows are then
    ''' loaded again for the count check. The limit of fewer than 25 rows matches sub_serialno's
    ''' refusal above 24, so no row is added in the case where it refuses.
    ''' </summary>
    Sub afternew_task()
        If task_flag = True Then
            sub_serialno("T", "", "", "") : load_serialno("T", "", "", "")
            If vdset1.Tables("agenda") Is Nothing Then Exit Sub
            If vdset1.Tables("agenda").Rows.Count < 25 Then
                ' The pending binding edit is committed before the empty row is appended. The new
                ' row is the last one in Agendadset1.agenda, and its index goes to Sub_Update1
                ' before the data set and view are reloaded.
                BindingContext(Agendadset1, "agenda").EndCurrentEdit()
                Agendadset1.agenda.Rows.Add(Agendadset1.agenda.NewRow)
                Sub_Update1("new_task", Agendadset1.agenda.Count - 1) : LoadDataSet() : load_value(current_date)
            Else
            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' Stores in new_serialno the smallest serial number not yet used by rows of one kind. The scan
    ''' relies on load_serialno returning rows in ascending serialno. x starts at 1 and goes up each
    ''' time a row holds exactly x, so the first gap stops it. Serials 1, 2, 4 give 3; serials 2, 3
    ''' give 1; the duplicate set 1, 1, 2 gives 3. Above 24 rows err_serialno reports it, and
    ''' new_serialno keeps its old value.
    ''' </summary>
    Private Sub sub_serialno(ByVal v_entry_type As String, ByVal strdate_d As String, ByVal strdate_m As String, ByVal strdate_y As String)
        load_serialno(v_entry_type, strdate_d, strdate_m, strdate_y)
        If vdset1.Tables("agenda") Is Nothing Then Exit Sub
        Dim i As Integer
        Dim x As Integer = 1
        Select Case vdset1.Tables("agenda").Rows.Count
            Case 0
                new_serialno = 1
            Case Is > 24
                err_serialno(v_entry_type)
            Case Else
                For i = 0 To vdset1.Tables("agenda").Rows.Count - 1
                    If vdset1.Tables("agenda").Rows(i).Item("serialno") = x Then
                        ' When x reaches 26, the list is reported full and the method leaves
                        ' without setting new_serialno.
                        x = x + 1 : If x = 26 Then err_serialno(v_entry_type) : Exit Sub
                    End If
                Next i
                new_serialno = x
        End Select
    End Sub

    ''' <summary>
    ''' Uses the same query shape as sub_loaddata but fetches only the date and serial columns,
    ''' ordered by serialno. It keeps rows with an empty description, so every serial in the table
    ''' counts as taken. The result replaces vdset1, which callers read afterwards.
    ''' </summary>
    Private Sub load_serialno(ByVal v_entry_type As String, ByVal strdate_d As String, ByVal strdate_m As String, ByVal strdate_y As String)
        Dim strAgenda1 As String = ""
        Select Case v_entry_type
            Case "A"
                strAgenda1 = " WHERE (entry_type = ?) AND (ondate_d = ?) AND (ondate_m = ?) AND (ondate_y = ?)"
                vselect1 = New OleDb.OleDbCommand("SELECT entry_type, ondate, ondate_d, ondate_m, ondate_y, serialno FROM agenda" & strAgenda1 & "  ORDER BY serialno")
                vselect1.Parameters.AddWithValue("@entry_type", Trim(v_entry_type))
                vselect1.Parameters.AddWithValue("@ondate_d", If(strdate_d, ""))
                vselect1.Parameters.AddWithValue("@ondate_m", If(strdate_m, ""))
                vselect1.Parameters.AddWithValue("@ondate_y", If(strdate_y, ""))
            Case "T"
                strAgenda1 = " WHERE (entry_type = ?)"
                vselect1 = New OleDb.OleDbCommand("SELECT entry_type, ondate, ondate_d, ondate_m, ondate_y, serialno FROM agenda" & strAgenda1 & "  ORDER BY serialno")
                vselect1.Parameters.AddWithValue("@entry_type", Trim(v_entry_type))
        End Select
        vda1 = New OleDb.OleDbDataAdapter(vselect1)
        vdset1 = New DataSet()
        vselect1.Connection = dbConnection : vselect1.CommandTimeout = 30
        vdset1.EnforceConstraints = False
        'Fill the dataset
        Try
            ' As in sub_loaddata, an error is shown and swallowed, so callers test for a missing
            ' agenda table before reading it.
            dbConnection.Open() : vda1.Fill(vdset1, "agenda")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        vdset1.EnforceConstraints = True : dbConnection.Close()
    End Sub

    ''' <summary>
    ''' Only A and T produce a message; any other kind is ignored.
    ''' </summary>
    Private Sub err_serialno(ByVal v_entry_type As String)
        Select Case v_entry_type
            Case "A" : MsgBox("it is full = 24 input(s), impossible to add new appointment ...", vbInformation, Title)
            Case "T" : MsgBox("it is full = 24 input(s), impossible to add new task ...", vbInformation, Title)
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Deletes one task for each serial number collected in list_chktask. The data set and the view
    ''' are reloaded before each search, so row indexes and binding positions reflect what the
    ''' previous deletion left.
    ''' </summary>
    Private Sub Btn_deltask_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_deltask.Click
        If list_chktask.Items.Count > 0 Then
            Dim i, j As Integer
            For i = 0 To list_chktask.Items.Count - 1
                LoadDataSet() : load_value(current_date)
                For j = 0 To Agendadset1.Tables("agenda").Rows.Count - 1
                    ' A row matches when its trimmed entry_type is T and its serialno equals Val
                    ' of the list entry. The binding position moves to that row, the row is
                    ' removed through the currency manager, and Sub_Update saves before the search
                    ' for this entry stops.
                    If Trim(CType(Agendadset1.Tables("agenda").Rows(j).Item("entry_type"), String)) = "T" _
                        And Agendadset1.Tables("agenda").Rows(j).Item("serialno") = Val(list_chktask.Items.Item(i)) Then
                        BindingContext(Agendadset1, "agenda").Position() = j
                        BindingContext(Agendadset1, "agenda").RemoveAt(BindingContext(Agendadset1, "agenda").Position())
                        Sub_Update() : Exit For
                    End If
                Next j
            Next i
            ' The list is emptied before the boxes are unticked. The sub_chkA calls raised by
            ' ChkA_Checked(False) then find nothing to remove and see a count of 0, which disables
            ' the move and delete buttons.
            list_chktask.Items.Clear() : ChkA_Checked(False) : Btn_deltask.Enabled = False
            LoadDataSet() : load_value(current_date)
        End If
    End Sub

    ''' <summary>
    ''' Sets all 24 task boxes to match the master box. Only boxes whose state actually changes
    ''' raise CheckedChanged and pass through sub_chkA.
    ''' </summary>
    Private Sub ChkAAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkAAll.CheckedChanged
        If ChkAAll.Checked = True Then ChkA_Checked(True)
        If ChkAAll.Checked = False Then ChkA_Checked(False)
    End Sub

    ''' <summary>
    ''' Only boxes whose value differs from bval raise their CheckedChanged handlers.
    ''' </summary>
    Sub ChkA_Checked(ByVal bval As Boolean)
        ChkA1.Checked = bval : ChkA2.Checked = bval : ChkA3.Checked = bval : ChkA4.Checked = bval
        ChkA5.Checked = bval : ChkA6.Checked = bval : ChkA7.Checked = bval : ChkA8.Checked = bval
        ChkA9.Checked = bval : ChkA10.Checked = bval : ChkA11.Checked = bval : ChkA12.Checked = bval
        ChkA13.Checked = bval : ChkA14.Checked = bval : ChkA15.Checked = bval : ChkA16.Checked = bval
        ChkA17.Checked = bval : ChkA18.Checked = bval : ChkA19.Checked = bval : ChkA20.Checked = bval
        ChkA21.Checked = bval : ChkA22.Checked = bval : ChkA23.Checked = bval : ChkA24.Checked = bval
    End Sub

    ''' <summary>
    ''' Keeps list_chktask in step with the ticked task boxes and sets the task move and delete
    ''' buttons from its count. A hidden box adds nothing, so ticking all through ChkAAll collects
    ''' the serials of visible slots only.
    ''' </summary>
    Private Sub sub_chkA(ByVal v_ChekBox As CheckBox, ByVal str_serialno As String)
        ' Ticking or unticking a task disables the appointment delete button and, when all
        ' appointments were ticked at once, cancels that selection.
        If Btn_delappoint.Enabled = True Then Btn_delappoint.Enabled = False
        If ChkBAll.Checked = True Then
            ChkBAll.Checked = False : list_chkappoint.Items.Clear()
        End If
        ' Changes on a hidden box leave the task list and the task buttons untouched.
        If v_ChekBox.Visible = True Then
            Select Case v_ChekBox.Checked
                Case True
                    If Btn_deltask.Enabled = False Then Btn_deltask.Enabled = True
                    ' Ticking adds the slot's serial text once; the matching untick removes it
                    ' again.
                    list_chktask.Items.Add(str_serialno)
                Case False
                    Dim i As Integer
                    For i = 0 To list_chktask.Items.Count - 1
                        If list_chktask.Items(i) = str_serialno Then
                            ' Remove takes out the first item equal to the serial. Exit For
                            ' matters because the loop bound was fixed at the starting count, so
                            ' going on after the list has shrunk could index past its end.
                            list_chktask.Items.Remove(str_serialno) : Exit For
                        End If
                    Next i
            End Select
        End If
        If v_ChekBox.Visible = True Then
            ' When the last serial leaves the list, ChkAAll is unticked too. That raises
            ' ChkAAll_CheckedChanged, which unticks all 24 boxes; boxes already unticked raise
            ' nothing.
            Select Case list_chktask.Items.Count
                Case 0
                    Btn_movetask.Enabled = False : Btn_deltask.Enabled = False
                    If ChkAAll.Checked = True Then ChkAAll.Checked = False
                Case Is > 0
                    Btn_movetask.Enabled = True : Btn_deltask.Enabled = True
                Case Else
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Each of the 24 ChkA handlers passes its own box and the serial number text of the same slot.
    ''' </summary>
    Private Sub ChkA1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA1.CheckedChanged
        sub_chkA(ChkA1, StxA1.Text)
    End Sub

    Private Sub ChkA2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA2.CheckedChanged
        sub_chkA(ChkA2, StxA2.Text)
    End Sub

    Private Sub ChkA3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA3.CheckedChanged
        sub_chkA(ChkA3, StxA3.Text)
    End Sub

    Private Sub ChkA4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA4.CheckedChanged
        sub_chkA(ChkA4, StxA4.Text)
    End Sub

    Private Sub ChkA5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA5.CheckedChanged
        sub_chkA(ChkA5, StxA5.Text)
    End Sub

    Private Sub ChkA6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA6.CheckedChanged
        sub_chkA(ChkA6, StxA6.Text)
    End Sub

    Private Sub ChkA7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA7.CheckedChanged
        sub_chkA(ChkA7, StxA7.Text)
    End Sub

    Private Sub ChkA8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA8.CheckedChanged
        sub_chkA(ChkA8, StxA8.Text)
    End Sub

    Private Sub ChkA9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA9.CheckedChanged
        sub_chkA(ChkA9, StxA9.Text)
    End Sub

    Private Sub ChkA10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA10.CheckedChanged
        sub_chkA(ChkA10, StxA10.Text)
    End Sub

    Private Sub ChkA11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA11.CheckedChanged
        sub_chkA(ChkA11, StxA11.Text)
    End Sub

    Private Sub ChkA12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA12.CheckedChanged
        sub_chkA(ChkA12, StxA12.Text)
    End Sub

    Private Sub ChkA13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA13.CheckedChanged
        sub_chkA(ChkA13, StxA13.Text)
    End Sub

    Private Sub ChkA14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA14.CheckedChanged
        sub_chkA(ChkA14, StxA14.Text)
    End Sub

    Private Sub ChkA15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA15.CheckedChanged
        sub_chkA(ChkA15, StxA15.Text)
    End Sub

    Private Sub ChkA16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA16.CheckedChanged
        sub_chkA(ChkA16, StxA16.Text)
    End Sub

    Private Sub ChkA17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA17.CheckedChanged
        sub_chkA(ChkA17, StxA17.Text)
    End Sub

    Private Sub ChkA18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA18.CheckedChanged
        sub_chkA(ChkA18, StxA18.Text)
    End Sub

    Private Sub ChkA19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA19.CheckedChanged
        sub_chkA(ChkA19, StxA19.Text)
    End Sub

    Private Sub ChkA20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA20.CheckedChanged
        sub_chkA(ChkA20, StxA20.Text)
    End Sub

    Private Sub ChkA21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA21.CheckedChanged
        sub_chkA(ChkA21, StxA21.Text)
    End Sub

    Private Sub ChkA22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA22.CheckedChanged
        sub_chkA(ChkA22, StxA22.Text)
    End Sub

    Private Sub ChkA23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA23.CheckedChanged
        sub_chkA(ChkA23, StxA23.Text)
    End Sub

    Private Sub ChkA24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkA24.CheckedChanged
        sub_chkA(ChkA24, StxA24.Text)
    End Sub

    ''' <summary>
    ''' Each of the 24 BtnB handlers passes the serial number, time, description and book id text
    ''' boxes of its own slot.
    ''' </summary>
    Private Sub BtnB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB1.Click
        toedit_appoint(StxB1.Text, TxtC1.Text, TxtB1.Text, txid1.Text)
    End Sub

    ''' <summary>
    ''' Copies one appointment slot into appoint_type, appoint_order, appoint_time, appoint_date,
    ''' agenda_desc and appoint_bookid, then opens fagenda_appoint modally. As in toedit_task, an
    ''' empty serial text becomes order 0 through Val.
    ''' </summary>
    Private Sub toedit_appoint(ByVal v_order As String, ByVal v_time As String, ByVal v_descrip As String, ByVal v_bookid As String)
        appoint_type = "edit" : appoint_order = CInt(Val(v_order))
        ' Convert.ToDateTime parses with the current culture, which reads current_date's
        ' year-first form in every culture.
        appoint_time = v_time : appoint_date = Convert.ToDateTime(current_date)
        agenda_desc = v_descrip : appoint_bookid = v_bookid
        fagenda_appoint.ShowDialog()
    End Sub

    ''' <summary>
    ''' Acts only when appoint_flag is True. A row must match in three ways: its trimmed entry_type
    ''' is A, its serialno equals appoint_order, and its ondate falls on current_date's day.
    ''' </summary>
    Sub afteredit_appoint()
        If appoint_flag = True Then
            ' The row is looked up on the day it was opened on (current_date); current_date takes
            ' the date chosen in the dialog only for the update and the reload.
            If Agendadset1.Tables("agenda").Rows.Count > 0 Then
                Dim i As Integer
                For i = 0 To Agendadset1.Tables("agenda").Rows.Count - 1
                    ' Both dates are turned into M/d/yyyy text before they are compared, so any
                    ' time of day stored in ondate has no effect on the match.
                    If Trim(CType(Agendadset1.Tables("agenda").Rows(i).Item("entry_type"), String)) = "A" _
                        And Agendadset1.Tables("agenda").Rows(i).Item("serialno") = appoint_order _
                        And Trim(Format(Agendadset1.Tables("agenda").Rows(i).Item("ondate"), "M/d/yyyy")) = Trim(Format(Convert.ToDateTime(current_date), "M/d/yyyy")) Then
                        ' Only the first matching row is written; Exit For ends the search after
                        ' the reload.
                        current_date = Format(appoint_date, "yyyy-MM-dd") : Sub_Update1("edit_appointment", i) : LoadDataSet() : load_value(current_date) : Exit For
                    End If
                Next i
            End If
        End If
    End Sub

    Private Sub BtnB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB2.Click
        toedit_appoint(StxB2.Text, TxtC2.Text, TxtB2.Text, txid2.Text)
    End Sub

    Private Sub BtnB3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB3.Click
        toedit_appoint(StxB3.Text, TxtC3.Text, TxtB3.Text, txid3.Text)
    End Sub

    Private Sub BtnB4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB4.Click
        toedit_appoint(StxB4.Text, TxtC4.Text, TxtB4.Text, txid4.Text)
    End Sub

    Private Sub BtnB5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB5.Click
        toedit_appoint(StxB5.Text, TxtC5.Text, TxtB5.Text, txid5.Text)
    End Sub

    Private Sub BtnB6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB6.Click
        toedit_appoint(StxB6.Text, TxtC6.Text, TxtB6.Text, txid6.Text)
    End Sub

    Private Sub BtnB7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB7.Click
        toedit_appoint(StxB7.Text, TxtC7.Text, TxtB7.Text, txid7.Text)
    End Sub

    Private Sub BtnB8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB8.Click
        toedit_appoint(StxB8.Text, TxtC8.Text, TxtB8.Text, txid8.Text)
    End Sub

    Private Sub BtnB9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB9.Click
        toedit_appoint(StxB9.Text, TxtC9.Text, TxtB9.Text, txid9.Text)
    End Sub

    Private Sub BtnB10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB10.Click
        toedit_appoint(StxB10.Text, TxtC10.Text, TxtB10.Text, txid10.Text)
    End Sub

    Private Sub BtnB11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB11.Click
        toedit_appoint(StxB11.Text, TxtC11.Text, TxtB11.Text, txid11.Text)
    End Sub

    Private Sub BtnB12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB12.Click
        toedit_appoint(StxB12.Text, TxtC12.Text, TxtB12.Text, txid12.Text)
    End Sub

    Private Sub BtnB13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB13.Click
        toedit_appoint(StxB13.Text, TxtC13.Text, TxtB13.Text, txid13.Text)
    End Sub

    Private Sub BtnB14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB14.Click
        toedit_appoint(StxB14.Text, TxtC14.Text, TxtB14.Text, txid14.Text)
    End Sub

    Private Sub BtnB15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB15.Click
        toedit_appoint(StxB15.Text, TxtC15.Text, TxtB15.Text, txid15.Text)
    End Sub

    Private Sub BtnB16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB16.Click
        toedit_appoint(StxB16.Text, TxtC16.Text, TxtB16.Text, txid16.Text)
    End Sub

    Private Sub BtnB17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB17.Click
        toedit_appoint(StxB17.Text, TxtC17.Text, TxtB17.Text, txid17.Text)
    End Sub

    Private Sub BtnB18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB18.Click
        toedit_appoint(StxB18.Text, TxtC18.Text, TxtB18.Text, txid18.Text)
    End Sub

    Private Sub BtnB19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB19.Click
        toedit_appoint(StxB19.Text, TxtC19.Text, TxtB19.Text, txid19.Text)
    End Sub

    Private Sub BtnB20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB20.Click
        toedit_appoint(StxB20.Text, TxtC20.Text, TxtB20.Text, txid20.Text)
    End Sub

    Private Sub BtnB21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB21.Click
        toedit_appoint(StxB21.Text, TxtC21.Text, TxtB21.Text, txid21.Text)
    End Sub

    Private Sub BtnB22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB22.Click
        toedit_appoint(StxB22.Text, TxtC22.Text, TxtB22.Text, txid22.Text)
    End Sub

    Private Sub BtnB23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB23.Click
        toedit_appoint(StxB23.Text, TxtC23.Text, TxtB23.Text, txid23.Text)
    End Sub

    ''' <summary>
    ''' This is the last of the appointment slots, and the 24 slots match the limit named in
    ''' err_serialno's messages.
    ''' </summary>
    Private Sub BtnB24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnB24.Click
        toedit_appoint(StxB24.Text, TxtC24.Text, TxtB24.Text, txid24.Text)
    End Sub

End Class
