' Tests each job of Form1 as a user does it: values typed into the mantissa and x10 exponent
' boxes, the tab selected, the button clicked, and the answer read back from the result boxes.
Public Class Form1Tests

    ''' <summary>
    ''' Runs a test on its own STA thread against a shown Form1, as Windows Forms needs.
    ''' </summary>
    Private Shared Sub WithForm(test As Action(Of WindowsApplication1.Form1))
        ' An exception thrown on the worker thread would not reach the test runner, so it is kept
        ' here and rethrown after Join.
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Dim f As New WindowsApplication1.Form1
                Try
                    f.Show()
                    ' Lets the new form handle its pending messages before the test touches its
                    ' controls.
                    Application.DoEvents()
                    test(f)
                Catch ex As Exception
                    failure = ex
                Finally
                    ' The form is disposed even when the test fails, so it does not stay in
                    ' Application.OpenForms and get found by later lookups.
                    f.Dispose()
                End Try
            End Sub)
        ' The apartment state must be set before Start, and Windows Forms controls and dialogs
        ' need STA.
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        ' Wrapping failure.ToString() keeps the worker thread's original stack trace in the
        ' message.
        If failure IsNot Nothing Then Throw New Exception(failure.ToString())
    End Sub

    ''' <summary>
    ''' Selects the button's tab, clicks it, closes the modal message box it shows and returns
    ''' that box's caption, or "" when it shows none.
    ''' </summary>
    Private Shared Function Click(f As WindowsApplication1.Form1, page As TabPage, button As Button) As String
        Dim caption = ""
        ' A Windows Forms timer ticks through the UI message loop, which keeps running inside a
        ' modal dialog, so it can fire while PerformClick below is still blocked.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick,
            Sub()
                ' Takes the first open form whose Modal is true as the box to close.
                Dim box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(open) open.Modal)
                ' On a single-line If, the colon puts both statements under the condition, so the
                ' caption is read only when a box was found.
                If box IsNot Nothing Then caption = box.Text : box.Close()
            End Sub
        ' Selects the button's tab and pumps messages before clicking, so the button is on the
        ' shown page.
        f.TabControl1.SelectedTab = page
        Application.DoEvents()
        closer.Start()
        button.PerformClick()
        ' Disposing stops the timer so it cannot close windows opened later; if no box appeared,
        ' the caption is still "".
        closer.Dispose()
        Return caption
    End Function

    ''' <summary>
    ''' Each quantity is typed as a mantissa and a power of ten, so "4.7" with "3" means 4700.
    ''' </summary>
    Private Shared Sub Enter(mantissa As TextBox, exponent As TextBox, m As String, e As String)
        mantissa.Text = m
        exponent.Text = e
    End Sub

    ''' <summary>
    ''' Checks a displayed mantissa and exponent pair against the expected value to 0.1%.
    ''' </summary>
    Private Shared Sub Shows(expected As Double, mantissa As TextBox, exponent As TextBox)
        ' Val reads only a leading number, so a box showing "na" counts as 0.
        Dim value = Val(mantissa.Text) * 10 ^ Val(exponent.Text)
        ' Tolerance is 0.1% of |expected|, so 4700 accepts 4695.3 to 4704.7.
        Assert.InRange(value, expected - Math.Abs(expected) / 1000, expected + Math.Abs(expected) / 1000)
    End Sub

    Private Shared Sub EnterRLC(f As WindowsApplication1.Form1, r As Boolean, c As Boolean, l As Boolean)
        ' R is 4.7×10^3 = 4700 ohm, C is 1×10^-6 F and L is 1×10^-2 H; each element counts only
        ' when its check box is set.
        f.CheckBox1.Checked = r : Enter(f.TextBox1, f.TextBox2, "4.7", "3")
        f.CheckBox2.Checked = c : Enter(f.TextBox4, f.TextBox3, "1", "-6")
        f.CheckBox3.Checked = l : Enter(f.TextBox6, f.TextBox5, "1", "-2")
        ' This fourth pair, 1×10^3, works as the frequency. The series X expected later, -96.32,
        ' is 2π·1000·0.01 − 1/(2π·1000·1e-6) = 62.83 − 159.15.
        Enter(f.TextBox16, f.TextBox15, "1", "3")
    End Sub

    <Fact>
    Sub StartsWithFormOneAndItsThreeTabs()
        Dim seen = ""
        ' Polls for up to 300 × 100 ms = 30 s for the program's main form.
        Dim watcher As New Threading.Thread(
            Sub()
                For i = 1 To 300
                    Dim main = Application.OpenForms.OfType(Of WindowsApplication1.Form1)().FirstOrDefault()
                    ' Invoke needs the window handle, so the form is only used once it has one.
                    If main IsNot Nothing AndAlso main.IsHandleCreated Then
                        ' Controls belong to the program thread, so reading and closing them is
                        ' marshalled there; closing the form lets the entry point return and
                        ' program.Join complete.
                        main.Invoke(Sub()
                                        seen = main.Text & ": " & String.Join(", ", main.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text))
                                        main.Close()
                                    End Sub)
                        Return
                    End If
                    Threading.Thread.Sleep(100)
                Next
            End Sub)
        watcher.Start()
        ' Runs the real entry point with an empty argument array on an STA thread.
        Dim program As New Threading.Thread(Sub() GetType(WindowsApplication1.Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}}))
        program.SetApartmentState(Threading.ApartmentState.STA)
        program.Start()
        program.Join()
        watcher.Join()
        Assert.Equal("CydeTro's Impedance Tool: Series Calculations, Parallel Calculations, TC and Resonance", seen)
    End Sub

    <Fact>
    Sub QuestionMarkButtonsOpenTheirHelpWindows()
        WithForm(Sub(f)
                     ' Single throws unless exactly one Form3 is open, so the first help window is
                     ' closed before Button12 opens another.
                     Click(f, f.Series, f.Button8)
                     Assert.True(Application.OpenForms.OfType(Of WindowsApplication1.Form3)().Single().Visible)
                     Application.OpenForms.OfType(Of WindowsApplication1.Form3)().Single().Close()
                     Click(f, f.parallel, f.Button12)
                     Assert.True(Application.OpenForms.OfType(Of WindowsApplication1.Form3)().Single().Visible)
                     ' Button2 opens Form4 while the second Form3 is still open, so each form type
                     ' is counted on its own.
                     Click(f, f.Series, f.Button2)
                     Assert.True(Application.OpenForms.OfType(Of WindowsApplication1.Form4)().Single().Visible)
                     Application.OpenForms.OfType(Of WindowsApplication1.Form3)().Single().Close()
                     Application.OpenForms.OfType(Of WindowsApplication1.Form4)().Single().Close()
                 End Sub)
    End Sub

    <Fact>
    Sub SeriesFromRLCValues()
        WithForm(Sub(f)
                     EnterRLC(f, True, True, True)
                     ' An empty caption means the solve showed no message box.
                     Assert.Equal("", Click(f, f.Series, f.Button7))
                     ' With R = 4700 and X = -96.32, |Z| = √(4700² + 96.32²) ≈ 4701.0 and θ =
                     ' atan(-96.32/4700) ≈ -1.174°.
                     Shows(4700, f.TextBox14, f.TextBox13)
                     Shows(-96.32, f.TextBox12, f.TextBox11)
                     Shows(4701.0, f.TextBox10, f.TextBox9)
                     Assert.InRange(CDbl(f.TextBox8.Text), -1.175, -1.173)
                 End Sub)
    End Sub

    <Fact>
    Sub SeriesFromZValuesInRectangularAndPolarForm()
        WithForm(Sub(f)
                     f.ZButton.Checked = True
                     ' The first impedance is 100 + j50 in rectangular form. RadioButton3 switches
                     ' the second to polar, 200 at -30°, which is 173.2 − j100.
                     Enter(f.TextBox21, f.TextBox20, "1", "2")
                     Enter(f.TextBox31, f.TextBox22, "5", "1")
                     f.RadioButton3.Checked = True
                     Enter(f.TextBox37, f.TextBox36, "2", "2")
                     f.TextBox35.Text = "-30"
                     Assert.Equal("", Click(f, f.Series, f.Button7))
                     ' The series sum is 273.2 − j50, so |Z| = √(273.2² + 50²) ≈ 277.7 and θ ≈
                     ' -10.37°.
                     Shows(273.2, f.TextBox14, f.TextBox13)
                     Shows(-50.0, f.TextBox12, f.TextBox11)
                     Shows(277.7, f.TextBox10, f.TextBox9)
                     Assert.InRange(CDbl(f.TextBox8.Text), -10.38, -10.36)
                 End Sub)
    End Sub

    ''' <summary>
    ''' With a resistor the result is 1 / (G + jB); without one R shows "na" and X is 1 / B alone;
    ''' a 100 ohm resistor alone shows 100, not its admittance 0.01.
    ''' </summary>
    <Fact>
    Sub ParallelFromRLCValuesIsTheImpedanceNotTheAdmittance()
        WithForm(Sub(f)
                     EnterRLC(f, True, True, True)
                     ' R becomes 1×10^2 = 100 ohm, so G = 0.01 and B = ωC − 1/(ωL) = 0.006283 −
                     ' 0.015915 = -0.009632.
                     Enter(f.TextBox1, f.TextBox2, "1", "2")
                     Assert.Equal("", Click(f, f.parallel, f.Button11))
                     ' 1/(G + jB) = (G − jB)/(G² + B²) with G² + B² = 1.9278e-4. That gives R =
                     ' 51.87, X = 49.96, |Z| = 72.02 and θ ≈ 43.9°.
                     Shows(51.87, f.TextBox30, f.TextBox29)
                     Shows(49.96, f.TextBox28, f.TextBox27)
                     Shows(72.02, f.TextBox26, f.TextBox25)
                     Assert.InRange(CDbl(f.TextBox24.Text), 43.8, 44.0)
                     f.CheckBox1.Checked = False
                     Click(f, f.parallel, f.Button11)
                     Assert.Equal("na", f.TextBox30.Text)
                     ' With B = -0.009632, 1/(jB) is +j103.8.
                     Shows(103.8, f.TextBox28, f.TextBox27)
                     Assert.Equal("90", f.TextBox24.Text)
                     f.CheckBox1.Checked = True : f.CheckBox2.Checked = False : f.CheckBox3.Checked = False
                     Click(f, f.parallel, f.Button11)
                     Shows(100, f.TextBox30, f.TextBox29)
                     Assert.Equal("na", f.TextBox28.Text)
                     ' The angle text is "0.0000", a four-decimal format, while the pure reactance
                     ' above shows "90".
                     Assert.Equal("0.0000", f.TextBox24.Text)
                 End Sub)
    End Sub

    <Fact>
    Sub ParallelFromZValues()
        WithForm(Sub(f)
                     f.ZButton.Checked = True
                     Enter(f.TextBox21, f.TextBox20, "1", "2")
                     ' Two purely resistive 100 ohm impedances in parallel give 50 ohm. Their zero
                     ' reactance is shown as "na", not 0.
                     Enter(f.TextBox31, f.TextBox22, "0", "0")
                     Enter(f.TextBox38, f.TextBox41, "1", "2")
                     Enter(f.TextBox40, f.TextBox39, "0", "0")
                     Assert.Equal("", Click(f, f.parallel, f.Button11))
                     Shows(50, f.TextBox30, f.TextBox29)
                     Assert.Equal("na", f.TextBox28.Text)
                     Shows(50, f.TextBox26, f.TextBox25)
                 End Sub)
    End Sub

    <Fact>
    Sub ConversionsBetweenRectangularAndPolarOnBothTabs()
        WithForm(Sub(f)
                     ' Exponents of 0 make each mantissa the value itself: 3 + j4 gives |Z| = 5
                     ' and θ ≈ 53.13°.
                     Enter(f.TextBox14, f.TextBox13, "3", "0") : Enter(f.TextBox12, f.TextBox11, "4", "0")
                     Click(f, f.Series, f.Button6)
                     Shows(5, f.TextBox10, f.TextBox9)
                     Assert.InRange(CDbl(f.TextBox8.Text), 53.12, 53.14)
                     ' 10 at 60° converts back to 10·cos 60° = 5 and 10·sin 60° ≈ 8.66.
                     Enter(f.TextBox10, f.TextBox9, "1", "1") : f.TextBox8.Text = "60"
                     Click(f, f.Series, f.Button5)
                     Shows(5, f.TextBox14, f.TextBox13)
                     Shows(8.66, f.TextBox12, f.TextBox11)

                     ' The parallel tab has its own boxes and conversion buttons, and they must
                     ' give the same results.
                     Enter(f.TextBox30, f.TextBox29, "3", "0") : Enter(f.TextBox28, f.TextBox27, "4", "0")
                     Click(f, f.parallel, f.Button10)
                     Shows(5, f.TextBox26, f.TextBox25)
                     Assert.InRange(CDbl(f.TextBox24.Text), 53.12, 53.14)
                     Enter(f.TextBox26, f.TextBox25, "1", "1") : f.TextBox24.Text = "60"
                     Click(f, f.parallel, f.Button9)
                     Shows(5, f.TextBox30, f.TextBox29)
                     Shows(8.66, f.TextBox28, f.TextBox27)
                 End Sub)
    End Sub

    ''' <summary>
    ''' Each result needs both its elements checked; with none checked a warning is shown.
    ''' </summary>
    <Fact>
    Sub TimeConstantsAndResonance()
        WithForm(Sub(f)
                     EnterRLC(f, True, True, True)
                     Assert.Equal("", Click(f, f.TabPage1, f.Button3))
                     ' R·C = 4700 × 1e-6 = 0.0047 s, L/R = 0.01/4700 ≈ 2.1277e-6 s, and
                     ' 1/(2π√(LC)) = 1/(2π·1e-4) ≈ 1591.5 Hz.
                     Shows(0.0047, f.TextBox17, f.TextBox7)
                     Shows(0.0000021277, f.TextBox18, f.TextBox23)
                     Shows(1591.5, f.TextBox19, f.TextBox42)
                     f.CheckBox1.Checked = False
                     Click(f, f.TabPage1, f.Button3)
                     ' Both time constants use R, so unchecking it turns each into "-----".
                     Assert.Equal("-----", f.TextBox17.Text)
                     Assert.Equal("-----", f.TextBox18.Text)
                     f.CheckBox2.Checked = False : f.CheckBox3.Checked = False
                     Assert.Equal("RLC Check boxes", Click(f, f.TabPage1, f.Button3))
                 End Sub)
    End Sub

    <Fact>
    Sub ModeSwitchShowsTheRightPanels()
        WithForm(Sub(f)
                     f.ZButton.Checked = True
                     ' Z mode shows Panel2 instead of Panel1 and disables Button3, the
                     ' time-constant button, while the solve buttons change their text.
                     Assert.True(f.Panel2.Visible)
                     Assert.False(f.Panel1.Visible)
                     Assert.False(f.Button3.Enabled)
                     Assert.Equal("Solve from Z values", f.Button7.Text)
                     f.RadioButton2.Checked = True
                     f.RadioButton3.Checked = True
                     ' The non-short-circuit And and Or check all four panels after RadioButton2
                     ' and RadioButton3 are chosen.
                     Assert.True(f.Panel4.Enabled And f.Panel5.Enabled)
                     Assert.False(f.Panel3.Enabled Or f.Panel6.Enabled)
                     f.RLCButton.Checked = True
                     Assert.True(f.Panel1.Visible)
                     Assert.False(f.Panel2.Visible)
                     Assert.True(f.Button3.Enabled)
                     Assert.Equal("Solve from RLC values", f.Button11.Text)
                 End Sub)
    End Sub

    <Fact>
    Sub NonNumericThetaShowsTheErrorMessageAndGoesOn()
        WithForm(Sub(f)
                     ' "abc" as the angle cannot be converted, and the form reports it with a
                     ' "Processing error" box.
                     Enter(f.TextBox10, f.TextBox9, "1", "1") : f.TextBox8.Text = "abc"
                     Assert.Equal("Processing error", Click(f, f.Series, f.Button5))
                     f.TextBox8.Text = "60"
                     ' The same form must still convert correctly afterwards, so the error leaves
                     ' no state behind.
                     Assert.Equal("", Click(f, f.Series, f.Button5))
                     Shows(5, f.TextBox14, f.TextBox13)
                 End Sub)
    End Sub

    <Fact>
    Sub EndButtonClosesTheProgram()
        ' Starts this process's own executable with the test assembly's local path, quoted, as its
        ' one argument; CodeBase is a URI, hence the conversion to a local path.
        Dim child = Process.Start(New ProcessStartInfo(Process.GetCurrentProcess().MainModule.FileName,
                                                       """" & New Uri(GetType(Form1Tests).Assembly.CodeBase).LocalPath & """") With {.UseShellExecute = False})
        ' Requires the child to end within 60 s with exit code 0, not the 1 that
        ' EndButtonChild.Main sets when the click returns.
        Assert.True(child.WaitForExit(60000))
        Assert.Equal(0, child.ExitCode)
    End Sub

End Class

' Run by EndButtonClosesTheProgram as a child process: shows Form1 and clicks "End", which must
' stop the process before the exit code 1 below is reached.
Module EndButtonChild
    Sub Main()
        ' No message loop is started; the form is shown and clicked directly.
        Dim f As New WindowsApplication1.Form1
        f.Show()
        ' PerformClick runs the Click handler on this thread before it returns.
        f.Button1.PerformClick()
        Environment.Exit(1)
    End Sub
End Module
