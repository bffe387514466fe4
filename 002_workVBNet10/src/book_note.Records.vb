' Keeps an address book in a typed dataset, book_dset1, which is filled from the database through
' OleDb and bound by position, and lets the user browse, add, modify, save, cancel, search and
' print its records. The two flags mbaddflag and mbeditflag hold the mode, and every toolbar
' action sets them and then calls book_dset1_PositionChanged, which derives the state of the
' controls from them. A save runs sub_Update, then sub_updateok (duplicate check), then
' UpdateDataSet, UpdateDataSource, and finally LoadDataSet1 to reload. The fields vselect1, vda1
' and vdset1 are shared by the two lookup queries, and sub_Update reads the vdset1 that
' sub_updateok has just left. Modify and search open fbook_search modally and expect its public
' callbacks to run with book_recno set.
Partial Class book_note
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a new adapter from the four form-level OleDb commands each time a save calls it, so
    ''' every Update runs with the current command objects.
    ''' </summary>
    Private Sub da_Table()
        Me.da = New System.Data.OleDb.OleDbDataAdapter(Me.OleDbSCommand)
        Me.da.DeleteCommand = Me.OleDbDCommand
        Me.da.InsertCommand = Me.OleDbICommand
        Me.da.SelectCommand = Me.OleDbSCommand
        ' Update picks the command for each row by its state: InsertCommand for added rows,
        ' UpdateCommand for modified rows and DeleteCommand for deleted rows.
        Me.da.UpdateCommand = Me.OleDbUCommand
        ' The adapter's default source table "Table" is mapped to "book", and each column maps to
        ' the same name. Fill and Update below name "book" as the source table, so this mapping is
        ' not consulted.
        Me.da.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "book", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("address1", "address1"), New System.Data.Common.DataColumnMapping("address2", "address2"), New System.Data.Common.DataColumnMapping("alternativePhone", "alternativePhone"), New System.Data.Common.DataColumnMapping("birth", "birth"), New System.Data.Common.DataColumnMapping("birth_d", "birth_d"), New System.Data.Common.DataColumnMapping("birth_m", "birth_m"), New System.Data.Common.DataColumnMapping("birth_y", "birth_y"), New System.Data.Common.DataColumnMapping("bookid", "bookid"), New System.Data.Common.DataColumnMapping("city", "city"), New System.Data.Common.DataColumnMapping("civil_status", "civil_status"), New System.Data.Common.DataColumnMapping("country", "country"), New System.Data.Common.DataColumnMapping("email", "email"), New System.Data.Common.DataColumnMapping("father_name", "father_name"), New System.Data.Common.DataColumnMapping("fax", "fax"), New System.Data.Common.DataColumnMapping("first_name", "first_name"), New System.Data.Common.DataColumnMapping("function", "function"), New System.Data.Common.DataColumnMapping("homephone", "homephone"), New System.Data.Common.DataColumnMapping("mobilephone", "mobilephone"), New System.Data.Common.DataColumnMapping("name", "name"), New System.Data.Common.DataColumnMapping("originalfirst_name", "originalfirst_name"), New System.Data.Common.DataColumnMapping("Photo", "Photo"), New System.Data.Common.DataColumnMapping("post-office_box", "post-office_box"), New System.Data.Common.DataColumnMapping("sex", "sex"), New System.Data.Common.DataColumnMapping("web", "web"), New System.Data.Common.DataColumnMapping("workphone", "workphone")})})

    End Sub

    ''' <summary>
    ''' Entry point that wraps LoadDataSet1, so any failure during fill or merge appears as a
    ''' message box instead of an exception.
    ''' </summary>
    Public Sub LoadDataSet()
        Try
            LoadDataSet1()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Fills a fresh book_dset and then clears and merges it into book_dset1, so the same dataset
    ''' object, which the bindings reach through BindingContext, stays in place while its rows are
    ''' replaced.
    ''' </summary>
    Public Sub LoadDataSet1()


        Dim Dataset As Global.work_VBNet_10.book_dset = New Global.work_VBNet_10.book_dset
        Try
            Me.FillDataSet(Dataset)
        Catch e As System.Exception
            Throw e
        End Try
        Try
            ' Clear runs before Merge; without it, rows already held would be matched by key and
            ' combined with the newly read rows rather than replaced.
            Me.book_dset1.Clear()
            Me.book_dset1.Merge(Dataset)
        Catch e As System.Exception
            Throw e
        End Try
    End Sub
    ''' <summary>
    ''' The connection is opened and closed here, around the single Fill call, and the Finally block
    ''' closes it even when the fill fails.
    ''' </summary>
    Public Sub FillDataSet(ByVal dataSet As Global.work_VBNet_10.book_dset)
        ' Constraints are switched off while rows arrive, so the order in which the rows are read
        ' cannot trip key or relation checks partway through the fill.
        dataSet.EnforceConstraints = False
        Try
            Me.dbConnection1.Open()
            Me.da.Fill(dataSet, "book")
        Catch e As System.Exception
            Throw e
        Finally
            ' Turning EnforceConstraints back on checks all loaded rows at once and throws a
            ' ConstraintException if any row breaks a constraint.
            dataSet.EnforceConstraints = True
            Me.dbConnection1.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Loads the distinct, trimmed, non-empty values of one column, ordered, and appends them to
    ''' the matching combo box as choices for a new entry. v_field takes one of "name", "first",
    ''' "father", "city" or "civil_status".
    ''' </summary>
    Private Sub sub_load(ByVal v_field As String)
        Dim vwhere As String = ""
        Dim vstrsql2 As String = ""
        Dim myrow As Integer

        Select Case v_field
            Case "name"
                vwhere = " WHERE (((Trim(name)) <> ''))"

                ' Each query aliases its column (for example vname), and the row loop below reads
                ' it back by that alias, so a query and its loop branch must change together.
                vstrsql2 = "SELECT DISTINCT Trim(name) AS vname FROM book" & vwhere & "  ORDER BY Trim(name)"
            Case "first"
                vwhere = " WHERE (((Trim(first_name))<>''))"
                vstrsql2 = "SELECT DISTINCT Trim(first_name) AS vfirst FROM book" & vwhere & " ORDER BY Trim(first_name)"
            Case "father"
                vwhere = " WHERE (((Trim(father_name)) <>''))"
                vstrsql2 = "SELECT DISTINCT Trim(father_name) AS vfather FROM book" & vwhere & " ORDER BY Trim(father_name)"
            Case "city"
                vwhere = " WHERE (((Trim(city)) <>''))"
                vstrsql2 = "SELECT DISTINCT Trim(city) AS vcity FROM book" & vwhere & " ORDER BY Trim(city)"
            Case "civil_status"
                vwhere = " WHERE (((Trim(civil_status)) <>''))"
                vstrsql2 = "SELECT DISTINCT Trim(civil_status) AS vcivil FROM book" & vwhere & " ORDER BY Trim(civil_status)"
        End Select

        ' This reuses the shared vselect1, vda1 and vdset1 fields, which sub_updateok also
        ' overwrites; neither method relies on what the other left in them.
        vselect1 = New OleDb.OleDbCommand(vstrsql2, Me.dbConnection1)
        vda1 = New OleDb.OleDbDataAdapter(vselect1)
        vdset1 = New DataSet

        vselect1.CommandTimeout = 30
        vdset1.EnforceConstraints = False
        Try
            dbConnection1.Open()
            vda1.Fill(vdset1, "book")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        vdset1.EnforceConstraints = True
        dbConnection1.Close()
        ' A failed query has shown its error and left no table to read.
        If vdset1.Tables("book") Is Nothing Then Exit Sub
        For myrow = 0 To vdset1.Tables("book").Rows.Count - 1
            Select Case v_field
                Case "name"
                    ' Items.Add appends to whatever the combo already holds, and values are
                    ' trimmed twice: once in SQL and again here.
                    cmbname.Items.Add(Trim(CStr(vdset1.Tables("book").Rows(myrow).Item("vname"))))
                Case "first"
                    cmbfirst_name.Items.Add(Trim(CStr(vdset1.Tables("book").Rows(myrow).Item("vfirst"))))
                Case "father"
                    cmbfather_name.Items.Add(Trim(CStr(vdset1.Tables("book").Rows(myrow).Item("vfather"))))
                Case "city"
                    cmbcity.Items.Add(Trim(CStr(vdset1.Tables("book").Rows(myrow).Item("vcity"))))
                Case "civil_status"
                    cmbcivil_status.Items.Add(Trim(CStr(vdset1.Tables("book").Rows(myrow).Item("vcivil"))))
            End Select
        Next

    End Sub


    ''' <summary>
    ''' Runs for every close, whether it comes from the close button or from the window frame;
    ''' close_response may call Close again from inside this handler.
    ''' </summary>
    Private Sub book_note_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        close_response()
        ' No leaves the flags set, and the close is cancelled so the unsaved changes stay.
        e.Cancel = mbaddflag Or mbeditflag
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        ' Each toolbar holds its own buttons, and the index of the clicked button inside that
        ' toolbar selects the action; ToolBar1 holds first and previous, ToolBar2 holds next and
        ' last.
        Select Case ToolBar1.Buttons.IndexOf(e.Button)
            Case 0
                NavFirst()
            Case 1
                NavPrev()
        End Select
    End Sub
    Private Sub ToolBar2_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar2.ButtonClick
        Select Case ToolBar2.Buttons.IndexOf(e.Button)
            Case 0
                NavNext()
            Case 1
                NavLast()
        End Select
    End Sub
    Private Sub ToolBar3_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar3.ButtonClick
        Select Case ToolBar3.Buttons.IndexOf(e.Button)
            Case 0
                lboperation.Text = "add operation"
                ' The suggestion lists are rebuilt from the database before each add, so values
                ' saved since the last add show up among the choices.
                clearcombo()
                sub_load("name")
                sub_load("first")
                sub_load("father")
                sub_load("city")
                sub_load("civil_status")
                ' edit_read runs before sub_add, but sub_add ends in book_dset1_PositionChanged,
                ' which sets read-only again from the flags; the photo is cleared last because
                ' sub_showphoto skips add mode.
                edit_read(False)
                Call sub_add()
                Pic_photo.Image = Nothing
        End Select
    End Sub
    Private Sub ToolBar4_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar4.ButtonClick
        Select Case ToolBar4.Buttons.IndexOf(e.Button)
            Case 0
                lboperation.Text = "modify operation"
                ' mbeditflag is only set inside sub_modify, and the entry controls appear only
                ' once the search dialog confirms a record through sub_modifyok.
                edit_read(False)
                Call sub_modify()
        End Select
    End Sub

    Private Sub ToolBar5_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar5.ButtonClick
        Select Case ToolBar5.Buttons.IndexOf(e.Button)
            Case 0
                lboperation.Text = "save operation"
                Call sub_Update()
        End Select
    End Sub
    Private Sub ToolBar6_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar6.ButtonClick
        Select Case ToolBar6.Buttons.IndexOf(e.Button)
            Case 0
                lboperation.Text = "cancel operation"
                Call sub_Cancel()
        End Select
    End Sub

    Private Sub ToolBar10_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar10.ButtonClick
        Select Case ToolBar10.Buttons.IndexOf(e.Button)
            Case 0
                lboperation.Text = "search operation"
                Call sub_find()
        End Select
    End Sub
    Private Sub ToolBar8_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar8.ButtonClick
        Select Case ToolBar8.Buttons.IndexOf(e.Button)
            Case 0
                lboperation.Text = "print operation"
                Call sub_print()
        End Select
    End Sub
    Private Sub ToolBar9_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar9.ButtonClick
        Select Case ToolBar9.Buttons.IndexOf(e.Button)
            Case 0
                lboperation.Text = "close operation"
                close_response()
        End Select
    End Sub

    ''' <summary>
    ''' Asks before discarding an unsaved add or edit. A Yes answer clears both flags and closes.
    ''' With neither flag set, the form closes at once.
    ''' </summary>
    Private Sub close_response()
        Dim vmsg As String
        Dim vresponse As MsgBoxResult

        If (mbaddflag = True) Or (mbeditflag = True) Then
            vmsg = "are you sure want to lose all changes, book note ..."
            ' DefaultButton2 makes No the default, so pressing Enter keeps the changes.
            vresponse = MsgBox(vmsg, MsgBoxStyle.Information + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, Title)
            If (vresponse = MsgBoxResult.Yes) Then
                ' The flags are cleared before Close so that close_response, which runs again from
                ' the Closing handler, closes without asking a second time.
                mbaddflag = False
                mbeditflag = False
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub


    ''' <summary>
    ''' Leaving add or edit mode by navigating clears both flags, so the next PositionChanged shows
    ''' the read-only view; pending edits are not cancelled here.
    ''' </summary>
    Private Sub NavFirst()
        mbaddflag = False
        mbeditflag = False
        BindingContext(book_dset1, "book").Position = 0
        book_dset1_PositionChanged()
    End Sub

    ''' <summary>
    ''' Derives the whole state of the controls from the two flags and the binding position, and
    ''' every mode change in this form ends with a call to it.
    ''' </summary>
    Private Sub book_dset1_PositionChanged()

        Dim vedit As Boolean
        Dim vposition As Integer
        vedit = True
        ' Str puts a leading space before each non-negative number, so month 3 and day 5 produce "
        ' 3/ 5/" followed by the year.
        editbirth.Text = Str(DateTime_birth.Value.Month) & "/" & _
                     Str(DateTime_birth.Value.Day) & "/" & Str(DateTime_birth.Value.Year)
        ' Position counts from zero, so it is shown plus one; an empty table shows Position -1 as
        ' record 0 of 0.
        lblNavLocation.Text = "record :  " & (Me.BindingContext(book_dset1, "book").Position + 1).ToString & _
                           "  of   " & Me.BindingContext(book_dset1, "book").Count.ToString
        If (mbaddflag = False) And (mbeditflag = False) Then
            lboperation.Text = "navigation operation"
            visible_control(False)
            ' The first-record test comes before the last-record test, so a single record (Count
            ' 1) disables first and previous but leaves next and last enabled. An empty table
            ' gives vposition 0, which equals Count 0, and takes the last-record branch.
            vposition = Me.BindingContext(book_dset1, "book").Position + 1
            If vposition = 1 Then
                NavigationFP(False)
                NavigationNL(True)
            ElseIf vposition = Me.BindingContext(book_dset1, "book").Count Then
                NavigationFP(True)
                NavigationNL(False)
            Else
                NavigationFP(True)
                NavigationNL(True)
            End If
            Enabled_AMS(True)
            Enabled_CFP(True)
            edit_read(True)
        ElseIf vedit = True Then

            If mbaddflag = True Then lboperation.Text = "add operation"
            If mbeditflag = True Then lboperation.Text = "mudify operation"

            ' In add or edit mode, the combos and date picker take input, all navigation and print
            ' are off, and Enabled_AMS(False) turns on only Save and Cancel.
            visible_control(True)
            NavigationFP(False)
            NavigationNL(False)
            Enabled_AMS(False)
            Enabled_CFP(False)

            edit_read(False)
        End If

        sub_showphoto()
        lblNavLocation.Focus()
    End Sub

    ''' <summary>
    ''' True locks the display text boxes and disables the photo buttons, and False does the
    ''' reverse; the photo buttons may then be set again by sub_showphoto.
    ''' </summary>
    Private Sub edit_read(ByVal bval As Boolean)
        editname.ReadOnly = bval
        editfirst_name.ReadOnly = bval
        editfather_name.ReadOnly = bval
        editbirth.ReadOnly = bval
        editcivil_status.ReadOnly = bval
        editsex.ReadOnly = bval
        editcountry.ReadOnly = bval
        editcity.ReadOnly = bval
        editcivil_status.ReadOnly = bval
        editfunction.ReadOnly = bval
        editaddress1.ReadOnly = bval
        editaddress2.ReadOnly = bval
        editpost_office_box.ReadOnly = bval
        edithomephone.ReadOnly = bval
        editworkphone.ReadOnly = bval
        editmobilephone.ReadOnly = bval
        editalternativePhone.ReadOnly = bval
        editfax.ReadOnly = bval
        editweb.ReadOnly = bval
        editemail.ReadOnly = bval

        Btnphoto_new.Enabled = Not bval
        Btnphoto_del.Enabled = Not bval


    End Sub
    ''' <summary>
    ''' True shows the combos and date picker for entry and hides the matching display text boxes;
    ''' False swaps them back.
    ''' </summary>
    Private Sub visible_control(ByVal bval As Boolean)
        cmbname.Visible = bval
        cmbfirst_name.Visible = bval
        cmbfather_name.Visible = bval
        DateTime_birth.Visible = bval
        cmbsex.Visible = bval
        cmbcivil_status.Visible = bval
        cmbcountry.Visible = bval
        cmbcity.Visible = bval

        editname.Visible = Not bval
        editfirst_name.Visible = Not bval
        editfather_name.Visible = Not bval
        editbirth.Visible = Not bval
        editcivil_status.Visible = Not bval
        editsex.Visible = Not bval
        editcountry.Visible = Not bval
        editcity.Visible = Not bval

        ' Each text box is moved onto its combo's bounds, so whichever of the pair is visible sits
        ' in the same place on the form.
        editname.Left = cmbname.Left
        editname.Width = cmbname.Width
        editname.Top = cmbname.Top
        editfirst_name.Left = cmbfirst_name.Left
        editfirst_name.Width = cmbfirst_name.Width
        editfirst_name.Top = cmbfirst_name.Top
        editfather_name.Left = cmbfather_name.Left
        editfather_name.Width = cmbfather_name.Width
        editfather_name.Top = cmbfather_name.Top
        editbirth.Left = DateTime_birth.Left
        editbirth.Width = DateTime_birth.Width
        editbirth.Top = DateTime_birth.Top
        editsex.Left = cmbsex.Left
        editsex.Width = cmbsex.Width
        editsex.Top = cmbsex.Top
        editcivil_status.Left = cmbcivil_status.Left
        editcivil_status.Width = cmbcivil_status.Width
        editcivil_status.Top = cmbcivil_status.Top
        editcountry.Left = cmbcountry.Left
        editcountry.Width = cmbcountry.Width
        editcountry.Top = cmbcountry.Top
        editcity.Left = cmbcity.Left
        editcity.Width = cmbcity.Width
        editcity.Top = cmbcity.Top

    End Sub

    Private Sub NavigationFP(ByVal bval As Boolean)
        ToolBarfirst.Enabled = bval
        ToolBarpreview.Enabled = bval
    End Sub

    Private Sub NavigationNL(ByVal bval As Boolean)
        ToolBarnext.Enabled = bval
        ToolBarlast.Enabled = bval
    End Sub
    ''' <summary>
    ''' Add and Modify are always in the opposite state to Save and Cancel, so only one of the two
    ''' pairs can be used at a time.
    ''' </summary>
    Private Sub Enabled_AMS(ByVal bval As Boolean)
        ToolBaradd.Enabled = bval
        ToolBarmodify.Enabled = bval

        ToolBarsave.Enabled = Not bval
        ToolBarcancel.Enabled = Not bval
        lblNavLocation.Enabled = bval
    End Sub
    Private Sub Enabled_CFP(ByVal bval As Boolean)
        ToolBarprint.Enabled = bval
    End Sub
    ''' <summary>
    ''' Shows the photo whose file path is stored in the record's editphoto_photo field. In add mode
    ''' it does nothing; a missing path or missing file leads to an empty, bordered panel.
    ''' </summary>
    Private Sub sub_showphoto()
        If mbaddflag = False Then
            If editphoto_photo.Text.Trim <> "" Then

                If System.IO.File.Exists(editphoto_photo.Text.Trim) = True Then

                    Panel_photo.BorderStyle = BorderStyle.None
                    ' Bitmap.FromFile keeps the file open for as long as the image exists, so the
                    ' previous record's image is released first.
                    If Pic_photo.Image IsNot Nothing Then Pic_photo.Image.Dispose()
                    Pic_photo.Image = Bitmap.FromFile(editphoto_photo.Text.Trim)
                    ' Centres the picture in the panel. Dividing with / gives a Double, which is
                    ' rounded into the Integer: panel width 200 and picture width 150 put Left at
                    ' 25.
                    Pic_photo.Left = (Panel_photo.Width - Pic_photo.Width) / 2
                    Pic_photo.Top = (Panel_photo.Height - Pic_photo.Height) / 2

                    ' While browsing, both photo buttons stay disabled; they are enabled only in
                    ' edit mode.
                    Btnphoto_del.Enabled = False
                    Btnphoto_new.Enabled = False
                    If mbeditflag = True Then
                        Btnphoto_del.Enabled = True
                        Btnphoto_new.Enabled = True
                    End If
                Else
                    GoTo LblNothing
                End If
            Else
