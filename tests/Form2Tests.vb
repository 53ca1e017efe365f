''' <summary>
''' Tests drive the order form through its own controls. Each purchase test shows the form, sets a
''' quantity or picks a licence radio button, then calls Buy, which answers the message box from a
''' timer and reads the launched address back out of the runtime's process log. Buy needs
''' MONO_LOG_DEST to name that log file. The start test runs the built assembly under mono and polls
''' for a visible window whose title matches a freshly made Form2.
''' </summary>
Public Class Form2Tests

    ' Presses BUY, answers the message box with its button of that text, and returns the address
    ' that Process.Start handed on, as Mono's process log has it.
    Private Shared Function Buy(form As Form2, answer As String) As String
        ' The timer must be started before the click, because PerformClick blocks while the modal
        ' box is open. Its ticks still run in that box's message loop and find the box as the
        ' first open form other than the order form.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot form)
                If box IsNot Nothing Then
                    timer.Stop()
                    box.Controls.OfType(Of Button)().First(Function(b) b.Text = answer).PerformClick()
                End If
            End Sub
        timer.Start()
        ' The address cannot be started as an executable, so the click is expected to end in
        ' Win32Exception. That failure writes the log line read below.
        Assert.Throws(Of Win32Exception)(Sub() CType(form.Controls("Button1"), Button).PerformClick())
        timer.Dispose()
        Const Marker = "Couldn't find executable "
        ' FileShare.ReadWrite lets the log be read while the runtime still holds it open for
        ' writing.
        Using log As New StreamReader(New FileStream(Environment.GetEnvironmentVariable("MONO_LOG_DEST"), FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            ' Last takes the newest matching entry, so earlier Buy calls in the same test do not
            ' leak in.
            Dim line = log.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Last(Function(l) l.Contains(Marker))
            Return line.Substring(line.IndexOf(Marker) + Marker.Length)
        End Using
    End Function

    Private Shared Sub Choose(form As Form2, licence As String)
        CType(form.Controls(licence), RadioButton).Checked = True
    End Sub

    <Fact>
    Public Sub StartOpensTheOrderWindow()
        Dim title As String
        Using form As New Form2()
            title = form.Text
        End Using
        Using program = Process.Start("mono", """" & GetType(Form2).Assembly.Location & """")
            Try
                ' The loop makes up to 60 polls, 500 ms apart, so it waits about 30 seconds before
                ' failing.
                For attempt = 1 To 60
                    Assert.False(program.HasExited, "the program ended instead of opening its window")
                    Using search = Process.Start(New ProcessStartInfo("xdotool", "search --onlyvisible --name """ & title & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                        search.WaitForExit()
                        ' Exit code 0 from the window search means a visible window with that
                        ' title exists.
                        If search.ExitCode = 0 Then Return
                    End Using
                    Threading.Thread.Sleep(500)
                Next
                Assert.Fail("the order window did not come up")
            Finally
                ' The program is killed in Finally, so it does not outlive the test whether the
                ' test passes or fails.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub YesBuysTheChosenLicenceThroughPayPalLessTenPercent()
        Using form As New Form2()
            form.Show()
            CType(form.Controls("NumericUpDown1"), NumericUpDown).Value = 3
            Dim singleLicence = Buy(form, "Yes")
            Assert.StartsWith("https://www.paypal.com/xclick/", singleLicence)
            Assert.EndsWith("&amount=446.36&quantity=3", singleLicence)

            Choose(form, "RadioButton2")
            Dim site = Buy(form, "Yes")
            Assert.StartsWith("https://www.paypal.com/xclick/", site)
            Assert.EndsWith("&amount=2246.36", site)

            Choose(form, "RadioButton3")
            Assert.EndsWith("&amount=4496.36", Buy(form, "Yes"))
        End Using
    End Sub

    <Fact>
    Public Sub NoBuysThroughTheResellerWhateverLicence()
        Using form As New Form2()
            form.Show()
            Choose(form, "RadioButton3")
            Assert.Equal("https://shopper.mycommerce.com/checkout/product/PRODUCT-ID", Buy(form, "No"))
        End Using
    End Sub
End Class
