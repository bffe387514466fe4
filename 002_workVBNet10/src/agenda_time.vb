Public Class agenda_time
    Inherits System.Windows.Forms.Form
End Class
