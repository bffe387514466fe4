Partial Public Class agenda
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lays out the agenda rows so that row val_VScrollA1 + 1 sits at v_PanA1 and each later row,
    ''' up to row 24, sits 24 below the row before it. For value k, panel PanAn gets Top = v_PanA1 +
    ''' (n − k − 1) × 24 for n from k + 1 to 24. With k = 2, PanA3 is at v_PanA1, PanA4 at v_PanA1 +
    ''' 24 and PanA24 at v_PanA1 + 504. The other controls of a row are placed from that row's new
    ''' panel Top minus a fixed offset for each kind of control. Rows before the chosen one are not
    ''' assigned at all and keep whatever Top they already had. Only 0 through 12 are handled. Any
    ''' other value, negative ones included, matches no Case, so the call changes nothing. That
    ''' makes row 13 the last row that can be brought to v_PanA1.
    ''' </summary>
    Private Sub sub_VScrollA1(ByVal val_VScrollA1 As Integer)
        ' Each Case is written out in full rather than computed. A change to the layout rule has
        ' to be made in every Case that reaches the affected row: the spacing, an offset, a new
        ' control per row, or a 25th row. Case 0 touches all 24 rows and case 12 only rows 13 to
        ' 24.
        Select Case val_VScrollA1
            ' load_value sets VScrollBarA1.Value to 0 whenever the task table gave at least one
            ' row, then passes VScrollBarA1.Value in, so every such load reaches this Case. It is
            ' also the only Case that gives each of the 24 slots a Top from this call alone. The
            ' layout right after a load with tasks therefore depends on the offset fields but not
            ' on any scroll value used before it.
            Case 0
                ' The chosen row is the only one placed from v_PanA1 directly. Every later row is
                ' chained from the panel Top set just before it.
                PanA1.Top = v_PanA1
                ' Picture, text box and button each keep a fixed offset from their row's panel:
                ' Top = panel Top − offset. The offsets are read again on every call. Changing
                ' v_PicA, v_TxtA or v_BtnA between calls moves those controls only in the rows the
                ' next call reaches. Rows above the chosen one keep the offset from the call that
                ' last placed them.
                PicA1.Top = v_PanA1 - v_PicA
                ' PTxA1 copies PicA1.Top once the picture has moved, so the two stay level.
                PTxA1.Top = PicA1.Top
                ' Top grows downward, so a positive v_TxtA puts the text box above its panel's Top
                ' and a negative one puts it below. TxtA1 holds the description load_value wrote
                ' for the first task row. Only its position changes here, and no text moves from
                ' one slot to another when the scroll value changes.
                TxtA1.Top = v_PanA1 - v_TxtA
                ' load_value writes no property of BtnA1 or ChkA1. This method sets only their Top
                ' and leaves Left, size, text and visibility as they were.
                BtnA1.Top = v_PanA1 - v_BtnA
                ' ChkA1 and StxA1 both use v_chk, so they always get the same Top. Giving one of
                ' them its own offset means changing that line in every row block of every Case.
                ChkA1.Top = v_PanA1 - v_chk
                ' StxA1 carries the serialno that load_value stored in slot 1, alongside TxtA1's
                ' description and PTxA1's priority text from the same table row. The same row
                ' block moves all three, so a task's serial number, description and priority stay
                ' together at every scroll value from 0 to 12.
                StxA1.Top = v_PanA1 - v_chk

                ' This reads PanA1.Top straight back after it was set above, so the row blocks
                ' must stay in ascending order. A block moved ahead of the one it reads from would
                ' take that panel's Top from the previous call, and every row chained after it
                ' would shift by the same difference. The step of 24 is written into every block.
                ' For case 0, PanA2 is at v_PanA1 + 24 and PanA3 at v_PanA1 + 48. If one "+ 24" is
                ' edited and the matching ones in the other Cases are not, the gap between two
                ' given rows depends on which row was chosen.
                PanA2.Top = PanA1.Top + 24
                ' As for PTxA1: PTxA2 takes PicA2's new Top, set on the line before.
                PicA2.Top = PanA2.Top - v_PicA
                PTxA2.Top = PicA2.Top
                ' For case 0 this gives TxtA2.Top = v_PanA1 + 24 − v_TxtA, exactly 24 below TxtA1.
                ' Each control in a row uses the same offset as its counterpart in the other rows.
                ' Among the rows one call places, each kind of control therefore repeats at the 24
                ' step of the panels.
                TxtA2.Top = PanA2.Top - v_TxtA
                BtnA2.Top = PanA2.Top - v_BtnA
                ChkA2.Top = PanA2.Top - v_chk
                StxA2.Top = PanA2.Top - v_chk

                PanA3.Top = PanA2.Top + 24
                ' PicA3 is the picture load_value hands to pic_taskprirority for slot 3. Setting
                ' Top leaves its image as it is, so the priority picture drawn at load time just
                ' moves with its row. Here it lands at v_PanA1 + 48 − v_PicA.
                PicA3.Top = PanA3.Top - v_PicA
                ' PTxA3 holds the taskprirority text load_value wrote for the third task row. It
                ' shares PicA3's Top in every Case that reaches row 3, which is cases 0, 1 and 2.
                PTxA3.Top = PicA3.Top
                TxtA3.Top = PanA3.Top - v_TxtA
                BtnA3.Top = PanA3.Top - v_BtnA
                ChkA3.Top = PanA3.Top - v_chk
                StxA3.Top = PanA3.Top - v_chk

                ' Each row block writes seven Tops in one fixed order: panel, picture, priority
                ' text, text box, button, check box and serial text. Case k places 24 − k rows and
                ' so makes 7 × (24 − k) assignments. Case 0 makes 168.
                PanA4.Top = PanA3.Top + 24
                PicA4.Top = PanA4.Top - v_PicA
                PTxA4.Top = PicA4.Top
                TxtA4.Top = PanA4.Top - v_TxtA
                BtnA4.Top = PanA4.Top - v_BtnA
                ChkA4.Top = PanA4.Top - v_chk
                StxA4.Top = PanA4.Top - v_chk

                PanA5.Top = PanA4.Top + 24
                PicA5.Top = PanA5.Top - v_PicA
                PTxA5.Top = PicA5.Top
                TxtA5.Top = PanA5.Top - v_TxtA
                BtnA5.Top = PanA5.Top - v_BtnA
                ChkA5.Top = PanA5.Top - v_chk
                StxA5.Top = PanA5.Top - v_chk

                ' With n = 6 and k = 0, PanA6 lands at v_PanA1 + (6 − 0 − 1) × 24 = v_PanA1 + 120.
                ' The chained additions reach the same number: 24 added five times after PanA1.
                PanA6.Top = PanA5.Top + 24
                PicA6.Top = PanA6.Top - v_PicA
                PTxA6.Top = PicA6.Top
                TxtA6.Top = PanA6.Top - v_TxtA
                BtnA6.Top = PanA6.Top - v_BtnA
                ChkA6.Top = PanA6.Top - v_chk
                StxA6.Top = PanA6.Top - v_chk

                ' PanA7 lands at v_PanA1 + 144. load_value fills slot 7 from the seventh task row,
                ' so this is where that row's panel sits when the list is at its top.
                PanA7.Top = PanA6.Top + 24
                PicA7.Top = PanA7.Top - v_PicA
                PTxA7.Top = PicA7.Top
                TxtA7.Top = PanA7.Top - v_TxtA
                BtnA7.Top = PanA7.Top - v_BtnA
                ChkA7.Top = PanA7.Top - v_chk
                StxA7.Top = PanA7.Top - v_chk

                PanA8.Top = PanA7.Top + 24
                PicA8.Top = PanA8.Top - v_PicA
                PTxA8.Top = PicA8.Top
                TxtA8.Top = PanA8.Top - v_TxtA
                BtnA8.Top = PanA8.Top - v_BtnA
                ChkA8.Top = PanA8.Top - v_chk
                StxA8.Top = PanA8.Top - v_chk

                ' PanA9 lands at v_PanA1 + 192. The chain starts from v_PanA1 and never from a Top
                ' read before the call. For rows k + 1 to 24 the result therefore depends only on
                ' the value passed and the offset fields. With unchanged offsets, two calls with
                ' the same value leave those rows exactly where the first call put them.
                PanA9.Top = PanA8.Top + 24
                PicA9.Top = PanA9.Top - v_PicA
                PTxA9.Top = PicA9.Top
                TxtA9.Top = PanA9.Top - v_TxtA
                BtnA9.Top = PanA9.Top - v_BtnA
                ChkA9.Top = PanA9.Top - v_chk
                StxA9.Top = PanA9.Top - v_chk

                ' PanA10 lands at v_PanA1 + 216, nine steps of 24 below PanA1.
                PanA10.Top = PanA9.Top + 24
                PicA10.Top = PanA10.Top - v_PicA
                PTxA10.Top = PicA10.Top
                TxtA10.Top = PanA10.Top - v_TxtA
                BtnA10.Top = PanA10.Top - v_BtnA
                ChkA10.Top = PanA10.Top - v_chk
                StxA10.Top = PanA10.Top - v_chk

                ' load_value fills slot n from table row n − 1, so PanA11 belongs to the row at
                ' index 10, the 11th task. In case 0 it sits at v_PanA1 + 240, ten steps below the
                ' first row.
                PanA11.Top = PanA10.Top + 24
                PicA11.Top = PanA11.Top - v_PicA
                PTxA11.Top = PicA11.Top
                TxtA11.Top = PanA11.Top - v_TxtA
                BtnA11.Top = PanA11.Top - v_BtnA
                ChkA11.Top = PanA11.Top - v_chk
                StxA11.Top = PanA11.Top - v_chk

                ' In case 0 PanA12 lands at v_PanA1 + 264, the same Top that PanA24 gets in case
                ' 12.
                PanA12.Top = PanA11.Top + 24
                PicA12.Top = PanA12.Top - v_PicA
                PTxA12.Top = PicA12.Top
                TxtA12.Top = PanA12.Top - v_TxtA
                BtnA12.Top = PanA12.Top - v_BtnA
                ChkA12.Top = PanA12.Top - v_chk
                StxA12.Top = PanA12.Top - v_chk

                ' PanA13 lands at v_PanA1 + 288, the first Top past v_PanA1 + 264. With Maximum =
                ' count − 1 and LargeChange 12, one page of VScrollBarA1 spans 12 rows. In case 0
                ' the rows of that page, rows 1 to 12, run from v_PanA1 to v_PanA1 + 264, and row
                ' 13 begins the rows below it.
                PanA13.Top = PanA12.Top + 24
                PicA13.Top = PanA13.Top - v_PicA
                PTxA13.Top = PicA13.Top
                TxtA13.Top = PanA13.Top - v_TxtA
                BtnA13.Top = PanA13.Top - v_BtnA
                ChkA13.Top = PanA13.Top - v_chk
                StxA13.Top = PanA13.Top - v_chk

                ' PanA14 lands at v_PanA1 + 312, thirteen steps of 24.
                PanA14.Top = PanA13.Top + 24
                PicA14.Top = PanA14.Top - v_PicA
                PTxA14.Top = PicA14.Top
                TxtA14.Top = PanA14.Top - v_TxtA
                BtnA14.Top = PanA14.Top - v_BtnA
                ChkA14.Top = PanA14.Top - v_chk
                StxA14.Top = PanA14.Top - v_chk

                PanA15.Top = PanA14.Top + 24
                PicA15.Top = PanA15.Top - v_PicA
                PTxA15.Top = PicA15.Top
                TxtA15.Top = PanA15.Top - v_TxtA
                BtnA15.Top = PanA15.Top - v_BtnA
                ChkA15.Top = PanA15.Top - v_chk
                StxA15.Top = PanA15.Top - v_chk

                ' load_value calls sub_visible with False for every slot past the task count, yet
                ' those slots still get a Top here. With 10 tasks, slots 11 to 24 are passed to
                ' sub_visible with False, and case 0 still moves PanA16 to v_PanA1 + 360.
                PanA16.Top = PanA15.Top + 24
                PicA16.Top = PanA16.Top - v_PicA
                PTxA16.Top = PicA16.Top
                TxtA16.Top = PanA16.Top - v_TxtA
                BtnA16.Top = PanA16.Top - v_BtnA
                ChkA16.Top = PanA16.Top - v_chk
                StxA16.Top = PanA16.Top - v_chk

                ' PanA17 lands at v_PanA1 + 384, sixteen steps of 24.
                PanA17.Top = PanA16.Top + 24
                PicA17.Top = PanA17.Top - v_PicA
                PTxA17.Top = PicA17.Top
                TxtA17.Top = PanA17.Top - v_TxtA
                BtnA17.Top = PanA17.Top - v_BtnA
                ChkA17.Top = PanA17.Top - v_chk
                StxA17.Top = PanA17.Top - v_chk

                PanA18.Top = PanA17.Top + 24
                PicA18.Top = PanA18.Top - v_PicA
                PTxA18.Top = PicA18.Top
                TxtA18.Top = PanA18.Top - v_TxtA
                BtnA18.Top = PanA18.Top - v_BtnA
                ChkA18.Top = PanA18.Top - v_chk
                StxA18.Top = PanA18.Top - v_chk

                PanA19.Top = PanA18.Top + 24
                PicA19.Top = PanA19.Top - v_PicA
                PTxA19.Top = PicA19.Top
                TxtA19.Top = PanA19.Top - v_TxtA
                BtnA19.Top = PanA19.Top - v_BtnA
                ChkA19.Top = PanA19.Top - v_chk
                StxA19.Top = PanA19.Top - v_chk

                ' PanA20 lands at v_PanA1 + 456, the same Top case 4 gives PanA24. In general
                ' PanAn in case k shares its Top with PanA(n + j) in case k + j, because both sit
                ' n − k − 1 steps below v_PanA1.
                PanA20.Top = PanA19.Top + 24
                PicA20.Top = PanA20.Top - v_PicA
                PTxA20.Top = PicA20.Top
                TxtA20.Top = PanA20.Top - v_TxtA
                BtnA20.Top = PanA20.Top - v_BtnA
                ChkA20.Top = PanA20.Top - v_chk
                StxA20.Top = PanA20.Top - v_chk

                ' PanA21 lands at v_PanA1 + 480. Every block after the first in case 0 adds 24 to
                ' the Top just set, so twenty additions give 20 × 24.
                PanA21.Top = PanA20.Top + 24
                PicA21.Top = PanA21.Top - v_PicA
                PTxA21.Top = PicA21.Top
                TxtA21.Top = PanA21.Top - v_TxtA
                BtnA21.Top = PanA21.Top - v_BtnA
                ChkA21.Top = PanA21.Top - v_chk
                StxA21.Top = PanA21.Top - v_chk

                ' PanA22 lands at v_PanA1 + 504, the Top case 2 gives PanA24, since both are 21
                ' steps down.
                PanA22.Top = PanA21.Top + 24
                PicA22.Top = PanA22.Top - v_PicA
                PTxA22.Top = PicA22.Top
                TxtA22.Top = PanA22.Top - v_TxtA
                BtnA22.Top = PanA22.Top - v_BtnA
                ChkA22.Top = PanA22.Top - v_chk
                StxA22.Top = PanA22.Top - v_chk

                ' PanA23 lands at v_PanA1 + 528, matching PanA24 in case 1.
                PanA23.Top = PanA22.Top + 24
                PicA23.Top = PanA23.Top - v_PicA
                PTxA23.Top = PicA23.Top
                TxtA23.Top = PanA23.Top - v_TxtA
                BtnA23.Top = PanA23.Top - v_BtnA
                ChkA23.Top = PanA23.Top - v_chk
                StxA23.Top = PanA23.Top - v_chk

                ' This is the last row of case 0: PanA24 is 23 steps down, at v_PanA1 + 552. Case
                ' 0 is the only Case that assigns every row from PanA1 to PanA24. A call with 0
                ' therefore puts all rows back into one evenly spaced column, whatever earlier
                ' calls left above the chosen row.
                PanA24.Top = PanA23.Top + 24
                ' PicA24 ends case 0 at v_PanA1 + 552 − v_PicA. This is the largest Top any
                ' picture gets from this method, because every other Case starts row 24 fewer
                ' steps down.
                PicA24.Top = PanA24.Top - v_PicA
                PTxA24.Top = PicA24.Top
                TxtA24.Top = PanA24.Top - v_TxtA
                BtnA24.Top = PanA24.Top - v_BtnA
                ChkA24.Top = PanA24.Top - v_chk
                StxA24.Top = PanA24.Top - v_chk

                '----------------------------------------------------------------------------------------------------
            Case 1
                ' Row 2 is chosen here. PanA2 takes v_PanA1, and rows 2 to 24 sit one step of 24
                ' higher than in case 0. Nothing of row 1 is assigned, so PanA1 and its controls
                ' keep their Top. After a call with 0, and if nothing else moves it, PanA1 is
                ' still at v_PanA1, the same Top PanA2 gets here.
                PanA2.Top = v_PanA1
                ' Going straight from case 0 to case 1, PicA2 moves from v_PanA1 + 24 − v_PicA to
                ' v_PanA1 − v_PicA, and PTxA2 follows it.
                PicA2.Top = v_PanA1 - v_PicA
                PTxA2.Top = PicA2.Top
                ' After a step from 0 to 1, TxtA2 takes v_PanA1 − v_TxtA, the Top case 0 gave
                ' TxtA1. The second task's description then sits where the first one was placed.
                TxtA2.Top = v_PanA1 - v_TxtA
                BtnA2.Top = v_PanA1 - v_BtnA
                ChkA2.Top = v_PanA1 - v_chk
                StxA2.Top = v_PanA1 - v_chk

                ' In case 1 PanA3 lands at v_PanA1 + 24, the Top case 0 gives PanA2. Between any
                ' two adjacent Cases, a row that both place differs by exactly 24. A change of one
                ' in the scroll value therefore moves every placed row by one spacing.
                PanA3.Top = PanA2.Top + 24
                PicA3.Top = PanA3.Top - v_PicA
                PTxA3.Top = PicA3.Top
                TxtA3.Top = PanA3.Top - v_TxtA
                BtnA3.Top = PanA3.Top - v_BtnA
                ChkA3.Top = PanA3.Top - v_chk
                StxA3.Top = PanA3.Top - v_chk

                PanA4.Top = PanA3.Top + 24
                PicA4.Top = PanA4.Top - v_PicA
                PTxA4.Top = PicA4.Top
                TxtA4.Top = PanA4.Top - v_TxtA
                BtnA4.Top = PanA4.Top - v_BtnA
                ChkA4.Top = PanA4.Top - v_chk
                StxA4.Top = PanA4.Top - v_chk

                PanA5.Top = PanA4.Top + 24
                PicA5.Top = PanA5.Top - v_PicA
                PTxA5.Top = PicA5.Top
                TxtA5.Top = PanA5.Top - v_TxtA
                BtnA5.Top = PanA5.Top - v_BtnA
                ChkA5.Top = PanA5.Top - v_chk
                StxA5.Top = PanA5.Top - v_chk

                PanA6.Top = PanA5.Top + 24
                PicA6.Top = PanA6.Top - v_PicA
                PTxA6.Top = PicA6.Top
                TxtA6.Top = PanA6.Top - v_TxtA
                BtnA6.Top = PanA6.Top - v_BtnA
                ChkA6.Top = PanA6.Top - v_chk
                StxA6.Top = PanA6.Top - v_chk

                ' PanA7 lands at v_PanA1 + 120 in case 1 and at v_PanA1 + 144 in case 0. For a row
                ' placed by both case j and case k, the Tops differ by (k − j) × 24. For example,
                ' PanA13 moves up 288 between case 0 and case 12.
                PanA7.Top = PanA6.Top + 24
                PicA7.Top = PanA7.Top - v_PicA
                PTxA7.Top = PicA7.Top
                TxtA7.Top = PanA7.Top - v_TxtA
                BtnA7.Top = PanA7.Top - v_BtnA
                ChkA7.Top = PanA7.Top - v_chk
                StxA7.Top = PanA7.Top - v_chk

                PanA8.Top = PanA7.Top + 24
                PicA8.Top = PanA8.Top - v_PicA
                PTxA8.Top = PicA8.Top
                TxtA8.Top = PanA8.Top - v_TxtA
                BtnA8.Top = PanA8.Top - v_BtnA
                ChkA8.Top = PanA8.Top - v_chk
                StxA8.Top = PanA8.Top - v_chk

                ' PanA9 lands at v_PanA1 + 168, seven steps below the chosen row 2.
                PanA9.Top = PanA8.Top + 24
                PicA9.Top = PanA9.Top - v_PicA
                PTxA9.Top = PicA9.Top
                TxtA9.Top = PanA9.Top - v_TxtA
                BtnA9.Top = PanA9.Top - v_BtnA
                ChkA9.Top = PanA9.Top - v_chk
                StxA9.Top = PanA9.Top - v_chk

                PanA10.Top = PanA9.Top + 24
                PicA10.Top = PanA10.Top - v_PicA
                PTxA10.Top = PicA10.Top
                TxtA10.Top = PanA10.Top - v_TxtA
                BtnA10.Top = PanA10.Top - v_BtnA
                ChkA10.Top = PanA10.Top - v_chk
                StxA10.Top = PanA10.Top - v_chk

                PanA11.Top = PanA10.Top + 24
                PicA11.Top = PanA11.Top - v_PicA
                PTxA11.Top = PicA11.Top
                TxtA11.Top = PanA11.Top - v_TxtA
                BtnA11.Top = PanA11.Top - v_BtnA
                ChkA11.Top = PanA11.Top - v_chk
                StxA11.Top = PanA11.Top - v_chk

                PanA12.Top = PanA11.Top + 24
                PicA12.Top = PanA12.Top - v_PicA
                PTxA12.Top = PicA12.Top
                TxtA12.Top = PanA12.Top - v_TxtA
                BtnA12.Top = PanA12.Top - v_BtnA
                ChkA12.Top = PanA12.Top - v_chk
                StxA12.Top = PanA12.Top - v_chk

                ' PanA13 lands at v_PanA1 + 264, the twelfth placed row counting row 2 as the
                ' first. Thirteen tasks give Maximum 12 and a top value of 12 − 12 + 1 = 1, so at
                ' the bottom of the bar the last task row ends that 12-row span here.
                PanA13.Top = PanA12.Top + 24
                PicA13.Top = PanA13.Top - v_PicA
                PTxA13.Top = PicA13.Top
                TxtA13.Top = PanA13.Top - v_TxtA
                BtnA13.Top = PanA13.Top - v_BtnA
                ChkA13.Top = PanA13.Top - v_chk
                StxA13.Top = PanA13.Top - v_chk

                ' PanA14 at v_PanA1 + 288 lies past the 12 rows that start from row 2, just as
                ' PanA13 did in case 0.
                PanA14.Top = PanA13.Top + 24
                PicA14.Top = PanA14.Top - v_PicA
                PTxA14.Top = PicA14.Top
                TxtA14.Top = PanA14.Top - v_TxtA
                BtnA14.Top = PanA14.Top - v_BtnA
                ChkA14.Top = PanA14.Top - v_chk
                StxA14.Top = PanA14.Top - v_chk

                PanA15.Top = PanA14.Top + 24
                PicA15.Top = PanA15.Top - v_PicA
                PTxA15.Top = PicA15.Top
                TxtA15.Top = PanA15.Top - v_TxtA
                BtnA15.Top = PanA15.Top - v_BtnA
                ChkA15.Top = PanA15.Top - v_chk
                StxA15.Top = PanA15.Top - v_chk

                PanA16.Top = PanA15.Top + 24
                PicA16.Top = PanA16.Top - v_PicA
                PTxA16.Top = PicA16.Top
                TxtA16.Top = PanA16.Top - v_TxtA
                BtnA16.Top = PanA16.Top - v_BtnA
                ChkA16.Top = PanA16.Top - v_chk
                StxA16.Top = PanA16.Top - v_chk

                ' PanA17 lands at v_PanA1 + 360, the Top case 0 gives PanA16.
                PanA17.Top = PanA16.Top + 24
                PicA17.Top = PanA17.Top - v_PicA
                PTxA17.Top = PicA17.Top
                TxtA17.Top = PanA17.Top - v_TxtA
                BtnA17.Top = PanA17.Top - v_BtnA
                ChkA17.Top = PanA17.Top - v_chk
                StxA17.Top = PanA17.Top - v_chk

                PanA18.Top = PanA17.Top + 24
                PicA18.Top = PanA18.Top - v_PicA
                PTxA18.Top = PicA18.Top
                TxtA18.Top = PanA18.Top - v_TxtA
                BtnA18.Top = PanA18.Top - v_BtnA
                ChkA18.Top = PanA18.Top - v_chk
                StxA18.Top = PanA18.Top - v_chk

                PanA19.Top = PanA18.Top + 24
                PicA19.Top = PanA19.Top - v_PicA
                PTxA19.Top = PicA19.Top
                TxtA19.Top = PanA19.Top - v_TxtA
                BtnA19.Top = PanA19.Top - v_BtnA
                ChkA19.Top = PanA19.Top - v_chk
                StxA19.Top = PanA19.Top - v_chk

                PanA20.Top = PanA19.Top + 24
                PicA20.Top = PanA20.Top - v_PicA
                PTxA20.Top = PicA20.Top
                TxtA20.Top = PanA20.Top - v_TxtA
                BtnA20.Top = PanA20.Top - v_BtnA
                ChkA20.Top = PanA20.Top - v_chk
                StxA20.Top = PanA20.Top - v_chk

                PanA21.Top = PanA20.Top + 24
                PicA21.Top = PanA21.Top - v_PicA
                PTxA21.Top = PicA21.Top
                TxtA21.Top = PanA21.Top - v_TxtA
                BtnA21.Top = PanA21.Top - v_BtnA
                ChkA21.Top = PanA21.Top - v_chk
                StxA21.Top = PanA21.Top - v_chk

                PanA22.Top = PanA21.Top + 24
                PicA22.Top = PanA22.Top - v_PicA
                PTxA22.Top = PicA22.Top
                TxtA22.Top = PanA22.Top - v_TxtA
                BtnA22.Top = PanA22.Top - v_BtnA
                ChkA22.Top = PanA22.Top - v_chk
                StxA22.Top = PanA22.Top - v_chk

                PanA23.Top = PanA22.Top + 24
                PicA23.Top = PanA23.Top - v_PicA
                PTxA23.Top = PicA23.Top
                TxtA23.Top = PanA23.Top - v_TxtA
                BtnA23.Top = PanA23.Top - v_BtnA
                ChkA23.Top = PanA23.Top - v_chk
                StxA23.Top = PanA23.Top - v_chk

                ' In case 1, PanA24 lands at v_PanA1 + 528, 22 steps of 24.
                PanA24.Top = PanA23.Top + 24
                ' PicA24 ends case 1 at v_PanA1 + 528 − v_PicA. Case 1 writes 23 row blocks, 161
                ' Tops in all.
                PicA24.Top = PanA24.Top - v_PicA
                PTxA24.Top = PicA24.Top
                TxtA24.Top = PanA24.Top - v_TxtA
                BtnA24.Top = PanA24.Top - v_BtnA
                ChkA24.Top = PanA24.Top - v_chk
                StxA24.Top = PanA24.Top - v_chk

                '----------------------------------------------------------------------------------------------------
            Case 2
                ' Row 3 is chosen here. Rows 1 and 2 are left as they are and 22 rows are placed,
                ' PanA3 through PanA24.
                PanA3.Top = v_PanA1
                ' Jumping straight from 0 to 2 moves PicA3 up by 48, and PTxA3 with it.
                PicA3.Top = v_PanA1 - v_PicA
                PTxA3.Top = PicA3.Top
                ' TxtA3 goes to v_PanA1 − v_TxtA, the Top case 0 gave TxtA1. With 14 tasks the
                ' bar's Maximum is 13 and its top value is 13 − 12 + 1 = 2, which is this Case.
                TxtA3.Top = v_PanA1 - v_TxtA
                BtnA3.Top = v_PanA1 - v_BtnA
                ChkA3.Top = v_PanA1 - v_chk
                StxA3.Top = v_PanA1 - v_chk

                ' PanA4 lands at v_PanA1 + 24. After a call with 1 and then one with 2, PanA2
                ' keeps the v_PanA1 it got from case 1, because case 2 does not touch row 2.
                PanA4.Top = PanA3.Top + 24
                PicA4.Top = PanA4.Top - v_PicA
                PTxA4.Top = PicA4.Top
                TxtA4.Top = PanA4.Top - v_TxtA
                BtnA4.Top = PanA4.Top - v_BtnA
                ChkA4.Top = PanA4.Top - v_chk
                StxA4.Top = PanA4.Top - v_chk

                PanA5.Top = PanA4.Top + 24
                PicA5.Top = PanA5.Top - v_PicA
                PTxA5.Top = PicA5.Top
                TxtA5.Top = PanA5.Top - v_TxtA
                BtnA5.Top = PanA5.Top - v_BtnA
                ChkA5.Top = PanA5.Top - v_chk
                StxA5.Top = PanA5.Top - v_chk

                ' PanA6 lands at v_PanA1 + 72, three steps below the chosen row 3.
                PanA6.Top = PanA5.Top + 24
                PicA6.Top = PanA6.Top - v_PicA
                PTxA6.Top = PicA6.Top
                TxtA6.Top = PanA6.Top - v_TxtA
                BtnA6.Top = PanA6.Top - v_BtnA
                ChkA6.Top = PanA6.Top - v_chk
                StxA6.Top = PanA6.Top - v_chk

                PanA7.Top = PanA6.Top + 24
                PicA7.Top = PanA7.Top - v_PicA
                PTxA7.Top = PicA7.Top
                TxtA7.Top = PanA7.Top - v_TxtA
                BtnA7.Top = PanA7.Top - v_BtnA
                ChkA7.Top = PanA7.Top - v_chk
                StxA7.Top = PanA7.Top - v_chk

                PanA8.Top = PanA7.Top + 24
                PicA8.Top = PanA8.Top - v_PicA
                PTxA8.Top = PicA8.Top
                TxtA8.Top = PanA8.Top - v_TxtA
                BtnA8.Top = PanA8.Top - v_BtnA
                ChkA8.Top = PanA8.Top - v_chk
                StxA8.Top = PanA8.Top - v_chk

                PanA9.Top = PanA8.Top + 24
                PicA9.Top = PanA9.Top - v_PicA
                PTxA9.Top = PicA9.Top
                TxtA9.Top = PanA9.Top - v_TxtA
                BtnA9.Top = PanA9.Top - v_BtnA
                ChkA9.Top = PanA9.Top - v_chk
                StxA9.Top = PanA9.Top - v_chk

                PanA10.Top = PanA9.Top + 24
                PicA10.Top = PanA10.Top - v_PicA
                PTxA10.Top = PicA10.Top
                TxtA10.Top = PanA10.Top - v_TxtA
                BtnA10.Top = PanA10.Top - v_BtnA
                ChkA10.Top = PanA10.Top - v_chk
                StxA10.Top = PanA10.Top - v_chk

                PanA11.Top = PanA10.Top + 24
                PicA11.Top = PanA11.Top - v_PicA
                PTxA11.Top = PicA11.Top
                TxtA11.Top = PanA11.Top - v_TxtA
                BtnA11.Top = PanA11.Top - v_BtnA
                ChkA11.Top = PanA11.Top - v_chk
                StxA11.Top = PanA11.Top - v_chk

                PanA12.Top = PanA11.Top + 24
                PicA12.Top = PanA12.Top - v_PicA
                PTxA12.Top = PicA12.Top
                TxtA12.Top = PanA12.Top - v_TxtA
                BtnA12.Top = PanA12.Top - v_BtnA
                ChkA12.Top = PanA12.Top - v_chk
                StxA12.Top = PanA12.Top - v_chk

                PanA13.Top = PanA12.Top + 24
                PicA13.Top = PanA13.Top - v_PicA
                PTxA13.Top = PicA13.Top
                TxtA13.Top = PanA13.Top - v_TxtA
                BtnA13.Top = PanA13.Top - v_BtnA
                ChkA13.Top = PanA13.Top - v_chk
                StxA13.Top = PanA13.Top - v_chk

                ' PanA14 lands at v_PanA1 + 264, the twelfth row counting from row 3. With 14
                ' tasks the last task row ends the span at the highest value the bar reaches.
                PanA14.Top = PanA13.Top + 24
                PicA14.Top = PanA14.Top - v_PicA
                PTxA14.Top = PicA14.Top
                TxtA14.Top = PanA14.Top - v_TxtA
                BtnA14.Top = PanA14.Top - v_BtnA
                ChkA14.Top = PanA14.Top - v_chk
                StxA14.Top = PanA14.Top - v_chk

                PanA15.Top = PanA14.Top + 24
                PicA15.Top = PanA15.Top - v_PicA
                PTxA15.Top = PicA15.Top
                TxtA15.Top = PanA15.Top - v_TxtA
                BtnA15.Top = PanA15.Top - v_BtnA
                ChkA15.Top = PanA15.Top - v_chk
                StxA15.Top = PanA15.Top - v_chk

                PanA16.Top = PanA15.Top + 24
                PicA16.Top = PanA16.Top - v_PicA
                PTxA16.Top = PicA16.Top
                TxtA16.Top = PanA16.Top - v_TxtA
                BtnA16.Top = PanA16.Top - v_BtnA
                ChkA16.Top = PanA16.Top - v_chk
                StxA16.Top = PanA16.Top - v_chk

                PanA17.Top = PanA16.Top + 24
                PicA17.Top = PanA17.Top - v_PicA
                PTxA17.Top = PicA17.Top
                TxtA17.Top = PanA17.Top - v_TxtA
                BtnA17.Top = PanA17.Top - v_BtnA
                ChkA17.Top = PanA17.Top - v_chk
                StxA17.Top = PanA17.Top - v_chk

                PanA18.Top = PanA17.Top + 24
                PicA18.Top = PanA18.Top - v_PicA
                PTxA18.Top = PicA18.Top
                TxtA18.Top = PanA18.Top - v_TxtA
                BtnA18.Top = PanA18.Top - v_BtnA
                ChkA18.Top = PanA18.Top - v_chk
                StxA18.Top = PanA18.Top - v_chk

                ' PanA19 lands at v_PanA1 + 384, the Top case 0 gives PanA17.
                PanA19.Top = PanA18.Top + 24
                PicA19.Top = PanA19.Top - v_PicA
                PTxA19.Top = PicA19.Top
                TxtA19.Top = PanA19.Top - v_TxtA
                BtnA19.Top = PanA19.Top - v_BtnA
                ChkA19.Top = PanA19.Top - v_chk
                StxA19.Top = PanA19.Top - v_chk

                PanA20.Top = PanA19.Top + 24
                PicA20.Top = PanA20.Top - v_PicA
                PTxA20.Top = PicA20.Top
                TxtA20.Top = PanA20.Top - v_TxtA
                BtnA20.Top = PanA20.Top - v_BtnA
                ChkA20.Top = PanA20.Top - v_chk
                StxA20.Top = PanA20.Top - v_chk

                PanA21.Top = PanA20.Top + 24
                PicA21.Top = PanA21.Top - v_PicA
                PTxA21.Top = PicA21.Top
                TxtA21.Top = PanA21.Top - v_TxtA
                BtnA21.Top = PanA21.Top - v_BtnA
                ChkA21.Top = PanA21.Top - v_chk
                StxA21.Top = PanA21.Top - v_chk

                PanA22.Top = PanA21.Top + 24
                PicA22.Top = PanA22.Top - v_PicA
                PTxA22.Top = PicA22.Top
                TxtA22.Top = PanA22.Top - v_TxtA
                BtnA22.Top = PanA22.Top - v_BtnA
                ChkA22.Top = PanA22.Top - v_chk
                StxA22.Top = PanA22.Top - v_chk

                PanA23.Top = PanA22.Top + 24
                PicA23.Top = PanA23.Top - v_PicA
                PTxA23.Top = PicA23.Top
                TxtA23.Top = PanA23.Top - v_TxtA
                BtnA23.Top = PanA23.Top - v_BtnA
                ChkA23.Top = PanA23.Top - v_chk
                StxA23.Top = PanA23.Top - v_chk

                ' In case 2, PanA24 lands at v_PanA1 + 504, 21 steps of 24.
                PanA24.Top = PanA23.Top + 24
                ' Case 2 ends with PicA24 at v_PanA1 + 504 − v_PicA after 22 row blocks, 154 Tops.
                PicA24.Top = PanA24.Top - v_PicA
                PTxA24.Top = PicA24.Top
                TxtA24.Top = PanA24.Top - v_TxtA
                BtnA24.Top = PanA24.Top - v_BtnA
                ChkA24.Top = PanA24.Top - v_chk
                StxA24.Top = PanA24.Top - v_chk

                '----------------------------------------------------------------------------------------------------
            Case 3
                ' Row 4 is chosen here, rows 1 to 3 are left as they are, and 21 rows are placed.
                ' A later call with a smaller value reassigns every row from its chosen row down.
                ' Going back from 3 to 2 therefore puts PanA3 to PanA24 into one column again,
                ' with PanA4 at v_PanA1 + 24.
                PanA4.Top = v_PanA1
                ' PicA4 takes v_PanA1 − v_PicA, which puts the fourth task's priority picture
                ' where case 0 put PicA1. That is 72 higher than case 0 puts PicA4.
                PicA4.Top = v_PanA1 - v_PicA
                PTxA4.Top = PicA4.Top
                TxtA4.Top = v_PanA1 - v_TxtA
                BtnA4.Top = v_PanA1 - v_BtnA
                ChkA4.Top = v_PanA1 - v_chk
                StxA4.Top = v_PanA1 - v_chk

                ' PanA5 lands at v_PanA1 + 24. Going up from case 2 to case 3 leaves PanA3 at the
                ' v_PanA1 case 2 gave it, so PanA3 and PanA4 hold the same Top until a call with 2
                ' or less reaches row 3 again.
                PanA5.Top = PanA4.Top + 24
                PicA5.Top = PanA5.Top - v_PicA
                PTxA5.Top = PicA5.Top
                TxtA5.Top = PanA5.Top - v_TxtA
                BtnA5.Top = PanA5.Top - v_BtnA
                ChkA5.Top = PanA5.Top - v_chk
                StxA5.Top = PanA5.Top - v_chk

                PanA6.Top = PanA5.Top + 24
                PicA6.Top = PanA6.Top - v_PicA
                PTxA6.Top = PicA6.Top
                TxtA6.Top = PanA6.Top - v_TxtA
                BtnA6.Top = PanA6.Top - v_BtnA
                ChkA6.Top = PanA6.Top - v_chk
                StxA6.Top = PanA6.Top - v_chk

                PanA7.Top = PanA6.Top + 24
                PicA7.Top = PanA7.Top - v_PicA
                PTxA7.Top = PicA7.Top
                TxtA7.Top = PanA7.Top - v_TxtA
                BtnA7.Top = PanA7.Top - v_BtnA
                ChkA7.Top = PanA7.Top - v_chk
                StxA7.Top = PanA7.Top - v_chk

                PanA8.Top = PanA7.Top + 24
                PicA8.Top = PanA8.Top - v_PicA
                PTxA8.Top = PicA8.Top
                TxtA8.Top = PanA8.Top - v_TxtA
                BtnA8.Top = PanA8.Top - v_BtnA
                ChkA8.Top = PanA8.Top - v_chk
                StxA8.Top = PanA8.Top - v_chk

                PanA9.Top = PanA8.Top + 24
                PicA9.Top = PanA9.Top - v_PicA
                PTxA9.Top = PicA9.Top
                TxtA9.Top = PanA9.Top - v_TxtA
                BtnA9.Top = PanA9.Top - v_BtnA
                ChkA9.Top = PanA9.Top - v_chk
                StxA9.Top = PanA9.Top - v_chk

                ' PanA10 lands at v_PanA1 + 144, six steps below the chosen row 4.
                PanA10.Top = PanA9.Top + 24
                PicA10.Top = PanA10.Top - v_PicA
                PTxA10.Top = PicA10.Top
                TxtA10.Top = PanA10.Top - v_TxtA
                BtnA10.Top = PanA10.Top - v_BtnA
                ChkA10.Top = PanA10.Top - v_chk
                StxA10.Top = PanA10.Top - v_chk

                PanA11.Top = PanA10.Top + 24
                PicA11.Top = PanA11.Top - v_PicA
                PTxA11.Top = PicA11.Top
                TxtA11.Top = PanA11.Top - v_TxtA
                BtnA11.Top = PanA11.Top - v_BtnA
                ChkA11.Top = PanA11.Top - v_chk
                StxA11.Top = PanA11.Top - v_chk

                PanA12.Top = PanA11.Top + 24
                PicA12.Top = PanA12.Top - v_PicA
                PTxA12.Top = PicA12.Top
                TxtA12.Top = PanA12.Top - v_TxtA
                BtnA12.Top = PanA12.Top - v_BtnA
                ChkA12.Top = PanA12.Top - v_chk
                StxA12.Top = PanA12.Top - v_chk

                PanA13.Top = PanA12.Top + 24
                PicA13.Top = PanA13.Top - v_PicA
                PTxA13.Top = PicA13.Top
                TxtA13.Top = PanA13.Top - v_TxtA
                BtnA13.Top = PanA13.Top - v_BtnA
                ChkA13.Top = PanA13.Top - v_chk
                StxA13.Top = PanA13.Top - v_chk

                PanA14.Top = PanA13.Top + 24
                PicA14.Top = PanA14.Top - v_PicA
                PTxA14.Top = PicA14.Top
                TxtA14.Top = PanA14.Top - v_TxtA
                BtnA14.Top = PanA14.Top - v_BtnA
                ChkA14.Top = PanA14.Top - v_chk
                StxA14.Top = PanA14.Top - v_chk

                ' PanA15 lands at v_PanA1 + 264. Fifteen tasks give Maximum 14 and a top value of
                ' 14 − 12 + 1 = 3, so at the bottom of the bar this Case puts the last task row in
                ' the twelfth position.
                PanA15.Top = PanA14.Top + 24
                PicA15.Top = PanA15.Top - v_PicA
                PTxA15.Top = PicA15.Top
                TxtA15.Top = PanA15.Top - v_TxtA
                BtnA15.Top = PanA15.Top - v_BtnA
                ChkA15.Top = PanA15.Top - v_chk
                StxA15.Top = PanA15.Top - v_chk

                PanA16.Top = PanA15.Top + 24
                PicA16.Top = PanA16.Top - v_PicA
                PTxA16.Top = PicA16.Top
                TxtA16.Top = PanA16.Top - v_TxtA
                BtnA16.Top = PanA16.Top - v_BtnA
                ChkA16.Top = PanA16.Top - v_chk
                StxA16.Top = PanA16.Top - v_chk

                PanA17.Top = PanA16.Top + 24
                PicA17.Top = PanA17.Top - v_PicA
                PTxA17.Top = PicA17.Top
                TxtA17.Top = PanA17.Top - v_TxtA
                BtnA17.Top = PanA17.Top - v_BtnA
                ChkA17.Top = PanA17.Top - v_chk
                StxA17.Top = PanA17.Top - v_chk

                PanA18.Top = PanA17.Top + 24
                PicA18.Top = PanA18.Top - v_PicA
                PTxA18.Top = PicA18.Top
                TxtA18.Top = PanA18.Top - v_TxtA
                BtnA18.Top = PanA18.Top - v_BtnA
                ChkA18.Top = PanA18.Top - v_chk
                StxA18.Top = PanA18.Top - v_chk

                PanA19.Top = PanA18.Top + 24
                PicA19.Top = PanA19.Top - v_PicA
                PTxA19.Top = PicA19.Top
                TxtA19.Top = PanA19.Top - v_TxtA
                BtnA19.Top = PanA19.Top - v_BtnA
                ChkA19.Top = PanA19.Top - v_chk
                StxA19.Top = PanA19.Top - v_chk

                PanA20.Top = PanA19.Top + 24
                PicA20.Top = PanA20.Top - v_PicA
                PTxA20.Top = PicA20.Top
                TxtA20.Top = PanA20.Top - v_TxtA
                BtnA20.Top = PanA20.Top - v_BtnA
                ChkA20.Top = PanA20.Top - v_chk
                StxA20.Top = PanA20.Top - v_chk

                PanA21.Top = PanA20.Top + 24
                PicA21.Top = PanA21.Top - v_PicA
                PTxA21.Top = PicA21.Top
                TxtA21.Top = PanA21.Top - v_TxtA
                BtnA21.Top = PanA21.Top - v_BtnA
                ChkA21.Top = PanA21.Top - v_chk
                StxA21.Top = PanA21.Top - v_chk

                PanA22.Top = PanA21.Top + 24
                PicA22.Top = PanA22.Top - v_PicA
                PTxA22.Top = PicA22.Top
                TxtA22.Top = PanA22.Top - v_TxtA
                BtnA22.Top = PanA22.Top - v_BtnA
                ChkA22.Top = PanA22.Top - v_chk
                StxA22.Top = PanA22.Top - v_chk

                PanA23.Top = PanA22.Top + 24
                PicA23.Top = PanA23.Top - v_PicA
                PTxA23.Top = PicA23.Top
                TxtA23.Top = PanA23.Top - v_TxtA
                BtnA23.Top = PanA23.Top - v_BtnA
                ChkA23.Top = PanA23.Top - v_chk
                StxA23.Top = PanA23.Top - v_chk

                ' In case 3, PanA24 lands at v_PanA1 + 480, 20 steps of 24.
                PanA24.Top = PanA23.Top + 24
                PicA24.Top = PanA24.Top - v_PicA
                PTxA24.Top = PicA24.Top
                TxtA24.Top = PanA24.Top - v_TxtA
                BtnA24.Top = PanA24.Top - v_BtnA
                ChkA24.Top = PanA24.Top - v_chk
                StxA24.Top = PanA24.Top - v_chk

                '----------------------------------------------------------------------------------------------------
            Case 4
                ' Row 5 is chosen here, rows 1 to 4 are left as they are, and 20 rows are placed.
                ' Jumping straight from 0 to 4 leaves PanA1 to PanA4 at v_PanA1, v_PanA1 + 24,
                ' v_PanA1 + 48 and v_PanA1 + 72, where case 0 put them. PanA5 moves from v_PanA1 +
                ' 96 up to v_PanA1.
                PanA5.Top = v_PanA1
                ' PicA5 and PTxA5 take the Tops case 0 gives PicA1 and PTxA1, so the fifth task's
                ' priority picture and text stand where the first task's stood.
                PicA5.Top = v_PanA1 - v_PicA
                PTxA5.Top = PicA5.Top
                TxtA5.Top = v_PanA1 - v_TxtA
                BtnA5.Top = v_PanA1 - v_BtnA
                ChkA5.Top = v_PanA1 - v_chk
                StxA5.Top = v_PanA1 - v_chk

                ' PanA6 lands at v_PanA1 + 24. A jump straight from case 0 to case 4 moves PanA6
                ' up from v_PanA1 + 120 by 96, four steps.
                PanA6.Top = PanA5.Top + 24
                PicA6.Top = PanA6.Top - v_PicA
                PTxA6.Top = PicA6.Top
                TxtA6.Top = PanA6.Top - v_TxtA
                BtnA6.Top = PanA6.Top - v_BtnA
                ChkA6.Top = PanA6.Top - v_chk
                StxA6.Top = PanA6.Top - v_chk

                PanA7.Top = PanA6.Top + 24
                PicA7.Top = PanA7.Top - v_PicA
                PTxA7.Top = PicA7.Top
                TxtA7.Top = PanA7.Top - v_TxtA
                BtnA7.Top = PanA7.Top - v_BtnA
                ChkA7.Top = PanA7.Top - v_chk
                StxA7.Top = PanA7.Top - v_chk

                PanA8.Top = PanA7.Top + 24
                PicA8.Top = PanA8.Top - v_PicA
                PTxA8.Top = PicA8.Top
                TxtA8.Top = PanA8.Top - v_TxtA
                BtnA8.Top = PanA8.Top - v_BtnA
                ChkA8.Top = PanA8.Top - v_chk
                StxA8.Top = PanA8.Top - v_chk

                PanA9.Top = PanA8.Top + 24
                PicA9.Top = PanA9.Top - v_PicA
                PTxA9.Top = PicA9.Top
                TxtA9.Top = PanA9.Top - v_TxtA
                BtnA9.Top = PanA9.Top - v_BtnA
                ChkA9.Top = PanA9.Top - v_chk
                StxA9.Top = PanA9.Top - v_chk

                PanA10.Top = PanA9.Top + 24
                PicA10.Top = PanA10.Top - v_PicA
                PTxA10.Top = PicA10.Top
                TxtA10.Top = PanA10.Top - v_TxtA
                BtnA10.Top = PanA10.Top - v_BtnA
                ChkA10.Top = PanA10.Top - v_chk
                StxA10.Top = PanA10.Top - v_chk

                PanA11.Top = PanA10.Top + 24
                PicA11.Top = PanA11.Top - v_PicA
                PTxA11.Top = PicA11.Top
                TxtA11.Top = PanA11.Top - v_TxtA
                BtnA11.Top = PanA11.Top - v_BtnA
                ChkA11.Top = PanA11.Top - v_chk
                StxA11.Top = PanA11.Top - v_chk

                PanA12.Top = PanA11.Top + 24
                PicA12.Top = PanA12.Top - v_PicA
                PTxA12.Top = PicA12.Top
                TxtA12.Top = PanA12.Top - v_TxtA
                BtnA12.Top = PanA12.Top - v_BtnA
                ChkA12.Top = PanA12.Top - v_chk
                StxA12.Top = PanA12.Top - v_chk

                PanA13.Top = PanA12.Top + 24
                PicA13.Top = PanA13.Top - v_PicA
                PTxA13.Top = PicA13.Top
                TxtA13.Top = PanA13.Top - v_TxtA
                BtnA13.Top = PanA13.Top - v_BtnA
                ChkA13.Top = PanA13.Top - v_chk
                StxA13.Top = PanA13.Top - v_chk

                PanA14.Top = PanA13.Top + 24
                PicA14.Top = PanA14.Top - v_PicA
                PTxA14.Top = PicA14.Top
                TxtA14.Top = PanA14.Top - v_TxtA
                BtnA14.Top = PanA14.Top - v_BtnA
                ChkA14.Top = PanA14.Top - v_chk
                StxA14.Top = PanA14.Top - v_chk

                PanA15.Top = PanA14.Top + 24
                PicA15.Top = PanA15.Top - v_PicA
                PTxA15.Top = PicA15.Top
                TxtA15.Top = PanA15.Top - v_TxtA
                BtnA15.Top = PanA15.Top - v_BtnA
                ChkA15.Top = PanA15.Top - v_chk
                StxA15.Top = PanA15.Top - v_chk

                ' PanA16 lands at v_PanA1 + 264. With 16 tasks the top value is 15 − 12 + 1 = 4,
                ' so this is where the 16th task row ends up at the bottom of the bar.
                PanA16.Top = PanA15.Top + 24
                PicA16.Top = PanA16.Top - v_PicA
                PTxA16.Top = PicA16.Top
                TxtA16.Top = PanA16.Top - v_TxtA
                BtnA16.Top = PanA16.Top - v_BtnA
                ChkA16.Top = PanA16.Top - v_chk
                StxA16.Top = PanA16.Top - v_chk

                PanA17.Top = PanA16.Top + 24
                PicA17.Top = PanA17.Top - v_PicA
                PTxA17.Top = PicA17.Top
                TxtA17.Top = PanA17.Top - v_TxtA
                BtnA17.Top = PanA17.Top - v_BtnA
                ChkA17.Top = PanA17.Top - v_chk
                StxA17.Top = PanA17.Top - v_chk

                PanA18.Top = PanA17.Top + 24
                PicA18.Top = PanA18.Top - v_PicA
                PTxA18.Top = PicA18.Top
                TxtA18.Top = PanA18.Top - v_TxtA
                BtnA18.Top = PanA18.Top - v_BtnA
                ChkA18.Top = PanA18.Top - v_chk
                StxA18.Top = PanA18.Top - v_chk

                PanA19.Top = PanA18.Top + 24
                PicA19.Top = PanA19.Top - v_PicA
                PTxA19.Top = PicA19.Top
                TxtA19.Top = PanA19.Top - v_TxtA
                BtnA19.Top = PanA19.Top - v_BtnA
                ChkA19.Top = PanA19.Top - v_chk
                StxA19.Top = PanA19.Top - v_chk

                PanA20.Top = PanA19.Top + 24
                PicA20.Top = PanA20.Top - v_PicA
                PTxA20.Top = PicA20.Top
                TxtA20.Top = PanA20.Top - v_TxtA
                BtnA20.Top = PanA20.Top - v_BtnA
                ChkA20.Top = PanA20.Top - v_chk
                StxA20.Top = PanA20.Top - v_chk

                PanA21.Top = PanA20.Top + 24
                PicA21.Top = PanA21.Top - v_PicA
                PTxA21.Top = PicA21.Top
                TxtA21.Top = PanA21.Top - v_TxtA
                BtnA21.Top = PanA21.Top - v_BtnA
                ChkA21.Top = PanA21.Top - v_chk
                StxA21.Top = PanA21.Top - v_chk

                PanA22.Top = PanA21.Top + 24
                PicA22.Top = PanA22.Top - v_PicA
                PTxA22.Top = PicA22.Top
                TxtA22.Top = PanA22.Top - v_TxtA
                BtnA22.Top = PanA22.Top - v_BtnA
                ChkA22.Top = PanA22.Top - v_chk
                StxA22.Top = PanA22.Top - v_chk

                PanA23.Top = PanA22.Top + 24
                PicA23.Top = PanA23.Top - v_PicA
                PTxA23.Top = PicA23.Top
                TxtA23.Top = PanA23.Top - v_TxtA
                BtnA23.Top = PanA23.Top - v_BtnA
                ChkA23.Top = PanA23.Top - v_chk
                StxA23.Top = PanA23.Top - v_chk

                ' In case 4, PanA24 lands at v_PanA1 + 456, 19 steps of 24.
                PanA24.Top = PanA23.Top + 24
                ' PicA24 ends case 4 at v_PanA1 + 456 − v_PicA. Its 20 row blocks give 140 Tops.
                PicA24.Top = PanA24.Top - v_PicA
                PTxA24.Top = PicA24.Top
                TxtA24.Top = PanA24.Top - v_TxtA
                BtnA24.Top = PanA24.Top - v_BtnA
                ChkA24.Top = PanA24.Top - v_chk
                StxA24.Top = PanA24.Top - v_chk

                '----------------------------------------------------------------------------------------------------
            Case 5
                ' Row 6 is chosen here, rows 1 to 5 are left as they are, and 19 rows are placed.
                ' The chosen row's controls get the same Tops as in every other Case: PicA6 at
                ' v_PanA1 − v_PicA, TxtA6 at v_PanA1 − v_TxtA, and so on. The first visible row
                ' therefore always has one fixed layout, whichever row it is.
                PanA6.Top = v_PanA1
                ' A worked example of rows left alone: a call with 2 and then one with 5 leaves
                ' PanA3, PanA4 and PanA5 at v_PanA1, v_PanA1 + 24 and v_PanA1 + 48 from case 2.
                ' Meanwhile PanA6 takes v_PanA1 here and PanA7 takes v_PanA1 + 24.
                PicA6.Top = v_PanA1 - v_PicA
                PTxA6.Top = PicA6.Top
                TxtA6.Top = v_PanA1 - v_TxtA
                BtnA6.Top = v_PanA1 - v_BtnA
                ChkA6.Top = v_PanA1 - v_chk
                StxA6.Top = v_PanA1 - v_chk

                ' PanA7 lands at v_PanA1 + 24, 120 above the Top case 0 gives it, five steps of
                ' 24.
                PanA7.Top = PanA6.Top + 24
                PicA7.Top = PanA7.Top - v_PicA
                PTxA7.Top = PicA7.Top
                TxtA7.Top = PanA7.Top - v_TxtA
                BtnA7.Top = PanA7.Top - v_BtnA
                ChkA7.Top = PanA7.Top - v_chk
                StxA7.Top = PanA7.Top - v_chk

                PanA8.Top = PanA7.Top + 24
                PicA8.Top = PanA8.Top - v_PicA
                PTxA8.Top = PicA8.Top
                TxtA8.Top = PanA8.Top - v_TxtA
                BtnA8.Top = PanA8.Top - v_BtnA
                ChkA8.Top = PanA8.Top - v_chk
                StxA8.Top = PanA8.Top - v_chk

                PanA9.Top = PanA8.Top + 24
                PicA9.Top = PanA9.Top - v_PicA
                PTxA9.Top = PicA9.Top
                TxtA9.Top = PanA9.Top - v_TxtA
                BtnA9.Top = PanA9.Top - v_BtnA
                ChkA9.Top = PanA9.Top - v_chk
                StxA9.Top = PanA9.Top - v_chk

                PanA10.Top = PanA9.Top + 24
                PicA10.Top = PanA10.Top - v_PicA
                PTxA10.Top = PicA10.Top
                TxtA10.Top = PanA10.Top - v_TxtA
                BtnA10.Top = PanA10.Top - v_BtnA
                ChkA10.Top = PanA10.Top - v_chk
                StxA10.Top = PanA10.Top - v_chk

                PanA11.Top = PanA10.Top + 24
                PicA11.Top = PanA11.Top - v_PicA
                PTxA11.Top = PicA11.Top
                TxtA11.Top = PanA11.Top - v_TxtA
                BtnA11.Top = PanA11.Top - v_BtnA
                ChkA11.Top = PanA11.Top - v_chk
                StxA11.Top = PanA11.Top - v_chk

                PanA12.Top = PanA11.Top + 24
                PicA12.Top = PanA12.Top - v_PicA
                PTxA12.Top = PicA12.Top
                TxtA12.Top = PanA12.Top - v_TxtA
                BtnA12.Top = PanA12.Top - v_BtnA
                ChkA12.Top = PanA12.Top - v_chk
                StxA12.Top = PanA12.Top - v_chk

                PanA13.Top = PanA12.Top + 24
                PicA13.Top = PanA13.Top - v_PicA
                PTxA13.Top = PicA13.Top
                TxtA13.Top = PanA13.Top - v_TxtA
                BtnA13.Top = PanA13.Top - v_BtnA
                ChkA13.Top = PanA13.Top - v_chk
                StxA13.Top = PanA13.Top - v_chk

                PanA14.Top = PanA13.Top + 24
                PicA14.Top = PanA14.Top - v_PicA
                PTxA14.Top = PicA14.Top
                TxtA14.Top = PanA14.Top - v_TxtA
                BtnA14.Top = PanA14.Top - v_BtnA
                ChkA14.Top = PanA14.Top - v_chk
                StxA14.Top = PanA14.Top - v_chk

                PanA15.Top = PanA14.Top + 24
                PicA15.Top = PanA15.Top - v_PicA
                PTxA15.Top = PicA15.Top
                TxtA15.Top = PanA15.Top - v_TxtA
                BtnA15.Top = PanA15.Top - v_BtnA
                ChkA15.Top = PanA15.Top - v_chk
                StxA15.Top = PanA15.Top - v_chk

                ' PanA17 lands at v_PanA1 + 264. With 17 tasks the top value is 16 − 12 + 1 = 5,
                ' which reaches this Case.
                PanA16.Top = PanA15.Top + 24
                PicA16.Top = PanA16.Top - v_PicA
                PTxA16.Top = PicA16.Top
                TxtA16.Top = PanA16.Top - v_TxtA
                BtnA16.Top = PanA16.Top - v_BtnA
                ChkA16.Top = PanA16.Top - v_chk
                StxA16.Top = PanA16.Top - v_chk

                PanA17.Top = PanA16.Top + 24
                PicA17.Top = PanA17.Top - v_PicA
                PTxA17.Top = PicA17.Top
                TxtA17.Top = PanA17.Top - v_TxtA
                BtnA17.Top = PanA17.Top - v_BtnA
                ChkA17.Top = PanA17.Top - v_chk
                StxA17.Top = PanA17.Top - v_chk

                PanA18.Top = PanA17.Top + 24
                PicA18.Top = PanA18.Top - v_PicA
                PTxA18.Top = PicA18.Top
                TxtA18.Top = PanA18.Top - v_TxtA
                BtnA18.Top = PanA18.Top - v_BtnA
                ChkA18.Top = PanA18.Top - v_chk
                StxA18.Top = PanA18.Top - v_chk

                PanA19.Top = PanA18.Top + 24
                PicA19.Top = PanA19.Top - v_PicA
                PTxA19.Top = PicA19.Top
                TxtA19.Top = PanA19.Top - v_TxtA
                BtnA19.Top = PanA19.Top - v_BtnA
                ChkA19.Top = PanA19.Top - v_chk
                StxA19.Top = PanA19.Top - v_chk

                PanA20.Top = PanA19.Top + 24
                PicA20.Top = PanA20.Top - v_PicA
                PTxA20.Top = PicA20.Top
                TxtA20.Top = PanA20.Top - v_TxtA
                BtnA20.Top = PanA20.Top - v_BtnA
                ChkA20.Top = PanA20.Top - v_chk
                StxA20.Top = PanA20.Top - v_chk

                PanA21.Top = PanA20.Top + 24
                PicA21.Top = PanA21.Top - v_PicA
                PTxA21.Top = PicA21.Top
                TxtA21.Top = PanA21.Top - v_TxtA
                BtnA21.Top = PanA21.Top - v_BtnA
                ChkA21.Top = PanA21.Top - v_chk
                StxA21.Top = PanA21.Top - v_chk

                PanA22.Top = PanA21.Top + 24
                PicA22.Top = PanA22.Top - v_PicA
                PTxA22.Top = PicA22.Top
                TxtA22.Top = PanA22.Top - v_TxtA
                BtnA22.Top = PanA22.Top - v_BtnA
                ChkA22.Top = PanA22.Top - v_chk
                StxA22.Top = PanA22.Top - v_chk

                PanA23.Top = PanA22.Top + 24
                PicA23.Top = PanA23.Top - v_PicA
                PTxA23.Top = PicA23.Top
                TxtA23.Top = PanA23.Top - v_TxtA
                BtnA23.Top = PanA23.Top - v_BtnA
                ChkA23.Top = PanA23.Top - v_chk
                StxA23.Top = PanA23.Top - v_chk

                ' In case 5, PanA24 lands at v_PanA1 + 432, 18 steps of 24.
                PanA24.Top = PanA23.Top + 24
                ' PicA24 ends case 5 at v_PanA1 + 432 − v_PicA after 19 row blocks, 133 Tops.
                PicA24.Top = PanA24.Top - v_PicA
                PTxA24.Top = PicA24.Top
                TxtA24.Top = PanA24.Top - v_TxtA
                BtnA24.Top = PanA24.Top - v_BtnA
                ChkA24.Top = PanA24.Top - v_chk
                StxA24.Top = PanA24.Top - v_chk

                '----------------------------------------------------------------------------------------------------
            Case 6
                ' Row 7 is chosen here, rows 1 to 6 are left as they are, and 18 rows are placed.
                PanA7.Top = v_PanA1
                PicA7.Top = v_PanA1 - v_PicA
                PTxA7.Top = PicA7.Top
                TxtA7.Top = v_PanA1 - v_TxtA
                BtnA7.Top = v_PanA1 - v_BtnA
                ChkA7.Top = v_PanA1 - v_chk
                StxA7.Top = v_PanA1 - v_chk

                ' PanA8 lands at v_PanA1 + 24. A call with 7 then moves it up 24 to v_PanA1, and a
                ' call with 6 after that brings it back here, because case 6 reaches row 8.
                PanA8.Top = PanA7.Top + 24
                PicA8.Top = PanA8.Top - v_PicA
                PTxA8.Top = PicA8.Top
                TxtA8.Top = PanA8.Top - v_TxtA
                BtnA8.Top = PanA8.Top - v_BtnA
                ChkA8.Top = PanA8.Top - v_chk
                StxA8.Top = PanA8.Top - v_chk

                PanA9.Top = PanA8.Top + 24
                PicA9.Top = PanA9.Top - v_PicA
                PTxA9.Top = PicA9.Top
                TxtA9.Top = PanA9.Top - v_TxtA
                BtnA9.Top = PanA9.Top - v_BtnA
                ChkA9.Top = PanA9.Top - v_chk
                StxA9.Top = PanA9.Top - v_chk

                PanA10.Top = PanA9.Top + 24
                PicA10.Top = PanA10.Top - v_PicA
                PTxA10.Top = PicA10.Top
                TxtA10.Top = PanA10.Top - v_TxtA
                BtnA10.Top = PanA10.Top - v_BtnA
                ChkA10.Top = PanA10.Top - v_chk
                StxA10.Top = PanA10.Top - v_chk

                PanA11.Top = PanA10.Top + 24
                PicA11.Top = PanA11.Top - v_PicA
                PTxA11.Top = PicA11.Top
                TxtA11.Top = PanA11.Top - v_TxtA
                BtnA11.Top = PanA11.Top - v_BtnA
                ChkA11.Top = PanA11.Top - v_chk
                StxA11.Top = PanA11.Top - v_chk

                PanA12.Top = PanA11.Top + 24
                PicA12.Top = PanA12.Top - v_PicA
                PTxA12.Top = PicA12.Top
                TxtA12.Top = PanA12.Top - v_TxtA
                BtnA12.Top = PanA12.Top - v_BtnA
                ChkA12.Top = PanA12.Top - v_chk
                StxA12.Top = PanA12.Top - v_chk

                PanA13.Top = PanA12.Top + 24
                PicA13.Top = PanA13.Top - v_PicA
                PTxA13.Top = PicA13.Top
                TxtA13.Top = PanA13.Top - v_TxtA
                BtnA13.Top = PanA13.Top - v_BtnA
                ChkA13.Top = PanA13.Top - v_chk
                StxA13.Top = PanA13.Top - v_chk

                PanA14.Top = PanA13.Top + 24
                PicA14.Top = PanA14.Top - v_PicA
                PTxA14.Top = PicA14.Top
                TxtA14.Top = PanA14.Top - v_TxtA
                BtnA14.Top = PanA14.Top - v_BtnA
                ChkA14.Top = PanA14.Top - v_chk
                StxA14.Top = PanA14.Top - v_chk

                PanA15.Top = PanA14.Top + 24
                PicA15.Top = PanA15.Top - v_PicA
                PTxA15.Top = PicA15.Top
                TxtA15.Top = PanA15.Top - v_TxtA
                BtnA15.Top = PanA15.Top - v_BtnA
                ChkA15.Top = PanA15.Top - v_chk
                StxA15.Top = PanA15.Top - v_chk

                PanA16.Top = PanA15.Top + 24
                PicA16.Top = PanA16.Top - v_PicA
                PTxA16.Top = PicA16.Top
                TxtA16.Top = PanA16.Top - v_TxtA
                BtnA16.Top = PanA16.Top - v_BtnA
                ChkA16.Top = PanA16.Top - v_chk
                StxA16.Top = PanA16.Top - v_chk

                PanA17.Top = PanA16.Top + 24
                PicA17.Top = PanA17.Top - v_PicA
                PTxA17.Top = PicA17.Top
                TxtA17.Top = PanA17.Top - v_TxtA
                BtnA17.Top = PanA17.Top - v_BtnA
                ChkA17.Top = PanA17.Top - v_chk
                StxA17.Top = PanA17.Top - v_chk

                ' PanA18 lands at v_PanA1 + 264. Eighteen tasks give a top value of 17 − 12 + 1 =
                ' 6.
                PanA18.Top = PanA17.Top + 24
                PicA18.Top = PanA18.Top - v_PicA
                PTxA18.Top = PicA18.Top
                TxtA18.Top = PanA18.Top - v_TxtA
                BtnA18.Top = PanA18.Top - v_BtnA
                ChkA18.Top = PanA18.Top - v_chk
                StxA18.Top = PanA18.Top - v_chk

                PanA19.Top = PanA18.Top + 24
                PicA19.Top = PanA19.Top - v_PicA
                PTxA19.Top = PicA19.Top
                TxtA19.Top = PanA19.Top - v_TxtA
                BtnA19.Top = PanA19.Top - v_BtnA
                ChkA19.Top = PanA19.Top - v_chk
                StxA19.Top = PanA19.Top - v_chk

                PanA20.Top = PanA19.Top + 24
                PicA20.Top = PanA20.Top - v_PicA
                PTxA20.Top = PicA20.Top
                TxtA20.Top = PanA20.Top - v_TxtA
                BtnA20.Top = PanA20.Top - v_BtnA
                ChkA20.Top = PanA20.Top - v_chk
                StxA20.Top = PanA20.Top - v_chk

                PanA21.Top = PanA20.Top + 24
                PicA21.Top = PanA21.Top - v_PicA
                PTxA21.Top = PicA21.Top
                TxtA21.Top = PanA21.Top - v_TxtA
                BtnA21.Top = PanA21.Top - v_BtnA
                ChkA21.Top = PanA21.Top - v_chk
                StxA21.Top = PanA21.Top - v_chk

                PanA22.Top = PanA21.Top + 24
                PicA22.Top = PanA22.Top - v_PicA
                PTxA22.Top = PicA22.Top
                TxtA22.Top = PanA22.Top - v_TxtA
                BtnA22.Top = PanA22.Top - v_BtnA
                ChkA22.Top = PanA22.Top - v_chk
                StxA22.Top = PanA22.Top - v_chk

                PanA23.Top = PanA22.Top + 24
                PicA23.Top = PanA23.Top - v_PicA
                PTxA23.Top = PicA23.Top
                TxtA23.Top = PanA23.Top - v_TxtA
                BtnA23.Top = PanA23.Top - v_BtnA
                ChkA23.Top = PanA23.Top - v_chk
                StxA23.Top = PanA23.Top - v_chk

                ' In case 6, PanA24 lands at v_PanA1 + 408, 17 steps of 24.
                PanA24.Top = PanA23.Top + 24
                ' PicA24 ends case 6 at v_PanA1 + 408 − v_PicA after 18 row blocks, 126 Tops.
                PicA24.Top = PanA24.Top - v_PicA
                PTxA24.Top = PicA24.Top
                TxtA24.Top = PanA24.Top - v_TxtA
                BtnA24.Top = PanA24.Top - v_BtnA
                ChkA24.Top = PanA24.Top - v_chk
                StxA24.Top = PanA24.Top - v_chk

                '----------------------------------------------------------------------------------------------------
            Case 7
                ' Row 8 is chosen here, rows 1 to 7 are left as they are, and 17 rows are placed.
                PanA8.Top = v_PanA1
                ' Case 7 lifts each row it places 168 above its case 0 Top, seven steps of 24.
                ' PicA8 goes from v_PanA1 + 168 − v_PicA to v_PanA1 − v_PicA.
                PicA8.Top = v_PanA1 - v_PicA
                PTxA8.Top = PicA8.Top
                TxtA8.Top = v_PanA1 - v_TxtA
                BtnA8.Top = v_PanA1 - v_BtnA
                ChkA8.Top = v_PanA1 - v_chk
                StxA8.Top = v_PanA1 - v_chk

                PanA9.Top = PanA8.Top + 24
                PicA9.Top = PanA9.Top - v_PicA
                PTxA9.Top = PicA9.Top
                TxtA9.Top = PanA9.Top - v_TxtA
                BtnA9.Top = PanA9.Top - v_BtnA
                ChkA9.Top = PanA9.Top - v_chk
                StxA9.Top = PanA9.Top - v_chk

                PanA10.Top = PanA9.Top + 24
                PicA10.Top = PanA10.Top - v_PicA
                PTxA10.Top = PicA10.Top
                TxtA10.Top = PanA10.Top - v_TxtA
                BtnA10.Top = PanA10.Top - v_BtnA
                ChkA10.Top = PanA10.Top - v_chk
                StxA10.Top = PanA10.Top - v_chk

                PanA11.Top = PanA10.Top + 24
                PicA11.Top = PanA11.Top - v_PicA
                PTxA11.Top = PicA11.Top
                TxtA11.Top = PanA11.Top - v_TxtA
                BtnA11.Top = PanA11.Top - v_BtnA
                ChkA11.Top = PanA11.Top - v_chk
                StxA11.Top = PanA11.Top - v_chk

                PanA12.Top = PanA11.Top + 24
                PicA12.Top = PanA12.Top - v_PicA
                PTxA12.Top = PicA12.Top
                TxtA12.Top = PanA12.Top - v_TxtA
                BtnA12.Top = PanA12.Top - v_BtnA
                ChkA12.Top = PanA12.Top - v_chk
                StxA12.Top = PanA12.Top - v_chk

                PanA13.Top = PanA12.Top + 24
                PicA13.Top = PanA13.Top - v_PicA
                PTxA13.Top = PicA13.Top
                TxtA13.Top = PanA13.Top - v_TxtA
                BtnA13.Top = PanA13.Top - v_BtnA
                ChkA13.Top = PanA13.Top - v_chk
                StxA13.Top = PanA13.Top - v_chk

                PanA14.Top = PanA13.Top + 24
                PicA14.Top = PanA14.Top - v_PicA
                PTxA14.Top = PicA14.Top
                TxtA14.Top = PanA14.Top - v_TxtA
                BtnA14.Top = PanA14.Top - v_BtnA
                ChkA14.Top = PanA14.Top - v_chk
                StxA14.Top = PanA14.Top - v_chk

                PanA15.Top = PanA14.Top + 24
                PicA15.Top = PanA15.Top - v_PicA
                PTxA15.Top = PicA15.Top
                TxtA15.Top = PanA15.Top - v_TxtA
                BtnA15.Top = PanA15.Top - v_BtnA
                ChkA15.Top = PanA15.Top - v_chk
                StxA15.Top = PanA15.Top - v_chk

                PanA16.Top = PanA15.Top + 24
                PicA16.Top = PanA16.Top - v_PicA
                PTxA16.Top = PicA16.Top
                TxtA16.Top = PanA16.Top - v_TxtA
                BtnA16.Top = PanA16.Top - v_BtnA
                ChkA16.Top = PanA16.Top - v_chk
                StxA16.Top = PanA16.Top - v_chk

                PanA17.Top = PanA16.Top + 24
                PicA17.Top = PanA17.Top - v_PicA
                PTxA17.Top = PicA17.Top
                TxtA17.Top = PanA17.Top - v_TxtA
                BtnA17.Top = PanA17.Top - v_BtnA
                ChkA17.Top = PanA17.Top - v_chk
                StxA17.Top = PanA17.Top - v_chk

                PanA18.Top = PanA17.Top + 24
                PicA18.Top = PanA18.Top - v_PicA
                PTxA18.Top = PicA18.Top
                TxtA18.Top = PanA18.Top - v_TxtA
                BtnA18.Top = PanA18.Top - v_BtnA
                ChkA18.Top = PanA18.Top - v_chk
                StxA18.Top = PanA18.Top - v_chk

                ' PanA19 lands at v_PanA1 + 264. Nineteen tasks give a top value of 18 − 12 + 1 =
                ' 7, so the 19th task ends the 12-row span here.
                PanA19.Top = PanA18.Top + 24
                PicA19.Top = PanA19.Top - v_PicA
                PTxA19.Top = PicA19.Top
                TxtA19.Top = PanA19.Top - v_TxtA
                BtnA19.Top = PanA19.Top - v_BtnA
                ChkA19.Top = PanA19.Top - v_chk
                StxA19.Top = PanA19.Top - v_chk

                PanA20.Top = PanA19.Top + 24
                PicA20.Top = PanA20.Top - v_PicA
                PTxA20.Top = PicA20.Top
                TxtA20.Top = PanA20.Top - v_TxtA
                BtnA20.Top = PanA20.Top - v_BtnA
                ChkA20.Top = PanA20.Top - v_chk
                StxA20.Top = PanA20.Top - v_chk

                PanA21.Top = PanA20.Top + 24
                PicA21.Top = PanA21.Top - v_PicA
                PTxA21.Top = PicA21.Top
                TxtA21.Top = PanA21.Top - v_TxtA
                BtnA21.Top = PanA21.Top - v_BtnA
                ChkA21.Top = PanA21.Top - v_chk
                StxA21.Top = PanA21.Top - v_chk

                PanA22.Top = PanA21.Top + 24
                PicA22.Top = PanA22.Top - v_PicA
                PTxA22.Top = PicA22.Top
                TxtA22.Top = PanA22.Top - v_TxtA
                BtnA22.Top = PanA22.Top - v_BtnA
                ChkA22.Top = PanA22.Top - v_chk
                StxA22.Top = PanA22.Top - v_chk

                PanA23.Top = PanA22.Top + 24
                PicA23.Top = PanA23.Top - v_PicA
                PTxA23.Top = PicA23.Top
                TxtA23.Top = PanA23.Top - v_TxtA
                BtnA23.Top = PanA23.Top - v_BtnA
                ChkA23.Top = PanA23.Top - v_chk
                StxA23.Top = PanA23.Top - v_chk

                ' In case 7, PanA24 lands at v_PanA1 + 384, 16 steps of 24.
                PanA24.Top = PanA23.Top + 24
                PicA24.Top = PanA24.Top - v_PicA
                PTxA24.Top = PicA24.Top
                TxtA24.Top = PanA24.Top - v_TxtA
                BtnA24.Top = PanA24.Top - v_BtnA
                ChkA24.Top = PanA24.Top - v_chk
                StxA24.Top = PanA24.Top - v_chk

                '         --------------------------------------------------------------------------------+
            Case 8
                ' Row 9 is chosen here, rows 1 to 8 are left as they are, and 16 rows are placed.
                PanA9.Top = v_PanA1
                ' PicA9 takes v_PanA1 − v_PicA. A later call with 0 returns it to v_PanA1 + 192 −
                ' v_PicA.
                PicA9.Top = v_PanA1 - v_PicA
                PTxA9.Top = PicA9.Top
                TxtA9.Top = v_PanA1 - v_TxtA
                BtnA9.Top = v_PanA1 - v_BtnA
                ChkA9.Top = v_PanA1 - v_chk
                StxA9.Top = v_PanA1 - v_chk

                PanA10.Top = PanA9.Top + 24
                PicA10.Top = PanA10.Top - v_PicA
                PTxA10.Top = PicA10.Top
                TxtA10.Top = PanA10.Top - v_TxtA
                BtnA10.Top = PanA10.Top - v_BtnA
                ChkA10.Top = PanA10.Top - v_chk
                StxA10.Top = PanA10.Top - v_chk

                PanA11.Top = PanA10.Top + 24
                PicA11.Top = PanA11.Top - v_PicA
                PTxA11.Top = PicA11.Top
                TxtA11.Top = PanA11.Top - v_TxtA
                BtnA11.Top = PanA11.Top - v_BtnA
                ChkA11.Top = PanA11.Top - v_chk
                StxA11.Top = PanA11.Top - v_chk

                PanA12.Top = PanA11.Top + 24
                PicA12.Top = PanA12.Top - v_PicA
                PTxA12.Top = PicA12.Top
                TxtA12.Top = PanA12.Top - v_TxtA
                BtnA12.Top = PanA12.Top - v_BtnA
                ChkA12.Top = PanA12.Top - v_chk
                StxA12.Top = PanA12.Top - v_chk

                PanA13.Top = PanA12.Top + 24
                PicA13.Top = PanA13.Top - v_PicA
                PTxA13.Top = PicA13.Top
                TxtA13.Top = PanA13.Top - v_TxtA
                BtnA13.Top = PanA13.Top - v_BtnA
                ChkA13.Top = PanA13.Top - v_chk
                StxA13.Top = PanA13.Top - v_chk

                PanA14.Top = PanA13.Top + 24
                PicA14.Top = PanA14.Top - v_PicA
                PTxA14.Top = PicA14.Top
                TxtA14.Top = PanA14.Top - v_TxtA
                BtnA14.Top = PanA14.Top - v_BtnA
                ChkA14.Top = PanA14.Top - v_chk
                StxA14.Top = PanA14.Top - v_chk

                PanA15.Top = PanA14.Top + 24
                PicA15.Top = PanA15.Top - v_PicA
                PTxA15.Top = PicA15.Top
                TxtA15.Top = PanA15.Top - v_TxtA
                BtnA15.Top = PanA15.Top - v_BtnA
                ChkA15.Top = PanA15.Top - v_chk
                StxA15.Top = PanA15.Top - v_chk

                PanA16.Top = PanA15.Top + 24
                PicA16.Top = PanA16.Top - v_PicA
                PTxA16.Top = PicA16.Top
                TxtA16.Top = PanA16.Top - v_TxtA
                BtnA16.Top = PanA16.Top - v_BtnA
                ChkA16.Top = PanA16.Top - v_chk
                StxA16.Top = PanA16.Top - v_chk

                PanA17.Top = PanA16.Top + 24
                PicA17.Top = PanA17.Top - v_PicA
                PTxA17.Top = PicA17.Top
                TxtA17.Top = PanA17.Top - v_TxtA
                BtnA17.Top = PanA17.Top - v_BtnA
                ChkA17.Top = PanA17.Top - v_chk
                StxA17.Top = PanA17.Top - v_chk

                PanA18.Top = PanA17.Top + 24
                PicA18.Top = PanA18.Top - v_PicA
                PTxA18.Top = PicA18.Top
                TxtA18.Top = PanA18.Top - v_TxtA
                BtnA18.Top = PanA18.Top - v_BtnA
                ChkA18.Top = PanA18.Top - v_chk
                StxA18.Top = PanA18.Top - v_chk

                PanA19.Top = PanA18.Top + 24
                PicA19.Top = PanA19.Top - v_PicA
                PTxA19.Top = PicA19.Top
                TxtA19.Top = PanA19.Top - v_TxtA
                BtnA19.Top = PanA19.Top - v_BtnA
                ChkA19.Top = PanA19.Top - v_chk
                StxA19.Top = PanA19.Top - v_chk

                ' PanA20 lands at v_PanA1 + 264. In the 20-task trace for VScrollBarA1 the top
                ' value is 8, and this Case puts that last task row here.
                PanA20.Top = PanA19.Top + 24
                PicA20.Top = PanA20.Top - v_PicA
                PTxA20.Top = PicA20.Top
                TxtA20.Top = PanA20.Top - v_TxtA
                BtnA20.Top = PanA20.Top - v_BtnA
                ChkA20.Top = PanA20.Top - v_chk
                StxA20.Top = PanA20.Top - v_chk

                PanA21.Top = PanA20.Top + 24
                PicA21.Top = PanA21.Top - v_PicA
                PTxA21.Top = PicA21.Top
                TxtA21.Top = PanA21.Top - v_TxtA
                BtnA21.Top = PanA21.Top - v_BtnA
                ChkA21.Top = PanA21.Top - v_chk
                StxA21.Top = PanA21.Top - v_chk

                PanA22.Top = PanA21.Top + 24
                PicA22.Top = PanA22.Top - v_PicA
                PTxA22.Top = PicA22.Top
                TxtA22.Top = PanA22.Top - v_TxtA
                BtnA22.Top = PanA22.Top - v_BtnA
                ChkA22.Top = PanA22.Top - v_chk
                StxA22.Top = PanA22.Top - v_chk

                PanA23.Top = PanA22.Top + 24
                PicA23.Top = PanA23.Top - v_PicA
                PTxA23.Top = PicA23.Top
                TxtA23.Top = PanA23.Top - v_TxtA
                BtnA23.Top = PanA23.Top - v_BtnA
                ChkA23.Top = PanA23.Top - v_chk
                StxA23.Top = PanA23.Top - v_chk

                ' In case 8, PanA24 lands at v_PanA1 + 360, 15 steps of 24.
                PanA24.Top = PanA23.Top + 24
                ' PicA24 ends case 8 at v_PanA1 + 360 − v_PicA after 16 row blocks, 112 Tops.
                PicA24.Top = PanA24.Top - v_PicA
                PTxA24.Top = PicA24.Top
                TxtA24.Top = PanA24.Top - v_TxtA
                BtnA24.Top = PanA24.Top - v_BtnA
                ChkA24.Top = PanA24.Top - v_chk
                StxA24.Top = PanA24.Top - v_chk

                '         --------------------------------------------------------------------------------+
            Case 9
                ' Row 10 is chosen here, rows 1 to 9 are left as they are, and 15 rows are placed.
                PanA10.Top = v_PanA1
                PicA10.Top = v_PanA1 - v_PicA
                PTxA10.Top = PicA10.Top
                TxtA10.Top = v_PanA1 - v_TxtA
                BtnA10.Top = v_PanA1 - v_BtnA
                ChkA10.Top = v_PanA1 - v_chk
                StxA10.Top = v_PanA1 - v_chk

                ' PanA11 lands at v_PanA1 + 24, 216 above its case 0 Top of v_PanA1 + 240.
                PanA11.Top = PanA10.Top + 24
                PicA11.Top = PanA11.Top - v_PicA
                PTxA11.Top = PicA11.Top
                TxtA11.Top = PanA11.Top - v_TxtA
                BtnA11.Top = PanA11.Top - v_BtnA
                ChkA11.Top = PanA11.Top - v_chk
                StxA11.Top = PanA11.Top - v_chk

                PanA12.Top = PanA11.Top + 24
                PicA12.Top = PanA12.Top - v_PicA
                PTxA12.Top = PicA12.Top
                TxtA12.Top = PanA12.Top - v_TxtA
                BtnA12.Top = PanA12.Top - v_BtnA
                ChkA12.Top = PanA12.Top - v_chk
                StxA12.Top = PanA12.Top - v_chk

                PanA13.Top = PanA12.Top + 24
                PicA13.Top = PanA13.Top - v_PicA
                PTxA13.Top = PicA13.Top
                TxtA13.Top = PanA13.Top - v_TxtA
                BtnA13.Top = PanA13.Top - v_BtnA
                ChkA13.Top = PanA13.Top - v_chk
                StxA13.Top = PanA13.Top - v_chk

                PanA14.Top = PanA13.Top + 24
                PicA14.Top = PanA14.Top - v_PicA
                PTxA14.Top = PicA14.Top
                TxtA14.Top = PanA14.Top - v_TxtA
                BtnA14.Top = PanA14.Top - v_BtnA
                ChkA14.Top = PanA14.Top - v_chk
                StxA14.Top = PanA14.Top - v_chk

                PanA15.Top = PanA14.Top + 24
                PicA15.Top = PanA15.Top - v_PicA
                PTxA15.Top = PicA15.Top
                TxtA15.Top = PanA15.Top - v_TxtA
                BtnA15.Top = PanA15.Top - v_BtnA
                ChkA15.Top = PanA15.Top - v_chk
                StxA15.Top = PanA15.Top - v_chk

                PanA16.Top = PanA15.Top + 24
                PicA16.Top = PanA16.Top - v_PicA
                PTxA16.Top = PicA16.Top
                TxtA16.Top = PanA16.Top - v_TxtA
                BtnA16.Top = PanA16.Top - v_BtnA
                ChkA16.Top = PanA16.Top - v_chk
                StxA16.Top = PanA16.Top - v_chk

                PanA17.Top = PanA16.Top + 24
                PicA17.Top = PanA17.Top - v_PicA
                PTxA17.Top = PicA17.Top
                TxtA17.Top = PanA17.Top - v_TxtA
                BtnA17.Top = PanA17.Top - v_BtnA
                ChkA17.Top = PanA17.Top - v_chk
                StxA17.Top = PanA17.Top - v_chk

                PanA18.Top = PanA17.Top + 24
                PicA18.Top = PanA18.Top - v_PicA
                PTxA18.Top = PicA18.Top
                TxtA18.Top = PanA18.Top - v_TxtA
                BtnA18.Top = PanA18.Top - v_BtnA
                ChkA18.Top = PanA18.Top - v_chk
                StxA18.Top = PanA18.Top - v_chk

                PanA19.Top = PanA18.Top + 24
                PicA19.Top = PanA19.Top - v_PicA
                PTxA19.Top = PicA19.Top
                TxtA19.Top = PanA19.Top - v_TxtA
                BtnA19.Top = PanA19.Top - v_BtnA
                ChkA19.Top = PanA19.Top - v_chk
                StxA19.Top = PanA19.Top - v_chk

                PanA20.Top = PanA19.Top + 24
                PicA20.Top = PanA20.Top - v_PicA
                PTxA20.Top = PicA20.Top
                TxtA20.Top = PanA20.Top - v_TxtA
                BtnA20.Top = PanA20.Top - v_BtnA
                ChkA20.Top = PanA20.Top - v_chk
                StxA20.Top = PanA20.Top - v_chk

                ' PanA21 lands at v_PanA1 + 264. Twenty-one tasks give a top value of 20 − 12 + 1
                ' = 9.
                PanA21.Top = PanA20.Top + 24
                PicA21.Top = PanA21.Top - v_PicA
                PTxA21.Top = PicA21.Top
                TxtA21.Top = PanA21.Top - v_TxtA
                BtnA21.Top = PanA21.Top - v_BtnA
                ChkA21.Top = PanA21.Top - v_chk
                StxA21.Top = PanA21.Top - v_chk

                PanA22.Top = PanA21.Top + 24
                PicA22.Top = PanA22.Top - v_PicA
                PTxA22.Top = PicA22.Top
                TxtA22.Top = PanA22.Top - v_TxtA
                BtnA22.Top = PanA22.Top - v_BtnA
                ChkA22.Top = PanA22.Top - v_chk
                StxA22.Top = PanA22.Top - v_chk

                PanA23.Top = PanA22.Top + 24
                PicA23.Top = PanA23.Top - v_PicA
                PTxA23.Top = PicA23.Top
                TxtA23.Top = PanA23.Top - v_TxtA
                BtnA23.Top = PanA23.Top - v_BtnA
                ChkA23.Top = PanA23.Top - v_chk
                StxA23.Top = PanA23.Top - v_chk

                ' In case 9, PanA24 lands at v_PanA1 + 336, 14 steps of 24.
                PanA24.Top = PanA23.Top + 24
                PicA24.Top = PanA24.Top - v_PicA
                PTxA24.Top = PicA24.Top
                TxtA24.Top = PanA24.Top - v_TxtA
                BtnA24.Top = PanA24.Top - v_BtnA
                ChkA24.Top = PanA24.Top - v_chk
                StxA24.Top = PanA24.Top - v_chk
                '            --------------------------------------------------------------------------------+
            Case 10
                ' Row 11 is chosen here, rows 1 to 10 are left as they are, and 14 rows are
                ' placed.
                PanA11.Top = v_PanA1
                PicA11.Top = v_PanA1 - v_PicA
                PTxA11.Top = PicA11.Top
                TxtA11.Top = v_PanA1 - v_TxtA
                BtnA11.Top = v_PanA1 - v_BtnA
                ChkA11.Top = v_PanA1 - v_chk
                StxA11.Top = v_PanA1 - v_chk

                ' PanA12 lands at v_PanA1 + 24. After case 0 and then case 10, PanA11 is at
                ' v_PanA1 and PanA12 at v_PanA1 + 24, while PanA1 to PanA10 keep v_PanA1 to
                ' v_PanA1 + 216 from case 0.
                PanA12.Top = PanA11.Top + 24
                PicA12.Top = PanA12.Top - v_PicA
                PTxA12.Top = PicA12.Top
                TxtA12.Top = PanA12.Top - v_TxtA
                BtnA12.Top = PanA12.Top - v_BtnA
                ChkA12.Top = PanA12.Top - v_chk
                StxA12.Top = PanA12.Top - v_chk

                PanA13.Top = PanA12.Top + 24
                PicA13.Top = PanA13.Top - v_PicA
                PTxA13.Top = PicA13.Top
                TxtA13.Top = PanA13.Top - v_TxtA
                BtnA13.Top = PanA13.Top - v_BtnA
                ChkA13.Top = PanA13.Top - v_chk
                StxA13.Top = PanA13.Top - v_chk

                PanA14.Top = PanA13.Top + 24
                PicA14.Top = PanA14.Top - v_PicA
                PTxA14.Top = PicA14.Top
                TxtA14.Top = PanA14.Top - v_TxtA
                BtnA14.Top = PanA14.Top - v_BtnA
                ChkA14.Top = PanA14.Top - v_chk
                StxA14.Top = PanA14.Top - v_chk

                PanA15.Top = PanA14.Top + 24
                PicA15.Top = PanA15.Top - v_PicA
                PTxA15.Top = PicA15.Top
                TxtA15.Top = PanA15.Top - v_TxtA
                BtnA15.Top = PanA15.Top - v_BtnA
                ChkA15.Top = PanA15.Top - v_chk
                StxA15.Top = PanA15.Top - v_chk

                PanA16.Top = PanA15.Top + 24
                PicA16.Top = PanA16.Top - v_PicA
                PTxA16.Top = PicA16.Top
                TxtA16.Top = PanA16.Top - v_TxtA
                BtnA16.Top = PanA16.Top - v_BtnA
                ChkA16.Top = PanA16.Top - v_chk
                StxA16.Top = PanA16.Top - v_chk

                PanA17.Top = PanA16.Top + 24
                PicA17.Top = PanA17.Top - v_PicA
                PTxA17.Top = PicA17.Top
                TxtA17.Top = PanA17.Top - v_TxtA
                BtnA17.Top = PanA17.Top - v_BtnA
                ChkA17.Top = PanA17.Top - v_chk
                StxA17.Top = PanA17.Top - v_chk

                PanA18.Top = PanA17.Top + 24
                PicA18.Top = PanA18.Top - v_PicA
                PTxA18.Top = PicA18.Top
                TxtA18.Top = PanA18.Top - v_TxtA
                BtnA18.Top = PanA18.Top - v_BtnA
                ChkA18.Top = PanA18.Top - v_chk
                StxA18.Top = PanA18.Top - v_chk

                PanA19.Top = PanA18.Top + 24
                PicA19.Top = PanA19.Top - v_PicA
                PTxA19.Top = PicA19.Top
                TxtA19.Top = PanA19.Top - v_TxtA
                BtnA19.Top = PanA19.Top - v_BtnA
                ChkA19.Top = PanA19.Top - v_chk
                StxA19.Top = PanA19.Top - v_chk

                PanA20.Top = PanA19.Top + 24
                PicA20.Top = PanA20.Top - v_PicA
                PTxA20.Top = PicA20.Top
                TxtA20.Top = PanA20.Top - v_TxtA
                BtnA20.Top = PanA20.Top - v_BtnA
                ChkA20.Top = PanA20.Top - v_chk
                StxA20.Top = PanA20.Top - v_chk

                PanA21.Top = PanA20.Top + 24
                PicA21.Top = PanA21.Top - v_PicA
                PTxA21.Top = PicA21.Top
                TxtA21.Top = PanA21.Top - v_TxtA
                BtnA21.Top = PanA21.Top - v_BtnA
                ChkA21.Top = PanA21.Top - v_chk
                StxA21.Top = PanA21.Top - v_chk

                ' PanA22 lands at v_PanA1 + 264. Twenty-two tasks give a top value of 21 − 12 + 1
                ' = 10.
                PanA22.Top = PanA21.Top + 24
                PicA22.Top = PanA22.Top - v_PicA
                PTxA22.Top = PicA22.Top
                TxtA22.Top = PanA22.Top - v_TxtA
                BtnA22.Top = PanA22.Top - v_BtnA
                ChkA22.Top = PanA22.Top - v_chk
                StxA22.Top = PanA22.Top - v_chk

                PanA23.Top = PanA22.Top + 24
                PicA23.Top = PanA23.Top - v_PicA
                PTxA23.Top = PicA23.Top
                TxtA23.Top = PanA23.Top - v_TxtA
                BtnA23.Top = PanA23.Top - v_BtnA
                ChkA23.Top = PanA23.Top - v_chk
                StxA23.Top = PanA23.Top - v_chk

                ' In case 10, PanA24 lands at v_PanA1 + 312, 13 steps of 24.
                PanA24.Top = PanA23.Top + 24
                ' PicA24 ends case 10 at v_PanA1 + 312 − v_PicA after 14 row blocks, 98 Tops.
                PicA24.Top = PanA24.Top - v_PicA
                PTxA24.Top = PicA24.Top
                TxtA24.Top = PanA24.Top - v_TxtA
                BtnA24.Top = PanA24.Top - v_BtnA
                ChkA24.Top = PanA24.Top - v_chk
                StxA24.Top = PanA24.Top - v_chk
                '            --------------------------------------------------------------------------------+
            Case 11
                ' Row 12 is chosen here, rows 1 to 11 are left as they are, and 13 rows are
                ' placed.
                PanA12.Top = v_PanA1
                PicA12.Top = v_PanA1 - v_PicA
                PTxA12.Top = PicA12.Top
                TxtA12.Top = v_PanA1 - v_TxtA
                BtnA12.Top = v_PanA1 - v_BtnA
                ChkA12.Top = v_PanA1 - v_chk
                StxA12.Top = v_PanA1 - v_chk

                ' PanA13 lands at v_PanA1 + 24, 264 above its case 0 Top of v_PanA1 + 288.
                PanA13.Top = PanA12.Top + 24
                PicA13.Top = PanA13.Top - v_PicA
                PTxA13.Top = PicA13.Top
                TxtA13.Top = PanA13.Top - v_TxtA
                BtnA13.Top = PanA13.Top - v_BtnA
                ChkA13.Top = PanA13.Top - v_chk
                StxA13.Top = PanA13.Top - v_chk

                PanA14.Top = PanA13.Top + 24
                PicA14.Top = PanA14.Top - v_PicA
                PTxA14.Top = PicA14.Top
                TxtA14.Top = PanA14.Top - v_TxtA
                BtnA14.Top = PanA14.Top - v_BtnA
                ChkA14.Top = PanA14.Top - v_chk
                StxA14.Top = PanA14.Top - v_chk

                PanA15.Top = PanA14.Top + 24
                PicA15.Top = PanA15.Top - v_PicA
                PTxA15.Top = PicA15.Top
                TxtA15.Top = PanA15.Top - v_TxtA
                BtnA15.Top = PanA15.Top - v_BtnA
                ChkA15.Top = PanA15.Top - v_chk
                StxA15.Top = PanA15.Top - v_chk

                PanA16.Top = PanA15.Top + 24
                PicA16.Top = PanA16.Top - v_PicA
                PTxA16.Top = PicA16.Top
                TxtA16.Top = PanA16.Top - v_TxtA
                BtnA16.Top = PanA16.Top - v_BtnA
                ChkA16.Top = PanA16.Top - v_chk
                StxA16.Top = PanA16.Top - v_chk

                PanA17.Top = PanA16.Top + 24
                PicA17.Top = PanA17.Top - v_PicA
                PTxA17.Top = PicA17.Top
                TxtA17.Top = PanA17.Top - v_TxtA
                BtnA17.Top = PanA17.Top - v_BtnA
                ChkA17.Top = PanA17.Top - v_chk
                StxA17.Top = PanA17.Top - v_chk

                PanA18.Top = PanA17.Top + 24
                PicA18.Top = PanA18.Top - v_PicA
                PTxA18.Top = PicA18.Top
                TxtA18.Top = PanA18.Top - v_TxtA
                BtnA18.Top = PanA18.Top - v_BtnA
                ChkA18.Top = PanA18.Top - v_chk
                StxA18.Top = PanA18.Top - v_chk

                PanA19.Top = PanA18.Top + 24
                PicA19.Top = PanA19.Top - v_PicA
                PTxA19.Top = PicA19.Top
                TxtA19.Top = PanA19.Top - v_TxtA
                BtnA19.Top = PanA19.Top - v_BtnA
                ChkA19.Top = PanA19.Top - v_chk
                StxA19.Top = PanA19.Top - v_chk

                PanA20.Top = PanA19.Top + 24
                PicA20.Top = PanA20.Top - v_PicA
                PTxA20.Top = PicA20.Top
                TxtA20.Top = PanA20.Top - v_TxtA
                BtnA20.Top = PanA20.Top - v_BtnA
                ChkA20.Top = PanA20.Top - v_chk
                StxA20.Top = PanA20.Top - v_chk

                PanA21.Top = PanA20.Top + 24
                PicA21.Top = PanA21.Top - v_PicA
                PTxA21.Top = PicA21.Top
                TxtA21.Top = PanA21.Top - v_TxtA
                BtnA21.Top = PanA21.Top - v_BtnA
                ChkA21.Top = PanA21.Top - v_chk
                StxA21.Top = PanA21.Top - v_chk

                PanA22.Top = PanA21.Top + 24
                PicA22.Top = PanA22.Top - v_PicA
                PTxA22.Top = PicA22.Top
                TxtA22.Top = PanA22.Top - v_TxtA
                BtnA22.Top = PanA22.Top - v_BtnA
                ChkA22.Top = PanA22.Top - v_chk
                StxA22.Top = PanA22.Top - v_chk

                ' PanA23 lands at v_PanA1 + 264. Twenty-three tasks give a top value of 22 − 12 +
                ' 1 = 11.
                PanA23.Top = PanA22.Top + 24
                PicA23.Top = PanA23.Top - v_PicA
                PTxA23.Top = PicA23.Top
                TxtA23.Top = PanA23.Top - v_TxtA
                BtnA23.Top = PanA23.Top - v_BtnA
                ChkA23.Top = PanA23.Top - v_chk
                StxA23.Top = PanA23.Top - v_chk

                ' In case 11, PanA24 lands at v_PanA1 + 288, 12 steps of 24.
                PanA24.Top = PanA23.Top + 24
                ' PicA24 ends case 11 at v_PanA1 + 288 − v_PicA after 13 row blocks, 91 Tops.
                PicA24.Top = PanA24.Top - v_PicA
                PTxA24.Top = PicA24.Top
                TxtA24.Top = PanA24.Top - v_TxtA
                BtnA24.Top = PanA24.Top - v_BtnA
                ChkA24.Top = PanA24.Top - v_chk
                StxA24.Top = PanA24.Top - v_chk
                '            --------------------------------------------------------------------------------+
            Case 12
                ' Row 13 is chosen here. This is the highest value handled: rows 1 to 12 are left
                ' as they are and only 12 rows are placed. A value of 13 or more reaches no Case,
                ' so rows 14 to 24 are never placed at v_PanA1.
                PanA13.Top = v_PanA1
                ' With 24 tasks, Maximum is 23 and the top value is 23 − 12 + 1 = 12, so no count
                ' up to 24 needs a deeper Case. load_value counts every task row, though. Thirty
                ' tasks give Maximum 29 and a top value of 18, and values 13 to 18 then reach no
                ' Case, so every Top stays where the previous call left it.
                PicA13.Top = v_PanA1 - v_PicA
                PTxA13.Top = PicA13.Top
                TxtA13.Top = v_PanA1 - v_TxtA
                BtnA13.Top = v_PanA1 - v_BtnA
                ChkA13.Top = v_PanA1 - v_chk
                StxA13.Top = v_PanA1 - v_chk

                ' PanA14 lands at v_PanA1 + 24, 288 above its case 0 Top of v_PanA1 + 312.
                PanA14.Top = PanA13.Top + 24
                PicA14.Top = PanA14.Top - v_PicA
                PTxA14.Top = PicA14.Top
                TxtA14.Top = PanA14.Top - v_TxtA
                BtnA14.Top = PanA14.Top - v_BtnA
                ChkA14.Top = PanA14.Top - v_chk
                StxA14.Top = PanA14.Top - v_chk

                PanA15.Top = PanA14.Top + 24
                PicA15.Top = PanA15.Top - v_PicA
                PTxA15.Top = PicA15.Top
                TxtA15.Top = PanA15.Top - v_TxtA
                BtnA15.Top = PanA15.Top - v_BtnA
                ChkA15.Top = PanA15.Top - v_chk
                StxA15.Top = PanA15.Top - v_chk

                PanA16.Top = PanA15.Top + 24
                PicA16.Top = PanA16.Top - v_PicA
                PTxA16.Top = PicA16.Top
                TxtA16.Top = PanA16.Top - v_TxtA
                BtnA16.Top = PanA16.Top - v_BtnA
                ChkA16.Top = PanA16.Top - v_chk
                StxA16.Top = PanA16.Top - v_chk

                PanA17.Top = PanA16.Top + 24
                PicA17.Top = PanA17.Top - v_PicA
                PTxA17.Top = PicA17.Top
                TxtA17.Top = PanA17.Top - v_TxtA
                BtnA17.Top = PanA17.Top - v_BtnA
                ChkA17.Top = PanA17.Top - v_chk
                StxA17.Top = PanA17.Top - v_chk

                PanA18.Top = PanA17.Top + 24
                PicA18.Top = PanA18.Top - v_PicA
                PTxA18.Top = PicA18.Top
                TxtA18.Top = PanA18.Top - v_TxtA
                BtnA18.Top = PanA18.Top - v_BtnA
                ChkA18.Top = PanA18.Top - v_chk
                StxA18.Top = PanA18.Top - v_chk

                PanA19.Top = PanA18.Top + 24
                PicA19.Top = PanA19.Top - v_PicA
                PTxA19.Top = PicA19.Top
                TxtA19.Top = PanA19.Top - v_TxtA
                BtnA19.Top = PanA19.Top - v_BtnA
                ChkA19.Top = PanA19.Top - v_chk
                StxA19.Top = PanA19.Top - v_chk

                PanA20.Top = PanA19.Top + 24
                PicA20.Top = PanA20.Top - v_PicA
                PTxA20.Top = PicA20.Top
                TxtA20.Top = PanA20.Top - v_TxtA
                BtnA20.Top = PanA20.Top - v_BtnA
                ChkA20.Top = PanA20.Top - v_chk
                StxA20.Top = PanA20.Top - v_chk

                PanA21.Top = PanA20.Top + 24
                PicA21.Top = PanA21.Top - v_PicA
                PTxA21.Top = PicA21.Top
                TxtA21.Top = PanA21.Top - v_TxtA
                BtnA21.Top = PanA21.Top - v_BtnA
                ChkA21.Top = PanA21.Top - v_chk
                StxA21.Top = PanA21.Top - v_chk

                PanA22.Top = PanA21.Top + 24
                PicA22.Top = PanA22.Top - v_PicA
                PTxA22.Top = PicA22.Top
                TxtA22.Top = PanA22.Top - v_TxtA
                BtnA22.Top = PanA22.Top - v_BtnA
                ChkA22.Top = PanA22.Top - v_chk
                StxA22.Top = PanA22.Top - v_chk

                PanA23.Top = PanA22.Top + 24
                PicA23.Top = PanA23.Top - v_PicA
                PTxA23.Top = PicA23.Top
                TxtA23.Top = PanA23.Top - v_TxtA
                BtnA23.Top = PanA23.Top - v_BtnA
                ChkA23.Top = PanA23.Top - v_chk
                StxA23.Top = PanA23.Top - v_chk

                ' In case 12, PanA24 lands at v_PanA1 + 264, 11 steps of 24. The placed panel Tops
                ' then run from v_PanA1 to v_PanA1 + 264, the shortest span of any Case.
                PanA24.Top = PanA23.Top + 24
                ' PicA24 ends case 12 at v_PanA1 + 264 − v_PicA, the Top case 0 gives PicA12. Case
                ' 12 writes 12 row blocks, 84 Tops, half as many as case 0.
                PicA24.Top = PanA24.Top - v_PicA
                PTxA24.Top = PicA24.Top
                TxtA24.Top = PanA24.Top - v_TxtA
                BtnA24.Top = PanA24.Top - v_BtnA
                ChkA24.Top = PanA24.Top - v_chk
                StxA24.Top = PanA24.Top - v_chk

        End Select
    End Sub
End Class
