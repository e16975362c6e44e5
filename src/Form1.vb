' Runs a one-dimensional cellular automaton of 1201 cells and draws each generation on a bitmap
' shown in PictureBox1. On every timer tick, UpdateCells shifts each cell's history left three
' bits and writes the new state into the low three bits. UpdatePicture then maps those low bits
' through Colours into pixels. RuleType is set by the rule radio buttons and picks one of four
' update rules, whose parameters come from checkboxes or numeric controls. Paired handlers keep
' each rule's digit controls and its single-number control in step, with SuppressEvents stopping
' the two sides from re-triggering each other, and each rule edit restarts the pattern through
' InitialCells.
Imports System.Math

Public Class Form1

    ''' <summary>
    ''' The bitmap is changed in place every tick and stays as PictureBox1's image, so the box must
    ''' be invalidated after each redraw.
    ''' </summary>
    Dim MainBitmap As New Bitmap(1200, 800)
    ''' <summary>
    ''' Declared without a type, so it holds 1200 as an Object. It makes cell run from index 0 to
    ''' 1200 and sets the loop length in UpdatePicture. Cells 0 and 1200 are never written after
    ''' creation, so they stay zero and act as fixed dead neighbours of cells 1 and 1199.
    ''' </summary>
    Dim NoOfCells = 1200

    ' Cell values
    Dim cell(NoOfCells) As UInt32

    ' 3 colour totalizer rule
    Dim TotalRule(6) As Integer

    ' Colours of initial state
    Dim Colours(7) As Integer

    ''' <summary>
    ''' Holds one of the four strings matched in UpdateCells. Any other value leaves the low bits
    ''' zero after the shift, so every cell would show Colours(0).
    ''' </summary>
    Dim RuleType As String
    ''' <summary>
    ''' Raised while a handler writes to the controls on the other side of a rule pair, so the
    ''' events those writes raise exit at once instead of recomputing and writing back.
    ''' </summary>
    Dim SuppressEvents As Boolean = False
    Dim TickCounter As Integer = 0

    Dim stopw As New Stopwatch
    Dim RND As New Random

    ''' <summary>
    ''' Rule number 0 to 255 for the two-state rule: bit k gives the new state for the neighbourhood
    ''' left*4 + centre*2 + right = k.
    ''' </summary>
    Dim RuleA As Integer = 0
    ''' <summary>
    ''' RuleB and RuleC are base-3 numbers for the totalizer (seven digits) and symmetric (nine
    ''' digits) rules. They only keep NumericUpDown18 and NumericUpDown19 in step, because
    ''' UpdateCells reads the digit controls themselves.
    ''' </summary>
    Dim RuleB As Integer = 0
    Dim RuleC As Integer = 0

    ' Form 1 initialisation
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Set colours
        Colours(0) = Color.White.ToArgb
        ' The index is a cell state taken from its low three bits, so eight entries cover states 0
        ' to 7. Entry 1 is overwritten per rule in UpdateCells.
        Colours(1) = Color.DarkGray.ToArgb
        Colours(2) = Color.Tomato.ToArgb
        Colours(3) = Color.LightSkyBlue.ToArgb
        Colours(4) = Color.LimeGreen.ToArgb
        Colours(5) = Color.Khaki.ToArgb
        Colours(6) = Color.Orchid.ToArgb
        Colours(7) = Color.CornflowerBlue.ToArgb

        ' Set properties
        ClearBitmap()
        ' The timer is started below, so Start is disabled and Stop enabled to match.
        Button1.Enabled = False
        Button2.Enabled = True
        ' Checking a button that was not already checked raises its CheckedChanged handler, which
        ' picks the rule and clears the bitmap, sets the timer interval, or draws the single-dot
        ' start.
        RadioButton1.Checked = True
        RadioButton4.Checked = True
        RadioButton7.Checked = True
        ' Set directly as well, so the rule is right even if RadioButton1 raised no event.
        RuleType = "2 col"

        ' Set and start timer
        Timer1.Interval = 40
        ' An interval of 40 matches what RadioButton4's handler sets.
        Timer1.Enabled = True
        Timer1.Start()

    End Sub

    ''' <summary>
    ''' Wipes the bitmap to white, attaches it to PictureBox1 and resets the cells. Nothing is drawn
    ''' until the next tick or UpdatePicture call.
    ''' </summary>
    Private Sub ClearBitmap()

        Dim g As Graphics = Graphics.FromImage(MainBitmap)

        g.Clear(Color.White)
        g.Dispose()

        ' Display image
        PictureBox1.Image = MainBitmap

        ' Set up initial cell values
        InitialCells()

    End Sub

    ''' <summary>
    ''' One generation per tick. Cells must be updated before drawing, and Invalidate is needed
    ''' because the bitmap is changed in place.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Update cell values
        UpdateCells()

        ' Update bitmap
        UpdatePicture(MainBitmap)
        PictureBox1.Invalidate()

    End Sub

    ''' <summary>
    ''' Writes the start pattern for the checked button into cells 1 to 1199 as states 0 or 1 with
    ''' no history bits. If none of the four buttons is checked, cells keep their values. It does
    ''' not draw.
    ''' </summary>
    Private Sub InitialCells()

        Select Case True

            ' Single dot in centre of display array
            Case RadioButton7.Checked

                ' Set all cells to zero
                For n = 1 To NoOfCells - 1
                    cell(n) = 0
                Next

                ' Set central cell to 1
                cell(NoOfCells / 2) = 1

                ' Block of two dots
            Case RadioButton8.Checked

                ' Set all cells to zero
                For n = 1 To NoOfCells - 1
                    cell(n) = 0
                Next

                ' Block of 2 cells in centre
                cell(NoOfCells / 2 - 1) = 1
                ' NoOfCells / 2 is 600 here, so the single dot is cell 600 and the pair is cells
                ' 599 and 600.
                cell(NoOfCells / 2) = 1

                ' Block of cells in centre
            Case RadioButton9.Checked

                ' Set all cells to zero
                For n = 1 To NoOfCells - 1
                    cell(n) = 0
                Next

                ' Cells 580 to 620 inclusive, 41 cells.
                For n = NoOfCells / 2 - 20 To NoOfCells / 2 + 20
                    cell(n) = 1
                Next

                ' All cells random
            Case RadioButton10.Checked

                For n = 1 To NoOfCells - 1
                    ' Next(2) returns 0 or 1.
                    cell(n) = RND.Next(2)
                Next

        End Select

    End Sub

    ''' <summary>
    ''' Shifting first moves every current state into bits 3 to 5, where all rules read old states,
    ''' while new states go into the cleared low bits. That lets the update run in place left to
    ''' right even though cell(n - 1) already holds its new state. Bits pushed past bit 31 are
    ''' dropped.
    ''' </summary>
    Private Sub UpdateCells()

        ' Shift all cells left by 3 bits
        For b = 1 To NoOfCells - 1
            cell(b) <<= 3
        Next

        ' In the 2-colour case each old state sits in bit 3. Shifting by 1, 2 and 3 and masking
        ' moves the left, centre and right bits to 4, 2 and 1, giving a neighbourhood number 0 to
        ' 7 whose bit in RuleA is the new state. With RuleA = 90 and neighbours 1,0,0, value is 4
        ' and (90 >> 4) And 1 = 1.
        Dim value As Integer = 0

        ' Update cells according to the current rule type
        Select Case RuleType

            ' Single colour
            Case "2 col"

                ' Set colours
                Colours(1) = Color.DarkGray.ToArgb

                ' Update each cell value based on old cell value and values of cells to left and right
                For n = 1 To NoOfCells - 1

                    ' Extract relevant bits to get new cell value
                    value = ((cell(n - 1) >> 1) And 4) Or ((cell(n) >> 2) And 2) Or ((cell(n + 1) >> 3) And 1)

                    ' Update cell value with bit determined by value
                    cell(n) = cell(n) Or ((RuleA >> value) And 1)

                Next

                ' 3 colour totalizer
            Case "3 col (tot)"

                ' Set colours 
                Colours(1) = Color.LightGray.ToArgb

                ' Retrieve rule
                TotalRule(6) = NumericUpDown10.Value
                ' With states 0 to 2, a sum of three lies in 0 to 6, matching TotalRule's indices.
                ' The digits are re-read every tick, so edits apply at once.
                TotalRule(5) = NumericUpDown9.Value
                TotalRule(4) = NumericUpDown8.Value
                TotalRule(3) = NumericUpDown7.Value
                TotalRule(2) = NumericUpDown6.Value
                TotalRule(1) = NumericUpDown5.Value
                TotalRule(0) = NumericUpDown4.Value

                ' Update cells
                For n = 1 To NoOfCells - 1

                    ' Sum of the three old states. For neighbours 2,1,0 the sum is 3, so the new
                    ' state is TotalRule(3).
                    value = ((cell(n - 1) >> 3) And 7) +
                            ((cell(n) >> 3) And 7) +
                            ((cell(n + 1) >> 3) And 7)

                    cell(n) = cell(n) Or TotalRule(value)

                Next

                ' 3 colour symmetric rule
            Case "3 col (sym)"

                ' Set colours 
                Colours(1) = Color.LightGray.ToArgb

                ' Update cells
                For n = 1 To NoOfCells - 1

                    ' Reads the three old states as a base-3 number with the left cell most
                    ' significant, so 1,2,1 gives 9 + 6 + 1 = 16.
                    value = 9 * ((cell(n - 1) >> 3) And 7) +
                            3 * ((cell(n) >> 3) And 7) +
                            ((cell(n + 1) >> 3) And 7)

                    ' Only the nine left-right symmetric neighbourhoods take their new state from
                    ' a control. Every other value, such as 21 for 2,1,0, sets state 1.
                    Select Case value
                        Case 26 ' 222
                            cell(n) = cell(n) Or NumericUpDown1.Value
                        Case 23 ' 212
                            cell(n) = cell(n) Or NumericUpDown2.Value
                        Case 20 ' 202
                            cell(n) = cell(n) Or NumericUpDown3.Value
                        Case 16 ' 121
                            cell(n) = cell(n) Or NumericUpDown11.Value
                        Case 13 ' 111
                            cell(n) = cell(n) Or NumericUpDown12.Value
                        Case 10 ' 101
                            cell(n) = cell(n) Or NumericUpDown13.Value
                        Case 6 ' 020
                            cell(n) = cell(n) Or NumericUpDown14.Value
                        Case 3 ' 010
                            cell(n) = cell(n) Or NumericUpDown15.Value
                        Case 0 ' 000
                            cell(n) = cell(n) Or NumericUpDown16.Value
                        Case Else
                            cell(n) = cell(n) Or 1
                    End Select
                Next

                ' N colour totalizer rule
            Case "N col (tot)"

                ' Set colours 
                Colours(1) = Color.LightGray.ToArgb

                ' Read once per tick. New states are sums taken modulo this count, so they run
                ' from 0 to NoOfColours - 1.
                Dim NoOfColours As Integer = NumericUpDown20.Value

                ' Update cells
                For n = 1 To NoOfCells - 1

                    ' For NoOfColours = 4 and neighbours 3,2,3, the sum 8 gives state 0.
                    value = ((cell(n - 1) >> 3) And 7) +
                            ((cell(n) >> 3) And 7) +
                            ((cell(n + 1) >> 3) And 7)

                    cell(n) = cell(n) Or (value Mod NoOfColours)

                Next

        End Select

    End Sub

    ''' <summary>
    ''' Colours the low three bits of the cells into the bitmap through DirectAccessBitmap. All
    ''' Pixel writes happen between LoadBitmap and UnloadBitmap, and the argument to LoadBitmap
    ''' follows the scale choice.
    ''' </summary>
    Private Sub UpdatePicture(ByVal bm As Bitmap)

        ' Direct 
        Dim m As New DirectAccessBitmap(bm)
        Dim q As Integer

        Select Case True

            ' RadioButton4 also selects the slower timer interval. This branch shows only cells
            ' 451 to 750, each repeated for four consecutive n, and writes the same colour again
            ' at offsets of one, two and three times NoOfCells.
            Case RadioButton4.Checked

                ' Set scale to be large
                m.LoadBitmap(4)

                For n = 1 To NoOfCells
                    ' Integer division maps four consecutive n to one cell: n = 1 to 4 gives 451,
                    ' n = 5 gives 452, and n = 1200 gives 750.
                    q = 450 + (n + 3) \ 4
                    m.Pixel(n) = Colours(cell(q) And 7)
                    m.Pixel(n + NoOfCells) = Colours(cell(q) And 7)
                    m.Pixel(n + 2 * NoOfCells) = Colours(cell(q) And 7)
                    m.Pixel(n + 3 * NoOfCells) = Colours(cell(q) And 7)
                Next

            ' Here n runs to NoOfCells, so the always-zero cell 1200 is drawn but cell 0 is not.
            Case Else

                ' Set scale to be small
                m.LoadBitmap(1)

                For n = 1 To NoOfCells
                    m.Pixel(n) = Colours(cell(n) And 7)
                Next

        End Select

        m.UnloadBitmap()

    End Sub

    ''' <summary>
    ''' Start and Stop only resume and pause the timer. Cell values are kept, so the automaton
    ''' continues where it stopped.
    ''' </summary>
    Private Sub Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Timer1.Start()
        Button1.Enabled = False
        Button2.Enabled = True
    End Sub

    Private Sub Stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Timer1.Stop()
        Button1.Enabled = True
        Button2.Enabled = False
    End Sub

    ''' <summary>
    ''' ClearBitmap calls InitialCells again, so the pattern in effect, random or not, comes from
    ''' that second call.
    ''' </summary>
    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        InitialCells()
        ClearBitmap()
    End Sub

    ''' <summary>
    ''' Enables only the control group for the chosen rule and restarts on a blank bitmap. It also
    ''' runs for the button being unchecked, but Select Case True still picks whichever button is
    ''' now checked.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton11.CheckedChanged

        Select Case True

                ' One colour rule
            Case RadioButton1.Checked
                RuleType = "2 col"
                GroupBox1.Enabled = True
                GroupBox3.Enabled = False
                GroupBox4.Enabled = False
                GroupBox7.Enabled = False

                ' Three colour totalizer rule
            Case RadioButton2.Checked
                RuleType = "3 col (tot)"
                GroupBox1.Enabled = False
                GroupBox3.Enabled = True
                GroupBox4.Enabled = False
                GroupBox7.Enabled = False

                ' Three colour symmetric rule
            Case RadioButton3.Checked
                RuleType = "3 col (sym)"
                GroupBox1.Enabled = False
                GroupBox3.Enabled = False
                GroupBox4.Enabled = True
                GroupBox7.Enabled = False

                ' N colour totalizer rule
            Case RadioButton11.Checked
                RuleType = "N col (tot)"
                GroupBox1.Enabled = False
                GroupBox3.Enabled = False
                GroupBox4.Enabled = False
                GroupBox7.Enabled = True

        End Select

        ClearBitmap()

    End Sub

    ''' <summary>
    ''' Builds RuleA from the eight checkboxes, from CheckBox1 for neighbourhood 1,1,1 (bit 7) down
    ''' to CheckBox8 for 0,0,0 (bit 0), and mirrors it into NumericUpDown17. Checking only CheckBox4
    ''' and CheckBox7 gives 16 Or 2 = 18.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged, CheckBox2.CheckedChanged, CheckBox3.CheckedChanged, CheckBox4.CheckedChanged, CheckBox5.CheckedChanged, CheckBox6.CheckedChanged, CheckBox7.CheckedChanged, CheckBox8.CheckedChanged

        If SuppressEvents Then Exit Sub

        RuleA = 0

        ' Add checked value to rule total
        If CheckBox1.Checked Then RuleA = RuleA Or 128
        If CheckBox2.Checked Then RuleA = RuleA Or 64
        If CheckBox3.Checked Then RuleA = RuleA Or 32
        If CheckBox4.Checked Then RuleA = RuleA Or 16
        If CheckBox5.Checked Then RuleA = RuleA Or 8
        If CheckBox6.Checked Then RuleA = RuleA Or 4
        If CheckBox7.Checked Then RuleA = RuleA Or 2
        If CheckBox8.Checked Then RuleA = RuleA Or 1

        ' Without the flag, NumericUpDown17's handler would run and write every checkbox again.
        SuppressEvents = True
        NumericUpDown17.Value = RuleA
        SuppressEvents = False

        ' Restarts the pattern without clearing the bitmap.
        InitialCells()


    End Sub

    ''' <summary>
    ''' Sets each checkbox from one bit of the typed rule number. The flag makes each resulting
    ''' CheckedChanged event return at once.
    ''' </summary>
    Private Sub NumericUpDown17_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown17.ValueChanged

        If SuppressEvents Then Exit Sub

        SuppressEvents = True

        RuleA = NumericUpDown17.Value
        
        ' If bit set in value set corresponding checkbox
        CheckBox1.Checked = (RuleA And 128) <> 0
        CheckBox2.Checked = (RuleA And 64) <> 0
        CheckBox3.Checked = (RuleA And 32) <> 0
        CheckBox4.Checked = (RuleA And 16) <> 0
        CheckBox5.Checked = (RuleA And 8) <> 0
        CheckBox6.Checked = (RuleA And 4) <> 0
        CheckBox7.Checked = (RuleA And 2) <> 0
        CheckBox8.Checked = (RuleA And 1) <> 0

        SuppressEvents = False

        InitialCells()

    End Sub

    ''' <summary>
    ''' Packs the seven totalizer digits into one base-3 number, with NumericUpDown10 (sum 6) most
    ''' significant down to NumericUpDown4 (sum 0). Digits 0,0,1,0,2,0,1 give 81 + 18 + 1 = 100.
    ''' </summary>
    Private Sub NumericUpDown10_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown10.ValueChanged, NumericUpDown9.ValueChanged, NumericUpDown8.ValueChanged, NumericUpDown7.ValueChanged, NumericUpDown6.ValueChanged, NumericUpDown5.ValueChanged, NumericUpDown4.ValueChanged

        If SuppressEvents Then Exit Sub

        RuleB = NumericUpDown10.Value
        RuleB = 3 * RuleB + NumericUpDown9.Value
        RuleB = 3 * RuleB + NumericUpDown8.Value
        RuleB = 3 * RuleB + NumericUpDown7.Value
        RuleB = 3 * RuleB + NumericUpDown6.Value
        RuleB = 3 * RuleB + NumericUpDown5.Value
        RuleB = 3 * RuleB + NumericUpDown4.Value

        SuppressEvents = True
        NumericUpDown18.Value = RuleB
        SuppressEvents = False

        InitialCells()

    End Sub

    ''' <summary>
    ''' Unpacks least significant digit first. 100 gives 1 for NumericUpDown4; then 33 gives 0, 11
    ''' gives 2, 3 gives 0 and 1 gives 1, leaving 0 for the last two digits.
    ''' </summary>
    Private Sub NumericUpDown18_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown18.ValueChanged

        If SuppressEvents Then Exit Sub

        SuppressEvents = True

        RuleB = NumericUpDown18.Value

        NumericUpDown4.Value = RuleB Mod 3
        RuleB = RuleB \ 3

        NumericUpDown5.Value = RuleB Mod 3
        RuleB = RuleB \ 3

        NumericUpDown6.Value = RuleB Mod 3
        RuleB = RuleB \ 3

        NumericUpDown7.Value = RuleB Mod 3
        RuleB = RuleB \ 3

        NumericUpDown8.Value = RuleB Mod 3
        RuleB = RuleB \ 3

        NumericUpDown9.Value = RuleB Mod 3
        RuleB = RuleB \ 3

        NumericUpDown10.Value = RuleB Mod 3

        SuppressEvents = False

        InitialCells()

    End Sub

    ''' <summary>
    ''' Packs the nine symmetric-rule digits in base 3, with NumericUpDown1 (neighbourhood 222) most
    ''' significant down to NumericUpDown16 (000). The order matches the unpacking in
    ''' NumericUpDown19's handler, so a value round-trips.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged, NumericUpDown2.ValueChanged, NumericUpDown3.ValueChanged, NumericUpDown12.ValueChanged, NumericUpDown11.ValueChanged, NumericUpDown13.ValueChanged, NumericUpDown14.ValueChanged, NumericUpDown15.ValueChanged, NumericUpDown16.ValueChanged

        If SuppressEvents Then Exit Sub

        RuleC = NumericUpDown1.Value
        RuleC = 3 * RuleC + NumericUpDown2.Value
        RuleC = 3 * RuleC + NumericUpDown3.Value
        RuleC = 3 * RuleC + NumericUpDown11.Value
        RuleC = 3 * RuleC + NumericUpDown12.Value
        RuleC = 3 * RuleC + NumericUpDown13.Value
        RuleC = 3 * RuleC + NumericUpDown14.Value
        RuleC = 3 * RuleC + NumericUpDown15.Value
        RuleC = 3 * RuleC + NumericUpDown16.Value

        SuppressEvents = True
        NumericUpDown19.Value = RuleC
        SuppressEvents = False

        InitialCells()
    End Sub

    ''' <summary>
    ''' Peels digits off from the 000 end. 13 gives 1 for NumericUpDown16, NumericUpDown15 and
    ''' NumericUpDown14, and 0 for the rest.
    ''' </summary>
    Private Sub NumericUpDown19_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown19.ValueChanged

        If SuppressEvents Then Exit Sub

        SuppressEvents = True

        RuleC = NumericUpDown19.Value

        NumericUpDown16.Value = RuleC Mod 3
        RuleC = RuleC \ 3

        NumericUpDown15.Value = RuleC Mod 3
        RuleC = RuleC \ 3

        NumericUpDown14.Value = RuleC Mod 3
        RuleC = RuleC \ 3

        NumericUpDown13.Value = RuleC Mod 3
        RuleC = RuleC \ 3

        NumericUpDown12.Value = RuleC Mod 3
        RuleC = RuleC \ 3

        NumericUpDown11.Value = RuleC Mod 3
        RuleC = RuleC \ 3

        NumericUpDown3.Value = RuleC Mod 3
        RuleC = RuleC \ 3
        NumericUpDown2.Value = RuleC Mod 3
        RuleC = RuleC \ 3

        NumericUpDown1.Value = RuleC Mod 3

        SuppressEvents = False

        InitialCells()
    End Sub

    ''' <summary>
    ''' Sets only the speed here. The scale choice is read by UpdatePicture on each draw.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged, RadioButton6.CheckedChanged
        Select Case True
            Case RadioButton4.Checked
                Timer1.Interval = 40
            Case RadioButton6.Checked
                Timer1.Interval = 10
        End Select
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Form2.Show()
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged, RadioButton9.CheckedChanged, RadioButton8.CheckedChanged, RadioButton7.CheckedChanged

        ' The button that is unchecked raises this too: draw the initial state only once
        If Not CType(sender, RadioButton).Checked Then Exit Sub

        ' Draws at once, so a new start pattern shows even while the timer is stopped.
        InitialCells()

        UpdatePicture(MainBitmap)
        PictureBox1.Invalidate()

    End Sub

    Private Sub NumericUpDown20_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown20.ValueChanged
        ' Restarts the pattern so the new colour count applies from a fresh start.
        InitialCells()
    End Sub

End Class
