Imports System.IO

''' <summary>
''' Each test opens the book note form through WithBookNote, drives it with toolbar clicks, and
''' reads results back from book_dset1's "book" table or from the current binding row. Every saved
''' record carries Father, so a filter on father_name finds only rows added in this run.
''' </summary>
Public Class BookNoteTests
    ''' <summary>A father name of this run only, so the records a test adds are its own.</summary>
    Friend Shared ReadOnly Father As String = "F" & Date.Now.Ticks.ToString()

    ''' <summary>Opens book note from the main window's menu, runs body on it, then closes it.</summary>
    Friend Shared Sub WithBookNote(ByVal body As Action(Of book_note))
        ' The handler is armed before the menu click at the end, because that click shows the form
        ' modally and does not return until it closes. The body then runs from the OnModal timer
        ' inside that modal loop.
        OnModal(Sub(f)
                    Dim b = DirectCast(f, book_note)
                    Try
                        body(b)
                    Finally
                        ' Cancel is clicked only while it is enabled, so a body that fails in the
                        ' middle of an add or modify leaves no unsaved changes. A close with
                        ' unsaved changes asks "lose all changes" first, and nothing here would
                        ' answer that question.
                        If b.ToolBarcancel.Enabled Then Click(b.ToolBarcancel)
                        Click(b.ToolBarclose)
                    End Try
                End Sub)
        MainWindow().Menubooknote.PerformClick()
    End Sub

    ''' <summary>Adds and saves a record through the add and save buttons.</summary>
    Friend Shared Sub AddRecord(ByVal b As book_note, ByVal name As String, ByVal first As String, Optional ByVal city As String = "Tyre")
        Click(b.ToolBaradd)
        b.cmbname.Text = name
        b.cmbfirst_name.Text = first
        ' Father is the same for the whole run, so repeated calls with the same name and first
        ' name create duplicates of one name and father, which the Ann test relies on.
        b.cmbfather_name.Text = Father
        b.cmbcity.Text = city
        ' Civil status is always "single". The add test later expects this value in that combo's
        ' item list.
        b.cmbcivil_status.Text = "single"
        Click(b.ToolBarsave)
    End Sub

    ''' <summary>Picks the row of the given first name in the search form opened by button.</summary>
    Private Shared Sub PickInSearch(ByVal b As book_note, ByVal button As ToolBarButton, ByVal first As String)
        OnModal(Sub(f)
                    Dim s = DirectCast(f, book_search)
                    ' The search list items are expected as name, two spaces, first name, two
                    ' spaces, father. Because the name is fixed to "Haddad", callers must save
                    ' under that name. IndexOf returns -1 when nothing matches, which leaves no
                    ' item selected.
                    s.ListBox1.SelectedIndex = s.ListBox1.Items.IndexOf("Haddad  " & first & "  " & Father)
                    Click(s.Btn_ok)
                End Sub)
        ' The search form handler is armed above, before this click, because the button opens that
        ' form modally.
        Click(button)
    End Sub

    Private Shared Function Row(ByVal b As book_note) As DataRowView
        ' Takes the current item of the binding manager for book_dset1's "book" member, which is
        ' the record the form shows. The cast to DataRowView lets the tests read columns by name.
        Return DirectCast(b.BindingContext(b.book_dset1, "book").Current, DataRowView)
    End Function

    <Fact>
    Public Sub Browses_first_previous_next_last_with_the_buttons_enabled_as_the_position_says()
        Ui.Run(Sub() WithBookNote(Sub(b)
                                      ' Records are added only until the table holds three, so the
                                      ' walk below visits distinct positions. With n = 3 the
                                      ' expected labels are 1, 2, 3 and then 2.
                                      Do While b.book_dset1.Tables("book").Rows.Count < 3
                                          AddRecord(b, "Browse", "Rami")
                                      Loop
                                      Dim n = b.book_dset1.Tables("book").Rows.Count
                                      Dim states As New List(Of String)
                                      ' The order is first, next, last, previous. After each click
                                      ' the location label is stored together with the enabled
                                      ' flags of first, previous, next and last, joined as Boolean
                                      ' texts such as "FalseFalseTrueTrue".
                                      For Each button In {b.ToolBarfirst, b.ToolBarnext, b.ToolBarlast, b.ToolBarpreview}
                                          Click(button)
                                          states.Add(b.lblNavLocation.Text & " " & b.ToolBarfirst.Enabled & b.ToolBarpreview.Enabled & b.ToolBarnext.Enabled & b.ToolBarlast.Enabled)
                                      Next
                                      ' At position 1, first and previous are disabled; at
                                      ' position n, next and last are disabled; in between, all
                                      ' four are enabled. The label spacing must match exactly.
                                      Assert.Equal({"record :  1  of   " & n & " FalseFalseTrueTrue", "record :  2  of   " & n & " TrueTrueTrueTrue",
                                                    "record :  " & n & "  of   " & n & " TrueTrueFalseFalse", "record :  " & n - 1 & "  of   " & n & " TrueTrueTrueTrue"}, states)
                                  End Sub))
    End Sub

    <Fact>
    Public Sub Adds_a_record_with_the_stored_values_listed_and_a_new_opening_shows_it()
        Ui.Run(Sub()
                   ' The first opening saves the record and closes the form. The second opening
                   ' checks that the stored values are offered again in the combo lists.
                   WithBookNote(Sub(b) AddRecord(b, "Haddad", "Lina", "Sidon"))
                   WithBookNote(Sub(b)
                                    ' The item lists are read in add mode. Cancel then returns the
                                    ' form to browsing before the table is checked.
                                    Click(b.ToolBaradd)
                                    Assert.Contains("Haddad", b.cmbname.Items.Cast(Of String))
                                    Assert.Contains("Lina", b.cmbfirst_name.Items.Cast(Of String))
                                    Assert.Contains(Father, b.cmbfather_name.Items.Cast(Of String))
                                    Assert.Contains("Sidon", b.cmbcity.Items.Cast(Of String))
                                    Assert.Contains("single", b.cmbcivil_status.Items.Cast(Of String))
                                    Click(b.ToolBarcancel)
                                    ' The filter on father and first name, together with Single,
                                    ' fails if Lina was saved zero times or more than once in this
                                    ' run.
                                    Dim saved = b.book_dset1.Tables("book").Select("father_name = '" & Father & "' AND first_name = 'Lina'")
                                    Assert.Equal("Sidon", saved.Single()("city"))
                                    Assert.Equal("navigation operation", b.lboperation.Text)
                                End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub Save_with_an_empty_name_first_or_father_name_shows_its_message_Yes_stays_No_cancels()
        Ui.Run(Sub() WithBookNote(Sub(b)
                                      ' n proves that none of the blank saves adds a row.
                                      Dim n = b.book_dset1.Tables("book").Rows.Count
                                      Dim shown As New List(Of String)
                                      ' All four save attempts happen in one add session. Each
                                      ' pass refills all three boxes and then empties one of them.
                                      Click(b.ToolBaradd)
                                      For Each empty In {b.cmbname, b.cmbfirst_name, b.cmbfather_name}
                                          b.cmbname.Text = "Haddad"
                                          b.cmbfirst_name.Text = "Nada"
                                          b.cmbfather_name.Text = Father
                                          empty.Text = ""
                                          ' Answering Yes keeps the form in add mode, which is
                                          ' checked by save staying enabled.
                                          OnMessage(DialogResult.Yes, shown)
                                          Click(b.ToolBarsave)
                                          Assert.True(b.ToolBarsave.Enabled)
                                      Next
                                      ' The father name is still empty from the last pass.
                                      ' Answering No here cancels the add, so the form returns to
                                      ' navigation, the row count is unchanged, and shown ends
                                      ' with four copies of the same message.
                                      OnMessage(DialogResult.No, shown)
                                      Click(b.ToolBarsave)
                                      Assert.Equal("navigation operation", b.lboperation.Text)
                                      Assert.Equal(n, b.book_dset1.Tables("book").Rows.Count)
                                      Assert.Equal(4, shown.Count)
                                      Assert.All(shown, Sub(text) Assert.StartsWith("save operation aborted - name box, first name box or father name box empty", text))
                                  End Sub))
    End Sub

    <Fact>
    Public Sub A_second_and_third_Ann_of_the_same_name_and_father_are_saved_as_Ann0_and_Ann1()
        Ui.Run(Sub() WithBookNote(Sub(b)
                                      For i = 1 To 3
                                          AddRecord(b, "Haddad", "Ann")
                                      Next
                                      ' The filter uses originalfirst_name, which keeps the typed
                                      ' name, while first_name receives the suffix: none for the
                                      ' first record, then 0, then 1. The assertion relies on
                                      ' Select returning the rows in the order they were added.
                                      Dim saved = b.book_dset1.Tables("book").Select("father_name = '" & Father & "' AND originalfirst_name = 'Ann'")
                                      Assert.Equal({"Ann", "Ann0", "Ann1"}, saved.Select(Function(r) CStr(r("first_name"))))
                                  End Sub))
    End Sub

    <Fact>
    Public Sub Modifies_a_record_picked_in_the_search_form_and_saves_it_without_a_suffix()
        Ui.Run(Sub() WithBookNote(Sub(b)
                                      AddRecord(b, "Haddad", "Omar")
                                      ' The form moves to the first record before the search, so
                                      ' Omar's row is reached through the pick. The first name
                                      ' shown confirms the pick.
                                      Click(b.ToolBarfirst)
                                      PickInSearch(b, b.ToolBarmodify, "Omar")
                                      Assert.Equal("Omar", b.cmbfirst_name.Text)
                                      b.cmbcity.Text = "Byblos"
                                      Click(b.ToolBarsave)
                                      ' Saving the modify keeps first_name as "Omar" with no
                                      ' suffix, even though a record with that name and father
                                      ' already exists (the record itself).
                                      Assert.Equal("Byblos", Row(b)("city"))
                                      Assert.Equal("Omar", Row(b)("first_name"))
                                      Assert.Equal("navigation operation", b.lboperation.Text)
                                  End Sub))
    End Sub

    <Fact>
    Public Sub Finds_a_record_with_the_search_form_and_closing_it_without_a_choice_keeps_browsing()
        Ui.Run(Sub() WithBookNote(Sub(b)
                                      AddRecord(b, "Haddad", "Sami")
                                      Click(b.ToolBarfirst)
                                      PickInSearch(b, b.ToolBarsearch, "Sami")
                                      Assert.Equal("Sami", Row(b)("first_name"))
                                      Assert.Equal("search operation", b.lboperation.Text)
                                      ' This answer cancels the search form that the modify click
                                      ' opens. With no choice made, the form keeps the same record
                                      ' and stays in browsing: add enabled, save disabled.
                                      OnModal(Sub(f) Click(DirectCast(f, book_search).Btn_cancel))
                                      Click(b.ToolBarmodify)
                                      Assert.Equal("Sami", Row(b)("first_name"))
                                      Assert.True(b.ToolBaradd.Enabled)
                                      Assert.False(b.ToolBarsave.Enabled)
                                  End Sub))
    End Sub

    <Fact>
    Public Sub Cancel_drops_an_add_and_the_changes_of_a_modify()
        Ui.Run(Sub() WithBookNote(Sub(b)
                                      ' The record is saved with AddRecord's default city "Tyre",
                                      ' so the cancelled modify below can be checked against that
                                      ' value.
                                      AddRecord(b, "Haddad", "Hala")
                                      Dim n = b.book_dset1.Tables("book").Rows.Count
                                      Click(b.ToolBaradd)
                                      b.cmbname.Text = "Dropped"
                                      ' Cancelling the add discards the typed record, so the row
                                      ' count returns to n.
                                      Click(b.ToolBarcancel)
                                      Assert.Equal(n, b.book_dset1.Tables("book").Rows.Count)
                                      PickInSearch(b, b.ToolBarmodify, "Hala")
                                      b.cmbcity.Text = "Dropped"
                                      Click(b.ToolBarcancel)
                                      ' Cancelling the modify leaves the row's city at "Tyre", not
                                      ' the typed "Dropped".
                                      Assert.Equal("Tyre", Row(b)("city"))
                                      Assert.Equal("navigation operation", b.lboperation.Text)
                                  End Sub))
    End Sub

    <Fact>
    Public Sub Adds_a_photo_from_the_file_dialog_and_removes_it()
        ' A 40 by 50 bitmap is written to the temp folder under a fixed name, as the file the
        ' dialog will open. Each run overwrites it.
        Dim photo = Path.Combine(Path.GetTempPath(), "book_note_photo.bmp")
        Using picture As New System.Drawing.Bitmap(40, 50)
            picture.Save(photo)
        End Using
        Ui.Run(Sub() WithBookNote(Sub(b)
                                      Click(b.ToolBaradd)
                                      ' The first photo delete is answered Yes, so the new record
                                      ' starts without an image.
                                      OnMessage(DialogResult.Yes)
                                      Click(b.Btnphoto_del)
                                      ' The dialog starts in the temp folder. The answer types the
                                      ' full path into the one DropDown-style combo, as Single
                                      ' requires, and presses the button captioned "Open".
                                      b.OpenFileDialog1.InitialDirectory = Path.GetTempPath()
                                      OnModal(Sub(f)
                                                  f.Controls.OfType(Of ComboBox)().Single(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = photo
                                                  Click(f.Controls.OfType(Of Button)().Single(Function(c) c.Text = "Open"))
                                              End Sub)
                                      Click(b.Btnphoto_new)
                                      Assert.NotNull(b.Pic_photo.Image)
                                      b.cmbname.Text = "Haddad"
                                      b.cmbfirst_name.Text = "Rana"
                                      b.cmbfather_name.Text = Father
                                      Click(b.ToolBarsave)
                                      ' The saved Photo column holds the full path of the chosen
                                      ' file.
                                      Assert.Equal(photo, Row(b)("Photo"))
                                      PickInSearch(b, b.ToolBarmodify, "Rana")
                                      OnMessage(DialogResult.Yes)
                                      Click(b.Btnphoto_del)
                                      Click(b.ToolBarsave)
                                      Assert.Null(b.Pic_photo.Image)
                                      ' ToString turns both an empty string and DBNull into "", so
                                      ' either counts as a removed photo.
                                      Assert.Equal("", Row(b)("Photo").ToString())
                                  End Sub))
    End Sub

    <Fact>
    Public Sub Close_asks_only_when_changes_are_unsaved()
        Ui.Run(Sub()
                   Dim shown As New List(Of String)
                   WithBookNote(Sub(b)
                                    Click(b.ToolBaradd)
                                    OnMessage(DialogResult.No, shown)
                                    ' Answering No keeps the form open for the toolbar close and
                                    ' for Close on the form itself. Add is still disabled
                                    ' afterwards, so the add mode survives both refusals.
                                    Click(b.ToolBarclose)
                                    Assert.True(b.Visible)
                                    OnMessage(DialogResult.No, shown)
                                    b.Close()
                                    Assert.True(b.Visible)
                                    Assert.False(b.ToolBaradd.Enabled)
                                    OnMessage(DialogResult.Yes, shown)
                                    Click(b.ToolBarclose)
                                    Assert.False(b.Visible)
                                End Sub)
                   ' A second opening with no changes closes without any question, so shown holds
                   ' exactly the three texts from the first opening.
                   WithBookNote(Sub(b) Click(b.ToolBarclose))
                   Assert.Equal(3, shown.Count)
                   Assert.All(shown, Sub(text) Assert.StartsWith("are you sure want to lose all changes", text))
               End Sub)
    End Sub
End Class
