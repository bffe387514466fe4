''' <summary>
''' Main window: on load it sizes and places a tool panel beside the toolbar, then opens calculator,
''' booknote, agenda, introductory and about dialogs from menu items, toolbar buttons and tool
''' pictures. Pictures and most toolbar buttons reuse the menu click handlers. The Closing handler
''' and sub_close share flg_close so that exit is confirmed only once. Hovering lblb shows the tool
''' panel and moving over the form hides it, while Timer1 keeps a clock label current.
''' </summary>
Public Class mainform
    ''' <summary>
    ''' fintro and fabout are built once with the form and reused for every showing, unlike the
    ''' calculator, which is rebuilt on each click.
    ''' </summary>
    Dim fintro As New introductory
    Dim fabout As New about
    Dim response As MsgBoxResult
    Dim msg_inf As String
    ''' <summary>
    ''' True means the exit prompt is still due. It is cleared before Me.Close so that the Closing
    ''' event this raises passes without asking again.
    ''' </summary>
    Dim flg_close As Boolean
    Dim vtime As New Date
#Region "MAIN_FORM"
    Private Sub mainform_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'calculating and setting buttons panel
        Lrbt.Left = ToolBar1.Width - (Lrbt.Width + 30)
        Lrbt.Top = 2
        ltimer.Left = Lrbt.Left + (Lrbt.Width - ltimer.Width) / 2
        ltimer.Top = Lrbt.Top + Lrbt.Height
        lblb.Width = Panel1.Width / 5
        lblb.Left = 4
        lblb.Top = ToolBar1.Top + ToolBar1.Height + 6

        Panel1.Left = lblb.Left
        Panel1.Top = lblb.Top
        ' (ToolBar1.Height * 6) / 2 is three toolbar heights, so a 600-high form with a 40-high
        ' toolbar gives a panel 480 high.
        Panel1.Height = Me.Height - ((ToolBar1.Height * 6) / 2)
        Panel11.Width = Panel1.Width
        Btntools.Width = Panel11.Width
        ' Panel11 takes the height left below Btntools, plus 8 pixels.
        Panel11.Height = (Panel1.Height) - (Btntools.Height * 1) + 8
        Panel11.Left = 0
        Pic_booknote.Left = Pic_calculator.Left
        Pic_agenda.Left = Pic_calculator.Left
        Pic_intro.Left = Pic_calculator.Left
        Pic_about.Left = Pic_calculator.Left

        Dim spacing As Integer
        ' Spreads the five equal-height pictures with equal gaps. For example, a panel 440 high
        ' with pictures 74 high gives spacing = (440 - 370) / 7 = 10, rounded to Integer.
        spacing = (Panel11.Height - (Pic_calculator.Height * 5)) / 7
        ' Only five gaps are used although the space was split by 7. With the numbers above, the
        ' tops are 10, 94, 178, 262 and 346, and the last picture ends at 420, leaving 20 pixels
        ' empty at the bottom.
        Pic_calculator.Top = spacing
        Pic_booknote.Top = (Pic_calculator.Top + Pic_calculator.Height) + spacing
        Pic_agenda.Top = (Pic_booknote.Top + Pic_booknote.Height) + spacing
        Pic_intro.Top = Pic_agenda.Top + Pic_agenda.Height + spacing
        Pic_about.Top = Pic_intro.Top + Pic_intro.Height + spacing
        Lrbt.Visible = True
        ltimer.Visible = True
        ltimer.BringToFront()
        'end buttons panel
        current_path = System.IO.Path.GetDirectoryName(GetType(mainform).Assembly.Location)
        ' The exit prompt is armed only after layout has finished.
        flg_close = True
    End Sub
    Private Sub mainform_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' On Yes, the flag is cleared and Me.Close runs again from inside this handler, so the
        ' nested Closing sees False and lets the window close. On No, the close is cancelled and
        ' the flag is re-armed.
        If flg_close = True Then
            msg_inf = "are you sure want to exit work .net"
            response = MsgBox(msg_inf, MsgBoxStyle.Information + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, Title)
            flg_close = False
            If response = MsgBoxResult.Yes Then
                Me.Close()
            End If
            If response = MsgBoxResult.No Then
                e.Cancel = True
                flg_close = True
            End If
        End If

    End Sub


#End Region

#Region "START_MOVING"
    Private Sub mainform_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' Any move over the form's own surface hides the tool panel, and lblb's MouseMove shows it
        ' again.
        Panel1.Visible = False
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The label is refreshed with the long time format on each tick.
        ltimer.Text = DateTime.Now.ToLongTimeString

    End Sub
    Private Sub lblb_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblb.MouseMove
        Panel1.Visible = True
        Sub_Top1()
    End Sub
    Private Sub Btntools_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btntools.Click
        Sub_Top1()
    End Sub
    Private Sub Sub_Top1()
        Panel11.Visible = True
        Btntools.Top = 4
    End Sub

#End Region

#Region "MAINFORM_MENU_CODE_DECLARATION"
    Private Sub Menucal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menucal.Click
        ' The calculator is disposed after its modal dialog returns, so each opening starts from a
        ' fresh instance.
        Dim fcal As New calculator
        fcal.ShowDialog()
        fcal.Dispose()
    End Sub

    Private Sub Menubooknote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menubooknote.Click
        fbooknote.ShowDialog()
    End Sub

    Private Sub Menuagenda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menuagenda.Click
        Active_Flag = True
        fagenda.Refresh()
        fagenda.ShowDialog()
    End Sub

    Private Sub Menuintroductory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menuintroductory.Click
        fintro.ShowDialog()
    End Sub

    Private Sub Menuabout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menuabout.Click
        fabout.ShowDialog()
    End Sub

    Private Sub Menuquit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menuquit.Click
        sub_close()
    End Sub

    ''' <summary>
    ''' This asks the same question as the Closing handler but has no event to cancel. On Yes it
    ''' clears flg_close first, so the Closing event raised by Me.Close closes without a second
    ''' prompt.
    ''' </summary>
    Private Sub sub_close()
        If flg_close = True Then
            msg_inf = "are you sure want to exit Work .net"
            response = MsgBox(msg_inf, MsgBoxStyle.Information + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, Title)
            flg_close = False
            If response = MsgBoxResult.Yes Then
                Me.Close()
            End If
            If response = MsgBoxResult.No Then
                flg_close = True
            End If
        End If
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        ' Only button indices 2, 5, 8, 11 and 14 act and any other index does nothing, so
        ' reordering the toolbar's buttons changes which dialog opens.
        Select Case ToolBar1.Buttons.IndexOf(e.Button)
            Case 2
                Menucal_Click(sender, e)
            Case 5
                Menubooknote_Click(sender, e)
            Case 8
                Menuagenda_Click(sender, e)
            Case 11
                ' These two cases show the dialogs directly rather than through their menu
                ' handlers.
                fintro.ShowDialog()
            Case 14
                fabout.ShowDialog()
        End Select

    End Sub
#End Region

#Region "TOOL_BOX_CLICK_EVENT"
    ''' <summary>
    ''' Each tool picture hides the panel before running the matching menu handler, so the panel is
    ''' closed while the modal dialog is open.
    ''' </summary>
    Private Sub Pic_calculator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic_calculator.Click
        Panel1.Visible = False
        Menucal_Click(sender, e)
    End Sub

    Private Sub Pic_booknote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic_booknote.Click
        Panel1.Visible = False
        Menubooknote_Click(sender, e)
    End Sub

    Private Sub Pic_agenda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic_agenda.Click
        Panel1.Visible = False
        Menuagenda_Click(sender, e)
    End Sub

    Private Sub Pic_intro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic_intro.Click
        Panel1.Visible = False
        Menuintroductory_Click(sender, e)
    End Sub

    Private Sub Pic_about_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic_about.Click
        Panel1.Visible = False
        Menuabout_Click(sender, e)

    End Sub
#End Region

End Class
