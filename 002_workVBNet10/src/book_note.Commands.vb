Partial Public Class book_note
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the four commands for the book table: read, insert, delete and update. Delete and
    ''' update match a row on bookid plus the original value of every other column. A record that
    ''' was changed in the table after it was read is therefore neither overwritten nor removed.
    ''' </summary>
    Private Sub daDataAdapter()
        'OleDbSCommand
        Me.OleDbSCommand = New System.Data.OleDb.OleDbCommand("SELECT address1, address2, alternativePhone, birth, birth_d, birth_m, birth_y, b" & _
    "ookid, city, civil_status, country, email, father_name, fax, first_name, functio" & _
    "n, homephone, mobilephone, name, originalfirst_name, Photo, [post-office_box], s" & _
    "ex, web, workphone FROM book ORDER BY bookid")
        ' All four commands share dbConnection1.
        Me.OleDbSCommand.Connection = Me.dbConnection1
        'OleDbICommand
        Me.OleDbICommand.CommandText = "INSERT INTO book(address1, address2, alternativePhone, birth, birth_d, birth_m, " & _
    "birth_y, city, civil_status, country, email, father_name, fax, first_name, funct" & _
    "ion, homephone, mobilephone, name, originalfirst_name, Photo, [post-office_box]," & _
    " sex, web, workphone) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
    " ?, ?, ?, ?, ?, ?, ?)"
        ' bookid is not in the insert list, so the new row's own bookid is never sent. Whatever
        ' the table stores for it is not set by this command.
        Me.OleDbICommand.Connection = Me.dbConnection1
        ' OLE DB binds the ? placeholders by position, not by parameter name. These 24 parameters
        ' must therefore stay in exactly the order of the column list in the insert text. Moving
        ' one line swaps values between two text columns without any error. Each parameter takes
        ' the current value of the column named in its last argument, and the size caps how many
        ' characters are sent.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("address1", System.Data.OleDb.OleDbType.VarWChar, 255, "address1"))
        ' address2 is the second insert value and has the same 255-character cap as address1, so a
        ' 300-character address reaches the table as its first 255 characters. Each column uses
        ' the same type and size in the insert, the update SET list and both original parameters
        ' of the delete and update. A size changed here should change in all four places.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("address2", System.Data.OleDb.OleDbType.VarWChar, 255, "address2"))
        ' alternativePhone is the third insert value. It and the fax, homephone, mobilephone and
        ' workphone parameters below are all text capped at 30 characters. A leading zero or plus
        ' sign therefore reaches the table exactly as it stands in the row.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("alternativePhone", System.Data.OleDb.OleDbType.VarWChar, 30, "alternativePhone"))
        ' birth is bound as a date, a fixed-size type, so its size is left at 0. The day, month
        ' and year are also written separately as text of up to 25 characters in birth_d, birth_m
        ' and birth_y. These commands write those columns independently of birth.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("birth", System.Data.OleDb.OleDbType.DBDate, 0, "birth"))
        ' birth_d is the fifth insert value. It is read from its own row column and not from
        ' birth, so a row with birth set and birth_d null inserts a date together with a null day.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("birth_d", System.Data.OleDb.OleDbType.VarWChar, 25, "birth_d"))
        ' birth_m is the sixth insert value. It has the same 25-character text cap as the day and
        ' year parts.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("birth_m", System.Data.OleDb.OleDbType.VarWChar, 25, "birth_m"))
        ' birth_y is the seventh insert value. As plain text it accepts any string up to 25
        ' characters, and nothing in this command checks that it is a number or that it agrees
        ' with birth.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("birth_y", System.Data.OleDb.OleDbType.VarWChar, 25, "birth_y"))
        ' city is the eighth insert value. Country, post-office_box, sex and the three birth parts
        ' share this 25-character cap, so a 26-character city name loses its last character.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("city", System.Data.OleDb.OleDbType.VarWChar, 25, "city"))
        ' civil_status is the ninth insert value, free text up to 50 characters. This command
        ' accepts any string for it.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("civil_status", System.Data.OleDb.OleDbType.VarWChar, 50, "civil_status"))
        ' country is the tenth insert value, capped at 25 characters like city.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("country", System.Data.OleDb.OleDbType.VarWChar, 25, "country"))
        ' email is the eleventh insert value. It shares the 50-character cap with web, so a longer
        ' address is cut at 50 characters.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("email", System.Data.OleDb.OleDbType.VarWChar, 50, "email"))
        ' father_name is the twelfth insert value, capped at 50 characters.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("father_name", System.Data.OleDb.OleDbType.VarWChar, 50, "father_name"))
        ' fax is the thirteenth insert value, one of the five 30-character phone-style columns.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("fax", System.Data.OleDb.OleDbType.VarWChar, 30, "fax"))
        ' first_name is the fourteenth insert value, and originalfirst_name is the nineteenth.
        ' These are two separate columns, each written from its own row column, and nothing here
        ' copies one into the other.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("first_name", System.Data.OleDb.OleDbType.VarWChar, 50, "first_name"))
        ' function is the fifteenth insert value. Its 150-character cap is the widest apart from
        ' the 255-character address and Photo columns. It appears unbracketed in all the SQL
        ' texts, while only the hyphenated post-office_box is bracketed.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("function", System.Data.OleDb.OleDbType.VarWChar, 150, "function"))
        ' homephone is the sixteenth insert value and mobilephone is the seventeenth, both capped
        ' at 30 characters.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("homephone", System.Data.OleDb.OleDbType.VarWChar, 30, "homephone"))
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("mobilephone", System.Data.OleDb.OleDbType.VarWChar, 30, "mobilephone"))
        ' name is the eighteenth insert value, capped at 50 characters like first_name.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("name", System.Data.OleDb.OleDbType.VarWChar, 50, "name"))
        ' originalfirst_name is the nineteenth insert value. Photo follows as the twentieth,
        ' matching the column list, where Photo sits between originalfirst_name and
        ' [post-office_box].
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("originalfirst_name", System.Data.OleDb.OleDbType.VarWChar, 50, "originalfirst_name"))
        ' Photo is bound as text of up to 255 characters, not as binary data.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Photo", System.Data.OleDb.OleDbType.VarWChar, 255, "Photo"))
        ' The parameter name uses an underscore, but the source column keeps the hyphen because it
        ' must match the column read by the select. In the SQL text the same name needs square
        ' brackets because of the hyphen.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("post_office_box", System.Data.OleDb.OleDbType.VarWChar, 25, "post-office_box"))
        ' sex is the twenty-second insert value, free text up to 25 characters with no fixed set
        ' of allowed values here.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("sex", System.Data.OleDb.OleDbType.VarWChar, 25, "sex"))
        ' web is the twenty-third insert value, capped at 50 characters like email.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("web", System.Data.OleDb.OleDbType.VarWChar, 50, "web"))
        ' workphone is the twenty-fourth and last value and fills the twenty-fourth ? of VALUES.
        ' Adding a column to the insert takes a new name in the column list, a new ? and a new
        ' parameter, all at the same position.
        Me.OleDbICommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("workphone", System.Data.OleDb.OleDbType.VarWChar, 30, "workphone"))
        'OleDbDCommand
        Me.OleDbDCommand.CommandText = "DELETE FROM book WHERE (bookid = ?) AND (Photo = ? OR ? IS NULL AND Photo IS NUL" & _
    "L) AND (address1 = ? OR ? IS NULL AND address1 IS NULL) AND (address2 = ? OR ? " & _
    "IS NULL AND address2 IS NULL) AND (alternativePhone = ? OR ? IS NULL AND alterna" & _
    "tivePhone IS NULL) AND (birth = ? OR ? IS NULL AND birth IS NULL) AND (birth_d " & _
    "= ? OR ? IS NULL AND birth_d IS NULL) AND (birth_m = ? OR ? IS NULL AND birth_m " & _
    "IS NULL) AND (birth_y = ? OR ? IS NULL AND birth_y IS NULL) AND (city = ? OR ? I" & _
    "S NULL AND city IS NULL) AND (civil_status = ? OR ? IS NULL AND civil_status IS " & _
    "NULL) AND (country = ? OR ? IS NULL AND country IS NULL) AND (email = ? OR ? IS " & _
    "NULL AND email IS NULL) AND (father_name = ? OR ? IS NULL AND father_name IS NU" & _
    "LL) AND (fax = ? OR ? IS NULL AND fax IS NULL) AND (first_name = ? OR ? IS NULL " & _
    "AND first_name IS NULL) AND (function = ? OR ? IS NULL AND function IS NULL) AN" & _
    "D (homephone = ? OR ? IS NULL AND homephone IS NULL) AND (mobilephone = ? OR ? I" & _
    "S NULL AND mobilephone IS NULL) AND (name = ? OR ? IS NULL AND name IS NULL) AND" & _
    " (originalfirst_name = ? OR ? IS NULL AND originalfirst_name IS NULL) AND ([post" & _
    "-office_box] = ? OR ? IS NULL AND [post-office_box] IS NULL) AND (sex = ? OR ? I" & _
    "S NULL AND sex IS NULL) AND (web = ? OR ? IS NULL AND web IS NULL) AND (workphon" & _
    "e = ? OR ? IS NULL AND workphone IS NULL)"
        ' The delete text has 49 placeholders: one for bookid, then two for each of the 24 other
        ' columns. Each column test is written as (col = ? OR ? IS NULL AND col IS NULL) because
        ' col = NULL is never true in SQL. Without the second half, a row whose original value was
        ' null could never be matched.
        Me.OleDbDCommand.Connection = Me.dbConnection1
        ' This parameter comes first because bookid = ? is the first test. Every parameter of this
        ' command is bound to the Original row version, the values as loaded rather than as
        ' edited. If the stored row no longer matches, no row is deleted, and a data adapter
        ' treats zero affected rows as a concurrency violation and raises an error.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_bookid", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bookid", System.Data.DataRowVersion.Original, Nothing))
        ' Photo is tested right after bookid, unlike its place in the insert list, so its pair of
        ' parameters comes second. The order here follows the WHERE text, not the column list.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Photo", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Photo", System.Data.DataRowVersion.Original, Nothing))
        ' This supplies the same original Photo value again, for the ? IS NULL placeholder. Worked
        ' case: with original Photo null and stored Photo null, Photo = NULL is unknown, but NULL
        ' IS NULL and Photo IS NULL are both true, so the test passes. With original "a.jpg" and
        ' stored "b.jpg", both halves fail and the row is left alone.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Photo1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Photo", System.Data.DataRowVersion.Original, Nothing))
        ' Original_address1 fills the fourth placeholder, the address1 = ? test. From here on, the
        ' k-th column tested after bookid takes positions 2k and 2k+1. Photo is k = 1 at positions
        ' 2 and 3, so address1, with k = 2, sits at 4 and 5.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_address1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "address1", System.Data.DataRowVersion.Original, Nothing))
        ' Original_address11 is not a separate column. Its source column is address1, and it fills
        ' the second placeholder of the address1 test. Every pair below follows the same pattern,
        ' the second name ending in 1 and reading the same column.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_address11", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "address1", System.Data.DataRowVersion.Original, Nothing))
        ' address2 is k = 3, at positions 6 and 7. Both parameters read the Original version, so
        ' editing address2 in the row before deleting it does not change what is matched.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_address2", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "address2", System.Data.DataRowVersion.Original, Nothing))
        ' This is position 7. Leaving out either member of a pair would shift every later value
        ' one place to the left, so the wrong originals would be compared against each column.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_address21", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "address2", System.Data.DataRowVersion.Original, Nothing))
        ' alternativePhone is k = 4, at positions 8 and 9, with the same 30-character size as its
        ' insert parameter.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_alternativePhone", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "alternativePhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_alternativePhone1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "alternativePhone", System.Data.DataRowVersion.Original, Nothing))
        ' birth is k = 5, at positions 10 and 11, bound as a date with size 0 as in the insert. If
        ' the original birth is null, both parameters carry null, and the test passes only where
        ' the stored birth is also null.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_birth", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "birth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_birth1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "birth", System.Data.DataRowVersion.Original, Nothing))
        ' birth_d is k = 6, at positions 12 and 13. Because birth and its three text parts are
        ' tested separately, a change by another writer to any one of the four is enough to stop
        ' the delete.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_birth_d", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "birth_d", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_birth_d1", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "birth_d", System.Data.DataRowVersion.Original, Nothing))
        ' birth_m is k = 7, at positions 14 and 15.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_birth_m", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "birth_m", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_birth_m1", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "birth_m", System.Data.DataRowVersion.Original, Nothing))
        ' birth_y is k = 8, at positions 16 and 17.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_birth_y", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "birth_y", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_birth_y1", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "birth_y", System.Data.DataRowVersion.Original, Nothing))
        ' city is k = 9, at positions 18 and 19. The original value is sent with the same
        ' 25-character cap as the insert. An original size must not be smaller than what the
        ' column can hold, because a cut value would no longer equal the stored one.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_city", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "city", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_city1", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "city", System.Data.DataRowVersion.Original, Nothing))
        ' civil_status is k = 10, at positions 20 and 21.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_civil_status", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "civil_status", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_civil_status1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "civil_status", System.Data.DataRowVersion.Original, Nothing))
        ' country is k = 11, at positions 22 and 23.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_country", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "country", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_country1", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "country", System.Data.DataRowVersion.Original, Nothing))
        ' email is k = 12, at positions 24 and 25.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_email", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "email", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_email1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "email", System.Data.DataRowVersion.Original, Nothing))
        ' father_name is k = 13, at positions 26 and 27.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_father_name", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "father_name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_father_name1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "father_name", System.Data.DataRowVersion.Original, Nothing))
        ' fax is k = 14, at positions 28 and 29.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fax", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fax1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fax", System.Data.DataRowVersion.Original, Nothing))
        ' first_name is k = 15, at positions 30 and 31.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_first_name", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "first_name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_first_name1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "first_name", System.Data.DataRowVersion.Original, Nothing))
        ' function is k = 16, at positions 32 and 33, with the 150-character size used in the
        ' other commands.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_function", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "function", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_function1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "function", System.Data.DataRowVersion.Original, Nothing))
        ' homephone is k = 17, at positions 34 and 35.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_homephone", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "homephone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_homephone1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "homephone", System.Data.DataRowVersion.Original, Nothing))
        ' mobilephone is k = 18, at positions 36 and 37.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_mobilephone", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "mobilephone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_mobilephone1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "mobilephone", System.Data.DataRowVersion.Original, Nothing))
        ' name is k = 19, at positions 38 and 39.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_name", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_name1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "name", System.Data.DataRowVersion.Original, Nothing))
        ' originalfirst_name is k = 20, at positions 40 and 41.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_originalfirst_name", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "originalfirst_name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_originalfirst_name1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "originalfirst_name", System.Data.DataRowVersion.Original, Nothing))
        ' The source column keeps the hyphen to match the loaded column, while both parameter
        ' names use an underscore.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_post_office_box", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "post-office_box", System.Data.DataRowVersion.Original, Nothing))
        ' post-office_box is k = 21. Original_post_office_box takes position 42 and this one takes
        ' 43.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_post_office_box1", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "post-office_box", System.Data.DataRowVersion.Original, Nothing))
        ' sex is k = 22, at positions 44 and 45.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_sex", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sex", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_sex1", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sex", System.Data.DataRowVersion.Original, Nothing))
        ' web is k = 23, at positions 46 and 47.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_web", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "web", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_web1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "web", System.Data.DataRowVersion.Original, Nothing))
        ' workphone is k = 24, at positions 48 and 49. Worked count: 1 for bookid plus 2 × 24
        ' gives 49 parameters, one for each placeholder in the delete text.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_workphone", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "workphone", System.Data.DataRowVersion.Original, Nothing))
        ' This is the forty-ninth and last delete parameter, and the method does not touch the
        ' delete command again after this line. A row is deleted only if all 25 tests pass, so an
        ' edit by another writer to any column, not just bookid, leaves the row in place.
        Me.OleDbDCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_workphone1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "workphone", System.Data.DataRowVersion.Original, Nothing))
        'OleDbUCommand
        Me.OleDbUCommand.CommandText = "UPDATE book SET address1 = ?, address2 = ?, alternativePhone = ?, birth = ?, bir" & _
    "th_d = ?, birth_m = ?, birth_y = ?, city = ?, civil_status = ?, country = ?, emai" & _
    "l = ?, father_name = ?, fax = ?, first_name = ?, function = ?, homephone = ?, mo" & _
    "bilephone = ?, name = ?, originalfirst_name = ?, Photo = ?, [post-office_box] = " & _
    "?, sex = ?, web = ?, workphone = ? WHERE (bookid = ?) AND (Photo = ? OR ? IS NUL" & _
    "L AND Photo IS NULL) AND (address1 = ? OR ? IS NULL AND address1 IS NULL) AND (a" & _
    "ddress2 = ? OR ? IS NULL AND address2 IS NULL) AND (alternativePhone = ? OR ? IS" & _
    " NULL AND alternativePhone IS NULL) AND (birth = ? OR ? IS NULL AND birth IS NULL" & _
    ") AND (birth_d = ? OR ? IS NULL AND birth_d IS NULL) AND (birth_m = ? OR ? IS NU" & _
    "LL AND birth_m IS NULL) AND (birth_y = ? OR ? IS NULL AND birth_y IS NULL) AND (" & _
    "city = ? OR ? IS NULL AND city IS NULL) AND (civil_status = ? OR ? IS NULL AND c" & _
    "ivil_status IS NULL) AND (country = ? OR ? IS NULL AND country IS NULL) AND (ema" & _
    "il = ? OR ? IS NULL AND email IS NULL) AND (father_name = ? OR ? IS NULL AND fat" & _
    "her_name IS NULL) AND (fax = ? OR ? IS NULL AND fax IS NULL) AND (first_name = ?" & _
    " OR ? IS NULL AND first_name IS NULL) AND (function = ? OR ? IS NULL AND functio" & _
    "n IS NULL) AND (homephone = ? OR ? IS NULL AND homephone IS NULL) AND (mobilepho" & _
    "ne = ? OR ? IS NULL AND mobilephone IS NULL) AND (name = ? OR ? IS NULL AND name" & _
    " IS NULL) AND (originalfirst_name = ? OR ? IS NULL AND originalfirst_name IS NULL" & _
    ") AND ([post-office_box] = ? OR ? IS NULL AND [post-office_box] IS NULL) AND (se" & _
    "x = ? OR ? IS NULL AND sex IS NULL) AND (web = ? OR ? IS NULL AND web IS NULL) A" & _
    "ND (workphone = ? OR ? IS NULL AND workphone IS NULL)"
        ' The update text has 73 placeholders: 24 in the SET list, then bookid, then two for each
        ' of the 24 columns in the same WHERE form as the delete. Every column is written back,
        ' whether it changed or not.
        Me.OleDbUCommand.Connection = Me.dbConnection1
        ' These first 24 parameters carry the edited values, because the four-argument constructor
        ' leaves the row version at Current. They follow the SET list order, which matches the
        ' insert list, with Photo between originalfirst_name and post_office_box.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("address1", System.Data.OleDb.OleDbType.VarWChar, 255, "address1"))
        ' address2 is the second SET value. Like every SET parameter it reads the Current version,
        ' so whatever the row holds when the update runs is what gets written.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("address2", System.Data.OleDb.OleDbType.VarWChar, 255, "address2"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("alternativePhone", System.Data.OleDb.OleDbType.VarWChar, 30, "alternativePhone"))
        ' birth is the fourth SET value, bound as a date with size 0. If the row's birth is null,
        ' the column is set to null.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("birth", System.Data.OleDb.OleDbType.DBDate, 0, "birth"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("birth_d", System.Data.OleDb.OleDbType.VarWChar, 25, "birth_d"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("birth_m", System.Data.OleDb.OleDbType.VarWChar, 25, "birth_m"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("birth_y", System.Data.OleDb.OleDbType.VarWChar, 25, "birth_y"))
        ' city is the eighth SET value. Worked case: if only city is edited from "A" to "B", this
        ' position sends "B", and the other 23 SET values resend their unchanged values, so no
        ' other column's stored value changes.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("city", System.Data.OleDb.OleDbType.VarWChar, 25, "city"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("civil_status", System.Data.OleDb.OleDbType.VarWChar, 50, "civil_status"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("country", System.Data.OleDb.OleDbType.VarWChar, 25, "country"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("email", System.Data.OleDb.OleDbType.VarWChar, 50, "email"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("father_name", System.Data.OleDb.OleDbType.VarWChar, 50, "father_name"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("fax", System.Data.OleDb.OleDbType.VarWChar, 30, "fax"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("first_name", System.Data.OleDb.OleDbType.VarWChar, 50, "first_name"))
        ' function is the fifteenth SET value, capped at 150 characters.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("function", System.Data.OleDb.OleDbType.VarWChar, 150, "function"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("homephone", System.Data.OleDb.OleDbType.VarWChar, 30, "homephone"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("mobilephone", System.Data.OleDb.OleDbType.VarWChar, 30, "mobilephone"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("name", System.Data.OleDb.OleDbType.VarWChar, 50, "name"))
        ' originalfirst_name is the nineteenth SET value.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("originalfirst_name", System.Data.OleDb.OleDbType.VarWChar, 50, "originalfirst_name"))
        ' Photo is the twentieth SET value, but its original pair sits at positions 26 and 27,
        ' right after bookid. The SET half and the WHERE half of this command follow different
        ' orders, so each block of parameters must be kept in step with its own part of the text.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Photo", System.Data.OleDb.OleDbType.VarWChar, 255, "Photo"))
        ' post-office_box is the twenty-first SET value. As in the insert, the parameter name uses
        ' an underscore while the source column keeps the hyphen.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("post_office_box", System.Data.OleDb.OleDbType.VarWChar, 25, "post-office_box"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("sex", System.Data.OleDb.OleDbType.VarWChar, 25, "sex"))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("web", System.Data.OleDb.OleDbType.VarWChar, 50, "web"))
        ' workphone is the twenty-fourth SET value and the last one read from the Current version.
        ' The next parameter, at position 25, is Original_bookid.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("workphone", System.Data.OleDb.OleDbType.VarWChar, 30, "workphone"))
        ' From here on, the parameters are Original versions for the WHERE text, at positions 25
        ' to 73 counting from 1. They are in the same order as the delete parameters. Adding a SET
        ' column without adding its parameter above this line would shift every original value by
        ' one place, and no row would match.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_bookid", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bookid", System.Data.DataRowVersion.Original, Nothing))
        ' As in the delete, the Photo pair comes right after bookid because the WHERE text tests
        ' Photo before address1.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Photo", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Photo", System.Data.DataRowVersion.Original, Nothing))
        ' This is position 27, the second half of the Photo test. In the update, the k-th column
        ' tested after bookid sits at positions 24 + 2k and 25 + 2k.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Photo1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Photo", System.Data.DataRowVersion.Original, Nothing))
        ' address1 is k = 2, at positions 28 and 29.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_address1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_address11", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "address1", System.Data.DataRowVersion.Original, Nothing))
        ' address2 is k = 3, at positions 30 and 31.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_address2", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_address21", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "address2", System.Data.DataRowVersion.Original, Nothing))
        ' alternativePhone is k = 4, at positions 32 and 33.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_alternativePhone", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "alternativePhone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_alternativePhone1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "alternativePhone", System.Data.DataRowVersion.Original, Nothing))
        ' birth is k = 5, at positions 34 and 35. Its parameters are bound as a date, like the
        ' birth value in the SET list.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_birth", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "birth", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_birth1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "birth", System.Data.DataRowVersion.Original, Nothing))
        ' birth_d is k = 6, at positions 36 and 37, birth_m at 38 and 39, and birth_y at 40 and
        ' 41.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_birth_d", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "birth_d", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_birth_d1", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "birth_d", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_birth_m", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "birth_m", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_birth_m1", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "birth_m", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_birth_y", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "birth_y", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_birth_y1", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "birth_y", System.Data.DataRowVersion.Original, Nothing))
        ' city is k = 9, at positions 42 and 43. Continuing the worked case, both carry the
        ' original "A". If the stored city is still "A", one row is updated. If another writer has
        ' saved "C", the test fails, zero rows change and the adapter raises its concurrency
        ' error.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_city", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "city", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_city1", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "city", System.Data.DataRowVersion.Original, Nothing))
        ' civil_status is k = 10, at positions 44 and 45. Every column is compared, not only
        ' edited ones, so another writer's change to civil_status also blocks an edit made only to
        ' city.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_civil_status", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "civil_status", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_civil_status1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "civil_status", System.Data.DataRowVersion.Original, Nothing))
        ' country is k = 11, at positions 46 and 47.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_country", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "country", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_country1", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "country", System.Data.DataRowVersion.Original, Nothing))
        ' email is k = 12, at positions 48 and 49.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_email", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "email", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_email1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "email", System.Data.DataRowVersion.Original, Nothing))
        ' father_name is k = 13, at positions 50 and 51.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_father_name", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "father_name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_father_name1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "father_name", System.Data.DataRowVersion.Original, Nothing))
        ' fax is k = 14, at positions 52 and 53.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fax", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fax", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fax1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fax", System.Data.DataRowVersion.Original, Nothing))
        ' first_name is k = 15, at positions 54 and 55.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_first_name", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "first_name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_first_name1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "first_name", System.Data.DataRowVersion.Original, Nothing))
        ' function is k = 16, at positions 56 and 57.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_function", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "function", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_function1", System.Data.OleDb.OleDbType.VarWChar, 150, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "function", System.Data.DataRowVersion.Original, Nothing))
        ' homephone is k = 17, at positions 58 and 59.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_homephone", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "homephone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_homephone1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "homephone", System.Data.DataRowVersion.Original, Nothing))
        ' mobilephone is k = 18, at positions 60 and 61.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_mobilephone", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "mobilephone", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_mobilephone1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "mobilephone", System.Data.DataRowVersion.Original, Nothing))
        ' name is k = 19, at positions 62 and 63.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_name", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_name1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "name", System.Data.DataRowVersion.Original, Nothing))
        ' originalfirst_name is k = 20, at positions 64 and 65.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_originalfirst_name", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "originalfirst_name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_originalfirst_name1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "originalfirst_name", System.Data.DataRowVersion.Original, Nothing))
        ' post-office_box is k = 21, at positions 66 and 67, reading the hyphenated source column.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_post_office_box", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "post-office_box", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_post_office_box1", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "post-office_box", System.Data.DataRowVersion.Original, Nothing))
        ' sex is k = 22, at positions 68 and 69.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_sex", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sex", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_sex1", System.Data.OleDb.OleDbType.VarWChar, 25, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sex", System.Data.DataRowVersion.Original, Nothing))
        ' web is k = 23, at positions 70 and 71.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_web", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "web", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_web1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "web", System.Data.DataRowVersion.Original, Nothing))
        ' workphone is k = 24, at positions 72 and 73.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_workphone", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "workphone", System.Data.DataRowVersion.Original, Nothing))
        ' This is the seventy-third and last update parameter. Worked count: 24 SET values, plus 1
        ' for bookid, plus 2 × 24 originals gives 73, one for each placeholder in the update text.
        Me.OleDbUCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_workphone1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "workphone", System.Data.DataRowVersion.Original, Nothing))
        ' Runs only after all four commands have their text, connection and parameters, so
        ' da_Table never sees a half-built command.
        da_Table()
    End Sub

End Class
