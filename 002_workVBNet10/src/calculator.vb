''' <summary>
''' A Windows Forms calculator: digit buttons build the number shown in CalcField as text, and
''' operator buttons fold that number into a running total in mOp1 using the operator pressed
''' before. All operator buttons and CalcRes go through CalcRes_Click, which uses mNumOps and
''' mLastInput to decide whether to store a first operand or apply the pending mOpFlag, and then
''' writes the step to ListBox1 as a tape. Cancel and CE reset state and clear the tape, and
''' FirstFlag makes the next operator press start a new header. The detail button widens the form to
''' show the tape or narrows it to hide it.
''' </summary>
Public Class calculator

    ''' <summary>
    ''' Kind of the last input; handlers compare mLastInput with it to decide whether a digit starts
    ''' a new number or extends the current one.
    ''' </summary>
    Private Enum Operation As Integer
        None
        Operand
        [Operator]
        CE
        Cancel
    End Enum

    ' operand and result
    Private mOp1 As Double
    ''' <summary>
    ''' mOp2 is the operand just parsed from CalcField when a pending operator is applied, while
    ''' mOp1 keeps the running result.
    ''' </summary>
    Private mOp2 As Double


    ''' <summary>
    ''' Operands held: 0 after Reset, 1 once a first operand is stored, and 2 only briefly inside
    ''' CalcRes_Click before it is set back to 1.
    ''' </summary>
    Private mNumOps As Integer

    ''' <summary>
    ''' Starts as None (0) until the first button press.
    ''' </summary>
    Private mLastInput As Operation


    ''' <summary>
    ''' Text of the last operator button, applied when the next operator arrives; mOpPrev keeps the
    ''' one before so CE can restore it.
    ''' </summary>
    Private mOpFlag As String
    Private mOpPrev As String

    Private mMinus As String = "-"


    Private mDecValue As String = "."


    ''' <summary>
    ''' True while a number is being typed; cleared by an operator press so backspace cannot edit a
    ''' shown result.
    ''' </summary>
    Private mAllowBackSpace As Boolean
    Private FirstFlag As Boolean
    Private Sub calculator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Btndetail　-------------------
        Btndetail.Text = "detail"
        Btndetail.Left = CalcCan.Left
        ' Puts the button in the Cancel button's column, with its bottom level with CalcField's
        ' bottom.
        Btndetail.Top = CalcField.Top + CalcField.Height - Btndetail.Height

        'Listbox　位置変更　-------------------
        ListBox1.Top = CalcField.Top + (CalcBS.Top + CalcBS.Height - CalcField.Top) / 2 - ListBox1.Height / 2
        ' The tape sits right of the Cancel button with a gap of 1.25 × Calc6.Left (e.g. 8 gives
        ' 10), and the form width set next cuts it off until detail is pressed.
        ListBox1.Left = CalcCan.Left + CalcCan.Width + Calc6.Left * (5.0 / 4)

        'Form----------------------
        Me.Width = (ListBox1.Left + Calc6.Left * (1.0 / 2))
    End Sub
    Private Sub calculator_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        ' The tape is cleared on each activation, so switching away and back starts a fresh
        ' history.
        ListBox1.Items.Clear()
        FirstFlag = True

    End Sub

    Private Sub Calc0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calc0.Click
        CalcNum_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Shared by all digit buttons and the decimal button; the button's Text is the character
    ''' appended. A digit after anything but an operand first resets the field to "0", so it starts
    ''' a new number instead of appending to a result.
    ''' </summary>
    Private Sub CalcNum_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        mAllowBackSpace = True
        If mLastInput <> Operation.Operand Then
            CalcField.Text = "0"
        End If

        ' format the text of the current Calc Field number

        Dim ctlButton As Button = CType(sender, Button)

        FormatEditField(ctlButton.Text)
        mLastInput = Operation.Operand

    End Sub

    ''' <summary>
    ''' A decimal point is appended only if none is present, and a lone "0" is replaced by a digit:
    ''' "0"+"7" gives "7", "0"+"." gives "0.", and "12." ignores a second ".".
    ''' </summary>
    Private Sub FormatEditField(ByVal NewChar As String)
        Dim editVal As String

        editVal = CalcField.Text

        If NewChar = mDecValue Then
            If InStr(editVal, mDecValue) > 0 Then
                Return
            Else
                editVal = editVal & mDecValue
            End If

        Else
            If editVal = "0" Then
                editVal = NewChar
            Else
                editVal = editVal & NewChar
            End If
        End If

        CalcField.Text = editVal
    End Sub
    Private Sub Calc1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calc1.Click
        CalcNum_Click(sender, e)
    End Sub
    Private Sub Calc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calc2.Click
        CalcNum_Click(sender, e)
    End Sub
    Private Sub Calc3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calc3.Click
        CalcNum_Click(sender, e)
    End Sub
    Private Sub Calc4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calc4.Click
        CalcNum_Click(sender, e)
    End Sub
    Private Sub Calc5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calc5.Click
        CalcNum_Click(sender, e)
    End Sub
    Private Sub Calc6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calc6.Click
        CalcNum_Click(sender, e)
    End Sub
    Private Sub Calc7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calc7.Click
        CalcNum_Click(sender, e)
    End Sub
    Private Sub Calc8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calc8.Click
        CalcNum_Click(sender, e)
    End Sub
    Private Sub Calc9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calc9.Click
        CalcNum_Click(sender, e)
    End Sub
    Private Sub CalcDec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcDec.Click
        CalcNum_Click(sender, e)
    End Sub


    Private Sub CalcPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcPlus.Click
        CalcRes_Click(sender, e)
    End Sub

    Private Sub CalcRes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalcRes.Click
        Dim minus As String = "-"

        Dim i As Integer

        mAllowBackSpace = False

        ' Digits typed since the last operator count as one operand; two operator presses in a row
        ' leave mNumOps at 1, so the second only replaces mOpFlag.
        If mLastInput = Operation.Operand Then
            mNumOps = mNumOps + 1
        End If



        Select Case mNumOps
            Case 1

                If ListBox1.Items.Count = 0 Then '一番目の場合listboxに記録
                    ListBox1.Items.Add(CalcField.Text)
                End If
                ' Example "3 +": mOp1 becomes 3, the list gets "3", and the header block below
                ' then adds the header and " 3".
                mOp1 = Double.Parse(CalcField.Text)

            Case 2
                mOp2 = Double.Parse(CalcField.Text)

                Select Case mOpFlag
                    Case "+"
                        mOp1 = mOp1 + mOp2
                    Case "-"
                        mOp1 = mOp1 - mOp2

                    Case "*"
                        mOp1 = mOp1 * mOp2

                    Case "/"
                        ' handle divide by zero:
                        If mOp2 = 0 Then
                            ' On a zero divisor mOp1 is left unchanged, so the first operand stays
                            ' shown as the result.
                            MsgBox("Can't divide by zero! ...", _
                            MsgBoxStyle.Information, Title)
                        Else
                            mOp1 = mOp1 / mOp2
                        End If

                    ' After "=", a newly typed number replaces the total instead of combining with
                    ' it.
                    Case "="
                        mOp1 = mOp2
                End Select

                If mOpFlag = "=" Then

                Else
                    ListBox1.Items.Add(mOpFlag)
                    If mNumOps = 2 Then
                        ListBox1.Items.Add(" " & mOp2.ToString)
                    End If

                End If

                CalcField.Text = mOp1.ToString
                ' The result becomes the first operand of the next step.
                mNumOps = 1

                If mOpFlag = "=" Then ' 結果を表示、改行
                    ListBox1.Items.Add(" .......... new operation ..........")
                    ListBox1.Items.Add(" " & mOp1.ToString)
                    ' Selecting the last item scrolls the tape to the newest line.
                    ListBox1.SelectedIndex = ListBox1.Items.Count - 1
                Else

                    ' The loop runs 2L−3 times for a result of length L ≥ 2, giving 2L−2 dashes
                    ' ("15" gives "--"); a one-character result keeps the single "-".
                    For i = 0 To Len(mOp1.ToString) * 2 - 4 ' 結果-を表示、改行
                        minus = minus + "-"
                    Next
                    ListBox1.Items.Add(" " & minus)
                    ListBox1.Items.Add(" " & mOp1.ToString)
                    ListBox1.SelectedIndex = ListBox1.Items.Count - 1
                End If
        End Select
        mLastInput = Operation.Operator
        ' Saved before mOpFlag is overwritten so CE can undo this operator press.
        mOpPrev = mOpFlag

        Dim ctlButton As Button = CType(sender, Button)
        ' The button text must be "+", "-", "*", "/" or "=" to be matched when the next operand
        ' arrives.
        mOpFlag = ctlButton.Text

        ' Writes the header only on the first operator press after the form is activated, Cancel or CE.
        If FirstFlag = True Then
            ListBox1.Items.Add(" .......... new operation ..........")
            ' mNumOps is 0 when an operator is pressed after Cancel without digits, so no value is
            ' logged then.
            If mNumOps = 1 Then
                ListBox1.Items.Add(" " & mOp1)
            End If
        End If
        FirstFlag = False
    End Sub

    Private Sub CalcSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcSub.Click
        CalcRes_Click(sender, e)
    End Sub
    Private Sub CalcMul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcMul.Click
        CalcRes_Click(sender, e)
    End Sub
    Private Sub CalcDiv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcDiv.Click
        CalcRes_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Toggles a leading "-" on a number being typed and leaves "0" unsigned; after any other input
    ''' it sets the field to "0". Either way the field then counts as an operand for the next
    ''' operator.
    ''' </summary>
    Private Sub CalcSign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcSign.Click

        If mLastInput <> Operation.Operand Then
            CalcField.Text = "0"
        Else
            If Mid(CalcField.Text, 1, 1) = mMinus Then
                CalcField.Text = Mid(CalcField.Text, 2)
            Else
                If CalcField.Text <> "0" Then
                    CalcField.Text = mMinus & CalcField.Text
                End If
            End If
        End If

        mLastInput = Operation.Operand
    End Sub

    Private Sub CalcCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcCan.Click
        Reset()
        ListBox1.Items.Clear()
        FirstFlag = True
    End Sub

    ''' <summary>
    ''' Restores the startup state; the tape and FirstFlag are handled by the callers.
    ''' </summary>
    Private Sub Reset()
        mOp1 = 0
        mOp2 = 0
        mNumOps = 0
        mLastInput = Operation.None
        mOpFlag = ""
        mOpPrev = ""
        CalcField.Text = "0"
        mAllowBackSpace = True
    End Sub

    ''' <summary>
    ''' While typing, only the current entry is cleared and mOp1 and the pending operator are kept;
    ''' right after an operator, the earlier operator is restored. The tape is cleared in both
    ''' cases.
    ''' </summary>
    Private Sub CalcCE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcCE.Click

        If mLastInput = Operation.Operand Then
            CalcField.Text = "0"
        ElseIf mLastInput = Operation.Operator Then
            mOpFlag = mOpPrev
        End If


        mLastInput = Operation.CE
        ListBox1.Items.Clear()
        FirstFlag = True
    End Sub

    ''' <summary>
    ''' Drops the last character, and a single character becomes "0"; "-5" becomes "-" and is then
    ''' turned into "0".
    ''' </summary>
    Private Sub CalcBS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcBS.Click
        Dim bsVal As String

        If mAllowBackSpace Then
            bsVal = CalcField.Text
            If Len(bsVal) > 1 Then
                bsVal = Mid(bsVal, 1, Len(bsVal) - 1)
            Else
                bsVal = "0"
            End If

            If bsVal = mMinus Then
                bsVal = "0"
            End If

            CalcField.Text = bsVal
        End If
    End Sub


    ''' <summary>
    ''' Showing widens the form to the tape's right edge plus 2 × Calc6.Left; hiding returns to the
    ''' width set in Load.
    ''' </summary>
    Private Sub Btndetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btndetail.Click
        If Btndetail.Text = "detail" Then

            'form width
            Me.Width = ListBox1.Left + ListBox1.Width + Calc6.Left * 2

            'btn text
            Btndetail.Text = "hide"
        ElseIf Btndetail.Text = "hide" Then


            'form width
            Me.Width = ListBox1.Left + Calc6.Left * 1 / 2


            'btn txt
            Btndetail.Text = "detail"
        End If

    End Sub

End Class
