''' <summary>
''' Lists the records of book note by name, first name and father name, in the order that
''' book note navigates, and hands the one picked back to book note.
''' </summary>
Public Class book_search

    Private vpicked As Boolean

    Private Sub book_search_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myrow As Integer

        vpicked = False
        If booknote_type = "edit" Then Me.Text = "book note, modify" Else Me.Text = "book note, find"
        ListBox1.Items.Clear()
        ' The list index is the row's place in the "book" table, the position book note navigates.
        For myrow = 0 To fbooknote.book_dset1.Tables("book").Rows.Count - 1
            With fbooknote.book_dset1.Tables("book").Rows(myrow)
                ListBox1.Items.Add(Trim(.Item("name").ToString) & "  " & Trim(.Item("first_name").ToString) & "  " & Trim(.Item("father_name").ToString))
            End With
        Next
    End Sub

    Private Sub Btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ok.Click
        If ListBox1.SelectedIndex < 0 Then Exit Sub
        book_recno = ListBox1.SelectedIndex
        vpicked = True
        Me.Close()
    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        Btn_ok_Click(sender, e)
    End Sub

    Private Sub book_search_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        If vpicked = False Then
            fbooknote.Searchedit_cancel()
        ElseIf booknote_type = "edit" Then
            fbooknote.sub_modifyok()
        Else
            fbooknote.sub_findok()
        End If
    End Sub
End Class
