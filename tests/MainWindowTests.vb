Imports System.Reflection

Public Class MainWindowTests

    <Fact>
    Public Sub Main_window_opens_with_its_clock_and_reveals_the_tool_panel()
        Ui.Run(Sub()
                   Dim w = MainWindow()
                   ' Messages are pumped for up to three seconds so the form's timer can tick and
                   ' replace the label's "timer" text.
                   Dim until = Date.Now.AddSeconds(3)
                   Do While w.ltimer.Text = "timer" AndAlso Date.Now < until
                       Application.DoEvents()
                   Loop
                   ' Any text that Date.TryParse accepts counts as a clock reading.
                   Assert.True(Date.TryParse(w.ltimer.Text, Nothing), "clock shows " & w.ltimer.Text)
                   Assert.True(w.Controls.GetChildIndex(w.ltimer) < w.Controls.GetChildIndex(w.ToolBar1), "the clock is behind the toolbar")
                   Assert.True(w.ToolBar1.Visible)
                   ' Panel1 is hidden by hand, so only the mouse move on lblb can make it visible
                   ' again.
                   w.Panel1.Visible = False
                   ' OnMouseMove is protected, so it is invoked by reflection with no buttons at
                   ' point (2,2), as a pointer passing over lblb.
                   GetType(Control).GetMethod("OnMouseMove", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(w.lblb, New Object() {New MouseEventArgs(MouseButtons.None, 0, 2, 2, 0)})
                   Assert.True(w.Panel1.Visible)
                   Assert.True(w.Panel11.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Menu_toolbar_and_tool_panel_open_calculator_introductory_and_about()
        Ui.Run(Sub()
                   Dim w = MainWindow()
                   ' Each dialog has three routes, in the order menu, toolbar button and tool
                   ' panel picture, and this order fixes the expected list of names.
                   Dim routes As New List(Of Action) From {
                       Sub() w.Menucal.PerformClick(), Sub() w.Menuintroductory.PerformClick(), Sub() w.Menuabout.PerformClick(),
                       Sub() Click(w.ToolBarButton3), Sub() Click(w.ToolBarButton12), Sub() Click(w.ToolBarButton15),
                       Sub() Click(w.Pic_calculator), Sub() Click(w.Pic_intro), Sub() Click(w.Pic_about)}
                   Dim opened As New List(Of String)
                   For Each route In routes
                       ' A new handler is armed before each route, because each route blocks until
                       ' its modal form closes. The handler records the form's type name and then
                       ' closes the form.
                       OnModal(Sub(f)
                                   opened.Add(f.GetType().Name)
                                   f.Close()
                               End Sub)
                       route()
                   Next
                   Assert.Equal({"calculator", "introductory", "about", "calculator", "introductory", "about", "calculator", "introductory", "about"}, opened)
               End Sub)
    End Sub

    <Fact>
    Public Sub Introductory_closes_on_Done_and_on_its_picture_and_about_closes_on_its_button()
        Ui.Run(Sub()
                   Dim w = MainWindow()
                   Dim closedBy As New List(Of Boolean)
                   ' Both the Done button and the picture must close introductory. Each opening
                   ' gets its own handler.
                   For Each closer In New List(Of Func(Of Form, Control)) From {
                           Function(f) DirectCast(f, introductory).btndone,
                           Function(f) DirectCast(f, introductory).PictureBox1}
                       OnModal(Sub(f)
                                   Click(closer(f))
                                   ' Not Visible right after the click shows that the form closed
                                   ' while the handler was still running.
                                   closedBy.Add(Not f.Visible)
                               End Sub)
                       w.Menuintroductory.PerformClick()
                   Next
                   OnModal(Sub(f)
                               ' About's name label must equal Title before OK closes it.
                               Assert.Equal(Title, DirectCast(f, about).lblname.Text)
                               Click(DirectCast(f, about).btnok)
                               closedBy.Add(Not f.Visible)
                           End Sub)
                   w.Menuabout.PerformClick()
                   Assert.Equal({True, True, True}, closedBy)
               End Sub)
    End Sub

    <Fact>
    Public Sub Quit_and_closing_the_window_ask_and_No_keeps_it_open()
        Ui.Run(Sub()
                   ' A fresh mainform is used instead of MainWindow(), because this test quits it
                   ' and the shared window must stay open for the other tests.
                   Dim w As New mainform
                   w.Show()
                   Dim shown As New List(Of String)
                   OnMessage(DialogResult.No, shown)
                   w.Menuquit.PerformClick()
                   Assert.True(w.Visible)
                   OnMessage(DialogResult.No, shown)
                   ' Closing the window asks the same question as Quit, and No keeps it visible.
                   ' The final Yes on Quit hides it, which makes three questions in all.
                   w.Close()
                   Assert.True(w.Visible)
                   OnMessage(DialogResult.Yes, shown)
                   w.Menuquit.PerformClick()
                   Assert.False(w.Visible)
                   Assert.Equal(3, shown.Count)
                   Assert.All(shown, Sub(text) Assert.StartsWith("are you sure", text))
               End Sub)
    End Sub
End Class
