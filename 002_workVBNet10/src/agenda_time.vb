Public Class agenda_time

    Private Sub Btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ok.Click
        ' The time is kept as text in the form the ontime column holds, e.g. "09:30 AM", in every
        ' culture.
        appoint_time = DateTimePicker1.Value.ToString("hh:mm tt", Globalization.CultureInfo.InvariantCulture)
        time_flag = True
        Me.Close()
        fagenda_appoint.sub_timeok()
    End Sub

    Private Sub Btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_cancel.Click
        time_flag = False
        Me.Close()
    End Sub

End Class
