' Handles a Windows Forms calculator whose button handlers read mantissa and power-of-ten pairs
' from text boxes, work out series or parallel impedance, convert between R + jX and
' magnitude/angle, and find RC, RL and resonance values. readRLC and readZ fill the class-level
' fields from the input boxes, so a solve handler must call one of them, chosen by RLCButton,
' before it uses RR, CC, LL, freq or R1 to X2. Results are split for display as answer = value /
' 10^power, with power = Int(Log10(|value|)), shown as a four-decimal mantissa plus an integer
' exponent, or "na" where that logarithm cannot be taken. The conversion buttons read those
' displayed pairs back, so they work on the rounded mantissas rather than the full values. Option
' Compare Text makes the tab-name string comparisons case-insensitive.
Option Compare Text
Public Class Form1

    'define variables
    Dim RS, XS, RP, XP As Single
    ''' <summary>
    ''' Scalar resistance, capacitance and inductance written by readRLC, each already multiplied
    ''' out from its mantissa and exponent boxes, and zero when its check box is cleared.
    ''' </summary>
    Dim RR, CC, LL As Single
    ''' <summary>
    ''' Rectangular parts of the first impedance, written by readZ whether it was entered as R + jX
    ''' or as magnitude and angle.
    ''' </summary>
    Dim R1, X1 As Single
    Dim R2, X2 As Single
    Dim freq As Single
    ''' <summary>
    ''' Assigned 3.14159 again at the start of each handler rather than once, so every calculation
    ''' uses this five-decimal value.
    ''' </summary>
    Dim pi As Single
    ''' <summary>
    ''' Scratch pair shared by all display code: power holds the exponent, and answer holds the
    ''' value divided by 10^power.
    ''' </summary>
    Dim power As Integer
    Dim answer As Single
    ''' <summary>
    ''' Scratch magnitude and angle in radians, reused by readZ for both impedances and by the
    ''' polar-to-rectangular handlers.
    ''' </summary>
    Dim Z As Single
    Dim theta As Single

    ''' <summary>
    ''' End stops the whole application at once without raising the form's closing events.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        End
    End Sub

    Public Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    ''' <summary>
    ''' Picks the parallel diagram that matches the RLC or Z mode, and Refresh forces the new image
    ''' to be painted at once.
    ''' </summary>
    Public Sub parallel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles parallel.Click
        If RLCButton.Checked = True Then
            PictureBox1.Image = My.Resources.ParallelRLC
        ElseIf ZButton.Checked = True Then
            PictureBox1.Image = My.Resources.ParallelZ
        End If
        Me.Refresh()
    End Sub
    

    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        If Me.TabControl1.SelectedTab.Name = "Series" Then
            If RLCButton.Checked = True Then
                PictureBox1.Image = My.Resources.SeriesRLC
            ElseIf ZButton.Checked = True Then
                PictureBox1.Image = My.Resources.SeriesZ
            End If
        End If
        ' The tab page is named "parallel" in lower case, and this test still matches it only
        ' because Option Compare Text is in force.
        If Me.TabControl1.SelectedTab.Name = "Parallel" Then
            If RLCButton.Checked = True Then
                PictureBox1.Image = My.Resources.ParallelRLC
            ElseIf ZButton.Checked = True Then
                PictureBox1.Image = My.Resources.ParallelZ
            End If
        End If
    End Sub

    Public Sub Series_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Series.Click
        If RLCButton.Checked = True Then
            PictureBox1.Image = My.Resources.SeriesRLC
        ElseIf ZButton.Checked = True Then
            PictureBox1.Image = My.Resources.SeriesZ
        End If
        Me.Refresh()
    End Sub
    
    Public Sub tabcontrol1_click()

    End Sub

    ''' <summary>
    ''' Switches to RLC entry by showing Panel1, hiding the Z panel and enabling Button3, whose
    ''' handler reads only RLC values, then updates the diagram for the current tab.
    ''' </summary>
    Private Sub RLCButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RLCButton.CheckedChanged
        'sets up the series calculations panel
        Button7.Text = "Solve from RLC values"
        Button11.Text = "Solve from RLC values"
        Button3.Enabled = True


        Panel1.Enabled = True
        Panel1.Visible = True
        Panel2.Visible = False

        If Me.TabControl1.SelectedTab.Name = "Series" Then
            If RLCButton.Checked = True Then
                PictureBox1.Image = My.Resources.SeriesRLC
            ElseIf ZButton.Checked = True Then
                PictureBox1.Image = My.Resources.SeriesZ
            End If
        End If

        If Me.TabControl1.SelectedTab.Name = "Parallel" Then
            If RLCButton.Checked = True Then
                PictureBox1.Image = My.Resources.ParallelRLC
                Button11.Enabled = True
            ElseIf ZButton.Checked = True Then
                PictureBox1.Image = My.Resources.ParallelZ
            End If
        End If
    End Sub

    ''' <summary>
    ''' Switches to Z entry: Panel2 with the two impedance groups is shown, and Button3 is disabled
    ''' because the time-constant and resonance handler reads only RLC values.
    ''' </summary>
    Private Sub ZButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZButton.CheckedChanged
        'this is the Z button radio button.
        'sets up the series panel when Z radiobutton is checked.

        Button7.Text = "Solve from Z values"
        Button11.Text = "Solve from Z values"
        Button3.Enabled = False

        Panel1.Enabled = False
        Panel2.Visible = True
        Panel1.Visible = False

        If Me.TabControl1.SelectedTab.Name = "Series" Then
            If RLCButton.Checked = True Then
                PictureBox1.Image = My.Resources.SeriesRLC
            ElseIf ZButton.Checked = True Then
                PictureBox1.Image = My.Resources.SeriesZ
            End If
        End If
        ' parallel calculations
        If Me.TabControl1.SelectedTab.Name = "Parallel" Then
            If RLCButton.Checked = True Then
                PictureBox1.Image = My.Resources.ParallelRLC
            ElseIf ZButton.Checked = True Then
                PictureBox1.Image = My.Resources.ParallelZ
            End If
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form4.Visible = True

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Form3.Visible = True
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Form3.Visible = True
    End Sub

    ''' <summary>
    ''' These four handlers enable the rectangular or polar entry panel for Z1 (Panel3 or Panel4)
    ''' and Z2 (Panel6 or Panel5); readZ decides which boxes to read from the radio buttons, not
    ''' from the panel state.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Panel3.Enabled = True
        Panel4.Enabled = False
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Panel4.Enabled = True
        Panel3.Enabled = False
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        Panel6.Enabled = True
        Panel5.Enabled = False
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        Panel5.Enabled = True
        Panel6.Enabled = False
    End Sub

    'initialize and solve the series impedance--works with any RLC or Z inputs
    Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        pi = 3.14159

        'solve for the series RS and XS

        Try    'to trap errors in entries in text boxes

            ' RLC mode builds a single series reactance from L and C; Z mode adds the two
            ' impedances part by part.
            If RLCButton.Checked = True Then
                readRLC()
                If CC = 0 Then
                    ' With no capacitor, only the inductive term is used, so the reciprocal term
                    ' is never formed from CC = 0.
                    XS = 2 * pi * freq * LL
                Else
                    ' Example: f = 1000, L = 0.01, C = 1e-6 gives 62.83 - 159.15, so XS is about
                    ' -96.3 (net capacitive).
                    XS = 2 * pi * freq * LL - 1 / (2 * pi * freq * CC)
                End If
                RS = RR
            Else : readZ()
                ' Series impedances add component-wise: (R1 + R2) + j(X1 + X2).
                RS = R1 + R2
                XS = X1 + X2
            End If


            'now write RS and XS into the proper boxes with the right display format
