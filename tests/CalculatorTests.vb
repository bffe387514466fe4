''' <summary>
''' Drives the calculator form through WithCalculator, which arms OnModal before the menu click,
''' presses the keys from inside the form's modal loop, runs the check, and closes the form in
''' Finally. The keys come from a function of the opened form because the instance is known only
''' inside that handler. The divide test uses this function to arm its message answer at the right
''' moment.
''' </summary>
Public Class CalculatorTests

    ''' <summary>Opens a calculator from the main window's menu, presses keys on it, then closes it.</summary>
    Private Shared Sub WithCalculator(ByVal keys As Func(Of calculator, IEnumerable(Of Button)), ByVal check As Action(Of calculator))
        OnModal(Sub(f)
                    Dim calc = DirectCast(f, calculator)
                    Try
                        For Each key In keys(calc)
                            Click(key)
                        Next
                        check(calc)
                    Finally
                        calc.Close()
                    End Try
                End Sub)
        MainWindow().Menucal.PerformClick()
    End Sub

    <Fact>
    Public Sub Adds_12_and_3_and_shows_the_tape()
        Ui.Run(Sub() WithCalculator(Function(c) {c.Calc1, c.Calc2, c.CalcPlus, c.Calc3, c.CalcRes, c.Btndetail},
                                    Sub(c)
                                        Assert.Equal("15", c.CalcField.Text)
                                        ' The expected tape starts with the first number, then a
                                        ' "new operation" separator, then each operand with its
                                        ' sign, a "--" line, and the result. The detail button's
                                        ' caption then reads "hide".
                                        Assert.Equal({"12", " .......... new operation ..........", " 12", "+", " 3", " --", " 15"}, c.ListBox1.Items.Cast(Of String)())
                                        Assert.Equal("hide", c.Btndetail.Text)
                                    End Sub))
    End Sub

    <Fact>
    Public Sub Divide_by_zero_shows_its_message()
        Ui.Run(Sub()
                   Dim shown As New List(Of String)
                   WithCalculator(Function(c)
                                      ' This answer is armed inside the keys function, after the
                                      ' calculator is already visible, so OnModal counts the
                                      ' calculator among the existing forms and answers the
                                      ' message box raised by the result key.
                                      OnMessage(DialogResult.OK, shown)
                                      Return {c.Calc7, c.CalcDiv, c.Calc0, c.CalcRes}
                                  End Function,
                                  Sub(c) Assert.Equal("7", c.CalcField.Text))
                   Assert.Equal({"Can't divide by zero! ..."}, shown)
               End Sub)
    End Sub

    <Fact>
    Public Sub Chained_operators_apply_in_the_order_typed()
        ' The operators apply left to right: 2+3=5, 5×4=20, the second minus counts once, and
        ' 20−5=15.
        Ui.Run(Sub() WithCalculator(Function(c) {c.Calc2, c.CalcPlus, c.Calc3, c.CalcMul, c.Calc4, c.CalcSub, c.CalcSub, c.Calc5, c.CalcRes},
                                    Sub(c) Assert.Equal("15", c.CalcField.Text)))
    End Sub

    <Fact>
    Public Sub CE_clears_the_entry_and_C_clears_the_operation()
        ' CE drops the 3, so the sum is 5+4=9.
        Ui.Run(Sub() WithCalculator(Function(c) {c.Calc5, c.CalcPlus, c.Calc3, c.CalcCE, c.Calc4, c.CalcRes},
                                    Sub(c)
                                        Assert.Equal("9", c.CalcField.Text)
                                        Click(c.CalcCan)
                                        Assert.Equal("0", c.CalcField.Text)
                                        Assert.Empty(c.ListBox1.Items)
                                        ' After C, pressing 6 and then = gives 6, because no
                                        ' operation is pending.
                                        For Each key In {c.Calc6, c.CalcRes}
                                            Click(key)
                                        Next
                                        Assert.Equal("6", c.CalcField.Text)
                                    End Sub))
    End Sub

    <Fact>
    Public Sub Entry_keys_BackSpace_on_minus_5_second_point_and_sign_of_0()
        ' 5 with the sign key becomes −5, and BackSpace then leaves "0" rather than "-".
        Ui.Run(Sub() WithCalculator(Function(c) {c.Calc5, c.CalcSign, c.CalcBS},
                                    Sub(c)
                                        Assert.Equal("0", c.CalcField.Text)
                                        ' The sign key on 0 keeps 0. In 1 . 5 . 2 the second point
                                        ' is ignored, giving 1.52.
                                        For Each key In {c.CalcSign, c.Calc1, c.CalcDec, c.Calc5, c.CalcDec, c.Calc2}
                                            Click(key)
                                        Next
                                        Assert.Equal("1.52", c.CalcField.Text)
                                    End Sub))
    End Sub
End Class
