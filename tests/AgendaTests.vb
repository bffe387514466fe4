Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Threading

''' <summary>
''' The agenda as the main window opens it (fagenda, with fagenda_task, fagenda_appoint and
''' faganda_time): each test starts from an empty agenda table and three book note contacts.
''' </summary>
Public Class AgendaTests
    ''' <summary>
    ''' Texts of the message boxes the tests answer through OnMessage and OnMessages, collected in
    ''' the order they appear; several tests compare the whole list, so an extra or missing message
    ''' fails them.
    ''' </summary>
    Private ReadOnly shown As New List(Of String)
    ''' <summary>
    ''' Read once for the class, so the rows a test writes and the labels it expects are built from
    ''' one and the same day.
    ''' </summary>
    Private Shared ReadOnly today As Date = Date.Today

    ''' <summary>
    ''' xUnit builds a new instance for every test, so this runs before each one: all agenda rows
    ''' go, and only the two seeded family names are replaced, leaving other book rows as they were.
    ''' </summary>
    Public Sub New()
        Sql("DELETE FROM agenda")
        Sql("DELETE FROM book WHERE name IN ('Haddad', 'Khoury')")
        ' Each array is name, first name, father name and city; the phones are shared and the
        ' email is built from the lower-cased first name. Two rows share the first name, so its
        ' first and father list gets two entries and the other gets one.
        For Each c In {({"Haddad", "Rami", "Georges", "Beirut"}), ({"Haddad", "Sami", "Elias", "Tripoli"}), ({"Khoury", "Nadia", "Fouad", "Zahle"})}
            Sql("INSERT INTO book(name, first_name, father_name, city, homephone, mobilephone, email) VALUES (?, ?, ?, ?, ?, ?, ?)", c(0), c(1), c(2), c(3), "01-234567", "03-456789", c(1).ToLower() & "@example.com")
        Next
    End Sub

    ''' <summary>Runs SQL on the program's database through the program's own data provider.</summary>
    Private Shared Sub Sql(ByVal text As String, ByVal ParamArray values() As Object)
        ' The OleDb types are taken from the assembly that holds agenda, so the test writes
        ' through the same classes, and into the same file, as the program.
        Dim program = GetType(agenda).Assembly
        ' The connection drops the drive and first folder of this path and puts the program's
        ' folder in front, so the file is <program folder>\work_VBNet_10\data\work_VBNet.mdb, the
        ' folder that Unreachable moves.
        Dim con As Object = Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbConnection"), "Data Source=C:\work_VBNet_10\work_VBNet_10\data\work_VBNet.mdb")
        ' Object and late binding are needed because the command type is known only at run time.
        Dim cmd As Object = Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbCommand"), text, con)
        For Each v In values
            cmd.Parameters.AddWithValue("", v)
        Next
        con.Open()
        ' Closing in Finally releases the file even when the statement fails.
        Try
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>Stores a task ("T") or appointment ("A") row as the agenda stores it.</summary>
    Private Shared Sub Row(ByVal type As String, ByVal serial As Integer, ByVal day As Date, ByVal desc As String, Optional ByVal time As String = "12:00 AM", Optional ByVal prio As String = "")
        ' Besides the full ondate, the day is stored split into two-digit text parts: day 7 of
        ' month 3 gives ondate_d "07" and ondate_m "03". bookid is always 0, and the day also
        ' serves as datecreated.
        Sql("INSERT INTO agenda(bookid, datecreated, description, entry_type, ondate, ondate_d, ondate_m, ondate_y, ontime, serialno, taskprirority) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
            0, day, desc, type, day, Format(day, "dd"), Format(day, "MM"), Format(day, "yyyy"), time, serial, prio)
    End Sub

    ''' <summary>Opens the agenda from the main window's menu, runs body on it, then clicks its ok.</summary>
    Private Shared Sub WithAgenda(ByVal body As Action(Of agenda))
        ' The handler is set up before the menu click that opens the agenda; clicking ok at the
        ' end closes it, which lets PerformClick return.
        OnModal(Sub(f)
                    body(DirectCast(f, agenda))
                    Click(DirectCast(f, agenda).btn_ok)
                End Sub)
        MainWindow().Menuagenda.PerformClick()
    End Sub

    ''' <summary>The texts of the visible rows 1 to 24 of one column, e.g. "TxtA" (tasks) or "TxtB" (appointments).</summary>
    Private Shared Function Rows(ByVal a As agenda, ByVal column As String) As String()
        ' Controls.Find searches nested containers too, and (0) throws if column & i names no
        ' control; skipping hidden boxes makes the result as long as the rows the agenda shows.
        Return Enumerable.Range(1, 24).Select(Function(i) a.Controls.Find(column & i, True)(0)).Where(Function(c) c.Visible).Select(Function(c) c.Text).ToArray()
    End Function

    ''' <summary>Types text into a box: the key press is what enables the dialogs' ok.</summary>
    Private Shared Sub Type(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        ' OnKeyPress is protected, so it is reached by reflection; it raises the KeyPress handlers
        ' without typing the "a", so the box keeps exactly the text set just before.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {New KeyPressEventArgs("a"c)})
    End Sub

    ''' <summary>Days as the list of days with appointments shows them: in date order, M/d/yyyy.</summary>
    Private Shared Function Days(ByVal ParamArray d() As Date) As String()
        ' Dates are sorted before they are formatted, so the 2nd comes before the 10th, which text
        ' order would put after it.
        Return d.OrderBy(Function(x) x).Select(Function(x) Format(x, "M/d/yyyy")).ToArray()
    End Function

    ''' <summary>Shows a day through the date picker; the shared agenda keeps the picker's value between openings, so the picker leaves the day first.</summary>
    Private Shared Sub ShowDay(ByVal a As agenda, ByVal day As Date)
        ' ValueChanged fires only on a real change, so setting the day the picker already holds
        ' would raise nothing; the step through the next day forces the event.
        a.DateTimePicker1.Value = day.AddDays(1)
        a.DateTimePicker1.Value = day
    End Sub

    Private Shared Sub Scroll(ByVal bar As ScrollBar, ByVal value As Integer)
        ' Setting Value raises no Scroll event, so OnScroll is invoked by reflection with an
        ' EndScroll at the same value, as a finished drag would give.
        bar.Value = value
        GetType(ScrollBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(bar, New Object() {New ScrollEventArgs(ScrollEventType.EndScroll, value)})
    End Sub

    Private Shared Sub NewTask(ByVal a As agenda, ByVal desc As String)
        ' Only the description is filled; the priority stays as the dialog sets it, which the task
        ' test expects to show as "N".
        OnModal(Sub(f)
                    Type(DirectCast(f, agenda_task).txtdescription, desc)
                    Click(DirectCast(f, agenda_task).Btn_ok)
                End Sub)
        Click(a.Btn_newtask)
    End Sub

    ''' <summary>Chooses the time in the time dialog that the appointment dialog's time button opens.</summary>
    Private Shared Sub PickTime(ByVal ap As agenda_appoint, ByVal hour As Integer, ByVal minute As Integer)
        ' today is midnight, so hour 9 and minute 30 give 9:30, which the appointment dialog is
        ' expected to show as "09:30 AM".
        OnModal(Sub(f)
                    DirectCast(f, agenda_time).DateTimePicker1.Value = today.AddHours(hour).AddMinutes(minute)
                    Click(DirectCast(f, agenda_time).Btn_ok)
                End Sub)
        Click(ap.Btntime)
    End Sub

    ''' <summary>Fills the appointment dialog: contact Haddad Rami, time, description, optionally another day.</summary>
    Private Shared Sub Fill(ByVal ap As agenda_appoint, ByVal desc As String, ByVal hour As Integer, Optional ByVal day As Date = Nothing)
        ' A Date parameter compares to Nothing as its default value, so leaving day out keeps the
        ' day the dialog opened with.
        If day <> Nothing Then ap.DateTimePicker1.Value = day
        ' The name goes first because the first and father list is filled from it; index 0 then
        ' picks the first contact with that name.
        ap.cmbname.SelectedItem = "Haddad"
        ap.cmbfirst_father.SelectedIndex = 0
        PickTime(ap, hour, 0)
        Type(ap.txtdescription, desc)
    End Sub

    Private Shared Sub NewAppoint(ByVal a As agenda, ByVal desc As String, ByVal hour As Integer)
        ' No day is passed, so the appointment goes on the dialog's own day.
        OnModal(Sub(f)
                    Fill(DirectCast(f, agenda_appoint), desc, hour)
                    Click(DirectCast(f, agenda_appoint).Btn_ok)
                End Sub)
        Click(a.Btn_newappoint)
    End Sub

    ''' <summary>Runs body with the program's database out of reach: its folder is moved away meanwhile.</summary>
    Private Shared Sub Unreachable(ByVal body As Action)
        ' This is the folder the Sql path maps to; with it moved, both work_VBNet.mdb and the
        ' work_VBNet.sql that Open would build it from are gone, so each open fails with a message
        ' naming the script.
        Dim data = Path.Combine(Path.GetDirectoryName(GetType(agenda).Assembly.Location), "work_VBNet_10", "data")
        Directory.Move(data, data & ".away")
        Try
            body()
        Finally
            ' Moving back in Finally restores the database even when body throws, since later
            ' tests need it.
            Directory.Move(data & ".away", data)
        End Try
    End Sub

    <Fact>
    Public Sub Opens_on_today_with_its_appointments_by_time_and_all_tasks()
        ' Serial 1 has the later time, so expecting early then late shows the rows are ordered by
        ' time, not by serial.
        Row("A", 1, today, "late", "10:00 AM")
        Row("A", 2, today, "early", "08:30 AM")
        ' Yesterday's appointment must not appear, while the five-day-old task below must, since
        ' the task list is expected to ignore the day.
        Row("A", 1, today.AddDays(-1), "yesterday", "09:00 AM")
        Row("T", 1, today.AddDays(-5), "old task", , "H")
        Ui.Run(Sub() WithAgenda(Sub(a)
                                    Assert.Equal(FormatDateTime(today, DateFormat.LongDate), a.ltoday.Text)
                                    Assert.Equal({"early", "late"}, Rows(a, "TxtB"))
                                    Assert.Equal({"08:30 AM", "10:00 AM"}, Rows(a, "TxtC"))
                                    Assert.Equal({"old task"}, Rows(a, "TxtA"))
                                    Assert.Equal({" 2 appointment(s)", " 1 task(s)"}, {a.lappoint.Text, a.ltask.Text})
                                    Assert.False(a.PicA_empty.Visible Or a.PicB_empty.Visible)
                                    ' Tomorrow has nothing, so the label is expected to lose its
                                    ' count and the empty picture to show.
                                    ShowDay(a, today.AddDays(1))
                                    Assert.Equal(" appointment", a.lappoint.Text)
                                    Assert.True(a.PicB_empty.Visible)
                                End Sub))
    End Sub

    <Fact>
    Public Sub Opens_on_today_and_lists_a_13th_where_the_day_comes_before_the_month()
        ' Day 13 cannot be read as a month, so any swap of day and month under en-GB would
        ' misplace this row; if today is the 13th both rows share one day and the checks still
        ' hold.
        Dim thirteenth = New Date(today.Year, today.Month, 13)
        Row("A", 1, today, "stand-up", "09:00 AM")
        Row("A", 2, thirteenth, "review", "10:00 AM")
        Ui.Run(Sub()
                   Dim culture = Thread.CurrentThread.CurrentCulture
                   ' The culture is changed here and put back in Finally, so later tests keep the
                   ' previous one.
                   Thread.CurrentThread.CurrentCulture = New CultureInfo("en-GB")
                   Try
                       WithAgenda(Sub(a)
                                      Assert.Equal(FormatDateTime(today, DateFormat.LongDate), a.ltoday.Text)
                                      Assert.Contains("stand-up", Rows(a, "TxtB"))
                                      ' The days list items stay in M/d/yyyy even under en-GB,
                                      ' whose date separator is also "/".
                                      a.cmb_correspond.SelectedItem = Format(thirteenth, "M/d/yyyy")
                                      Assert.Equal(FormatDateTime(thirteenth, DateFormat.LongDate), a.ltoday.Text)
                                      Assert.Contains("review", Rows(a, "TxtB"))
                                  End Sub)
                   Finally
                       Thread.CurrentThread.CurrentCulture = culture
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub Tasks_are_added_with_their_priority_edited_ticked_and_deleted()
        Ui.Run(Sub() WithAgenda(Sub(a)
                                    ' The first ok, with a priority but no description, must raise
                                    ' a message and leave the dialog open; the description is then
                                    ' typed and ok pressed again.
                                    OnModal(Sub(f)
                                                Dim t = DirectCast(f, agenda_task)
                                                ' rad_ligh is the choice whose rows show "H".
                                                t.rad_ligh.Checked = True
                                                OnMessage(DialogResult.OK, shown)
                                                Click(t.Btn_ok)
                                                Assert.True(t.Visible)
                                                Type(t.txtdescription, "call the bank")
                                                Click(t.Btn_ok)
                                            End Sub)
                                    Click(a.Btn_newtask)
                                    NewTask(a, "buy bread")
                                    Assert.Equal({"description value, empty ... not available"}, shown)
                                    Assert.Equal({"call the bank", "buy bread"}, Rows(a, "TxtA"))
                                    ' PTxA is the priority column: the first task's choice, then
                                    ' NewTask's default.
                                    Assert.Equal({"H", "N"}, Rows(a, "PTxA"))
                                    Assert.True(a.PicA1.Image IsNot Nothing AndAlso a.PicA2.Image IsNot Nothing)
                                    ' BtnA2 is expected to open the second task in an edit dialog
                                    ' with its text and priority loaded; switching to low turns
                                    ' its "N" into "L".
                                    OnModal(Sub(f)
                                                Dim t = DirectCast(f, agenda_task)
                                                Assert.Equal({"edit task", "buy bread"}, {t.Text, t.txtdescription.Text})
                                                Assert.True(t.Rad_normal.Checked)
                                                t.Rad_low.Checked = True
                                                Type(t.txtdescription, "buy milk")
                                                Click(t.Btn_ok)
                                            End Sub)
                                    Click(a.BtnA2)
                                    Assert.Equal({"call the bank", "buy milk"}, Rows(a, "TxtA"))
                                    Assert.Equal({"H", "L"}, Rows(a, "PTxA"))
                                    ' Only row 1 is ticked, so only call the bank is deleted and
                                    ' buy milk remains.
                                    a.ChkA1.Checked = True
                                    Click(a.Btn_deltask)
                                    Assert.Equal({"buy milk"}, Rows(a, "TxtA"))
                                    NewTask(a, "pay rent")
                                    ' ChkAAll ticks every row, so one delete empties the list and
                                    ' the empty picture shows.
                                    a.ChkAAll.Checked = True
                                    Click(a.Btn_deltask)
                                    Assert.Empty(Rows(a, "TxtA"))
                                    Assert.True(a.PicA_empty.Visible)
                                End Sub))
    End Sub

    <Fact>
    Public Sub Appointments_are_added_with_contact_and_time_edited_ticked_and_deleted()
        Ui.Run(Sub() WithAgenda(Sub(a)
                                    OnModal(Sub(f)
                                                Dim ap = DirectCast(f, agenda_appoint)
                                                OnModal(Sub(tm) Click(DirectCast(tm, agenda_time).Btn_cancel))
                                                Click(ap.Btntime)
                                                Assert.Equal("", ap.txttime.Text)
                                                PickTime(ap, 9, 30)
                                                Assert.Equal("09:30 AM", ap.txttime.Text)
                                                ' Two messages are expected: ok with a time but no
                                                ' description gives the first, and ok with a
                                                ' description but no contact gives the second.
                                                OnMessage(DialogResult.OK, shown)
                                                Click(ap.Btn_ok)
                                                Type(ap.txtdescription, "meet Nadia")
                                                OnMessage(DialogResult.OK, shown)
                                                Click(ap.Btn_ok)
                                                ' Only rows with the chosen name fill the first and
                                                ' father list: two for this name, one for the other.
                                                ap.cmbname.SelectedItem = "Haddad"
                                                Assert.Equal({"Rami Georges", "Sami Elias"}, ap.cmbfirst_father.Items.Cast(Of String)())
                                                ' Going to 1 and back makes index 0 a real change,
                                                ' so the city is refreshed for the first entry even
                                                ' if 0 was already selected.
                                                ap.cmbfirst_father.SelectedIndex = 1
                                                ap.cmbfirst_father.SelectedIndex = 0
                                                Assert.Equal("Beirut", ap.l_city.Text)
                                                ap.cmbname.SelectedItem = "Khoury"
                                                Assert.Equal({"Nadia Fouad"}, ap.cmbfirst_father.Items.Cast(Of String)())
                                                ap.cmbfirst_father.SelectedIndex = 0
                                                Dim narrow = ap.Width
                                                ' The detail button is expected to widen the dialog
                                                ' and show the chosen contact's city, phones and
                                                ' email.
                                                Click(ap.Btndetail)
                                                Assert.True(ap.Width > narrow)
                                                Assert.Equal({"Zahle", "01-234567", "03-456789", "nadia@example.com"}, {ap.l_city.Text, ap.l_phone.Text, ap.l_mobile.Text, ap.l_email.Text})
                                                Click(ap.Btn_ok)
                                            End Sub)
                                    Click(a.Btn_newappoint)
                                    Assert.Equal({"description value or time value, empty ... not available", "name value or first and father value, empty ... not available"}, shown)
                                    Assert.Equal({"meet Nadia"}, Rows(a, "TxtB"))
                                    ' Editing through BtnB1 loads the stored description, time and
                                    ' name; moving the date to tomorrow is expected to switch the
                                    ' agenda to that day.
                                    OnModal(Sub(f)
                                                Dim ap = DirectCast(f, agenda_appoint)
                                                Assert.Equal({"meet Nadia", "09:30 AM", "Khoury"}, {ap.txtdescription.Text, ap.txttime.Text, ap.txtname.Text})
                                                Type(ap.txtdescription, "lunch with Nadia")
                                                ap.DateTimePicker1.Value = today.AddDays(1)
                                                PickTime(ap, 11, 0)
                                                Click(ap.Btn_ok)
                                            End Sub)
                                    Click(a.BtnB1)
                                    Assert.Equal(FormatDateTime(today.AddDays(1), DateFormat.LongDate), a.ltoday.Text)
                                    Assert.Equal({"11:00 AM"}, Rows(a, "TxtC"))
                                    ' The agenda now shows tomorrow, and the expected list puts
                                    ' the 8 o'clock appointment before the 11 o'clock one on that
                                    ' day.
                                    NewAppoint(a, "call Rami", 8)
                                    Assert.Equal({"call Rami", "lunch with Nadia"}, Rows(a, "TxtB"))
                                    a.ChkB1.Checked = True
                                    Click(a.Btn_delappoint)
                                    Assert.Equal({"lunch with Nadia"}, Rows(a, "TxtB"))
                                    a.ChkBAll.Checked = True
                                    Click(a.Btn_delappoint)
                                    Assert.Empty(Rows(a, "TxtB"))
                                End Sub))
    End Sub

    <Fact>
    Public Sub Moving_the_first_ticked_task_makes_it_an_appointment()
        Row("T", 1, today, "call the bank", , "H")
        Row("T", 2, today, "water the plants", , "N")
        Ui.Run(Sub() WithAgenda(Sub(a)
                                    ' Only the first ticked task moves: row 1 is ticked, so water
                                    ' the plants must stay a task.
                                    a.ChkA1.Checked = True
                                    OnModal(Sub(f)
                                                Dim ap = DirectCast(f, agenda_appoint)
                                                ' The move dialog opens titled for a moved task with
                                                ' the task's text as description; Fill keeps that
                                                ' text and adds contact and time.
                                                Assert.Equal({"new appointment - task moved ...", "call the bank"}, {ap.Text, ap.txtdescription.Text})
                                                Fill(ap, ap.txtdescription.Text, 10)
                                                Click(ap.Btn_ok)
                                            End Sub)
                                    Click(a.Btn_movetask)
                                    Assert.Equal({"call the bank"}, Rows(a, "TxtB"))
                                    Assert.Equal({"water the plants"}, Rows(a, "TxtA"))
                                End Sub))
    End Sub

    <Fact>
    Public Sub A_task_whose_appointment_is_not_written_is_kept()
        Row("T", 1, today, "call the bank", , "H")
        ' Any appointment insert is aborted, so the move's write fails; the task must then still
        ' be there and no appointment listed.
        Sql("CREATE TRIGGER refuse_appointment BEFORE INSERT ON agenda WHEN NEW.entry_type = 'A' BEGIN SELECT RAISE(ABORT, 'refused'); END")
        Try
            Ui.Run(Sub() WithAgenda(Sub(a)
                                        a.ChkA1.Checked = True
                                        OnModal(Sub(f)
                                                    Fill(DirectCast(f, agenda_appoint), "call the bank", 10)
                                                    OnMessage(DialogResult.OK, shown)
                                                    Click(DirectCast(f, agenda_appoint).Btn_ok)
                                                End Sub)
                                        Click(a.Btn_movetask)
                                        Assert.Equal({"call the bank"}, Rows(a, "TxtA"))
                                        Assert.Empty(Rows(a, "TxtB"))
                                    End Sub))
        Finally
            ' Dropped in Finally because the trigger lives in the database file and would refuse
            ' appointments in every later test.
            Sql("DROP TRIGGER refuse_appointment")
        End Try
        ' The SQLite error carries the RAISE text, so exactly one shown message mentions refused.
        Assert.Single(shown, Function(text) text.Contains("refused"))
    End Sub

    <Fact>
    Public Sub With_the_database_out_of_reach_a_step_shows_the_error_and_stops()
        Row("T", 1, today, "call the bank", , "H")
        Ui.Run(Sub() WithAgenda(Sub(a)
                                    a.ChkA1.Checked = True
                                    Unreachable(Sub()
                                                    ' Unticking the month box is expected to bring two
                                                    ' error messages and the move one; the task row must
                                                    ' stay because the move stopped.
                                                    OnMessages(2, shown)
                                                    a.Chckmonth.Checked = False
                                                    OnMessages(1, shown)
                                                    Click(a.Btn_movetask)
                                                End Sub)
                                    Assert.Equal({"call the bank"}, Rows(a, "TxtA"))
                                    OnModal(Sub(f)
                                                Dim ap = DirectCast(f, agenda_appoint)
                                                ' Fill runs before the folder moves, so the contact
                                                ' lists load; only the name change and ok meet the
                                                ' missing database, giving two messages, and the
                                                ' dialog must stay open.
                                                Fill(ap, "call Rami", 8)
                                                Unreachable(Sub()
                                                                OnMessages(2, shown)
                                                                ap.cmbname.SelectedItem = "Khoury"
                                                                Click(ap.Btn_ok)
                                                            End Sub)
                                                Assert.True(ap.Visible)
                                                Click(ap.Btn_cancel)
                                            End Sub)
                                    Click(a.Btn_newappoint)
                                End Sub))
        ' Five messages in all, two and one from the agenda and two from the dialog, each naming
        ' the missing script.
        Assert.Equal(5, shown.Count)
        Assert.All(shown, Sub(text) Assert.Contains("work_VBNet.sql", text))
    End Sub

    <Fact>
    Public Sub Date_picker_days_list_and_scroll_bars_navigate_the_agenda()
        ' Day 1 of January, or of February when today is in January, so always another month of
        ' this year; nextYear is day 1 of this month a year on.
        Dim otherMonth = New Date(today.Year, If(today.Month = 1, 2, 1), 1)
        Dim nextYear = New Date(today.Year + 1, today.Month, 1)
        Row("A", 1, otherMonth, "other month")
        Row("A", 1, nextYear, "next year")
        ' Thirteen of each on today, one more than the 12 steps scrolled below, so row 13 can be
        ' brought to the top.
        For i = 1 To 13
            Row("A", i, today, "a" & i, Format(i, "00") & ":00 AM")
            Row("T", i, today, "t" & i, , "N")
        Next
        Ui.Run(Sub() WithAgenda(Sub(a)
                                    ' With month and year both ticked only this month of this year
                                    ' is listed; unticking month widens it to the year, unticking
                                    ' year too gives every day, and ticking month again keeps this
                                    ' month in any year: today and nextYear.
                                    Assert.Equal(Days(today), a.cmb_correspond.Items.Cast(Of String)())
                                    a.Chckmonth.Checked = False
                                    Assert.Equal(Days(today, otherMonth), a.cmb_correspond.Items.Cast(Of String)())
                                    a.Chckyear.Checked = False
                                    Assert.Equal(Days(today, otherMonth, nextYear), a.cmb_correspond.Items.Cast(Of String)())
                                    a.Chckmonth.Checked = True
                                    Assert.Equal(Days(today, nextYear), a.cmb_correspond.Items.Cast(Of String)())
                                    a.cmb_correspond.SelectedItem = Format(nextYear, "M/d/yyyy")
                                    Assert.Equal({FormatDateTime(nextYear, DateFormat.LongDate), "next year"}, {a.ltoday.Text, a.TxtB1.Text})
                                    ShowDay(a, otherMonth)
                                    Assert.Equal({"other month"}, Rows(a, "TxtB"))
                                    ShowDay(a, today)
                                    Dim firstTop = a.TxtB1.Top
                                    ' Scrolling 12 rows is expected to put row 13 where row 1 was,
                                    ' in both lists, with the priority box following its picture.
                                    Scroll(a.VScrollBarB1, 12)
                                    Scroll(a.VScrollBarA1, 12)
                                    Assert.Equal({firstTop, firstTop}, {a.TxtB13.Top, a.TxtA13.Top})
                                    Assert.Equal(a.PicA13.Top, a.PTxA13.Top)
                                End Sub))
    End Sub

    <Fact>
    Public Sub Ok_closes_the_agenda_and_opening_it_again_shows_it_again()
        Row("A", 1, today, "stand-up", "09:00 AM")
        Dim closed As Boolean
        Ui.Run(Sub()
                   OnModal(Sub(f)
                               Click(DirectCast(f, agenda).btn_ok)
                               ' Whether the agenda hid after ok is recorded here and asserted
                               ' once the run is over.
                               closed = Not f.Visible
                           End Sub)
                   MainWindow().Menuagenda.PerformClick()
                   ' The second opening must show the agenda again with its row.
                   WithAgenda(Sub(a) Assert.Equal({"stand-up"}, Rows(a, "TxtB")))
               End Sub)
        Assert.True(closed)
    End Sub

    <Fact>
    Public Sub A_new_task_takes_the_lowest_free_serial()
        ' Serial 3 is free between 1, 2 and 4, so the new task is expected to take it and sit
        ' third.
        For Each serial In {1, 2, 4}
            Row("T", serial, today, "task " & serial)
        Next
        Ui.Run(Sub() WithAgenda(Sub(a)
                                    NewTask(a, "task 3")
                                    Assert.Equal({"1", "2", "3", "4"}, Rows(a, "StxA"))
                                    Assert.Equal("task 3", a.TxtA3.Text)
                                    ' The table is emptied behind the open agenda and serial 2
                                    ' written; the new task must then take 1, the lowest free, not
                                    ' 3.
                                    Sql("DELETE FROM agenda")
                                    Row("T", 2, today, "task 2")
                                    NewTask(a, "task 1")
                                    Assert.Equal({"task 1", "task 2"}, Rows(a, "TxtA"))
                                    Assert.Equal({"1", "2"}, Rows(a, "StxA"))
                                End Sub))
    End Sub

    <Fact>
    Public Sub Twenty_four_tasks_or_appointments_on_a_day_refuse_one_more()
        Dim full = today.AddDays(1)
        ' 24 is as many rows as the agenda has boxes; today gets 24 tasks and tomorrow 24
        ' appointments.
        For i = 1 To 24
            Row("T", i, today, "t" & i)
            Row("A", i, full, "a" & i, "08:00 AM")
        Next
        Ui.Run(Sub() WithAgenda(Sub(a)
                                    ' A 25th task must be refused with a message.
                                    OnMessage(DialogResult.OK, shown)
                                    Click(a.Btn_newtask)
                                    OnModal(Sub(f)
                                                Fill(DirectCast(f, agenda_appoint), "one more", 9, full)
                                                ' Answering No to the refusal is expected to close
                                                ' the dialog without saving, as the counts of 24
                                                ' below confirm.
                                                OnMessage(DialogResult.No, shown)
                                                Click(DirectCast(f, agenda_appoint).Btn_ok)
                                                Assert.False(f.Visible)
                                            End Sub)
                                    Click(a.Btn_newappoint)
                                    a.ChkA1.Checked = True
                                    OnModal(Sub(f)
                                                Fill(DirectCast(f, agenda_appoint), "moved", 9, full)
                                                OnMessage(DialogResult.No, shown)
                                                Click(DirectCast(f, agenda_appoint).Btn_ok)
                                            End Sub)
                                    Click(a.Btn_movetask)
                                    Assert.Equal(" 24 task(s)", a.ltask.Text)
                                    ShowDay(a, full)
                                    Assert.Equal(" 24 appointment(s)", a.lappoint.Text)
                                End Sub))
        ' The refusal names today, the day the agenda shows, in M/d/yyyy with four trailing
        ' spaces, and appears for both the new and the moved appointment.
        Dim refused = "to save this appointment, change the current date - " & Format(today, "M/d/yyyy") & "    "
        Assert.Equal({"it is full = 24 input(s), impossible to add new task ...", refused, refused}, shown)
    End Sub

    <Fact>
    Public Sub Appointment_serials_are_numbered_per_day()
        ' Tomorrow's serial 1 must not count: the two new appointments today are expected to get 1
        ' and 2.
        Row("A", 1, today.AddDays(1), "tomorrow", "08:00 AM")
        Ui.Run(Sub() WithAgenda(Sub(a)
                                    NewAppoint(a, "first", 8)
                                    NewAppoint(a, "second", 9)
                                    Assert.Equal({"1", "2"}, Rows(a, "StxB"))
                                End Sub))
    End Sub

    <Fact>
    Public Sub Editing_an_appointment_changes_the_row_opened_when_another_day_shares_its_serial()
        ' Both rows have serial 1; opening today's through BtnB1 and moving it to tomorrow must
        ' change that row, not tomorrow's, leaving today empty.
        Row("A", 1, today, "today's", "09:00 AM")
        Row("A", 1, today.AddDays(1), "tomorrow's", "08:00 AM")
        Ui.Run(Sub() WithAgenda(Sub(a)
                                    OnModal(Sub(f)
                                                Dim ap = DirectCast(f, agenda_appoint)
                                                Type(ap.txtdescription, "moved")
                                                ap.DateTimePicker1.Value = today.AddDays(1)
                                                Click(ap.Btn_ok)
                                            End Sub)
                                    Click(a.BtnB1)
                                    Assert.Equal({"tomorrow's", "moved"}, Rows(a, "TxtB"))
                                    ShowDay(a, today)
                                    Assert.Empty(Rows(a, "TxtB"))
                                End Sub))
    End Sub
End Class
