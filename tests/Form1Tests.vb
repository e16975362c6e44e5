''' <summary>
''' Each test shows a Form1 under Xvfb, sets its controls as a user does and reads the generations
''' that it draws into PictureBox1.Image.
''' </summary>
Public Class Form1Tests

    ' Colours of states 0 to 7; state 1 is drawn LightGray outside the 2 colour rule
    Private ReadOnly Shades() As Integer = {Color.White.ToArgb, Color.DarkGray.ToArgb, Color.Tomato.ToArgb, Color.LightSkyBlue.ToArgb, Color.LimeGreen.ToArgb, Color.Khaki.ToArgb, Color.Orchid.ToArgb, Color.CornflowerBlue.ToArgb}

    ' A shown Form1, paused so that the test steps the generations
    Private Function PausedForm() As Form1
        Dim f As New Form1
        f.Show()
        f.Button2.PerformClick()
        Return f
    End Function

    ' Runs generations as Timer1 does
    Private Sub Tick(ByVal f As Form1, Optional ByVal times As Integer = 1)
        Dim onTick = GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For t = 1 To times
            onTick.Invoke(f.Timer1, {EventArgs.Empty})
        Next
    End Sub

    ' State drawn at a pixel of the picture, -1 for a colour that is no state's
    Private Function State(ByVal f As Form1, ByVal x As Integer, ByVal y As Integer) As Integer
        Dim argb = CType(f.PictureBox1.Image, Bitmap).GetPixel(x, y).ToArgb
        If argb = Color.LightGray.ToArgb Then argb = Color.DarkGray.ToArgb
        Return Array.IndexOf(Shades, argb)
    End Function

    ' States of cells first to last at Large scale, age generations before the newest
    Private Function Row(ByVal f As Form1, ByVal first As Integer, ByVal last As Integer, Optional ByVal age As Integer = 0) As String
        Dim states = ""
        For n = first To last
            states &= State(f, (n - 451) * 4, age * 4)
        Next
        Return states
    End Function

    ' Which of the 2 colour, 3 colour totalizer, 3 colour symmetric and N colour panels can be changed
    Private Function RulePanelsEnabled(ByVal f As Form1) As Boolean()
        Return {f.GroupBox1.Enabled, f.GroupBox3.Enabled, f.GroupBox4.Enabled, f.GroupBox7.Enabled}
    End Function

    Private Sub PumpFor(ByVal milliseconds As Integer, Optional ByVal until As Func(Of Boolean) = Nothing)
        Dim clock = Stopwatch.StartNew
        While clock.ElapsedMilliseconds < milliseconds AndAlso (until Is Nothing OrElse Not until())
            Application.DoEvents()
        End While
    End Sub

    <Fact>
    Public Sub StartRunsRuleZeroFromSingleDot()
        Using f As New Form1
            f.Show()
            Assert.True(f.Button2.Enabled)
            Assert.False(f.Button1.Enabled)
            Assert.Equal({True, False, False, False}, RulePanelsEnabled(f))
            Assert.Equal(40, f.Timer1.Interval)

            ' The single dot is drawn at once, in the 2 colour shade on white
            Assert.Equal("010", Row(f, 599, 601))
            Assert.Equal(New String("0"c, 300), Row(f, 451, 750, 1))

            ' Rule 0 clears it on the next generation, which the timer brings, and the dot moves down
            PumpFor(3000, Function() Row(f, 600, 600) = "0")
            Assert.Equal("000", Row(f, 599, 601))
            Assert.Contains("010", Enumerable.Range(1, 100).Select(Function(age) Row(f, 599, 601, age)))
        End Using
    End Sub

    <Fact>
    Public Sub PauseRestartAndReset()
        Using f = PausedForm()
            Assert.False(f.Timer1.Enabled)
            Assert.True(f.Button1.Enabled)
            Assert.False(f.Button2.Enabled)
            PumpFor(200)
            Assert.Equal("010", Row(f, 599, 601))

            f.Button1.PerformClick()
            Assert.True(f.Timer1.Enabled)
            Assert.True(f.Button2.Enabled)
            Assert.False(f.Button1.Enabled)
            PumpFor(3000, Function() Row(f, 600, 600) = "0")
            Assert.Contains("010", Enumerable.Range(1, 100).Select(Function(age) Row(f, 599, 601, age)))

            f.Button2.PerformClick()
            f.NumericUpDown17.Value = 90
            Tick(f, 3)
            f.Button3.PerformClick()
            For age = 0 To 3
                Assert.Equal(New String("0"c, 300), Row(f, 451, 750, age))
            Next
            Tick(f)
            Assert.Equal("01010", Row(f, 598, 602))
        End Using
    End Sub

    <Fact>
    Public Sub TwoColourRule()
        Using f = PausedForm()
            f.NumericUpDown17.Value = 90
            Assert.Equal({False, True, False, True, True, False, True, False}, {f.CheckBox1.Checked, f.CheckBox2.Checked, f.CheckBox3.Checked, f.CheckBox4.Checked, f.CheckBox5.Checked, f.CheckBox6.Checked, f.CheckBox7.Checked, f.CheckBox8.Checked})
            f.CheckBox8.Checked = True
            Assert.Equal(91D, f.NumericUpDown17.Value)
            f.CheckBox8.Checked = False
            Assert.Equal(90D, f.NumericUpDown17.Value)

            ' Rule 90 from a single dot: the Sierpinski triangle
            Tick(f, 3)
            Assert.Equal("0001000", Row(f, 597, 603, 3))
            Assert.Equal("0010100", Row(f, 597, 603, 2))
            Assert.Equal("0100010", Row(f, 597, 603, 1))
            Assert.Equal("1010101", Row(f, 597, 603, 0))
        End Using
    End Sub

    <Fact>
    Public Sub NeighbourhoodsReadLeftCentreRight()
        Using f = PausedForm()
            ' OOX: a dead cell whose right neighbour lives comes alive, so the dot moves left
            f.CheckBox7.Checked = True
            Tick(f)
            Assert.Equal("01000", Row(f, 598, 602))
            ' XOO moves it right
            f.CheckBox7.Checked = False
            f.CheckBox4.Checked = True
            Tick(f)
            Assert.Equal("00010", Row(f, 598, 602))
        End Using
    End Sub

    <Fact>
    Public Sub ThreeColourTotalizerRule()
        Using f = PausedForm()
            f.RadioButton2.Checked = True
            Assert.Equal({False, True, False, False}, RulePanelsEnabled(f))

            ' Digits for sums 6 to 0
            f.NumericUpDown18.Value = 1473
            Assert.Equal({2D, 0D, 0D, 0D, 1D, 2D, 0D}, {f.NumericUpDown10.Value, f.NumericUpDown9.Value, f.NumericUpDown8.Value, f.NumericUpDown7.Value, f.NumericUpDown6.Value, f.NumericUpDown5.Value, f.NumericUpDown4.Value})
            f.NumericUpDown4.Value = 1
            Assert.Equal(1474D, f.NumericUpDown18.Value)
            f.NumericUpDown4.Value = 0

            ' Sum 1 gives 2; then sums 2, 4 and 6 give 1, 0 and 2
            Tick(f, 2)
            Assert.Equal("0022200", Row(f, 597, 603, 1))
            Assert.Equal("0102010", Row(f, 597, 603))
        End Using
    End Sub

    <Fact>
    Public Sub ThreeColourSymmetricRule()
        Using f = PausedForm()
            f.RadioButton3.Checked = True
            Assert.Equal({False, False, True, False}, RulePanelsEnabled(f))

            ' Digits for 222 down to 000
            f.NumericUpDown19.Value = 6
            Assert.Equal({0D, 0D, 0D, 0D, 0D, 0D, 0D, 2D, 0D}, {f.NumericUpDown1.Value, f.NumericUpDown2.Value, f.NumericUpDown3.Value, f.NumericUpDown11.Value, f.NumericUpDown12.Value, f.NumericUpDown13.Value, f.NumericUpDown14.Value, f.NumericUpDown15.Value, f.NumericUpDown16.Value})
            f.NumericUpDown11.Value = 2
            Assert.Equal(492D, f.NumericUpDown19.Value)

            ' 010 gives 2 and 121 gives 2; neighbourhoods whose ends differ give 1
            Tick(f, 2)
            Assert.Equal("0012100", Row(f, 597, 603, 1))
            Assert.Equal("0112110", Row(f, 597, 603))
        End Using
    End Sub

    <Fact>
    Public Sub NColourTotalizerRule()
        Using f = PausedForm()
            f.RadioButton11.Checked = True
            Assert.Equal({False, False, False, True}, RulePanelsEnabled(f))
            f.NumericUpDown20.Value = 3

            ' New state is the neighbourhood sum Mod 3
            Tick(f, 2)
            Assert.Equal("0011100", Row(f, 597, 603, 1))
            Assert.Equal("0120210", Row(f, 597, 603))
        End Using
    End Sub

    <Fact>
    Public Sub InitialStates()
        Using f = PausedForm()
            f.RadioButton8.Checked = True
            Assert.Equal("0110", Row(f, 598, 601))
            ' Drawn once: the single dot from the start is the generation below it
            Assert.Equal("0010", Row(f, 598, 601, 1))
            f.RadioButton9.Checked = True
            Assert.Equal("0" & New String("1"c, 41) & "0", Row(f, 579, 621))
            f.RadioButton10.Checked = True
            Dim states = Row(f, 451, 750)
            Assert.Matches("^[01]+$", states)
            Assert.Contains("0", states)
            Assert.Contains("1", states)
        End Using
    End Sub

    <Fact>
    Public Sub ViewScale()
        Using f = PausedForm()
            ' Small: a row a generation, a pixel a cell; cells 580 to 620 are x 579 to 619
            f.RadioButton6.Checked = True
            Assert.Equal(10, f.Timer1.Interval)
            f.RadioButton9.Checked = True
            Tick(f)
            Assert.Equal({0, 0, 1, 1, 0}, {State(f, 599, 0), State(f, 578, 1), State(f, 579, 1), State(f, 619, 1), State(f, 620, 1)})

            ' Large: four rows a generation; cell 600 is the block at x 596 to 599
            f.RadioButton4.Checked = True
            Assert.Equal(40, f.Timer1.Interval)
            f.RadioButton7.Checked = True
            Tick(f)
            Assert.Equal({0, 0, 1, 1, 0}, {State(f, 596, 3), State(f, 595, 4), State(f, 596, 4), State(f, 599, 7), State(f, 600, 7)})
        End Using
    End Sub

    <Fact>
    Public Sub ImageButtonOpensForm2()
        Using f = PausedForm()
            f.Button4.PerformClick()
            Dim help = Application.OpenForms.OfType(Of Form2).Single
            Assert.True(help.Visible)
            help.Close()
        End Using
    End Sub

End Class
