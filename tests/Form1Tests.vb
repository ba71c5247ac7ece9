''' <summary>
''' Drives Form1 through its controls the way a user would. Each test shows a new form, picks a
''' month, types an amount, clicks the button and reads the result box. The help test uses a 100 ms
''' timer to catch the modal message box, read its text and close it. The exit test starts the built
''' program under mono, scripts mouse clicks with xdotool and checks that the process ends with code
''' 0.
''' </summary>
Public Class Form1Tests

    Private Shared Function Shown() As Form1
        Dim f As New Form1()
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Controls are looked up by name in f.Controls, so each one must be a direct child of the
    ''' form. The month and amount are set before the click.
    ''' </summary>
    Private Shared Function Compute(f As Form1, month As String, amount As String) As String
        CType(f.Controls("ComboBox1"), ComboBox).SelectedItem = month
        f.Controls("TextBox1").Text = amount
        CType(f.Controls("Button1"), Button).PerformClick()
        Return f.Controls("TextBox2").Text
    End Function

    <Fact>
    Public Sub OpensWithTheTwelveMonths()
        Using f = Shown()
            Assert.Equal({"يناير", "فبراير", "مارس", "ابريل", "مايو", "يونيه", "يوليه", "اغسطس", "سبتمبر", "اكتوبر", "نوفمبر", "ديسمبر"},
                         CType(f.Controls("ComboBox1"), ComboBox).Items.Cast(Of String)())
        End Using
    End Sub

    <Theory>
    <InlineData("يناير", "999", 5.25)>
    <InlineData("يناير", "1000", 17.5)>
    <InlineData("يناير", "4999", 17.5)>
    <InlineData("يناير", "5000", 24.5)>
    <InlineData("ديسمبر", "60000", 36)>
    Public Sub ButtonShowsTheValueOfTheMonthAndBand(month As String, amount As String, expected As Double)
        Using f = Shown()
            ' CStr formats the expected Double with the current culture, so 17.5 only matches if
            ' the form writes its result in the same format.
            Assert.Equal(CStr(expected), Compute(f, month, amount))
        End Using
    End Sub

    <Fact>
    Public Sub EmptyAmountAndAmountOffTheTableClearTheResult()
        Using f = Shown()
            ' A valid value is computed first, so the empty result shows that the field was
            ' cleared and not merely left blank.
            Compute(f, "يناير", "500")
            Assert.Equal("", Compute(f, "يناير", ""))
            Compute(f, "يناير", "500")
            Assert.Equal("", Compute(f, "فبراير", "500000"))
        End Using
    End Sub

    <Fact>
    Public Sub HelpItemShowsTheMessage()
        Dim message As String = Nothing
        Using f = Shown(), closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick,
                Sub()
                    ' Any open form other than f counts as the message box. If none has appeared
                    ' yet, the handler waits for the next tick.
                    Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(o) o IsNot f)
                    If box Is Nothing Then Return
                    ' Mono draws the message box's text itself and hands it to accessibility as UIAMessage.
                    message = box.GetType().GetProperty("UIAMessage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                    closer.Stop()
                    box.Close()
                End Sub
            closer.Start()
            ' PerformClick returns only after the timer handler closes the modal box.
            CType(f.MainMenuStrip.Items("HelpToolStripMenuItem"), ToolStripMenuItem).DropDownItems("مساعدهToolStripMenuItem").PerformClick()
        End Using
        Assert.Equal("أخوكم كريم النجار ونرجوكم الدعاء لنا بصالح الاعمال", message)
    End Sub

    <Fact>
    Public Sub FileExitEndsTheProgram()
        Using program = Process.Start("mono", """" & IO.Path.Combine(AppContext.BaseDirectory, "WindowsApplication1.exe") & """"),
              user = Process.Start("xdotool", "search --sync --name ^Form1$ sleep 1 mousemove --window %1 25 12 click 1 sleep 1 mousemove --window %1 40 36 click 1")
            Try
                Assert.True(program.WaitForExit(30000))
                Assert.Equal(0, program.ExitCode)
            Finally
                ' Whichever process is still running is killed, so a failed assertion leaves
                ' neither one behind.
                If Not program.HasExited Then program.Kill()
                If Not user.HasExited Then user.Kill()
            End Try
        End Using
    End Sub
End Class
