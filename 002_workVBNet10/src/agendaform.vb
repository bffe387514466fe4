' Manages the per-row controls of the agenda form: a priority icon for each task row, visibility
' for whole rows of controls, and the Scroll events of two vertical scroll bars. Task entries
' ("T") and the other entry kind ("A") each have 24 fixed rows of designer controls, identified by
' a numeric suffix, and sub_visible switches one numbered row on or off as a unit.
' pic_taskprirority reads the taskprirority column of the "agenda" table in vdset1 and loads a
' matching bitmap from under current_path, so that table must already be filled before it is
' called. The two Scroll handlers pass the current value of their bar to sub_VScrollA1 and
' sub_VScrollB1, which do the scrolling work.
Partial Public Class agenda
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the priority icon for one task row. v_vrec is a zero-based index into the rows of the
    ''' "agenda" table in vdset1, so 0 reads the first row. An index at or past the row count throws
    ''' after the previous icon has been released, leaving the picture box empty.
    ''' </summary>
    Private Sub pic_taskprirority(ByVal v_PictureBox As PictureBox, ByVal v_vrec As Integer)
        ' The previous icon is released first. If the taskprirority value is anything other than
        ' exactly "H", "N" or "L", no branch runs and the picture box stays empty.
        If v_PictureBox.Image IsNot Nothing Then v_PictureBox.Image.Dispose()
        ' Clearing the reference after Dispose matters, because a PictureBox that still points at
        ' a disposed Image fails when it next paints. If none of the three tests below matches,
        ' this Nothing is what the control keeps.
        v_PictureBox.Image = Nothing
        ' The three tests are separate Ifs rather than ElseIf, so each one reads the cell again.
        ' One value can equal only one of "H", "N" and "L", so at most one bitmap is loaded. For a
        ' cell holding "H", this branch loads p_high.bmp, and the two later tests still run but
        ' fail.
        If vdset1.Tables("agenda").Rows(v_vrec).Item("taskprirority") = "H" Then
            ' Image.FromFile throws if the bitmap file is missing. It also keeps the file locked for
            ' as long as the loaded image is alive.
            v_PictureBox.Image = Image.FromFile(System.IO.Path.Combine(current_path, "work_VBNet_10", "pic", "p_high.bmp"))
        End If
        ' Example: with "N" in the row, the first test fails, this one loads p_normal.bmp, and the
        ' "L" test fails, which leaves the normal icon shown.
        If vdset1.Tables("agenda").Rows(v_vrec).Item("taskprirority") = "N" Then
            ' Path.Combine joins the four parts with the platform separator, giving current_path,
            ' then work_VBNet_10, then pic, then the file name. All three icons share that folder,
            ' so moving the bitmaps means changing three lines.
            v_PictureBox.Image = Image.FromFile(System.IO.Path.Combine(current_path, "work_VBNet_10", "pic", "p_normal.bmp"))
        End If
        ' This is the last of the three checks. Adding a fourth priority letter means another If
        ' here, with its own bitmap in the same pic folder.
        If vdset1.Tables("agenda").Rows(v_vrec).Item("taskprirority") = "L" Then
            ' The low-priority icon loads from the same folder. Like the other two, it is released
            ' only by the Dispose at the top of the next call for this picture box.
            v_PictureBox.Image = Image.FromFile(System.IO.Path.Combine(current_path, "work_VBNet_10", "pic", "p_low.bmp"))
        End If
    End Sub
    ''' <summary>
    ''' Shows or hides every control of one row together, so a row is never left half visible.
    ''' v_row is one-based, from 1 to 24. Any other number, or an entry type other than "T" or
    ''' "A", changes nothing and raises no error.
    ''' </summary>
    Private Sub sub_visible(ByVal bval As Boolean, ByVal v_row As Integer, ByVal v_entrytype As String)
        ' The entry type picks the control set. "T" rows use controls with the A suffix, seven per
        ' row including a picture box. "A" rows use B-suffixed controls plus a TxtC text box, six
        ' per row with no picture box.
        Select Case v_entrytype
            Case "T"
                ' Each number selects one row only. For example, sub_visible(False, 3, "T") hides
                ' PTxA3, PicA3, TxtA3, PanA3, BtnA3, ChkA3 and StxA3, and leaves rows 1, 2 and 4
                ' to 24 unchanged.
                Select Case v_row
                    ' Row 1 is the template that every later Case repeats with its own suffix. A
                    ' control added to one task row needs a matching line in all 24 cases to keep
                    ' the rows uniform.
                    Case 1
                        ' The final state does not depend on the order of the assignments inside a
                        ' Case. Each one only sets one property to the same bval, and nothing is
                        ' read back between them.
                        Me.PTxA1.Visible = bval
                        Me.PicA1.Visible = bval
                        Me.TxtA1.Visible = bval
                        Me.PanA1.Visible = bval
                        Me.BtnA1.Visible = bval
                        Me.ChkA1.Visible = bval
                        Me.StxA1.Visible = bval
                    ' Case 2 and each later Case differ from Case 1 only in the numeric suffix. A
                    ' mismatched suffix, such as PicA3 inside Case 2, would show or hide part of
                    ' one row and part of another.
                    Case 2
                        Me.PTxA2.Visible = bval
                        Me.PicA2.Visible = bval
                        Me.TxtA2.Visible = bval
                        Me.PanA2.Visible = bval
                        Me.BtnA2.Visible = bval
                        Me.ChkA2.Visible = bval
                        Me.StxA2.Visible = bval
                    Case 3
                        Me.PTxA3.Visible = bval
                        Me.PicA3.Visible = bval
                        Me.TxtA3.Visible = bval
                        Me.PanA3.Visible = bval
                        Me.BtnA3.Visible = bval
                        Me.ChkA3.Visible = bval
                        Me.StxA3.Visible = bval
                    Case 4
                        Me.PTxA4.Visible = bval
                        Me.PicA4.Visible = bval
                        Me.TxtA4.Visible = bval
                        Me.PanA4.Visible = bval
                        Me.BtnA4.Visible = bval
                        Me.ChkA4.Visible = bval
                        Me.StxA4.Visible = bval
                    Case 5
                        Me.PTxA5.Visible = bval
                        Me.PicA5.Visible = bval
                        Me.TxtA5.Visible = bval
                        Me.PanA5.Visible = bval
                        Me.BtnA5.Visible = bval
                        Me.ChkA5.Visible = bval
                        Me.StxA5.Visible = bval
                    Case 6
                        Me.PTxA6.Visible = bval
                        Me.PicA6.Visible = bval
                        Me.TxtA6.Visible = bval
                        Me.PanA6.Visible = bval
                        Me.BtnA6.Visible = bval
                        Me.ChkA6.Visible = bval
                        Me.StxA6.Visible = bval
                    Case 7
                        Me.PTxA7.Visible = bval
                        Me.PicA7.Visible = bval
                        Me.TxtA7.Visible = bval
                        Me.PanA7.Visible = bval
                        Me.BtnA7.Visible = bval
                        Me.ChkA7.Visible = bval
                        Me.StxA7.Visible = bval
                    Case 8
                        Me.PTxA8.Visible = bval
                        Me.PicA8.Visible = bval
                        Me.TxtA8.Visible = bval
                        Me.PanA8.Visible = bval
                        Me.BtnA8.Visible = bval
                        Me.ChkA8.Visible = bval
                        Me.StxA8.Visible = bval
                    Case 9
                        Me.PTxA9.Visible = bval
                        Me.PicA9.Visible = bval
                        Me.TxtA9.Visible = bval
                        Me.PanA9.Visible = bval
                        Me.BtnA9.Visible = bval
                        Me.ChkA9.Visible = bval
                        Me.StxA9.Visible = bval
                    Case 10
                        Me.PTxA10.Visible = bval
                        Me.PicA10.Visible = bval
                        Me.TxtA10.Visible = bval
                        Me.PanA10.Visible = bval
                        Me.BtnA10.Visible = bval
                        Me.ChkA10.Visible = bval
                        Me.StxA10.Visible = bval
                    Case 11
                        Me.PTxA11.Visible = bval
                        Me.PicA11.Visible = bval
                        Me.TxtA11.Visible = bval
                        Me.PanA11.Visible = bval
                        Me.BtnA11.Visible = bval
                        Me.ChkA11.Visible = bval
                        Me.StxA11.Visible = bval
                    Case 12
                        Me.PTxA12.Visible = bval
                        Me.PicA12.Visible = bval
                        Me.TxtA12.Visible = bval
                        Me.PanA12.Visible = bval
                        Me.BtnA12.Visible = bval
                        Me.ChkA12.Visible = bval
                        Me.StxA12.Visible = bval
                    Case 13
                        Me.PTxA13.Visible = bval
                        Me.PicA13.Visible = bval
                        Me.TxtA13.Visible = bval
                        Me.PanA13.Visible = bval
                        Me.BtnA13.Visible = bval
                        Me.ChkA13.Visible = bval
                        Me.StxA13.Visible = bval
                    Case 14
                        Me.PTxA14.Visible = bval
                        Me.PicA14.Visible = bval
                        Me.TxtA14.Visible = bval
                        Me.PanA14.Visible = bval
                        Me.BtnA14.Visible = bval
                        Me.ChkA14.Visible = bval
                        Me.StxA14.Visible = bval
                    Case 15
                        Me.PTxA15.Visible = bval
                        Me.PicA15.Visible = bval
                        Me.TxtA15.Visible = bval
                        Me.PanA15.Visible = bval
                        Me.BtnA15.Visible = bval
                        Me.ChkA15.Visible = bval
                        Me.StxA15.Visible = bval
                    Case 16
                        Me.PTxA16.Visible = bval
                        Me.PicA16.Visible = bval
                        Me.TxtA16.Visible = bval
                        Me.PanA16.Visible = bval
                        Me.BtnA16.Visible = bval
                        Me.ChkA16.Visible = bval
                        Me.StxA16.Visible = bval
                    Case 17
                        Me.PTxA17.Visible = bval
                        Me.PicA17.Visible = bval
                        Me.TxtA17.Visible = bval
                        Me.PanA17.Visible = bval
                        Me.BtnA17.Visible = bval
                        Me.ChkA17.Visible = bval
                        Me.StxA17.Visible = bval
                    Case 18
                        Me.PTxA18.Visible = bval
                        Me.PicA18.Visible = bval
                        Me.TxtA18.Visible = bval
                        Me.PanA18.Visible = bval
                        Me.BtnA18.Visible = bval
                        Me.ChkA18.Visible = bval
                        Me.StxA18.Visible = bval
                    Case 19
                        Me.PTxA19.Visible = bval
                        Me.PicA19.Visible = bval
                        Me.TxtA19.Visible = bval
                        Me.PanA19.Visible = bval
                        Me.BtnA19.Visible = bval
                        Me.ChkA19.Visible = bval
                        Me.StxA19.Visible = bval
                    Case 20
                        Me.PTxA20.Visible = bval
                        Me.PicA20.Visible = bval
                        Me.TxtA20.Visible = bval
                        Me.PanA20.Visible = bval
                        Me.BtnA20.Visible = bval
                        Me.ChkA20.Visible = bval
                        Me.StxA20.Visible = bval
                    Case 21
                        Me.PTxA21.Visible = bval
                        Me.PicA21.Visible = bval
                        Me.TxtA21.Visible = bval
                        Me.PanA21.Visible = bval
                        Me.BtnA21.Visible = bval
                        Me.ChkA21.Visible = bval
                        Me.StxA21.Visible = bval
                    Case 22
                        Me.PTxA22.Visible = bval
                        Me.PicA22.Visible = bval
                        Me.TxtA22.Visible = bval
                        Me.PanA22.Visible = bval
                        Me.BtnA22.Visible = bval
                        Me.ChkA22.Visible = bval
                        Me.StxA22.Visible = bval
                    Case 23
                        Me.PTxA23.Visible = bval
                        Me.PicA23.Visible = bval
                        Me.TxtA23.Visible = bval
                        Me.PanA23.Visible = bval
                        Me.BtnA23.Visible = bval
                        Me.ChkA23.Visible = bval
                        Me.StxA23.Visible = bval
                    ' Row 24 closes the task set. Extending the form to a 25th row needs new
                    ' controls and a new Case in both branches.
                    Case 24
                        Me.PTxA24.Visible = bval
                        Me.PicA24.Visible = bval
                        Me.TxtA24.Visible = bval
                        Me.PanA24.Visible = bval
                        Me.BtnA24.Visible = bval
                        Me.ChkA24.Visible = bval
                        ' StxA24 is the last control on the task side. After the inner End Select,
                        ' the method ends without entering the "A" branch, because the outer
                        ' Select runs only one Case.
                        Me.StxA24.Visible = bval
                End Select
            ' "A" rows hold two text boxes per row, TxtC and TxtB, where task rows hold one text
            ' box plus a PTx control and a picture box. The panel, button, check box and Stx
            ' control mirror the task side, with B in place of A.
            Case "A"
                Select Case v_row
                    ' Example: sub_visible(True, 1, "A") shows TxtC1, TxtB1, PanB1, BtnB1, ChkB1
                    ' and StxB1. Row 1 of the task side, PTxA1 to StxA1, is untouched, so the two
                    ' sides are shown and hidden independently even for the same number.
                    Case 1
                        Me.TxtC1.Visible = bval
                        Me.TxtB1.Visible = bval
                        Me.PanB1.Visible = bval
                        Me.BtnB1.Visible = bval
                        Me.ChkB1.Visible = bval
                        Me.StxB1.Visible = bval
                    Case 2
                        Me.TxtC2.Visible = bval
                        Me.TxtB2.Visible = bval
                        Me.PanB2.Visible = bval
                        Me.BtnB2.Visible = bval
                        Me.ChkB2.Visible = bval
                        Me.StxB2.Visible = bval
                    Case 3
                        Me.TxtC3.Visible = bval
                        Me.TxtB3.Visible = bval
                        Me.PanB3.Visible = bval
                        Me.BtnB3.Visible = bval
                        Me.ChkB3.Visible = bval
                        Me.StxB3.Visible = bval
                    Case 4
                        Me.TxtC4.Visible = bval
                        Me.TxtB4.Visible = bval
                        Me.PanB4.Visible = bval
                        Me.BtnB4.Visible = bval
                        Me.ChkB4.Visible = bval
                        Me.StxB4.Visible = bval
                    Case 5
                        Me.TxtC5.Visible = bval
                        Me.TxtB5.Visible = bval
                        Me.PanB5.Visible = bval
                        Me.BtnB5.Visible = bval
                        Me.ChkB5.Visible = bval
                        Me.StxB5.Visible = bval
                    Case 6
                        Me.TxtC6.Visible = bval
                        Me.TxtB6.Visible = bval
                        Me.PanB6.Visible = bval
                        Me.BtnB6.Visible = bval
                        Me.ChkB6.Visible = bval
                        Me.StxB6.Visible = bval
                    Case 7
                        Me.TxtC7.Visible = bval
                        Me.TxtB7.Visible = bval
                        Me.PanB7.Visible = bval
                        Me.BtnB7.Visible = bval
                        Me.ChkB7.Visible = bval
                        Me.StxB7.Visible = bval
                    Case 8
                        Me.TxtC8.Visible = bval
                        Me.TxtB8.Visible = bval
                        Me.PanB8.Visible = bval
                        Me.BtnB8.Visible = bval
                        Me.ChkB8.Visible = bval
                        Me.StxB8.Visible = bval
                    Case 9
                        Me.TxtC9.Visible = bval
                        Me.TxtB9.Visible = bval
                        Me.PanB9.Visible = bval
                        Me.BtnB9.Visible = bval
                        Me.ChkB9.Visible = bval
                        Me.StxB9.Visible = bval
                    Case 10
                        Me.TxtC10.Visible = bval
                        Me.TxtB10.Visible = bval
                        Me.PanB10.Visible = bval
                        Me.BtnB10.Visible = bval
                        Me.ChkB10.Visible = bval
                        Me.StxB10.Visible = bval
                    Case 11
                        Me.TxtC11.Visible = bval
                        Me.TxtB11.Visible = bval
                        Me.PanB11.Visible = bval
                        Me.BtnB11.Visible = bval
                        Me.ChkB11.Visible = bval
                        Me.StxB11.Visible = bval
                    Case 12
                        Me.TxtC12.Visible = bval
                        Me.TxtB12.Visible = bval
                        Me.PanB12.Visible = bval
                        Me.BtnB12.Visible = bval
                        Me.ChkB12.Visible = bval
                        Me.StxB12.Visible = bval
                    Case 13
                        Me.TxtC13.Visible = bval
                        Me.TxtB13.Visible = bval
                        Me.PanB13.Visible = bval
                        Me.BtnB13.Visible = bval
                        Me.ChkB13.Visible = bval
                        Me.StxB13.Visible = bval
                    Case 14
                        Me.TxtC14.Visible = bval
                        Me.TxtB14.Visible = bval
                        Me.PanB14.Visible = bval
                        Me.BtnB14.Visible = bval
                        Me.ChkB14.Visible = bval
                        Me.StxB14.Visible = bval
                    Case 15
                        Me.TxtC15.Visible = bval
                        Me.TxtB15.Visible = bval
                        Me.PanB15.Visible = bval
                        Me.BtnB15.Visible = bval
                        Me.ChkB15.Visible = bval
                        Me.StxB15.Visible = bval
                    Case 16
                        Me.TxtC16.Visible = bval
                        Me.TxtB16.Visible = bval
                        Me.PanB16.Visible = bval
                        Me.BtnB16.Visible = bval
                        Me.ChkB16.Visible = bval
                        Me.StxB16.Visible = bval
                    Case 17
                        Me.TxtC17.Visible = bval
                        Me.TxtB17.Visible = bval
                        Me.PanB17.Visible = bval
                        Me.BtnB17.Visible = bval
                        Me.ChkB17.Visible = bval
                        Me.StxB17.Visible = bval
                    Case 18
                        Me.TxtC18.Visible = bval
                        Me.TxtB18.Visible = bval
                        Me.PanB18.Visible = bval
                        Me.BtnB18.Visible = bval
                        Me.ChkB18.Visible = bval
                        Me.StxB18.Visible = bval
                    Case 19
                        Me.TxtC19.Visible = bval
                        Me.TxtB19.Visible = bval
                        Me.PanB19.Visible = bval
                        Me.BtnB19.Visible = bval
                        Me.ChkB19.Visible = bval
                        Me.StxB19.Visible = bval
                    Case 20
                        Me.TxtC20.Visible = bval
                        Me.TxtB20.Visible = bval
                        Me.PanB20.Visible = bval
                        Me.BtnB20.Visible = bval
                        Me.ChkB20.Visible = bval
                        Me.StxB20.Visible = bval
                    Case 21
                        Me.TxtC21.Visible = bval
                        Me.TxtB21.Visible = bval
                        Me.PanB21.Visible = bval
                        Me.BtnB21.Visible = bval
                        Me.ChkB21.Visible = bval
                        Me.StxB21.Visible = bval
                    Case 22
                        Me.TxtC22.Visible = bval
                        Me.TxtB22.Visible = bval
                        Me.PanB22.Visible = bval
                        Me.BtnB22.Visible = bval
                        Me.ChkB22.Visible = bval
                        Me.StxB22.Visible = bval
                    Case 23
                        Me.TxtC23.Visible = bval
                        Me.TxtB23.Visible = bval
                        Me.PanB23.Visible = bval
                        Me.BtnB23.Visible = bval
                        Me.ChkB23.Visible = bval
                        Me.StxB23.Visible = bval
                    ' This is the last "A" row. The B side has the same 24-row limit as the task
                    ' side, so a row number valid for one kind is valid for the other.
                    Case 24
                        Me.TxtC24.Visible = bval
                        Me.TxtB24.Visible = bval
                        Me.PanB24.Visible = bval
                        Me.BtnB24.Visible = bval
                        Me.ChkB24.Visible = bval
                        Me.StxB24.Visible = bval
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Handles binds this method to the Scroll event of VScrollBarA1, which fires on thumb drags,
    ''' arrow clicks and track clicks. The handler only reads the bar's Value and passes it on, and
    ''' keeps no state of its own.
    ''' </summary>
    Private Sub VScrollBarA1_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBarA1.Scroll
        ' sub_VScrollA1 receives an Integer position taken from the bar, which lies within the
        ' bar's Minimum to Maximum range. Which rows change in response is decided in that
        ' routine, not here.
        sub_VScrollA1(VScrollBarA1.Value)
    End Sub
    ''' <summary>
    ''' The B-side bar has its own handler and its own routine. Nothing here links the two bars, so
    ''' scrolling one does not call the other's routine.
    ''' </summary>
    Private Sub VScrollBarB1_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBarB1.Scroll
        sub_VScrollB1(VScrollBarB1.Value)
    End Sub
End Class
