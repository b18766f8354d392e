<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets its own instance, so every test starts from a freshly shown Form1 and its Dispose
''' closes that form afterwards; tests run one at a time because of the assembly attribute above.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1

    Public Sub New()
        ' Showing the form creates its window, so its controls have handles, such as the one the
        ' cut-key test puts in its message.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ' Raises a control's event through its protected On... method, as Windows Forms does.
    Private Shared Sub Raise(ByVal target As Control, ByVal method As String, ByVal args As EventArgs)
        ' Looking the method up on Control and invoking it on the box still runs the box's own
        ' override and its event handlers, synchronously, so the caller can read the args
        ' afterwards.
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {args})
    End Sub

    ' A modal dialog blocks the click that opens it, so a timer started before the click hands the
    ' first open form other than Form1 to the action, which must close it.
    Friend Shared Sub WhenDialogOpens(ByVal action As Action(Of Form))
        ' A Windows Forms timer ticks on the UI thread, which the modal dialog's message loop
        ' keeps pumping, so ticks arrive while the opening click is still blocked.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If Not TypeOf open Is Form1 AndAlso open.Visible Then
                                           ' Stopping first keeps a later tick from handing the
                                           ' same dialog to the action twice.
                                           timer.Stop()
                                           action(open)
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    ' The worked example in CalcValues' comments.
    Friend Shared Sub EnterWorkedPlan(ByVal form As Form1)
        ' The plan's expected figures follow from txtB8's 20000: divided by 365, 52, 12 and 8760
        ' hours it gives 54.79, 384.62, 1666.67 and 2.28.
        form.txtA2.Text = "100000"
        form.txtB2.Text = "5"
        form.txtB17.Text = "500"
        form.txtC17.Text = "20"
        form.txtC24.Text = "8"
        form.txtD24.Text = "5"
    End Sub

    <Fact>
    Public Sub PlanCalculationGivesTheWorkedFigures()
        EnterWorkedPlan(form)

        Dim expected As New Dictionary(Of TextBox, String) From {
            {form.txtB8, "20000"}, {form.txtC8, "54.79"}, {form.txtD8, "384.62"}, {form.txtE8, "1666.67"}, {form.txtF8, "2.28"},
            {form.txtD17, "100"}, {form.txtE17, "400"}, {form.txtB13, "400"}, {form.txtC13, "0.14"}, {form.txtD13, "0.01"},
            {form.txtE13, "0.98"}, {form.txtF13, "3.92"}, {form.txtG13, "47.04"}, {form.txtH13, "250"},
            {form.txtE24, "40"}, {form.txtF24, "160"}, {form.txtD27, "260"}, {form.txtE27, "1920"}, {form.txtF27, "6.85"}}
        For Each pair In expected
            ' Putting the box name on both sides makes a failure show which box held the wrong
            ' text.
            Assert.Equal(pair.Key.Name & "=" & pair.Value, pair.Key.Name & "=" & pair.Key.Text)
        Next
    End Sub

    <Fact>
    Public Sub NumberBoxesTakeOnlyDigitsPointMinusAndBackspace()
        ' ChrW(8) is Backspace; each of these keys must be left unhandled, so the box keeps it.
        For Each key As Char In "0123456789.-" & ChrW(8)
            Dim press As New KeyPressEventArgs(key)
            Raise(form.txtA2, "OnKeyPress", press)
            Assert.False(press.Handled, "dropped " & AscW(key))
        Next
        Dim letter As New KeyPressEventArgs("a"c)
        Raise(form.txtA2, "OnKeyPress", letter)
        Assert.True(letter.Handled)

        ' Given the text so far, a second point or minus is dropped.
        Dim point As Short = AscW("."c), minus As Short = AscW("-"c)
        ' AcceptKeys gets the key code and the text already in the box, and drops a key by setting
        ' its code to 0, which the asserts below check.
        form.AcceptKeys(point, Form1.KeyTypes.Float, "1.5")
        form.AcceptKeys(minus, Form1.KeyTypes.Float, "-3")
        Assert.Equal(0, point)
        Assert.Equal(0, minus)
    End Sub

    <Fact>
    Public Sub CutKeyInANumberBoxIsLeftToTheBoxNotTakenByAMenu()
        form.txtA2.Text = "123"
        ' A menu item that took Ctrl+X would run here; File > Exit's End would end the test run.
        Dim cut As Keys = Keys.Control Or Keys.X
        ' &H100 is WM_KEYDOWN, aimed at the number box's own window.
        Dim key As New Message With {.Msg = &H100, .WParam = New IntPtr(Keys.X), .HWnd = form.txtA2.Handle}
        ' ProcessCmdKey returns True when the key was taken as a command along the control's
        ' chain; False leaves Ctrl+X to the box.
        Dim taken = GetType(Control).GetMethod("ProcessCmdKey", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form.txtA2, New Object() {key, cut})
        Assert.False(CBool(taken))
    End Sub

    <Fact>
    Public Sub WorkDaysAreHeldBetween240And365WhenFocusLeaves()
        form.txtC2.Text = "400"
        Raise(form.txtC2, "OnLeave", EventArgs.Empty)
        Assert.Equal("365", form.txtC2.Text)
        form.txtC2.Text = "100"
        Raise(form.txtC2, "OnLeave", EventArgs.Empty)
        Assert.Equal("240", form.txtC2.Text)
        ' An empty box counts as below the range and is raised to 240.
        form.txtC3.Text = ""
        Raise(form.txtC3, "OnLeave", EventArgs.Empty)
        Assert.Equal("240", form.txtC3.Text)
    End Sub

    <Fact>
    Public Sub CommissionIsCappedAt100Percent()
        ' Each assignment runs the form's change handlers at once, so 150% is capped to 100 before
        ' the asserts, making commission per sale the full 500 and the remainder 0.
        form.txtB17.Text = "500"
        form.txtC17.Text = "150"
        Assert.Equal("100", form.txtC17.Text)
        Assert.Equal("500", form.txtD17.Text)
        Assert.Equal("0", form.txtE17.Text)
    End Sub

    <Fact>
    Public Sub FileNewClearsTheInputsAndKeepsConstantsAndPersonalDetails()
        Dim inputs = {form.txtA2, form.txtB2, form.txtC2, form.txtC3, form.txtB17, form.txtC17, form.txtC24, form.txtD24}
        For Each box In inputs
            box.Text = "9"
        Next
        form.txtName.Text = "Ann"
        form.txtD2.Text = "50"

        form.mnuNew.PerformClick()

        For Each box In inputs
            Assert.Equal(box.Name & "=", box.Name & "=" & box.Text)
        Next
        Assert.Equal("Ann", form.txtName.Text)
        ' File > New leaves the constants alone, including txtD2's changed 50.
        Assert.Equal({"50", "12", "24", "4", "7"}, {form.txtD2.Text, form.txtE2.Text, form.txtF2.Text, form.txtG2.Text, form.txtH2.Text})
    End Sub

    <Fact>
    Public Sub FileAboutShowsNameAndVersionAndOkCloses()
        Dim shown As Form = Nothing
        Dim text As String = ""
        WhenDialogOpens(Sub(dialog)
                            shown = dialog
                            text = String.Join("|", dialog.Controls.Cast(Of Control).Select(Function(c) c.Text))
                            ' Clicking OK closes the dialog, so ShowDialog returns and the menu
                            ' click below finishes.
                            CType(dialog.AcceptButton, Button).PerformClick()
                        End Sub)

        form.mnuAbout.PerformClick()

        Assert.IsType(Of frmAbout)(shown)
        Assert.Contains("Future Now", text)
        Assert.Contains("Version 1.0.0.0", text)
        ' A dialog closed by OK is no longer visible.
        Assert.False(shown.Visible)
    End Sub
End Class