1000:

            'write RS
            If RS <= 0 Then
                ' A zero or negative RS cannot go through Log10, so both boxes show "na" instead.
                TextBox13.Text = "na"
                TextBox14.Text = "na"
            Else
                ' Int rounds down, so the mantissa always lands in [1, 10): RS = 4700 gives Log10
                ' 3.67, power 3, answer 4.7000; RS = 0.047 gives Log10 -1.33, power -2, answer
                ' 4.7000.
                power = Int(Math.Log10(RS))
                answer = RS / (10 ^ power)
                TextBox14.Text = answer.ToString("F4")
                TextBox13.Text = power
            End If

            'write XS
            If XS = 0 Then
                ' Log10(0) is negative infinity, so an exactly zero reactance is shown as "na" and
                ' is kept away from the Integer conversion of power.
                TextBox11.Text = "na"
                TextBox12.Text = "na"
            Else
                ' The exponent comes from |XS|, but the division keeps the sign, so XS = -96.3
                ' gives power 1 and answer -9.6300.
                power = Int(Math.Log10(Math.Abs(XS)))
                answer = XS / (10 ^ power)
                TextBox12.Text = answer.ToString("F4")
                TextBox11.Text = power
            End If


            'write the magnitude of the impedance
            power = Int(Math.Log10((RS ^ 2 + XS ^ 2) ^ 0.5))
            ' If RS and XS are both zero, the magnitude's logarithm is negative infinity, the
            ' conversion to Integer fails, and the Catch shows the error message.
            answer = ((RS ^ 2 + XS ^ 2) ^ 0.5) / (10 ^ power)
            TextBox10.Text = answer.ToString("F4")
            TextBox9.Text = power

            'write the phase, if RS=0 then determine special cases 90 degrees
            If RS = 0 Then
                If XS < 0 Then
                    ' With no resistive part the angle is set directly to plus or minus 90
                    ' degrees, and the Atan division by RS is skipped.
                    TextBox8.Text = -90
                End If
                If XS >= 0 Then
                    TextBox8.Text = 90
                End If
            Else
                ' Math.Atan returns radians in (-pi/2, pi/2), and multiplying by 360 / (2 * pi)
                ' turns that into degrees from -90 to 90.
                TextBox8.Text = (Math.Atan(XS / RS) * 360 / (2 * pi)).ToString("f4")
            End If

        Catch
            'this catches mistakes in input text boxes
            MessageBox.Show("Error processing data. Check input boxes.", "Processing error", MessageBoxButtons.OK)

        End Try
    End Sub

    Public Sub readRLC()

        'this subroutine reads the 3 RLC input boxes for value converts to number
        'RR, CC, and LL are the resistance, capacitance, and inductance values in scalar form
        'if any of the three checkboxes for the i/p values is unchecked then read the value of that element as zero

        ' Resistance-----
        If CheckBox1.Checked = True Then
            ' Val reads only the leading number in the text, with a period as the decimal point,
            ' so an empty or non-numeric box gives 0 rather than raising an error.
            RR = Val(TextBox1.Text) * 10 ^ Val(TextBox2.Text)
        Else : RR = 0
        End If
        'Capacitance----
        If CheckBox2.Checked = True Then
            CC = Val(TextBox4.Text) * 10 ^ Val(TextBox3.Text)
        Else : CC = 0
        End If
        'Inductance-----
        If CheckBox3.Checked = True Then
            LL = Val(TextBox6.Text) * 10 ^ Val(TextBox5.Text)
        Else : LL = 0
        End If

        ' Frequency is read whatever the check boxes say and is used only by the RLC reactance
        ' formulas.
        freq = Val(TextBox16.Text) * 10 ^ Val(TextBox15.Text)


    End Sub

    Public Sub readZ()
        'this converts the Z input to R and X whether it is polar or rectangular coordinates
        pi = 3.14159

        'conversion to R and X if polar coordinates

        If RadioButton1.Checked = True Then
            ' Rectangular entry: R and X each have their own mantissa and exponent boxes.
            R1 = Val(TextBox21.Text) * 10 ^ Val(TextBox20.Text)
            X1 = Val(TextBox31.Text) * 10 ^ Val(TextBox22.Text)
        Else
            Z = Val(TextBox33.Text) * 10 ^ Val(TextBox32.Text)
            ' Polar entry: the angle is typed in degrees and converted to radians; Z = 100 at 30
            ' degrees gives R1 = 86.6 and X1 = 50.0.
            theta = 2 * pi * Val(TextBox34.Text) / 360
            R1 = Z * Math.Cos(theta)
            X1 = Z * Math.Sin(theta)
        End If
        '-----------------------

        If RadioButton4.Checked = True Then
            R2 = Val(TextBox38.Text) * 10 ^ Val(TextBox41.Text)
            X2 = Val(TextBox40.Text) * 10 ^ Val(TextBox39.Text)
        Else
            ' The same Z and theta fields are reused for the second impedance, overwriting the
            ' values left from Z1.
            Z = Val(TextBox37.Text) * 10 ^ Val(TextBox36.Text)
            theta = 2 * pi * Val(TextBox35.Text) / 360
            R2 = Z * Math.Cos(theta)
            X2 = Z * Math.Sin(theta)
        End If
    End Sub


    Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        'this solves for the parallel impedance and displays the impedance and phase

        Dim D1, D2, D3 As Double

        Try

            pi = 3.14159
            'read and combine the RLC values or read the Z1 and Z2 values

            If RLCButton.Checked = True Then
                readRLC()

                'solve for the parallel RP and XP

                If LL = 0 Then
                    ' RLC mode combines -2*pi*f*C with 1/(2*pi*f*L) when an inductor is present,
                    ' and uses only the capacitor term when LL is 0.
                    XP = -2 * pi * freq * CC
                Else
                    XP = -2 * pi * freq * CC + 1 / (2 * pi * freq * LL)
                End If

                If RR = 0 Then
                    ' With no resistor, 10^20 is stored as a marker value; the display code below
                    ' shows "na" for it and later resets RP to zero; Z = 1 / (jB) leaves X = 1 / XP.
                    RP = 10 ^ 20
                    XP = 1 / XP
                Else
                    ' RP first holds G = 1 / RR; with XP = -B, Z = 1 / (G + jB) = (G + jXP) / (G^2 + XP^2).
                    RP = 1 / RR
                    D1 = RP ^ 2 + XP ^ 2
                    RP = RP / D1
                    XP = XP / D1
                End If

            Else : readZ()

                'calculate the factors D1 to D3 to compute the parallel R and X values for the circuit
                D1 = (R1 + R2) ^ 2 + (X1 + X2) ^ 2
                ' D1 is |Z1 + Z2| squared, and D2 and D3 are the real and imaginary parts of Z1*Z2
                ' times the conjugate of (Z1 + Z2), so RP + jXP = Z1*Z2 / (Z1 + Z2).
                D2 = (R1 * R2 - X1 * X2) * (R1 + R2) + (R2 * X1 + R1 * X2) * (X1 + X2)
                D3 = (X1 * R2 + X2 * R1) * (R1 + R2) - (R1 * R2 - X1 * X2) * (X1 + X2)
                ' Example: Z1 = Z2 = 100 + j0 gives D1 = 40000, D2 = 2,000,000 and D3 = 0, so RP =
                ' 50 and XP = 0.
                RP = D2 / D1
                XP = D3 / D1
            End If

            'now write RP out
