''' <summary>
''' Drives Form1 as the program starts it, pressing its keys by their text.
''' </summary>
Public Class Form1Tests
    ' The program's own start: My.MyApplication names its main form in OnCreateMainForm.
    Private Shared Function Start() As Form
        ' My.MyApplication is not public, so it is found by its name in the program's assembly and
        ' built through its non-public constructor.
        Dim applicationType As Type = GetType(Calculator7.Form1).Assembly.GetType("Calculator7.My.MyApplication")
        Dim app As Object = Activator.CreateInstance(applicationType, True)
        ' OnCreateMainForm sets the protected MainForm property, which is read back the same way,
        ' so the test gets the same form type the program would start with.
        applicationType.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim form As Form = applicationType.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
        ' Showing the form matters because PerformClick does nothing on a button that cannot be
        ' selected, and a hidden button cannot be selected.
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Keys are separated by single spaces, and only buttons placed directly on the form are
    ''' searched. Single fails the test when no button or more than one button carries that text.
    ''' </summary>
    Private Shared Sub Press(ByVal target As Form, ByVal keys As String)
        For Each key As String In keys.Split(" "c)
            target.Controls.OfType(Of Button)().Single(Function(b) b.Text = key).PerformClick()
        Next
    End Sub

    Private Shared Function Display(ByVal form As Form) As String
        ' The control is looked up by its Name, not by its Text.
        Return form.Controls("Display").Text
    End Function

    ' A timer started before the key answers the dialog that the key opens: it presses the named
    ' key there, or closes the dialog. Returns the dialog's type name, or Nothing if none opened.
    Private Shared Function PressAnswering(ByVal target As Form, ByVal key As String, Optional ByVal answer As String = Nothing) As String
        Dim opened As String = Nothing
        ' A Windows Forms timer ticks only while a message loop runs. Here that loop is the modal
        ' loop of the dialog the key opens. If no dialog opens, Press returns without ticking, and
        ' opened stays Nothing.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot target AndAlso f.Visible)
                                   If dialog Is Nothing Then Return
                                   ' The timer is stopped first so that a later tick, raised while
                                   ' Press runs inside the dialog, cannot act on the dialog again.
                                   timer.Stop()
                                   opened = dialog.GetType().Name
                                   ' Ending the dialog, by closing it or by its own key, ends its
                                   ' loop, which lets Press on the target return.
                                   If answer Is Nothing Then dialog.Close() Else Press(dialog, answer)
                               End Sub
        timer.Start()
        Press(target, key)
        timer.Dispose()
        Return opened
    End Function

    <Fact>
    Public Sub StartsWithItsIconAndZero()
        Using form As Form = Start()
            Assert.NotNull(form.Icon)
            Assert.Equal("0", Display(form))
        End Using
    End Sub

    <Fact>
    Public Sub DigitsAndPointBuildTheDisplay()
        Using form As Form = Start()
            ' The leading zero is replaced, and the second point is ignored.
            Press(form, "0 5 . 2 . 7")
            Assert.Equal("5.27", Display(form))
        End Using
    End Sub

    <Fact>
    Public Sub OperatorsAndEqualsGiveTheResult()
        Using form As Form = Start()
            ' The last row has no C, so a digit pressed after a result starts a new number.
            For Each row As String() In {New String() {"1 2 . 5 * 4 =", "50.0"}, New String() {"C 1 0 - 4 =", "6"},
                                         New String() {"C 7 + 8 =", "15"}, New String() {"C 9 / 2 =", "4.5"},
                                         New String() {"2 * 3 =", "6"}}
                Press(form, row(0))
                Assert.Equal(row(1), Display(form))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EqualsWithoutOperatorAndDivisionByZeroShowTheErrorAndKeepTheDisplay()
        Using form As Form = Start()
            Press(form, "4 2")
            Assert.Equal("MessageBoxForm", PressAnswering(form, "="))
            Assert.Equal("42", Display(form))
            ' Dividing 42 by zero leaves the divisor 0 on the display.
            Press(form, "/ 0")
            Assert.Equal("MessageBoxForm", PressAnswering(form, "="))
            Assert.Equal("0", Display(form))
        End Using
    End Sub

    <Fact>
    Public Sub ClearSetsZeroAndAllowsAPointAgain()
        Using form As Form = Start()
            Press(form, "1 . 5 C")
            Assert.Equal("0", Display(form))
            Press(form, ". 5")
            Assert.Equal("0.5", Display(form))
        End Using
    End Sub

    <Fact>
    Public Sub BackspaceDropsTheLastCharacter()
        Using form As Form = Start()
            ' "12." becomes "12". Then "12.3" is cut back to "12." and "12" and finally "1".
            ' Removing the last digit leaves "0".
            Press(form, "1 2 . <")
            Assert.Equal("12", Display(form))
            Press(form, ". 3 < < <")
            Assert.Equal("1", Display(form))
            Press(form, "<")
            Assert.Equal("0", Display(form))
        End Using
    End Sub

    <Fact>
    Public Sub MenuBackKeepsTheCalculationAndMenuOpensAgain()
        Using form As Form = Start()
            Press(form, "1 2 + 3")
            Assert.Equal("CMenu", PressAnswering(form, "Menu", "Back"))
            Assert.Equal("3", Display(form))
            ' The menu opens again, and 12 + 3 still gives 15 afterwards.
            Assert.Equal("CMenu", PressAnswering(form, "Menu", "Back"))
            Press(form, "=")
            Assert.Equal("15", Display(form))
        End Using
    End Sub

    <Fact>
    Public Sub MenuExitEndsTheProgram()
        ' The program as a user starts it, its keys clicked by xdotool through their own windows,
        ' once the windows that earlier tests closed have left the display.
        Application.DoEvents()
        ' End would also end this test process, so the program runs in its own mono process.
        Dim program As Process = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Calculator7.exe") & """") With {.UseShellExecute = False})
        ' Each search waits until a window with exactly that title is visible, then clicks inside
        ' it at 50,50.
        Dim clicks As Process = Process.Start(New ProcessStartInfo("xdotool", "search --sync --onlyvisible --name ^Menu$ sleep 1 mousemove --window %1 50 50 click 1 " &
                                                                            "search --sync --onlyvisible --name ^Exit$ sleep 1 mousemove --window %1 50 50 click 1") With {.UseShellExecute = False})
        Dim ended As Boolean = program.WaitForExit(30000)
        ' Both processes are killed if still running, so none outlives the test. The exit code
        ' that End gives is expected to be 0.
        If Not ended Then program.Kill()
        If Not clicks.HasExited Then clicks.Kill()
        Assert.True(ended)
        Assert.Equal(0, program.ExitCode)
    End Sub
End Class
