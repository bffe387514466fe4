' Runs once when the agenda form loads: it sizes and places the top panels around PBox1, lines up
' the 24 rows of A-side and B-side controls into shared columns, and then loads data and shows the
' current date. The layout only copies sizes and positions from the first control of each kind
' (PicA1, TxtA1, ChkB1 and so on). Moving that first control in the designer therefore moves its
' whole column on load. It also records A-side heights and PanA1's top in v_ variables and copies
' three of them to the B side. Data loading comes last: the adapter is built before LoadDataSet,
' and the date values are set before load_value runs.
Imports System.Data.SqlClient
Imports work_VBNet_10.Module1

Partial Public Class agenda
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Order matters here because many lines read sizes set just above them. PanelA's width, for
    ''' example, uses PanelA1's width only after it has been matched to PanelA2.
    ''' </summary>
    Private Sub agenda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Makes the two side panels equal in width and all three strips as tall as PBox1. Example:
        ' PanelA2 150 wide and PBox1 500 wide give PanelA = 150+500+150 = 800, with PanelA1 at 0,
        ' PBox1 at 150 and PanelA2 at 650.
        PanelA1.Width = PanelA2.Width
        PanelA.Height = PBox1.Height
        PanelA1.Height = PBox1.Height
        PanelA2.Height = PBox1.Height
        ' This has to follow the width copy above; otherwise PanelA would be sized with PanelA1's
        ' designer width.
        PanelA.Width = PanelA1.Width + PanelA2.Width + PBox1.Width
        PanelT.Width = PanelA.Width
        PanelA1.Top = 0
        PanelA2.Top = 0
        PBox1.Top = 0
        PanelA1.Left = 0
        PBox1.Left = PanelA1.Left + PanelA1.Width
        PanelA2.Left = PBox1.Left + PBox1.Width

        ' The B scroll bar is the reference height. A's bar is matched to it before it feeds
        ' PanelB1's height, and both panels get 4 extra pixels. For example, a bar of 300 gives
        ' panels of 304.
        PanelB1.Top = PanelB2.Top
        VScrollBarA1.Height = VScrollBarB1.Height
        PanelB1.Height = VScrollBarA1.Height + 4
        PanelB2.Height = VScrollBarB1.Height + 4

        ' Centers the empty-state picture against the scroll bar height and panel width. The "/"
        ' yields a Double that is rounded to the Integer property, with halves going to the even
        ' number: (300 - 51) / 2 = 124.5 becomes 124.
        PicA_empty.Top = ((VScrollBarA1.Height - PicA_empty.Height) / 2)
        PicA_empty.Left = ((PanelA2.Width - PicA_empty.Width) / 2)

        ' Does the same centering for the B side, measured against VScrollBarB1 and PanelB2.
        PicB_empty.Top = ((VScrollBarB1.Height - PicB_empty.Height) / 2)
        PicB_empty.Left = ((PanelB2.Width - PicB_empty.Width) / 2)

        ' PanA1 takes PicA1's Left first, so every PanA copied from it later sits in the picture
        ' column too. The designer heights are captured here, before any control is moved.
        PanA1.Left = PicA1.Left
        v_PanA1 = PanA1.Top
        v_PicA = PicA1.Height
        v_TxtA = TxtA1.Height
        v_BtnA = BtnA1.Height
        v_chk = ChkA1.Height

        ' Rows 2 to 24 take the first row's Left. Only Left changes, so each row keeps its
        ' designer Top.
        PicA2.Left = PicA1.Left
        PicA3.Left = PicA1.Left
        PicA4.Left = PicA1.Left
        PicA5.Left = PicA1.Left
        PicA6.Left = PicA1.Left
        PicA7.Left = PicA1.Left
        PicA8.Left = PicA1.Left
        PicA9.Left = PicA1.Left
        PicA10.Left = PicA1.Left
        PicA11.Left = PicA1.Left
        PicA12.Left = PicA1.Left
        PicA13.Left = PicA1.Left
        PicA14.Left = PicA1.Left
        PicA15.Left = PicA1.Left
        PicA16.Left = PicA1.Left
        PicA17.Left = PicA1.Left
        PicA18.Left = PicA1.Left
        PicA19.Left = PicA1.Left
        PicA20.Left = PicA1.Left
        PicA21.Left = PicA1.Left
        PicA22.Left = PicA1.Left
        PicA23.Left = PicA1.Left
        PicA24.Left = PicA1.Left

        ' The PTxA column is anchored to PicA1 as well, so the pictures, PTxA boxes and PanA
        ' panels all share one Left.
        PTxA1.Left = PicA1.Left
        PTxA2.Left = PTxA1.Left
        PTxA3.Left = PTxA1.Left
        PTxA4.Left = PTxA1.Left
        PTxA5.Left = PTxA1.Left
        PTxA6.Left = PTxA1.Left
        PTxA7.Left = PTxA1.Left
        PTxA8.Left = PTxA1.Left
        PTxA9.Left = PTxA1.Left
        PTxA10.Left = PTxA1.Left
        PTxA11.Left = PTxA1.Left
        PTxA12.Left = PTxA1.Left
        PTxA13.Left = PTxA1.Left
        PTxA14.Left = PTxA1.Left
        PTxA15.Left = PTxA1.Left
        PTxA16.Left = PTxA1.Left
        PTxA17.Left = PTxA1.Left
        PTxA18.Left = PTxA1.Left
        PTxA19.Left = PTxA1.Left
        PTxA20.Left = PTxA1.Left
        PTxA21.Left = PTxA1.Left
        PTxA22.Left = PTxA1.Left
        PTxA23.Left = PTxA1.Left
        PTxA24.Left = PTxA1.Left

        PanA2.Left = PanA1.Left
        PanA3.Left = PanA1.Left
        PanA4.Left = PanA1.Left
        PanA5.Left = PanA1.Left
        PanA6.Left = PanA1.Left
        PanA7.Left = PanA1.Left
        PanA8.Left = PanA1.Left
        PanA9.Left = PanA1.Left
        PanA10.Left = PanA1.Left
        PanA11.Left = PanA1.Left
        PanA12.Left = PanA1.Left
        PanA13.Left = PanA1.Left
        PanA14.Left = PanA1.Left
        PanA15.Left = PanA1.Left
        PanA16.Left = PanA1.Left
        PanA17.Left = PanA1.Left
        PanA18.Left = PanA1.Left
        PanA19.Left = PanA1.Left
        PanA20.Left = PanA1.Left
        PanA21.Left = PanA1.Left
        PanA22.Left = PanA1.Left
        PanA23.Left = PanA1.Left
        PanA24.Left = PanA1.Left

        ' Each of the text, button and checkbox columns follows its own first control rather than
        ' PicA1.
        TxtA2.Left = TxtA1.Left
        TxtA3.Left = TxtA1.Left
        TxtA4.Left = TxtA1.Left
        TxtA5.Left = TxtA1.Left
        TxtA6.Left = TxtA1.Left
        TxtA7.Left = TxtA1.Left
        TxtA8.Left = TxtA1.Left
        TxtA9.Left = TxtA1.Left
        TxtA10.Left = TxtA1.Left
        TxtA11.Left = TxtA1.Left
        TxtA12.Left = TxtA1.Left
        TxtA13.Left = TxtA1.Left
        TxtA14.Left = TxtA1.Left
        TxtA15.Left = TxtA1.Left
        TxtA16.Left = TxtA1.Left
        TxtA17.Left = TxtA1.Left
        TxtA18.Left = TxtA1.Left
        TxtA19.Left = TxtA1.Left
        TxtA20.Left = TxtA1.Left
        TxtA21.Left = TxtA1.Left
        TxtA22.Left = TxtA1.Left
        TxtA23.Left = TxtA1.Left
        TxtA24.Left = TxtA1.Left

        BtnA2.Left = BtnA1.Left
        BtnA3.Left = BtnA1.Left
        BtnA4.Left = BtnA1.Left
        BtnA5.Left = BtnA1.Left
        BtnA6.Left = BtnA1.Left
        BtnA7.Left = BtnA1.Left
        BtnA8.Left = BtnA1.Left
        BtnA9.Left = BtnA1.Left
        BtnA10.Left = BtnA1.Left
        BtnA11.Left = BtnA1.Left
        BtnA12.Left = BtnA1.Left
        BtnA13.Left = BtnA1.Left
        BtnA14.Left = BtnA1.Left
        BtnA15.Left = BtnA1.Left
        BtnA16.Left = BtnA1.Left
        BtnA17.Left = BtnA1.Left
        BtnA18.Left = BtnA1.Left
        BtnA19.Left = BtnA1.Left
        BtnA20.Left = BtnA1.Left
        BtnA21.Left = BtnA1.Left
        BtnA22.Left = BtnA1.Left
        BtnA23.Left = BtnA1.Left
        BtnA24.Left = BtnA1.Left

        ChkA2.Left = ChkA1.Left
        ChkA3.Left = ChkA1.Left
        ChkA4.Left = ChkA1.Left
        ChkA5.Left = ChkA1.Left
        ChkA6.Left = ChkA1.Left
        ChkA7.Left = ChkA1.Left
        ChkA8.Left = ChkA1.Left
        ChkA9.Left = ChkA1.Left
        ChkA10.Left = ChkA1.Left
        ChkA11.Left = ChkA1.Left
        ChkA12.Left = ChkA1.Left
        ChkA13.Left = ChkA1.Left
        ChkA14.Left = ChkA1.Left
        ChkA15.Left = ChkA1.Left
        ChkA16.Left = ChkA1.Left
        ChkA17.Left = ChkA1.Left
        ChkA18.Left = ChkA1.Left
        ChkA19.Left = ChkA1.Left
        ChkA20.Left = ChkA1.Left
        ChkA21.Left = ChkA1.Left
        ChkA22.Left = ChkA1.Left
        ChkA23.Left = ChkA1.Left
        ChkA24.Left = ChkA1.Left

        ' The StxA boxes share the checkbox column's Left, not a column of their own.
        StxA1.Left = ChkA1.Left
        StxA2.Left = ChkA1.Left
        StxA3.Left = ChkA1.Left
        StxA4.Left = ChkA1.Left
        StxA5.Left = ChkA1.Left
        StxA6.Left = ChkA1.Left
        StxA7.Left = ChkA1.Left
        StxA8.Left = ChkA1.Left
        StxA9.Left = ChkA1.Left
        StxA10.Left = ChkA1.Left
        StxA11.Left = ChkA1.Left
        StxA12.Left = ChkA1.Left
        StxA13.Left = ChkA1.Left
        StxA14.Left = ChkA1.Left
        StxA15.Left = ChkA1.Left
        StxA16.Left = ChkA1.Left
        StxA17.Left = ChkA1.Left
        StxA18.Left = ChkA1.Left
        StxA19.Left = ChkA1.Left
        StxA20.Left = ChkA1.Left
        StxA21.Left = ChkA1.Left
        StxA22.Left = ChkA1.Left
        StxA23.Left = ChkA1.Left
        StxA24.Left = ChkA1.Left

        ' The B side reuses the A-side text, button and panel-top measurements, so it assumes its
        ' rows match A's. v_PicA and v_chk have no B copy.
        v_TxtB = v_TxtA
        v_BtnB = v_BtnA
        v_PanB1 = v_PanA1

        ' PanB1 keeps its designer Left; only its Top and Height were changed above.
        PanB2.Left = PanB1.Left
        PanB3.Left = PanB1.Left
        PanB4.Left = PanB1.Left
        PanB5.Left = PanB1.Left
        PanB6.Left = PanB1.Left
        PanB7.Left = PanB1.Left
        PanB8.Left = PanB1.Left
        PanB9.Left = PanB1.Left
        PanB10.Left = PanB1.Left
        PanB11.Left = PanB1.Left
        PanB12.Left = PanB1.Left
        PanB13.Left = PanB1.Left
        PanB14.Left = PanB1.Left
        PanB15.Left = PanB1.Left
        PanB16.Left = PanB1.Left
        PanB17.Left = PanB1.Left
        PanB18.Left = PanB1.Left
        PanB19.Left = PanB1.Left
        PanB20.Left = PanB1.Left
        PanB21.Left = PanB1.Left
        PanB22.Left = PanB1.Left
        PanB23.Left = PanB1.Left
        PanB24.Left = PanB1.Left

        ' The TxtC, TxtB, BtnB and ChkB columns each copy Left from their row-1 control.
        TxtC2.Left = TxtC1.Left
        TxtC3.Left = TxtC1.Left
        TxtC4.Left = TxtC1.Left
        TxtC5.Left = TxtC1.Left
        TxtC6.Left = TxtC1.Left
        TxtC7.Left = TxtC1.Left
        TxtC8.Left = TxtC1.Left
        TxtC9.Left = TxtC1.Left
        TxtC10.Left = TxtC1.Left
        TxtC11.Left = TxtC1.Left
        TxtC12.Left = TxtC1.Left
        TxtC13.Left = TxtC1.Left
        TxtC14.Left = TxtC1.Left
        TxtC15.Left = TxtC1.Left
        TxtC16.Left = TxtC1.Left
        TxtC17.Left = TxtC1.Left
        TxtC18.Left = TxtC1.Left
        TxtC19.Left = TxtC1.Left
        TxtC20.Left = TxtC1.Left
        TxtC21.Left = TxtC1.Left
        TxtC22.Left = TxtC1.Left
        TxtC23.Left = TxtC1.Left
        TxtC24.Left = TxtC1.Left

        TxtB2.Left = TxtB1.Left
        TxtB3.Left = TxtB1.Left
        TxtB4.Left = TxtB1.Left
        TxtB5.Left = TxtB1.Left
        TxtB6.Left = TxtB1.Left
        TxtB7.Left = TxtB1.Left
        TxtB8.Left = TxtB1.Left
        TxtB9.Left = TxtB1.Left
        TxtB10.Left = TxtB1.Left
        TxtB11.Left = TxtB1.Left
        TxtB12.Left = TxtB1.Left
        TxtB13.Left = TxtB1.Left
        TxtB14.Left = TxtB1.Left
        TxtB15.Left = TxtB1.Left
        TxtB16.Left = TxtB1.Left
        TxtB17.Left = TxtB1.Left
        TxtB18.Left = TxtB1.Left
        TxtB19.Left = TxtB1.Left
        TxtB20.Left = TxtB1.Left
        TxtB21.Left = TxtB1.Left
        TxtB22.Left = TxtB1.Left
        TxtB23.Left = TxtB1.Left
        TxtB24.Left = TxtB1.Left

        BtnB2.Left = BtnB1.Left
        BtnB3.Left = BtnB1.Left
        BtnB4.Left = BtnB1.Left
        BtnB5.Left = BtnB1.Left
        BtnB6.Left = BtnB1.Left
        BtnB7.Left = BtnB1.Left
        BtnB8.Left = BtnB1.Left
        BtnB9.Left = BtnB1.Left
        BtnB10.Left = BtnB1.Left
        BtnB11.Left = BtnB1.Left
        BtnB12.Left = BtnB1.Left
        BtnB13.Left = BtnB1.Left
        BtnB14.Left = BtnB1.Left
        BtnB15.Left = BtnB1.Left
        BtnB16.Left = BtnB1.Left
        BtnB17.Left = BtnB1.Left
        BtnB18.Left = BtnB1.Left
        BtnB19.Left = BtnB1.Left
        BtnB20.Left = BtnB1.Left
        BtnB21.Left = BtnB1.Left
        BtnB22.Left = BtnB1.Left
        BtnB23.Left = BtnB1.Left
        BtnB24.Left = BtnB1.Left

        ChkB2.Left = ChkB1.Left
        ChkB3.Left = ChkB1.Left
        ChkB4.Left = ChkB1.Left
        ChkB5.Left = ChkB1.Left
        ChkB6.Left = ChkB1.Left
        ChkB7.Left = ChkB1.Left
        ChkB8.Left = ChkB1.Left
        ChkB9.Left = ChkB1.Left
        ChkB10.Left = ChkB1.Left
        ChkB11.Left = ChkB1.Left
        ChkB12.Left = ChkB1.Left
        ChkB13.Left = ChkB1.Left
        ChkB14.Left = ChkB1.Left
        ChkB15.Left = ChkB1.Left
        ChkB16.Left = ChkB1.Left
        ChkB17.Left = ChkB1.Left
        ChkB18.Left = ChkB1.Left
        ChkB19.Left = ChkB1.Left
        ChkB20.Left = ChkB1.Left
        ChkB21.Left = ChkB1.Left
        ChkB22.Left = ChkB1.Left
        ChkB23.Left = ChkB1.Left
        ChkB24.Left = ChkB1.Left

        ' As on the A side, the StxB boxes use the ChkB1 column.
        StxB1.Left = ChkB1.Left
        StxB2.Left = ChkB1.Left
        StxB3.Left = ChkB1.Left
        StxB4.Left = ChkB1.Left
        StxB5.Left = ChkB1.Left
        StxB6.Left = ChkB1.Left
        StxB7.Left = ChkB1.Left
        StxB8.Left = ChkB1.Left
        StxB9.Left = ChkB1.Left
        StxB10.Left = ChkB1.Left
        StxB11.Left = ChkB1.Left
        StxB12.Left = ChkB1.Left
        StxB13.Left = ChkB1.Left
        StxB14.Left = ChkB1.Left
        StxB15.Left = ChkB1.Left
        StxB16.Left = ChkB1.Left
        StxB17.Left = ChkB1.Left
        StxB18.Left = ChkB1.Left
        StxB19.Left = ChkB1.Left
        StxB20.Left = ChkB1.Left
        StxB21.Left = ChkB1.Left
        StxB22.Left = ChkB1.Left
        StxB23.Left = ChkB1.Left
        StxB24.Left = ChkB1.Left

        ' Only Top is set, so all 24 txid boxes sit on one line level with TxtB1 and keep their
        ' own Left values.
        txid1.Top = TxtB1.Top
        txid2.Top = TxtB1.Top
        txid3.Top = TxtB1.Top
        txid4.Top = TxtB1.Top
        txid5.Top = TxtB1.Top
        txid6.Top = TxtB1.Top

        txid7.Top = TxtB1.Top
        txid8.Top = TxtB1.Top
        txid9.Top = TxtB1.Top
        txid10.Top = TxtB1.Top
        txid11.Top = TxtB1.Top
        txid12.Top = TxtB1.Top

        txid13.Top = TxtB1.Top
        txid14.Top = TxtB1.Top
        txid15.Top = TxtB1.Top
        txid16.Top = TxtB1.Top
        txid17.Top = TxtB1.Top
        txid18.Top = TxtB1.Top

        txid19.Top = TxtB1.Top
        txid20.Top = TxtB1.Top
        txid21.Top = TxtB1.Top
        txid22.Top = TxtB1.Top
        txid23.Top = TxtB1.Top
        txid24.Top = TxtB1.Top

        ' Puts btn_ok 2 pixels above PBox1's height. Example: PBox1 400 high and a button 23 high
        ' give Top = 400 - 25 = 375, so the button's bottom is at 398.
        btn_ok.Top = PBox1.Height - (btn_ok.Height + 2)

        ' The flag is set and then tested, so this block runs on every load, and it is cleared
        ' before any work starts.
        Active_Flag = True
        If (Active_Flag) Then
            Active_Flag = False
            ' The adapter is created outside the Try, so an exception here leaves Load.
            ' LoadDataSet depends on it being called first.
            daDataAdapter()
            Try
                LoadDataSet()

            Catch ex As Exception
                ' A failed LoadDataSet only shows its message, and the rest of Load still runs
                ' without the data.
                MessageBox.Show(ex.Message)
            End Try
            ' Both checkboxes are checked before the current date is drawn.
            Chckmonth.Checked = True
            Chckyear.Checked = True

            '--- draw current date------
            v_currentmonth = 1
            v_currentyear = 1

            ' sub_currentdate runs after the data load and receives the two values just set to 1.
            sub_currentdate(v_currentmonth, v_currentyear)

            ' "yyyy-MM-dd" puts the year first, so every culture reads it back in the same order.
            current_date = Format(DateTime.Now, "yyyy-MM-dd")

            ' Convert.ToDateTime reads the year-first string the same way in every culture. The
            ' result has no time of day, so it is midnight.
            appoint_date = Convert.ToDateTime(current_date)

            ' load_value receives the date as text, while appoint_date still holds that day at
            ' midnight.
            load_value(current_date)
            ' From here on appoint_date carries the current time of day, replacing the midnight
            ' value built from the string.
            appoint_date = DateTime.Now
            ltoday.Focus()
        End If
    End Sub
End Class
