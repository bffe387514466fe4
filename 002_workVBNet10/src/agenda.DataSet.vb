' Loads the agenda table from an OLE DB database and fills a combo box with appointment dates. The
' shared adapter `da` is configured with commands and column mappings. LoadDataSet fills a
' temporary Agendadset through FillDataSet and merges it into Agendadset1. sub_currentdate runs
' its own distinct-date query and filters the rows by the `v_currentyear` flag and the month
' argument. Each fill opens `dbConnection` and closes it again, so the connection is expected to
' be closed between calls.
Imports System.Data.OleDb
Partial Public Class agenda
    Inherits System.Windows.Forms.Form

    Private Sub da_Table()
        da = New OleDbDataAdapter(OleDbSCommand)
        da.DeleteCommand = OleDbDCommand
        da.InsertCommand = OleDbICommand
        da.SelectCommand = OleDbSCommand
        da.UpdateCommand = OleDbUCommand
        ' Maps the adapter's default source table "Table" to the dataset table "agenda", with
        ' every column keeping its own name.
        da.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "agenda", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("agendaid", "agendaid"), New System.Data.Common.DataColumnMapping("bookid", "bookid"), New System.Data.Common.DataColumnMapping("branch", "branch"), New System.Data.Common.DataColumnMapping("datecreated", "datecreated"), New System.Data.Common.DataColumnMapping("description", "description"), New System.Data.Common.DataColumnMapping("entry_type", "entry_type"), New System.Data.Common.DataColumnMapping("ondate", "ondate"), New System.Data.Common.DataColumnMapping("ondate_d", "ondate_d"), New System.Data.Common.DataColumnMapping("ondate_m", "ondate_m"), New System.Data.Common.DataColumnMapping("ondate_y", "ondate_y"), New System.Data.Common.DataColumnMapping("ontime", "ontime"), New System.Data.Common.DataColumnMapping("serialno", "serialno"), New System.Data.Common.DataColumnMapping("taskprirority", "taskprirority")})})
    End Sub
    ''' <summary>
    ''' Shows any load failure in a message box instead of passing it to the caller.
    ''' </summary>
    Private Sub LoadDataSet()
        Try
            LoadDataSet1()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub LoadDataSet1()
        ' The fill goes into a temporary dataset first, so Agendadset1 is cleared only after the
        ' fill has succeeded. If the fill throws, Agendadset1 keeps its previous rows.
        Dim tempDataSet As New Agendadset
        Try
            FillDataSet(tempDataSet)
        Catch e As System.Exception
            Throw e
        End Try
        Try
            Agendadset1.Clear()
            Agendadset1.Merge(tempDataSet)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Public Sub FillDataSet(ByVal dataSet As Agendadset)

        OleDbSCommand.CommandTimeout = 30

        ' Builds a fresh adapter from the select command alone, so the mappings and the other
        ' commands set in da_Table are not used here. The target table is named "agenda" directly
        ' instead.
        da = New OleDbDataAdapter(OleDbSCommand)
        ' Constraints are off while rows load and are switched back on in Finally. Switching them
        ' back on can throw if the loaded rows break a constraint.
        dataSet.EnforceConstraints = False
        Try
            dbConnection.Open()
            da.Fill(dataSet, "agenda")
        Catch e As System.Exception
            Throw e
        Finally
            dataSet.EnforceConstraints = True
            dbConnection.Close()
        End Try
    End Sub
    Private Sub sub_currentdate(ByVal current_month As Integer, ByVal current_year As Integer)
        vselect1 = New OleDb.OleDbCommand("SELECT DISTINCT agenda.ondate, agenda.ondate_d, agenda.ondate_m, agenda.ondate_y FROM(agenda)" & _
"WHERE(((agenda.entry_type) = 'A') And ((agenda.description) <> ''))" & _
"ORDER BY agenda.ondate")
        vda1 = New OleDb.OleDbDataAdapter(vselect1)
        vdset1 = New System.Data.DataSet

        vselect1.Connection = dbConnection
        vselect1.CommandTimeout = 30

        vdset1.EnforceConstraints = False
        Try
            dbConnection.Open()
            vda1.Fill(vdset1, "agenda")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' These lines also run after a failed fill, so the connection is closed either way.
        vdset1.EnforceConstraints = True
        dbConnection.Close()

        ' The list is cleared first, so a query with no rows, or a failed one, leaves it empty.
        cmb_correspond.Items.Clear()
        ' A failed fill never creates the table, and the method stops here with the list already
        ' empty.
        If vdset1.Tables("agenda") Is Nothing Then Exit Sub
        If vdset1.Tables("agenda").Rows.Count > 0 Then
            For i As Integer = 0 To vdset1.Tables("agenda").Rows.Count - 1
                ' When `v_currentyear` is 1, only rows from the current year are kept. When
                ' `current_month` is also 1, the month must match as well. The comparison is
                ' between text, for example ondate_m "03" against Format(Now,"MM") "03", so an
                ' unpadded "3" would not match.
                Select Case v_currentyear
                    Case 1
                        Select Case current_month
                            Case 1
                                If Trim(vdset1.Tables("agenda").Rows(i)("ondate_y")) = Trim(Format(Date.Now, "yyyy")) And Trim(vdset1.Tables("agenda").Rows(i)("ondate_m")) = Trim(Format(Date.Now, "MM")) Then
                                    cmb_correspond.Items.Add(Format(vdset1.Tables("agenda").Rows(i)("ondate"), "M/d/yyyy"))
                                End If
                            Case Else
                                If vdset1.Tables("agenda").Rows(i)("ondate_y") = Format(Date.Now, "yyyy") Then
                                    cmb_correspond.Items.Add(Format(vdset1.Tables("agenda").Rows(i)("ondate"), "M/d/yyyy"))
                                End If
                        End Select

                    ' Without the year flag, a `current_month` of 1 matches the month in any year.
                    Case Else
                        Select Case current_month
                            Case 1
                                If vdset1.Tables("agenda").Rows(i)("ondate_m") = Format(Date.Now, "MM") Then
                                    cmb_correspond.Items.Add(Format(vdset1.Tables("agenda").Rows(i)("ondate"), "M/d/yyyy"))
                                End If

                            Case Else
                                ' With neither flag set, every returned date is listed.
                                cmb_correspond.Items.Add(Format(vdset1.Tables("agenda").Rows(i)("ondate"), "M/d/yyyy"))
                        End Select
                End Select
            Next
        End If
    End Sub
End Class
