' Prepares the SQL that moves agenda rows to and from the database: one select that reads thirteen
' columns, and insert, delete and update statements whose positional parameters are filled from a
' DataRow's columns. Because OLE DB binds "?" markers by position, each Parameters collection is
' built in the exact order its markers appear in the SQL text. Delete and update find their row by
' agendaid plus the original values of eleven other columns, so a row whose checked columns
' changed since it was read is not touched. All commands point at the form's dbConnection, and
' da_Table is called only once every command is complete.
Partial Class agenda
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the four OLE DB commands that read, insert, delete and update agenda rows.
    ''' OleDbICommand, OleDbDCommand and OleDbUCommand are only given text and parameters here, so
    ''' they are created with the form (agenda.vb); only the select command is created in this method.
    ''' All four share the one dbConnection object.
    ''' </summary>
    Private Sub daDataAdapter()
        '
        'OleDbSCommand
        '
        Me.OleDbSCommand = New System.Data.OleDb.OleDbCommand("SELECT agendaid, bookid, branch, datecreated, description, entry_type, ondate, o" & _
            "ndate_d, ondate_m, ondate_y, ontime, serialno, taskprirority FROM agenda ORDER B" & _
            "Y agendaid")
        ' The select gets its text through the constructor and then the shared connection; setting
        ' Connection does not open it. The column list names every column the other three commands
        ' bind through source columns, and ORDER BY agendaid returns the rows sorted by that key.
        Me.OleDbSCommand.Connection = Me.dbConnection
        '
        'OleDbICommand
        '
        Me.OleDbICommand.CommandText = "INSERT INTO agenda(bookid, branch, datecreated, description, entry_type, ondate," & _
            " ondate_d, ondate_m, ondate_y, ontime, serialno, taskprirority) VALUES (?, ?, ?," & _
            " ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        ' The insert lists twelve columns and twelve markers; agendaid is absent from both lists,
        ' so an insert never supplies a value for it.
        Me.OleDbICommand.Connection = Me.dbConnection
        ' These parameters use the short constructor: name, OLE DB type, size and source column.
        ' When an adapter runs the command for an added DataRow, each marker takes that row's
        ' current value in the named column. The names are only labels; the twelve Add calls must
        ' stay in the order of the columns in the VALUES list, or values land in the wrong
        ' columns.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("bookid", System.Data.OleDb.OleDbType.[Integer], 0, "bookid"))
        ' Size 3 declares the maximum length for the text branch value. Integer and DBDate
        ' parameters pass size 0 because those types have a fixed length.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("branch", System.Data.OleDb.OleDbType.VarWChar, 3, "branch"))
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("datecreated", System.Data.OleDb.OleDbType.DBDate, 0, "datecreated"))
        ' description is text with size 0, so no maximum is declared and the length is taken from
        ' the value itself.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("description", System.Data.OleDb.OleDbType.VarWChar, 0, "description"))
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("entry_type", System.Data.OleDb.OleDbType.VarWChar, 1, "entry_type"))
        ' Nothing here derives ondate_d, ondate_m or ondate_y from ondate. Each of the four is
        ' read from its own column of the row: ondate as a DBDate, the other three as text of two,
        ' two and four characters.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("ondate", System.Data.OleDb.OleDbType.DBDate, 0, "ondate"))
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("ondate_d", System.Data.OleDb.OleDbType.VarWChar, 2, "ondate_d"))
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("ondate_m", System.Data.OleDb.OleDbType.VarWChar, 2, "ondate_m"))
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("ondate_y", System.Data.OleDb.OleDbType.VarWChar, 4, "ondate_y"))
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("ontime", System.Data.OleDb.OleDbType.VarWChar, 11, "ontime"))
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("serialno", System.Data.OleDb.OleDbType.[Integer], 0, "serialno"))
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("taskprirority", System.Data.OleDb.OleDbType.VarWChar, 1, "taskprirority"))
        '
        'OleDbDCommand
        '
        Me.OleDbDCommand.CommandText = "DELETE FROM agenda WHERE (agendaid = ?) AND (bookid = ? OR ? IS NULL AND bookid I" & _
            "S NULL) AND (branch = ? OR ? IS NULL AND branch IS NULL) AND (datecreated = ? OR" & _
            " ? IS NULL AND datecreated IS NULL) AND (entry_type = ? OR ? IS NULL AND entry_t" & _
            "ype IS NULL) AND (ondate = ? OR ? IS NULL AND ondate IS NULL) AND (ondate_d = ? " & _
            "OR ? IS NULL AND ondate_d IS NULL) AND (ondate_m = ? OR ? IS NULL AND ondate_m I" & _
            "S NULL) AND (ondate_y = ? OR ? IS NULL AND ondate_y IS NULL) AND (ontime = ? OR " & _
            "? IS NULL AND ontime IS NULL) AND (serialno = ? OR ? IS NULL AND serialno IS NUL" & _
            "L) AND (taskprirority = ? OR ? IS NULL AND taskprirority IS NULL)"
        ' Each "x = ? OR ? IS NULL AND x IS NULL" group is an equality test that also treats two
        ' NULLs as equal. AND binds tighter than OR, so it reads x = v OR (v IS NULL AND x IS
        ' NULL). With an original bookid of 7 it matches only bookid 7. With an original of
        ' DBNull, "bookid = NULL" is never true, the second branch holds, and it matches only a
        ' NULL bookid. description is not in the WHERE clause, so a change made elsewhere to
        ' description alone does not stop the delete.
        Me.OleDbDCommand.Connection = Me.dbConnection
        ' The long constructor sets direction Input, not nullable, precision and scale 0, the
        ' source column and DataRowVersion.Original. Every delete marker therefore takes the value
        ' the row had when it was loaded or last accepted, not any edit made since. agendaid has
        ' one marker and each of the other eleven columns has two, giving 23 parameters in all.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_agendaid", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "agendaid", System.Data.DataRowVersion.Original, Nothing))
        ' Original_bookid and Original_bookid1 both read the original bookid: the first fills
        ' "bookid = ?", the second fills "? IS NULL". The same pair pattern repeats for each
        ' column below. Each pair must stay adjacent and follow the column order of the WHERE
        ' text.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_bookid", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bookid", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_bookid1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bookid", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_branch", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "branch", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_branch1", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "branch", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_datecreated", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "datecreated", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_datecreated1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "datecreated", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_entry_type", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "entry_type", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_entry_type1", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "entry_type", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ondate", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ondate", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ondate1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ondate", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ondate_d", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ondate_d", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ondate_d1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ondate_d", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ondate_m", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ondate_m", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ondate_m1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ondate_m", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ondate_y", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ondate_y", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ondate_y1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ondate_y", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ontime", System.Data.OleDb.OleDbType.VarWChar, 11, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ontime", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ontime1", System.Data.OleDb.OleDbType.VarWChar, 11, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ontime", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_serialno", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "serialno", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_serialno1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "serialno", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_taskprirority", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "taskprirority", System.Data.DataRowVersion.Original, Nothing))
        ' If the WHERE clause matches no row, because the row was changed or removed elsewhere,
        ' the delete affects zero rows, and a data adapter's Update treats that as a concurrency
        ' violation.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_taskprirority1", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "taskprirority", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbUCommand
        '
        Me.OleDbUCommand.CommandText = "UPDATE agenda SET bookid = ?, branch = ?, datecreated = ?, description = ?, entry" & _
            "_type = ?, ondate = ?, ondate_d = ?, ondate_m = ?, ondate_y = ?, ontime = ?, seri" & _
            "alno = ?, taskprirority = ? WHERE (agendaid = ?) AND (bookid = ? OR ? IS NULL AN" & _
            "D bookid IS NULL) AND (branch = ? OR ? IS NULL AND branch IS NULL) AND (datecrea" & _
            "ted = ? OR ? IS NULL AND datecreated IS NULL) AND (entry_type = ? OR ? IS NULL A" & _
            "ND entry_type IS NULL) AND (ondate = ? OR ? IS NULL AND ondate IS NULL) AND (ond" & _
            "ate_d = ? OR ? IS NULL AND ondate_d IS NULL) AND (ondate_m = ? OR ? IS NULL AND" & _
            " ondate_m IS NULL) AND (ondate_y = ? OR ? IS NULL AND ondate_y IS NULL) AND (ont" & _
            "ime = ? OR ? IS NULL AND ontime IS NULL) AND (serialno = ? OR ? IS NULL AND seria" & _
            "lno IS NULL) AND (taskprirority = ? OR ? IS NULL AND taskprirority IS NULL)"
        ' The update text has twelve SET markers followed by the same 23-marker WHERE clause as
        ' the delete, 35 markers in total. Parameters must follow that exact order, so the SET
        ' values come first.
        Me.OleDbUCommand.Connection = Me.dbConnection
        ' These twelve take the row's current values, the edits to be written, with the same
        ' order, types and sizes as the insert parameters. agendaid is not among them, so an
        ' update never changes the key it searches by.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("bookid", System.Data.OleDb.OleDbType.[Integer], 0, "bookid"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("branch", System.Data.OleDb.OleDbType.VarWChar, 3, "branch"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("datecreated", System.Data.OleDb.OleDbType.DBDate, 0, "datecreated"))
        ' description is written from its current value but never checked in the WHERE clause, so
        ' an update overwrites a description changed elsewhere since the row was read.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("description", System.Data.OleDb.OleDbType.VarWChar, 0, "description"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("entry_type", System.Data.OleDb.OleDbType.VarWChar, 1, "entry_type"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("ondate", System.Data.OleDb.OleDbType.DBDate, 0, "ondate"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("ondate_d", System.Data.OleDb.OleDbType.VarWChar, 2, "ondate_d"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("ondate_m", System.Data.OleDb.OleDbType.VarWChar, 2, "ondate_m"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("ondate_y", System.Data.OleDb.OleDbType.VarWChar, 4, "ondate_y"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("ontime", System.Data.OleDb.OleDbType.VarWChar, 11, "ontime"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("serialno", System.Data.OleDb.OleDbType.[Integer], 0, "serialno"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("taskprirority", System.Data.OleDb.OleDbType.VarWChar, 1, "taskprirority"))
        ' From here the parameters read the Original version to match the WHERE clause: new values
        ' go into SET while old ones locate the row. If bookid is edited from 7 to 9, the SET
        ' marker gets 9 while Original_bookid and Original_bookid1 both get 7. The row is then
        ' updated only while the table still holds 7.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_agendaid", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "agendaid", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_bookid", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bookid", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_bookid1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bookid", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_branch", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "branch", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_branch1", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "branch", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_datecreated", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "datecreated", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_datecreated1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "datecreated", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_entry_type", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "entry_type", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_entry_type1", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "entry_type", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ondate", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ondate", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ondate1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ondate", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ondate_d", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ondate_d", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ondate_d1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ondate_d", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ondate_m", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ondate_m", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ondate_m1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ondate_m", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ondate_y", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ondate_y", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ondate_y1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ondate_y", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ontime", System.Data.OleDb.OleDbType.VarWChar, 11, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ontime", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ontime1", System.Data.OleDb.OleDbType.VarWChar, 11, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ontime", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_serialno", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "serialno", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_serialno1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "serialno", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_taskprirority", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "taskprirority", System.Data.DataRowVersion.Original, Nothing))
        ' The last pair closes the 35-parameter list. A column added to the SET or WHERE text
        ' needs its parameters inserted at the matching position, not appended here.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_taskprirority1", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "taskprirority", System.Data.DataRowVersion.Original, Nothing))
        ' Called last, after all four commands have their text, connection and parameters, so
        ' anything da_Table does with these commands finds them complete. Moving this call earlier
        ' would hand it commands without parameters.
        Me.da_Table()

    End Sub

End Class
