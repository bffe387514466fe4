''' <summary>
''' The state that the forms share, and the shared form instances, each created once.
''' </summary>
Module Module1
    Public Title As String = "work VB .net 2010"
    Public Active_Flag As Boolean
    Public current_path As String

    ''' <summary>
    ''' The agenda form sets this to "new" or "task_appoint" before opening the appointment dialog.
    ''' </summary>
    Public appoint_type As String
    Public appoint_date As Date
    Public appoint_time As String
    ''' <summary>
    ''' afternew_appoint and aftermove_taskappoint add an appointment only when this is True.
    ''' </summary>
    Public appoint_flag As Boolean
    ''' <summary>
    ''' Set True when the current day already has 24 or more rows.
    ''' </summary>
    Public appoint_full As Boolean
    Public appoint_bookid As String
    Public agenda_desc As String
    Public task_type As String
    Public task_flag As Boolean
    Public task_prirority As String
    Public task_order As Integer
    Public time_flag As Boolean
    Public booknote_type As String
    Public book_recno As Integer

    Public fagenda As New agenda
    Public fagenda_task As New agenda_task
    Public fagenda_appoint As New agenda_appoint
    Public faganda_time As New agenda_time
    Public fbooknote As New book_note
End Module
