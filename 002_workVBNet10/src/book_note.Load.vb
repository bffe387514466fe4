' Sizes and positions the form's panels, labels and pictures when it loads, then loads its data
' and fills its combo boxes. Layout works from containers inward: Panel21 is centred in Panel2 and
' Panel22 in Panel21, the two labels flank Panel22, and five panels stack end to end with Panel43
' under them. Data steps run only after layout, and any exception they raise is shown in a message
' box.
Partial Public Class book_note
    Inherits System.Windows.Forms.Form

    Private Sub book_note_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A negative Top equal to its height puts its bottom edge at the container's top, so it
        ' starts out of view.
        editphoto_photo.Top = -editphoto_photo.Height
        ' Dividing integers with "/" gives a Double that is rounded on assignment. For example, (100
        ' - 41) / 2 = 29.5 becomes 30.
        Panel21.Top = (Panel2.Height - Panel21.Height) / 2
        Panel22.Left = (Panel21.Width - Panel22.Width) / 2

        ' Leaving 16 pixels gives Left = 8 on the next line; with Panel22.Left = 200, the width is
        ' 184 and the label spans 8 to 192.
        lblNavLocation.Width = Panel22.Left - 16
        lblNavLocation.Left = (Panel22.Left - lblNavLocation.Width) / 2
        lblNavLocation.Top = 0
        lboperation.Width = lblNavLocation.Width
        ' Uses the same 8-pixel offset, measured from Panel22.Left.
        lboperation.Left = Panel22.Left + (Panel22.Left - lblNavLocation.Width) / 2
        lboperation.Top = lblNavLocation.Top


        Panel91.Top = Panel4.Top
        Panel41.Left = Panel91.Left
        Panel42.Left = Panel91.Left

        ' Panel91 starts at Panel4.Top and is as tall as the whole stack below.
        Panel91.Height = Panel4.Height + Panel41.Height + Panel5.Height + Panel42.Height + Panel6.Height
        Panel41.Top = Panel4.Top + Panel4.Height
        Panel5.Top = Panel41.Top + Panel41.Height
        Panel42.Top = Panel5.Top + Panel5.Height
        Panel6.Top = Panel42.Top + Panel42.Height

        Panel43.Top = Panel6.Top + Panel6.Height

        Panel5.Left = Panel4.Left
        Panel6.Left = Panel4.Left

        Pic_line01.Width = Panel4.Width
        Pic_line01.Left = Panel91.Width

        Pic_line02.Width = Pic_line01.Width
        Pic_line02.Left = Pic_line01.Left

        ' Panel43.Top must already be set above; starting at 4, Panel3 ends 4 pixels above it.
        Panel3.Height = Panel43.Top - 8
        Panel3.Top = 4
        Pic_book.Left = (Panel3.Width - Pic_book.Width) / 2
        ' Centres Pic_book vertically in the space below Panel33; with Panel33 ending at 50,
        ' Panel3.Height 400 and picture height 100, the gap is 250, so Top = 175.
        Pic_book.Top = Panel33.Top + Panel33.Height + ((Panel3.Height - (Panel33.Top + Panel33.Height + Pic_book.Height)) / 2)
        ltoday.Text = FormatDateTime(Date.Now, DateFormat.LongDate)

        Call daDataAdapter()
        Try
            Call LoadDataSet()
            NavFirst()
            NavigationFP(False)
            NavigationNL(True)
            ' Each combo is emptied before sub_load refills it.
            Call clearcombo()
            Call sub_load("name")
            Call sub_load("first")
            Call sub_load("father")
            Call sub_load("city")
            Call sub_load("civil_status")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub clearcombo()
        cmbname.Items.Clear()
        cmbfirst_name.Items.Clear()
        cmbfather_name.Items.Clear()
        cmbcity.Items.Clear()
        cmbcivil_status.Items.Clear()
    End Sub


End Class
