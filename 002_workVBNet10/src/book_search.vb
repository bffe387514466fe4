Public Class book_search
    Inherits System.Windows.Forms.Form
End Class
