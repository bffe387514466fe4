' Fills the agenda form's two 24-slot panels, one for a day's appointments and one for a task
' list, from rows that sub_loaddata puts in the "agenda" table of vdset1. load_value first loads
' appointments using a zero-padded day and month and the year, and copies each row into its
' numbered slot controls. It then reloads the same table for tasks and copies those rows the same
' way. After both copies it shows or hides slots through sub_visible, sizes each vertical
' scrollbar from its row count, toggles the matching "empty" picture, and passes the bar position
' to sub_VScrollA1 or sub_VScrollB1.
Imports System.Data.OleDb
Partial Public Class agenda
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes a date string that Convert.ToDateTime can parse, and uses it only for the heading
    ''' label. The appointment query is filtered by the current_date field. The method runs from top
    ''' to bottom: it loads and copies appointments, then tasks, and only then lays out both panels.
    ''' A failed load stops it partway.
    ''' </summary>
    Private Sub load_value(ByVal v_date As String)
        ' These count rows read, not slots filled, so each can pass 24. The layout code below uses
        ' them to decide how many slots to show and how far each scrollbar reaches.
        Dim vcount_a As Integer = 0
        Dim vcount_t As Integer = 0
        ' Each flag becomes True only if its loop ran at least once. That means it matches "count
        ' > 0" and decides whether the matching empty-panel picture is shown.
        Dim vrow_a As Boolean = False
        Dim vrow_t As Boolean = False
        Dim vi As Integer

        ' The heading uses v_date, but the day, month and year parts below come from current_date.
        ' The label and the query therefore agree only when the caller has set both to the same
        ' day.
        ltoday.Text = FormatDateTime(Convert.ToDateTime(v_date), DateFormat.LongDate)

        ' -----------------------------------------------------------------------------------
        Dim vday As String
        Dim vmonth As String
        Dim vyear As String

        ' Str puts a leading space before a positive number and Trim removes it. Day 7 gives " 7",
        ' then "7", then "07". Day 15 stays "15". A two-character day is what sub_loaddata
        ' receives.
        If (Convert.ToDateTime(current_date).Day > 0 And
            Convert.ToDateTime(current_date).Day < 10) Then
            vday = "0" & Trim(Str(Convert.ToDateTime(current_date).Day))
        Else
            vday = Trim(Str(Convert.ToDateTime(current_date).Day))
        End If

        ' Same padding as the day: month 3 becomes "03" and month 11 stays "11".
        If (Convert.ToDateTime(current_date).Month > 0 And
            Convert.ToDateTime(current_date).Month < 10) Then
            vmonth = "0" & Trim(Str(Convert.ToDateTime(current_date).Month))
        Else
            vmonth = Trim(Str(Convert.ToDateTime(current_date).Month))
        End If

        ' The year is only trimmed and never padded, so a four-digit year passes through
        ' unchanged.
        vyear = Trim(Str(Convert.ToDateTime(current_date).Year))
        ' -----------------------------------------------------------------------------------

        ' appointment
        Call sub_loaddata("A", vday, vmonth, vyear)
        ' A failed load has shown its error and left no table to read.
        If vdset1.Tables("agenda") Is Nothing Then Exit Sub
        ' Rows are copied in table order. Whatever order sub_loaddata returns becomes the slot
        ' order, with the first row going to slot 1.
        If (vdset1.Tables("agenda").Rows.Count > 0) Then
            For vvrec = 0 To (vdset1.Tables("agenda").Rows.Count - 1)
                vcount_a = vcount_a + 1
                ' vcount_a starts at 0 and rises once per row, so it always equals vvrec + 1. Row
                ' 0 goes to slot 1, and row 23 goes to slot 24. Rows from index 24 onward match no
                ' Case, so they are counted but not displayed.
                Select Case vcount_a
                    Case 1
                        ' Each appointment slot holds four values from one row: time in TxtC,
                        ' description in TxtB, serial number in StxB, and booking id in txid. The
                        ' slot number in each control name must match the Case number.
                        TxtC1.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB1.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB1.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        ' The booking id goes through Str, so a non-negative id shows with a
                        ' leading space. For example, 42 becomes " 42". Any code that reads txid
                        ' back has to trim it.
                        txid1.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                    Case 2
                        TxtC2.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB2.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB2.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        txid2.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                    Case 3
                        TxtC3.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB3.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB3.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        txid3.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                    Case 4
                        TxtC4.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB4.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB4.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        txid4.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                    Case 5
                        TxtC5.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB5.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB5.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        txid5.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                    Case 6
                        TxtC6.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB6.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB6.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        txid6.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                    Case 7
                        TxtC7.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB7.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB7.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        txid7.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                    Case 8
                        TxtC8.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB8.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB8.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        txid8.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                    Case 9
                        TxtC9.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB9.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB9.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        txid9.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                    Case 10
                        TxtC10.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB10.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB10.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        txid10.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                    Case 11
                        TxtC11.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB11.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB11.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        txid11.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                    Case 12
                        TxtC12.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB12.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB12.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        txid12.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                    Case 13
                        TxtC13.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB13.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB13.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        txid13.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                    Case 14
                        TxtC14.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB14.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB14.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        txid14.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                    Case 15
                        TxtC15.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB15.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB15.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        txid15.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                    Case 16
                        TxtC16.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB16.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB16.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        txid16.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                    Case 17
                        TxtC17.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB17.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB17.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        txid17.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                    Case 18
                        TxtC18.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB18.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB18.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        txid18.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                    Case 19
                        TxtC19.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB19.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB19.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        txid19.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                    Case 20
                        TxtC20.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB20.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB20.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        txid20.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                    Case 21
                        TxtC21.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB21.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB21.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        txid21.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                    Case 22
                        TxtC22.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB22.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB22.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        txid22.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                    Case 23
                        TxtC23.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB23.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB23.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        txid23.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                    Case 24
                        TxtC24.Text = vdset1.Tables("agenda").Rows(vvrec)("ontime")
                        TxtB24.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxB24.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                        txid24.Text = Str(vdset1.Tables("agenda").Rows(vvrec)("bookid"))
                End Select
                ' This is set on every pass, but its only effect is to record that at least one
                ' row existed.
                vrow_a = True
            Next
            ' Str leaves a leading space here too. Three rows give " 3 appointment(s)". The count
            ' is the full table size, even when it is above the 24 slots.
            lappoint.Text = Str(vdset1.Tables("agenda").Rows.Count) & " appointment(s)"
        End If
        ' With no rows the label reads " appointment" with no number. The guarded block above does
        ' not run in that case.
        If (vdset1.Tables("agenda").Rows.Count = 0) Then lappoint.Text = " appointment"

        ' tasklist
        Call sub_loaddata("T", "", "", "")
        ' The task load fills the same "agenda" table name, which is why the appointment values
        ' had to be copied into controls first. If this load fails, the method returns before
        ' either panel's visibility, scrollbars or empty picture are updated.
        If vdset1.Tables("agenda") Is Nothing Then Exit Sub
        ' The task rows are not filtered by date, because empty strings were passed for day, month
        ' and year.
        If (vdset1.Tables("agenda").Rows.Count > 0) Then
            For vvrec = 0 To (vdset1.Tables("agenda").Rows.Count - 1)
                vcount_t = vcount_t + 1
                ' This uses the same slot mapping as the appointments: vcount_t equals vvrec + 1,
                ' and rows beyond the 24th fill no slot.
                Select Case vcount_t
                    Case 1
                        ' The priority text is copied from the "taskprirority" column, spelled
                        ' exactly as the table names it. The column name must match that spelling
                        ' or the lookup fails.
                        PTxA1.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        ' pic_taskprirority receives the slot's picture box and the row index
                        ' rather than the row, so it is called while the task rows are still in
                        ' vdset1.
                        Call pic_taskprirority(PicA1, vvrec)
                        TxtA1.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA1.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                    Case 2
                        PTxA2.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        Call pic_taskprirority(PicA2, vvrec)
                        TxtA2.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA2.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                    Case 3
                        PTxA3.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        Call pic_taskprirority(PicA3, vvrec)
                        TxtA3.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA3.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                    Case 4
                        PTxA4.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        Call pic_taskprirority(PicA4, vvrec)
                        TxtA4.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA4.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                    Case 5
                        PTxA5.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        Call pic_taskprirority(PicA5, vvrec)
                        TxtA5.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA5.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                    Case 6
                        PTxA6.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        Call pic_taskprirority(PicA6, vvrec)
                        TxtA6.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA6.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                    Case 7
                        PTxA7.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        Call pic_taskprirority(PicA7, vvrec)
                        TxtA7.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA7.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                    Case 8
                        PTxA8.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        Call pic_taskprirority(PicA8, vvrec)
                        TxtA8.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA8.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                    Case 9
                        PTxA9.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        Call pic_taskprirority(PicA9, vvrec)
                        TxtA9.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA9.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                    Case 10
                        PTxA10.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        Call pic_taskprirority(PicA10, vvrec)
                        TxtA10.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA10.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                    Case 11
                        PTxA11.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        Call pic_taskprirority(PicA11, vvrec)
                        TxtA11.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA11.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                    Case 12
                        PTxA12.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        Call pic_taskprirority(PicA12, vvrec)
                        TxtA12.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA12.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                    Case 13
                        PTxA13.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        Call pic_taskprirority(PicA13, vvrec)
                        TxtA13.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA13.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                    Case 14
                        PTxA14.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        Call pic_taskprirority(PicA14, vvrec)
                        TxtA14.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA14.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                    Case 15
                        PTxA15.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        Call pic_taskprirority(PicA15, vvrec)
                        TxtA15.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA15.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                    Case 16
                        PTxA16.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        Call pic_taskprirority(PicA16, vvrec)
                        TxtA16.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA16.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                    Case 17
                        PTxA17.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        Call pic_taskprirority(PicA17, vvrec)
                        TxtA17.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA17.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                    Case 18
                        PTxA18.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        Call pic_taskprirority(PicA18, vvrec)
                        TxtA18.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA18.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                    Case 19
                        PTxA19.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        Call pic_taskprirority(PicA19, vvrec)
                        TxtA19.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA19.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                    Case 20
                        PTxA20.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        Call pic_taskprirority(PicA20, vvrec)
                        TxtA20.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA20.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                    Case 21
                        PTxA21.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        Call pic_taskprirority(PicA21, vvrec)
                        TxtA21.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA21.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                    Case 22
                        PTxA22.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        Call pic_taskprirority(PicA22, vvrec)
                        TxtA22.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA22.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                    Case 23
                        PTxA23.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        Call pic_taskprirority(PicA23, vvrec)
                        TxtA23.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA23.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")
                    Case 24
                        PTxA24.Text = vdset1.Tables("agenda").Rows(vvrec)("taskprirority")
                        Call pic_taskprirority(PicA24, vvrec)
                        TxtA24.Text = vdset1.Tables("agenda").Rows(vvrec)("description")
                        StxA24.Text = vdset1.Tables("agenda").Rows(vvrec)("serialno")

                End Select
                ' As with appointments, this only records that the task table had at least one
                ' row.
                vrow_t = True
            Next
            ' The task label follows the same format, for example " 5 task(s)", and counts every
            ' row in the table.
            ltask.Text = Str(vdset1.Tables("agenda").Rows.Count) & " task(s)"
        End If
        If (vdset1.Tables("agenda").Rows.Count = 0) Then ltask.Text = " task"

        ' loop visible
        For vi = 1 To vcount_t : Call sub_visible(True, vi, "T") : Next
        ' The loop above shows slots 1 to vcount_t and this one hides the rest up to 24. With no
        ' tasks the first loop is empty and all 24 are hidden. With more than 24 tasks the first
        ' loop passes indices past 24 and this loop does not run.
        For vi = (vcount_t + 1) To 24 : Call sub_visible(False, vi, "T") : Next

        ' The bar's range is one position per task, starting at zero. With no tasks, Maximum
        ' becomes -1.
        VScrollBarA1.Maximum = (vcount_t - 1)
        ' A WinForms scrollbar can be dragged no further than Maximum minus LargeChange plus one.
        ' With 20 tasks, Maximum is 19 and the top stops at 8. With 12 or fewer tasks that limit
        ' is at or below 0.
        VScrollBarA1.LargeChange = 12
        VScrollBarA1.SmallChange = 12

        ' Value is reset only when there are rows. With no tasks the bar keeps whatever Value it
        ' then holds, and that value is what gets passed below.
        If (vcount_t > 0) Then VScrollBarA1.Value = 0

        ' The empty-panel picture is shown exactly when the task query returned no rows.
        If (vrow_t = True) Then
            PicA_empty.Visible = False
        Else
            PicA_empty.Visible = True
        End If

        ' This is called directly because setting Value to the number it already holds raises no
        ' ValueChanged event. Without this call, the slots would not be repositioned for the newly
        ' loaded rows.
        Call sub_VScrollA1(VScrollBarA1.Value)

        ' The same show/hide split runs for the appointment slots, using the count kept from
        ' before the task reload.
        For vi = 1 To vcount_a : Call sub_visible(True, vi, "A") : Next
        For vi = (vcount_a + 1) To 24 : Call sub_visible(False, vi, "A") : Next

        ' The appointment bar uses the same sizing as the task bar. For example, 15 appointments
        ' give a Maximum of 14, so the top can go no further than 3.
        VScrollBarB1.Maximum = (vcount_a - 1)
        VScrollBarB1.LargeChange = 12
        VScrollBarB1.SmallChange = 12

        ' As with the task bar, Value is reset to 0 only when there are appointments.
        If (vcount_a > 0) Then VScrollBarB1.Value = 0

        ' PicB_empty is shown only when the appointment query returned no rows.
        If (vrow_a = True) Then
            PicB_empty.Visible = False
        Else
            PicB_empty.Visible = True
        End If

        ' This applies the appointment bar's current position after the reload, for the same
        ' no-event reason as the task panel.
        Call sub_VScrollB1(VScrollBarB1.Value)
        vrow_a = False
        vrow_t = False
    End Sub

End Class