1000:

            If RP >= 10 ^ 20 Then
                TextBox29.Text = "na"
                TextBox30.Text = "na"
            Else
                power = Int(Math.Log10(Math.Abs(RP)))
                answer = RP / (10 ^ power)
                TextBox30.Text = answer.ToString("F4")
                TextBox29.Text = power
            End If

            'now write XP out 
            If Math.Abs(XP) <= 10 ^ -11 Then
                TextBox27.Text = "na"
                TextBox28.Text = "na"
            Else
                power = Int(Math.Log10(Math.Abs(XP)))
                answer = XP / (10 ^ power)
                TextBox28.Text = answer.ToString("F4")
                TextBox27.Text = power
            End If

            'now find and write the magnitude of Z if Zp is finite

            If RP >= 10 ^ 20 Then
                ' The marker is cleared so that the magnitude below is taken from XP alone.
                RP = 0
            End If

            power = Int(Math.Log10((RP ^ 2 + XP ^ 2) ^ 0.5))
            answer = ((RP ^ 2 + XP ^ 2) ^ 0.5) / (10 ^ power)
            TextBox26.Text = answer.ToString("F4")
            TextBox25.Text = power

            ' When RP is zero or less, the angle is set to plus or minus 90; if XP is also exactly
            ' 0, neither branch runs and TextBox24 keeps its previous text.
            If RP <= 0 Then
                If XP < 0 Then
                    TextBox24.Text = -90
                End If
                If XP > 0 Then
                    TextBox24.Text = 90
                End If
            Else
                TextBox24.Text = (Math.Atan(XP / RP) * 360 / (2 * pi)).ToString("f4")
            End If

        Catch
            MessageBox.Show("Error processing data. Check input boxes.", "Processing error", MessageBoxButtons.OK)

        End Try

    End Sub
    'convert from rectangular to polar coordinates
    Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            pi = 3.14159
            ' The mantissa and exponent boxes are read back as shown, so "na" becomes 0 through
            ' Val and the result is built from four-decimal mantissas.
            RS = Val(TextBox14.Text) * 10 ^ Val(TextBox13.Text)
            XS = Val(TextBox12.Text) * 10 ^ Val(TextBox11.Text)

            'write the magnitude of the impedance
            power = Int(Math.Log10((RS ^ 2 + XS ^ 2) ^ 0.5))
            answer = ((RS ^ 2 + XS ^ 2) ^ 0.5) / (10 ^ power)
            TextBox10.Text = answer.ToString("F4")
            TextBox9.Text = power
            ' write theta
            TextBox8.Text = (Math.Atan(XS / RS) * 360 / (2 * pi)).ToString("f4")
        Catch
            'this catches mistakes in input text boxes
            MessageBox.Show("Error processing data. Check input boxes.", "Processing error", MessageBoxButtons.OK)
        End Try
    End Sub
    Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'do the polar to rectangular conversion
        'first compute RS and XS 
        pi = 3.14159
        Try
            ' TextBox8.Text is converted implicitly here rather than through Val, so non-numeric
            ' text raises a conversion error that the Catch turns into the message box.
            theta = (2 * pi * TextBox8.Text) / 360
            ' Cos and Sin resolve the magnitude into R and X; 10 at 60 degrees gives about 5.0 and
            ' 8.66.
            RS = Val(TextBox10.Text) * 10 ^ Val(TextBox9.Text) * Math.Cos(theta)
            XS = Val(TextBox10.Text) * 10 ^ Val(TextBox9.Text) * Math.Sin(theta)

            If RS <= 0 Then
                TextBox13.Text = "na"
                TextBox14.Text = "na"
            Else
                power = Int(Math.Log10(RS))
                answer = RS / (10 ^ power)
                TextBox14.Text = answer.ToString("F4")
                TextBox13.Text = power
            End If

            ' Reactance below 1e-15 in size is treated as zero and shown as "na" instead of being
            ' sent to Log10.
            If Math.Abs(XS) < 10 ^ -15 Then
                TextBox11.Text = "na"
                TextBox12.Text = "na"
            Else
                power = Int(Math.Log10(Math.Abs(XS)))
                answer = XS / (10 ^ power)
                TextBox12.Text = answer.ToString("F4")
                TextBox11.Text = power
            End If

        Catch
            'this catches mistakes in input text boxes
            MessageBox.Show("Error processing data. Check input boxes.", "Processing error", MessageBoxButtons.OK)

        End Try
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        'convert from rectangular to polar
        pi = 3.14159

        Try
            RS = Val(TextBox30.Text) * 10 ^ Val(TextBox29.Text)
            XS = Val(TextBox28.Text) * 10 ^ Val(TextBox27.Text)

            'write the magnitude of the impedance
            power = Int(Math.Log10((RS ^ 2 + XS ^ 2) ^ 0.5))
            answer = ((RS ^ 2 + XS ^ 2) ^ 0.5) / (10 ^ power)
            TextBox26.Text = answer.ToString("F4")
            TextBox25.Text = power

            'write theta
            TextBox24.Text = (Math.Atan(XS / RS) * 360 / (2 * pi)).ToString("f4")
        Catch
            'this catches mistakes in input text boxes
            MessageBox.Show("Error processing data. Check input boxes.", "Processing error", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        'convert from polar to rectangular coordinates
        pi = 3.14159

        Try
            ' The parallel-tab counterpart of the polar-to-rectangular handler, reading the
            ' parallel result boxes, with the same implicit conversion of the angle text.
            theta = (2 * pi * TextBox24.Text) / 360
            RS = Val(TextBox26.Text) * 10 ^ Val(TextBox25.Text) * Math.Cos(theta)
            XS = Val(TextBox26.Text) * 10 ^ Val(TextBox25.Text) * Math.Sin(theta)

            If RS <= 0 Then
                TextBox29.Text = "na"
                TextBox30.Text = "na"
            Else
                power = Int(Math.Log10(RS))
                answer = RS / (10 ^ power)
                TextBox30.Text = answer.ToString("F4")
                TextBox29.Text = power
            End If

            ' Unlike the series version, only an exactly zero reactance is shown as "na".
            If XS = 0 Then
                TextBox27.Text = "na"
                TextBox28.Text = "na"
            Else
                power = Int(Math.Log10(Math.Abs(XS)))
                answer = XS / (10 ^ power)
                TextBox28.Text = answer.ToString("F4")
                TextBox27.Text = power
            End If
        Catch
            'this catches mistakes in input text boxes
            MessageBox.Show("Error processing data. Check input boxes.", "Processing error", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ''RC and LR time constants and resonant frequency

        'RCTime and LRTIme constant presentation

        pi = 3.14159
        Dim RC, LR, fr As Single

        Try
            'read the value of RR,CC and LL
            readRLC()

            ' ------   RC time constant ----------------
            'write the time constant
100:
            ' Each result needs both of its elements checked; otherwise the box shows "-----" and
            ' its exponent box is left as it was.
            If CheckBox1.Checked = False Or CheckBox2.Checked = False Then
                TextBox17.Text = "-----"
            Else : RC = RR * CC
                ' Example: R = 4700 and C = 1e-6 give RC = 0.0047, Log10 -2.33, power -3 and
                ' mantissa 4.7000.
                power = Int(Math.Log10(Math.Abs(RC)))
                answer = (RC) / (10 ^ power)
                TextBox17.Text = answer.ToString("F4")
                TextBox7.Text = power
            End If

            ' --------------LR time constant--------------------
            'write the time constant
200:
            If CheckBox1.Checked = False Or CheckBox3.Checked = False Then
                TextBox18.Text = "-----"
            Else : LR = LL / RR
                power = Int(Math.Log10(Math.Abs(LR)))
                answer = (LR) / (10 ^ power)
                TextBox18.Text = answer.ToString("F4")
                TextBox23.Text = power
            End If

            ' ------------   fr for RLC resonance ----------------------
            'write the frequency
300:
            If CheckBox2.Checked = False Or CheckBox3.Checked = False Then
                TextBox19.Text = "-----"
            Else : fr = 1 / ((((2 * pi) ^ 2) * LL * CC) ^ 0.5)
                power = Int(Math.Log10(Math.Abs(fr)))
                answer = (fr) / (10 ^ power)
                TextBox19.Text = answer.ToString("F4")
                TextBox42.Text = power
            End If

            'warning when nothing checked ===

400:
            ' Runs after all three sections, so with nothing checked the three boxes already show
            ' "-----" when the warning appears.
            If CheckBox1.Checked = False And CheckBox2.Checked = False And CheckBox3.Checked = False Then
                MessageBox.Show("Nothing checked!", "RLC Check boxes", MessageBoxButtons.OK)
            End If

        Catch
            MessageBox.Show("Error processing data. Check input boxes.", "Processing error", MessageBoxButtons.OK)
        End Try

    End Sub
    
End Class