LblNothing:
                If Pic_photo.Image IsNot Nothing Then Pic_photo.Image.Dispose()
                Pic_photo.Image = Nothing
                Panel_photo.BorderStyle = BorderStyle.FixedSingle
                If mbeditflag = True Then
                    Btnphoto_new.Enabled = True
                Else
                    Btnphoto_new.Enabled = False
                End If
                Btnphoto_del.Enabled = False
            End If


        End If
    End Sub
    Private Sub NavPrev()
        mbaddflag = False
        mbeditflag = False

        ' Moves one row back from the current position, and the position is changed before the
        ' call that refreshes the controls.
        BindingContext(book_dset1, "book").Position = Me.BindingContext(book_dset1, "book").Position - 1
        book_dset1_PositionChanged()
    End Sub
    Private Sub NavNext()
        mbaddflag = False
        mbeditflag = False
        BindingContext(book_dset1, "book").Position = Me.BindingContext(book_dset1, "book").Position + 1
        book_dset1_PositionChanged()
    End Sub


    Private Sub NavLast()
        mbaddflag = False
        mbeditflag = False
        ' Goes to the last row by the table's row count, not by the binding's count.
        BindingContext(book_dset1, "book").Position = book_dset1.Tables("book").Rows.Count - 1
        book_dset1_PositionChanged()
    End Sub

    Private Sub sub_add()

        ' SelectedIndex -1 removes any selection, and the Text assignments below then empty the
        ' editable part of each combo.
        cmbname.SelectedIndex = -1
        cmbfirst_name.SelectedIndex = -1
        cmbfather_name.SelectedIndex = -1
        cmbsex.SelectedIndex = -1
        cmbcivil_status.SelectedIndex = -1
        cmbcountry.SelectedIndex = -1
        cmbcity.SelectedIndex = -1


        cmbname.Text = ""
        cmbfirst_name.Text = ""
        cmbfather_name.Text = ""
        cmbsex.Text = ""
        cmbcivil_status.Text = ""
        cmbcountry.Text = ""
        cmbcity.Text = ""

        Try
            ' EndCurrentEdit commits any pending edit on the current row before AddNew appends a
            ' blank row and moves the position onto it.
            Me.BindingContext(book_dset1, "book").EndCurrentEdit()
            Me.BindingContext(book_dset1, "book").AddNew()
            ' The flag is set only after AddNew succeeds; if AddNew fails, the form stays in
            ' navigation mode.
            mbaddflag = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Btnphoto_del.Enabled = False
        Btnphoto_new.Enabled = True

        Call book_dset1_PositionChanged()
        cmbname.Focus()

    End Sub

    ''INSERT PHOTO''
    Private Sub Btnphoto_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnphoto_new.Click
        If mbaddflag = True Or mbeditflag = True Then
            Call sub_addphoto()
        End If

    End Sub
    ''' <summary>
    ''' Loads the chosen image file into the picture box and stores only its path in
    ''' editphoto_photo, so the saved record refers to the file rather than holding the image.
    ''' </summary>
    Private Sub sub_addphoto()
        Dim newimage As String
        Me.OpenFileDialog1.Title = "Book note, Select Picture"
        Me.OpenFileDialog1.Filter = "All Files|*.*|JPeg Image|*.jpg|Bitmap Image|*.bmp|Gif Image|*.gif"

        ' FilterIndex counts from 1 over the filter pairs, so 3 preselects the bitmap filter.
        Me.OpenFileDialog1.FilterIndex = 3
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            newimage = OpenFileDialog1.FileName
            Panel_photo.BorderStyle = BorderStyle.None
            If Pic_photo.Image IsNot Nothing Then Pic_photo.Image.Dispose()
            Pic_photo.Image = Bitmap.FromFile(OpenFileDialog1.FileName)
            Pic_photo.Left = (Panel_photo.Width - Pic_photo.Width) / 2
            Pic_photo.Top = (Panel_photo.Height - Pic_photo.Height) / 2

            editphoto_photo.Text = newimage
            Btnphoto_del.Enabled = True
        End If
    End Sub

    Private Sub Btnphoto_del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnphoto_del.Click

        If mbaddflag = True Or mbeditflag = True Then
            Call sub_removephoto()
        End If
    End Sub
    ''' <summary>
    ''' With Yes, it clears the picture and the stored path, and the change reaches the database
    ''' only when the record is saved.
    ''' </summary>
    Private Sub sub_removephoto()
        Dim vmsg As String
        Dim response As MsgBoxResult
        vmsg = "are you sure want to remove the photo of - " & editfirst_name.Text & " " & editname.Text
        response = MsgBox(vmsg, MsgBoxStyle.Information + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, Title)
        If response = MsgBoxResult.Yes Then
            Panel_photo.BorderStyle = BorderStyle.FixedSingle
            If Pic_photo.Image IsNot Nothing Then Pic_photo.Image.Dispose()
            Pic_photo.Image = Nothing
            editphoto_photo.Text = ""
            Btnphoto_del.Enabled = False
        ElseIf response = MsgBoxResult.No Then
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' The edit flag is set before the modal search form opens; that form is expected to call
    ''' sub_modifyok or Searchedit_cancel, both of which read the flag.
    ''' </summary>
    Private Sub sub_modify()
        booknote_type = "edit"
        mbeditflag = True
        Call sub_Searchedit()
        fbook_search.ShowDialog()
    End Sub

    Private Sub sub_Searchedit()

        ' Every toolbar button but search and close, Save and Cancel included, stays disabled while
        ' the search form is open.
        NavigationFP(False)
        NavigationNL(False)
        Enabled_AMS(False)
        Enabled_CFP(False)
        ToolBarsave.Enabled = False
        ToolBarcancel.Enabled = False

    End Sub
    ''' <summary>
    ''' Precondition: book_recno must hold the position of the chosen row. Moving there with
    ''' mbeditflag set puts the form into entry mode, and the record's shown values are then copied
    ''' into the entry controls so editing starts from them.
    ''' </summary>
    Public Sub sub_modifyok()

        Me.BindingContext(book_dset1, "book").Position = book_recno
        Call book_dset1_PositionChanged()
        cmbname.Text = editname.Text
        cmbfirst_name.Text = editfirst_name.Text
        cmbfather_name.Text = editfather_name.Text
        ' The date picker parses the stored birth text, so that text has to be in a format the
        ' picker accepts.
        DateTime_birth.Text = editbirth.Text
        cmbsex.Text = editsex.Text
        cmbcivil_status.Text = editcivil_status.Text
        cmbcountry.Text = editcountry.Text
        cmbcity.Text = editcity.Text

    End Sub
    ''' <summary>
    ''' Clearing the flag and refreshing restores the navigation-mode buttons that sub_Searchedit
    ''' disabled.
    ''' </summary>
    Public Sub Searchedit_cancel()
        mbeditflag = False
        Call book_dset1_PositionChanged()
    End Sub

    ''save
    Private Sub sub_Update()

        ' Entry happens in the combos and the date picker; their values are copied into the
        ' display boxes, which the checks below read and which are shown again once the form
        ' returns to navigation.
        editname.Text = cmbname.Text
        editfirst_name.Text = cmbfirst_name.Text
        editfather_name.Text = cmbfather_name.Text
        editbirth.Text = DateTime_birth.Text
        editsex.Text = cmbsex.Text
        editcivil_status.Text = cmbcivil_status.Text
        editcountry.Text = cmbcountry.Text
        editcity.Text = cmbcity.Text

        If (mbeditflag = True) Or (mbaddflag = True) Then
            ' The empty-field check compares untrimmed text, so a name made only of spaces passes
            ' here and is then trimmed to empty for the duplicate check.
            If (editname.Text = "") Or (editfirst_name.Text = "") Or (editfather_name.Text = "") Then
                Dim vmsg As String
                Dim response As MsgBoxResult
                vmsg = "save operation aborted - name box, first name box or father name box empty(ies) ..."
                response = MsgBox(vmsg, MsgBoxStyle.Information + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, Title)
                ' Yes keeps the form in entry mode so the user can fill in the missing boxes, and
                ' No discards the whole add or edit through sub_Cancel.
                If response = MsgBoxResult.Yes Then
                    Exit Sub
                ElseIf response = MsgBoxResult.No Then

                    Call sub_Cancel()
                End If
                Exit Sub
            End If

            ' For an add, sub_updateok may append a number to editfirst_name, while
            ' editoriginalfirst_name below keeps the first name exactly as typed in the combo.
            Call sub_updateok(Trim(editname.Text), Trim(editfirst_name.Text), Trim(editfather_name.Text))
            ' A failed duplicate check has shown its error: nothing is saved and the entry stays.
            If vdset1.Tables("book") Is Nothing Then Exit Sub

            If mbaddflag = True Then mbaddflag = False
            If mbeditflag = True Then mbeditflag = False
            editoriginalfirst_name.Text = cmbfirst_name.Text
            ' The birth date is also stored as separate day, month and year strings, without
            ' leading zeros: day 5 becomes "5".
            vbirth_d = DateTime_birth.Value.Day.ToString
            vbirth_m = DateTime_birth.Value.Month.ToString
            vbirth_y = DateTime_birth.Value.Year.ToString
            editbirth_d.Text = vbirth_d
            editbirth_m.Text = vbirth_m
            editbirth_y.Text = vbirth_y

            Call UpdateDataSet()

            ' The flags are already cleared, so this refresh returns the form to read-only
            ' navigation at the saved row.
            Call book_dset1_PositionChanged()

        End If
    End Sub
    ''' <summary>
    ''' Checks whether the entered name, first name and father name match stored records, and gives
    ''' a new record a numbered first name when they do; an edited record is left unchanged.
    ''' </summary>
    Private Sub sub_updateok(ByVal v_name As String, ByVal v_first As String, ByVal v_father As String)

        Dim vwhere As String = ""

        vwhere = " WHERE ((name = ?) And (originalfirst_name = ?) " & _
                 " And (father_name = ?))"

        vselect1 = New OleDb.OleDbCommand("SELECT bookid, name, first_name, originalfirst_name, father_name" & _
                                           " FROM book" & vwhere & "  ORDER BY bookid")
        ' OleDb matches parameters by position against the ? marks, so these three values must be
        ' added in the same order as the conditions in the WHERE clause.
        vselect1.Parameters.AddWithValue("@name", v_name)
        vselect1.Parameters.AddWithValue("@originalfirst_name", v_first)
        vselect1.Parameters.AddWithValue("@father_name", v_father)
        vda1 = New OleDb.OleDbDataAdapter(vselect1)
        vdset1 = New DataSet

        vselect1.Connection = Me.dbConnection1
        vselect1.CommandTimeout = 30
        vdset1.EnforceConstraints = False
        Try
            dbConnection1.Open()
            vda1.Fill(vdset1, "book")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


        vdset1.EnforceConstraints = True
        dbConnection1.Close()
        If vdset1.Tables("book") Is Nothing Then Exit Sub

        Dim myrow As Integer

        ' This counts the stored rows with the same name, original first name and father name.
        ' For a record being added, count minus one is appended to the first name entered, and
        ' Trim drops the leading space that Str adds. For example, two matching "Ann" rows give
        ' Count 2, so the first name becomes "Ann1".
        If (mbaddflag = True) And (vdset1.Tables("book").Rows.Count >= 1) Then
            myrow = vdset1.Tables("book").Rows.Count - 1
            editfirst_name.Text = v_first & Trim(Str(myrow))
        End If
    End Sub
    ''' <summary>
    ''' Saves only the changed rows: GetChanges returns Nothing when there are no changes, and then
    ''' nothing is sent.
    ''' </summary>
    Public Sub UpdateDataSet()

        Dim ChangedRecords As Global.work_VBNet_10.book_dset = New Global.work_VBNet_10.book_dset
        Dim vposition As Integer

        ' EndCurrentEdit pushes the pending edit of the current row into the dataset; without it,
        ' GetChanges would miss that row.
        Me.BindingContext(book_dset1, "book").EndCurrentEdit()

        ChangedRecords = CType(book_dset1.GetChanges, Global.work_VBNet_10.book_dset)

        If ChangedRecords IsNot Nothing Then
            Try
                UpdateDataSource(ChangedRecords)
                ' Merging the sent rows back and then calling AcceptChanges marks every row
                ' unchanged, so the same changes are not sent again on the next save.
                book_dset1.Merge(ChangedRecords)
                book_dset1.AcceptChanges()
                ' The adapter does not bring back the bookid the database gave an added row, so the
                ' rows are read again, at the same position, for a later save to find that row.
                vposition = Me.BindingContext(book_dset1, "book").Position
                LoadDataSet1()
                Me.BindingContext(book_dset1, "book").Position = vposition
            Catch ex As System.Exception
                Throw ex
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Sends the changed rows through a freshly built adapter, keeping the connection open for the
    ''' whole Update and closing it in Finally even when a command fails.
    ''' </summary>
    Public Sub UpdateDataSource(ByVal ChangedRows As book_dset)
        Call da_Table() ''update dataTable
        Try
            If ChangedRows Is Nothing = False Then
                dbConnection1.Open()
                da.Update(ChangedRows, "book")
            End If
        Catch ex As System.Exception
            Throw ex
        Finally
            dbConnection1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Leaves add or edit mode without saving. RejectChanges returns every row in the dataset to
    ''' its last accepted values, and CancelCurrentEdit discards the binding's pending edit or new
    ''' row.
    ''' </summary>
    Private Sub sub_Cancel()
        If mbaddflag = True Then mbaddflag = False
        If mbeditflag = True Then mbeditflag = False

        book_dset1.RejectChanges()
        Me.BindingContext(book_dset1, "book").CancelCurrentEdit()
        Call book_dset1_PositionChanged()
    End Sub

    ''' <summary>
    ''' Shares the modal search form with modify; booknote_type tells the two uses apart, and
    ''' sub_findok is the matching callback.
    ''' </summary>
    Private Sub sub_find()
        booknote_type = "find"
        Call sub_Searchedit()
        fbook_search.ShowDialog()
    End Sub

    ''' <summary>
    ''' Precondition: book_recno must hold the chosen row position. No flag is set, so the form
    ''' shows that record in navigation mode.
    ''' </summary>
    Public Sub sub_findok()

        Me.BindingContext(book_dset1, "book").Position = book_recno
        Call book_dset1_PositionChanged()

        lboperation.Text = "search operation"
    End Sub
    Private Sub sub_print()
        Try
            Dim vdocument As New System.Drawing.Printing.PrintDocument
            vdocument.DocumentName = "book note"
            AddHandler vdocument.PrintPage, AddressOf sub_printpage
            ' Print goes to the default printer without a dialog.
            vdocument.Print()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Draws the record shown, one field a line with its label, on a single page.
    ''' </summary>
    Private Sub sub_printpage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' vlabels and vboxes are paired by index and must keep the same length and order. The two
        ' tab pages stand in as labels for the two address boxes, so their tab captions are
        ' printed.
        Dim vlabels() As Control = {lblname, lblfirst_name, lblfather_name, lblbirth, lblsex, lblcivil_status, lblfunction, TabPage1, TabPage2, _
                                    lblpost_office_box, lblcity, lblcountry, lblhomephone, lblworkphone, lblmobilephone, lblalternativePhone, lblfax, lblemail, lblweb}
        Dim vboxes() As TextBox = {editname, editfirst_name, editfather_name, editbirth, editsex, editcivil_status, editfunction, editaddress1, editaddress2, _
                                   editpost_office_box, editcity, editcountry, edithomephone, editworkphone, editmobilephone, editalternativePhone, editfax, editemail, editweb}
        Dim vfont As New Font("Arial", 11)
        Dim vtop As Single = e.MarginBounds.Top
        Dim vline As String
        Dim i As Integer

        ' The form's title is drawn first, and the fields start 40 page units below it.
        e.Graphics.DrawString(Me.Text, New Font("Arial", 14, FontStyle.Bold), Brushes.Black, e.MarginBounds.Left, vtop)
        vtop = vtop + 40
        For i = 0 To vboxes.Length - 1
            vline = vlabels(i).Text & " : " & Trim(vboxes(i).Text)
            ' Each line is drawn inside the margin width and wraps there, and the next line starts
            ' below the measured height of the wrapped text plus 4 units.
            e.Graphics.DrawString(vline, vfont, Brushes.Black, New RectangleF(e.MarginBounds.Left, vtop, e.MarginBounds.Width, e.MarginBounds.Bottom - vtop))
            vtop = vtop + e.Graphics.MeasureString(vline, vfont, e.MarginBounds.Width).Height + 4
        Next
        ' Output ends on one page; lines that go past the bottom margin are clipped rather than
        ' carried over to another page.
        e.HasMorePages = False
    End Sub

    Private Sub editbirth_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editbirth.TextChanged

    End Sub
End Class
