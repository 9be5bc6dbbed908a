' A four-function calculator on a Windows Forms window, where the Display text box holds the
' number being typed. Digit and point handlers build that number as text. Each operator handler
' saves the display as the first operand together with the pending operator. The equals handler
' parses both operands with CDec and writes the result back. Two flags are shared by every
' handler: replaceDisplay makes the next digit or point start a new number instead of appending,
' and dUsed blocks a second decimal point.
Imports System.Windows.Forms

Public Class Form1
    ''' <summary>
    ''' Display text captured by the last operator button; EqualsButton_Click parses it as the first
    ''' operand.
    ''' </summary>
    Dim opN As String = "N"
    ''' <summary>
    ''' Pending operator, one of "+", "-", "*" or "/"; it stays Nothing until an operator button is
    ''' pressed, so equals then matches no branch.
    ''' </summary>
    Dim opO As String
    ''' <summary>
    ''' Set after an operator or equals so the next digit or point replaces the display; each digit
    ''' and point clears it.
    ''' </summary>
    Dim replaceDisplay As Boolean = False
    ''' <summary>
    ''' True once the current number has a decimal point; cleared by Clear, operators, equals and by
    ''' backspacing over a point.
    ''' </summary>
    Dim dUsed As Boolean = False
    Private Sub MenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton.Click
        ' ShowDialog blocks this window until CMenu is closed.
        CMenu.ShowDialog()
    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        ' Only the display and flags are reset; opN and opO survive, so a later equals still
        ' applies the earlier operator.
        Display.Text = "0"
        dUsed = False
        replaceDisplay = False
    End Sub

    Private Sub BackspaceButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackspaceButton.Click
        ' Any exception here is caught and reported with a message box.
        Try
            ' Any text of one character or less falls to the Else branch and becomes "0". Dropping
            ' a trailing "." also clears dUsed so a point can be typed again. For example, "12."
            ' becomes "12" and "7" becomes "0".
            If Display.Text <> "" And Display.Text <> "." And Display.Text <> "0" And Display.Text <> "1" And Display.Text <> "2" And Display.Text <> "3" And Display.Text <> "4" And Display.Text <> "5" And Display.Text <> "6" And Display.Text <> "7" And Display.Text <> "8" And Display.Text <> "9" And Display.Text.EndsWith(".") Then
                Display.Text = Display.Text.Substring(0, Display.Text.Length - 1)
                dUsed = False
            ElseIf Display.Text <> "" And Display.Text <> "." And Display.Text <> "0" And Display.Text <> "1" And Display.Text <> "2" And Display.Text <> "3" And Display.Text <> "4" And Display.Text <> "5" And Display.Text <> "6" And Display.Text <> "7" And Display.Text <> "8" And Display.Text <> "9" Then
                Display.Text = Display.Text.Substring(0, Display.Text.Length - 1)
            Else
                Display.Text = "0"
                replaceDisplay = False
                dUsed = False
            End If
        Catch Ex As Exception
            MessageBox.Show("An error occured.")
        End Try
    End Sub

    Private Sub OneButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OneButton.Click
        ' After an operator or equals the digit starts a new number. Otherwise a lone "0" is
        ' replaced so no leading zero builds up, and any other text is appended. For example, "12"
        ' becomes "123", while after pressing "+" the same "12" becomes "3".
        If replaceDisplay = True Then
            Display.Text = "1"
        Else
            If Display.Text = "0" Then
                Display.Text = "1"
            Else
                Display.Text = Display.Text + "1"
            End If
        End If
        replaceDisplay = False
    End Sub

    Private Sub TwoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwoButton.Click
        If replaceDisplay = True Then
            Display.Text = "2"
        Else
            If Display.Text = "0" Then
                Display.Text = "2"
            Else
                Display.Text = Display.Text + "2"
            End If
        End If
        replaceDisplay = False
    End Sub

    Private Sub ThreeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThreeButton.Click
        If replaceDisplay = True Then
            Display.Text = "3"
        Else
            If Display.Text = "0" Then
                Display.Text = "3"
            Else
                Display.Text = Display.Text + "3"
            End If
        End If
        replaceDisplay = False
    End Sub

    Private Sub ZeroButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZeroButton.Click
        If replaceDisplay = True Then
            Display.Text = "0"
        Else
            ' With "0" shown, the text is left as "0", so repeated zeros never pile up in front of
            ' a number.
            If Display.Text = "0" Then
                Display.Text = "0"
            Else
                Display.Text = Display.Text + "0"
            End If
        End If
        replaceDisplay = False
    End Sub

    Private Sub FourButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourButton.Click
        If replaceDisplay = True Then
            Display.Text = "4"
        Else
            If Display.Text = "0" Then
                Display.Text = "4"
            Else
                Display.Text = Display.Text + "4"
            End If
        End If
        replaceDisplay = False
    End Sub

    Private Sub FiveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiveButton.Click
        If replaceDisplay = True Then
            Display.Text = "5"
        Else
            If Display.Text = "0" Then
                Display.Text = "5"
            Else
                Display.Text = Display.Text + "5"
            End If
        End If
        replaceDisplay = False
    End Sub

    Private Sub SixButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SixButton.Click
        If replaceDisplay = True Then
            Display.Text = "6"
        Else
            If Display.Text = "0" Then
                Display.Text = "6"
            Else
                Display.Text = Display.Text + "6"
            End If
        End If
        replaceDisplay = False
    End Sub

    Private Sub SevenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SevenButton.Click
        If replaceDisplay = True Then
            Display.Text = "7"
        Else
            If Display.Text = "0" Then
                Display.Text = "7"
            Else
                Display.Text = Display.Text + "7"
            End If
        End If
        replaceDisplay = False
    End Sub

    Private Sub EightButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EightButton.Click
        If replaceDisplay = True Then
            Display.Text = "8"
        Else
            If Display.Text = "0" Then
                Display.Text = "8"
            Else
                Display.Text = Display.Text + "8"
            End If
        End If
        replaceDisplay = False
    End Sub

    Private Sub NineButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NineButton.Click
        If replaceDisplay = True Then
            Display.Text = "9"
        Else
            If Display.Text = "0" Then
                Display.Text = "9"
            Else
                Display.Text = Display.Text + "9"
            End If
        End If
        replaceDisplay = False
    End Sub

    Private Sub PointButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PointButton.Click
        ' A second point is ignored, but both flags are still set below, so replaceDisplay is
        ' cleared even though nothing was typed.
        If dUsed = True Then
        Else
            If replaceDisplay = True Then
                ' After an operator the new number starts as "." alone.
                Display.Text = "."
            Else
                Display.Text = Display.Text + "."
            End If
        End If
        dUsed = True
        replaceDisplay = False
    End Sub

    Private Sub PlusButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlusButton.Click
        ' Nothing is evaluated here. Pressing "+" after "2", "+", "3" stores "3" as the first
        ' operand, and the 2 is no longer used.
        opN = Display.Text
        opO = "+"
        replaceDisplay = True
        dUsed = False
    End Sub

    Private Sub EqualsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EqualsButton.Click
        ' The display is the second operand and opN the first. Because opN and opO are left as
        ' they are, pressing equals again repeats the operation on the result. For example, opN
        ' "10", "-" and display "4" give "6", and a second press gives 10 - 6 = 4.
        Try
            ' CDec fails on text that is not a number, such as an empty display, and the Catch
            ' shows the message instead.
            Dim inp1 As Decimal = CDec(Display.Text)
            Dim inp2 As Decimal = CDec(opN)
            If opO = "+" Then
                ' The Decimal result is implicitly converted back to text for the display. For
                ' example, opN "10", operator "+" and display "4" give "14".
                Display.Text = inp2 + inp1
                replaceDisplay = True
            ElseIf opO = "-" Then
                Display.Text = inp2 - inp1
                replaceDisplay = True
            ElseIf opO = "*" Then
                Display.Text = inp2 * inp1
                replaceDisplay = True
            ElseIf opO = "/" Then
                ' A zero divisor makes Decimal division throw, which the Catch below reports.
                Display.Text = inp2 / inp1
                replaceDisplay = True
            End If
            ' The result is a finished number, so a point may be typed into the next one.
            dUsed = False
        Catch ex As Exception
            MessageBox.Show("An error occured. Please try again. If that doesn't resolve the issue, try restarting the app by ending the app by Task Manager and restarting it. If it is still not fixed, please contact Sample Software at support@samplesoftware.example")
        End Try
    End Sub

    Private Sub MinusButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinusButton.Click
        ' Same steps as PlusButton_Click with "-" as the operator; the saved text becomes the
        ' minuend.
        opN = Display.Text
        opO = "-"
        replaceDisplay = True
        dUsed = False

    End Sub

    Private Sub TimesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimesButton.Click
        ' Same steps as PlusButton_Click with "*" as the operator.
        opN = Display.Text
        opO = "*"
        replaceDisplay = True
        dUsed = False
    End Sub

    Private Sub DivideButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DivideButton.Click
        ' Same steps as PlusButton_Click with "/" as the operator; the saved text becomes the
        ' dividend and the next number typed is the divisor.
        opN = Display.Text
        opO = "/"
        replaceDisplay = True
        dUsed = False
    End Sub
End Class
